' Tests for the action-center dialog, CTActionCenter, which the main window opens for
' confirmations. Each test signs in through MainWindowTests.SignIn and triggers an action on the
' main window: a holding card's resync button, batch group delete, the trading switch, log upload
' or exit. It then checks which tab the dialog shows, its label text, and the dimming overlay
' CTOpacityScreen. Finally it checks what the confirm or cancel button did to the main window's
' tables, log and config. The forms are My.Forms default instances shared by every test of the
' collection, so each test removes what it added. The exit test also points the application at a
' fresh login window.
Imports System.Drawing
Imports System.Reflection
Imports BelsaVel

''' <summary>
''' xUnit runs tests of one named collection one after another, never in parallel, which these tests
''' rely on because they all drive the same program's forms.
''' </summary>
<Collection("Program")>
Public Class ActionCenterTests
    ' The main window as the program opens it after sign-in (login hidden, FenriRen shown).
    Private Function OpenMain() As FenriRen
        Return MainWindowTests.SignIn()
    End Function

    ''' <summary>
    ''' My.Forms hands back the same default instance of each form until that instance is disposed;
    ''' after that, the next access builds a new one.
    ''' </summary>
    Private ReadOnly Property Forms As BelsaVel.My.MyProject.MyForms
        Get
            Return BelsaVel.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly Property Center As CTActionCenter
        Get
            Return Forms.CTActionCenter
        End Get
    End Property

    Private Function AddHolding(Main As FenriRen, Code As String, Signal As Integer, Qty As Integer) As Control
        ' Values go into the account-list table in column order, with the code filled twice.
        ' SetAccListObject then rebuilds the card panels, and the card is looked up by its name
        ' "AccPn_" plus the code. The lookup gives Nothing when no card was built.
        CType(Main.BindingSource_Acc_List.DataSource, DataTable).Rows.Add(Code, Code, Signal, Qty, 0, False, "")
        Main.SetAccListObject()
        Return Main.FlowLayoutPanel_Account_List.Controls("AccPn_" & Code)
    End Function

    Private Sub RemoveHolding(Main As FenriRen, Code As String)
        Dim Dt = CType(Main.BindingSource_Acc_List.DataSource, DataTable)
        ' Rows.Find searches on the table's primary key, which MainWindowTests shows to be the 代碼
        ' column.
        Dt.Rows.Remove(Dt.Rows.Find(Code))
        Main.SetAccListObject()
    End Sub

    Private Function LogHas(Main As FenriRen, Text As String) As Boolean
        ' Select() with no filter returns every log row, and each 訊息 text is searched for the
        ' fragment.
        Return CType(Main.BindingSource_Log.DataSource, DataTable).Select().Any(Function(R) R("訊息").ToString.Contains(Text))
    End Function

    <Fact>
    Sub CardSyncOpensOverDimmedMainAndCancelClosesBoth()
        Dim Main = OpenMain()
        ' With signal 3 and a held quantity of 1, the sync tab is expected to offer 2 lots to make
        ' up.
        Dim Card = AddHolding(Main, "TXFA", 3, 1)
        Try
            Click(Card.Controls("AccReOrder_TXFA"))
            Assert.True(Center.Visible)
            Assert.Equal("同步補單", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            Assert.Contains("補單口數 : 2", Center.Lab_OrderSync.Text)
            Assert.True(Forms.CTOpacityScreen.Visible)
            ' The overlay is laid exactly over the main window, sharing its top-left corner.
            Assert.Equal(Main.Location, Forms.CTOpacityScreen.Location)
            Click(Center.Btn_OrderSync_Cancel)
            Assert.False(Center.Visible)
            Assert.False(Forms.CTOpacityScreen.Visible)
        Finally
            ' The holding is removed even when an assert fails, so the card does not leak into
            ' later tests; the check after the Try confirms the rebuild dropped it.
            RemoveHolding(Main, "TXFA")
        End Try
        Assert.Null(Main.FlowLayoutPanel_Account_List.Controls("AccPn_TXFA"))
    End Sub

    <Fact>
    Sub CardSyncWithoutSignalSaysNoSignal()
        Dim Main = OpenMain()
        ' A signal of 0 sends the resync button to the no-signal tab instead of the sync tab.
        Dim Card = AddHolding(Main, "MXFB", 0, 2)
        Try
            Click(Card.Controls("AccReOrder_MXFB"))
            Assert.Equal("查無訊號", Center.TabControlExt_ActionCenter.SelectedTab.Name)
            Assert.Contains("查無補單訊號", Center.Lab_NoSignal.Text)
            Click(Center.Btn_NoSignal_OK)
            Assert.False(Center.Visible)
        Finally
            RemoveHolding(Main, "MXFB")
        End Try
    End Sub

    <Fact>
    Sub BatchDeleteGroupsShowsCountAndOkRemovesAndLogs()
        Dim Main = OpenMain()
        Dim Groups = CType(Main.BindingSource_Group_Signal.DataSource, DataTable)
        For Each G In {"G_A", "G_B", "G_C"}
            Dim DR = Groups.NewRow()
            DR("群組") = G : DR("模組") = "M1"
            Groups.Rows.Add(DR)
        Next
        Dim Grid = Main.DataGridView_Group_Signal
        Grid.ClearSelection()
        ' Selection is made cell by cell in column 2, for only the rows whose 群組 is G_A or G_B;
        ' G_C stays unselected.
        For Each Row As DataGridViewRow In Grid.Rows
            If {"G_A", "G_B"}.Contains(CType(Row.DataBoundItem, DataRowView)("群組")) Then Row.Cells(2).Selected = True
        Next
        Main.批量刪除群組.PerformClick()
        Assert.Equal("批量刪除群組", Center.TabControlExt_ActionCenter.SelectedTab.Name)
        ' Two of the three new groups were selected, so the confirm text counts 2.
        Assert.Contains("選取【2】個群組", Center.Lab_Del_SignalList.Text)
        Click(Center.Btn_Del_GroupList_OK)
        Assert.Null(Groups.Rows.Find("G_A"))
        Assert.Null(Groups.Rows.Find("G_B"))
        ' Each deleted group gets its own log line, so finding G_B's line shows the loop reached
        ' the second group.
        Assert.True(LogHas(Main, "刪除了一個群組訊號，【群組 : G_B】"))
        ' Deleting the module takes its remaining group with it.
        Main.Del_Signal_byModule("M1")
        Assert.Null(Groups.Rows.Find("G_C"))
        Assert.False(Center.Visible)
    End Sub

    <Fact>
    Sub CancelOnDeleteModuleGivesModuleWindowTopMostAndKeepsOverlay()
        OpenMain()
        ' The dialog is opened directly on the delete-module tab, with M9 as the module name and
        ' an empty third argument.
        Center.SetActionCenter("刪除模組", "M9", "")
        Assert.False(Forms.FenriRenModule.TopMost)
        Assert.Contains("選取【M9】交易模組", Center.Lab_Del_Module.Text)
        Click(Center.Btn_Del_Module_Cancel)
        Assert.True(Forms.FenriRenModule.TopMost)
        Assert.False(Center.Visible)
        ' Cancel here gives the module window back its TopMost flag and leaves the overlay up, so
        ' the test hides the overlay itself.
        Assert.True(Forms.CTOpacityScreen.Visible)
        Forms.CTOpacityScreen.Hide()
    End Sub

    <Fact>
    Sub TradingSwitchStartsOnlyAfterDisclaimer()
        Dim Main = OpenMain()
        ' The first click does not switch trading on; it opens the disclaimer and leaves the
        ' button unchecked until OK is pressed.
        Click(Main.Btn_Start2)
        Assert.False(Main.Btn_Start2.Checked)
        Assert.Equal("免責聲明", Center.TabControlExt_ActionCenter.SelectedTab.Name)
        Click(Center.Btn_TradSwitch_OK)
        Assert.True(Main.Btn_Start2.Checked)
        ' The switch state is kept in the user config as the string "True".
        Assert.Equal("True", Main.GetUserConfig("交易開關"))
        ' Switching off needs no dialog: the second click stops trading at once and writes a log
        ' line.
        Click(Main.Btn_Start2)
        Assert.False(Main.Btn_Start2.Checked)
        Assert.Equal("已停止交易", Main.Btn_Start2.Text)
        Assert.True(LogHas(Main, "手動關閉交易"))
    End Sub

    <Fact>
    Sub MovingOverlayMovesMainAndKeepsDialogCentred()
        Dim Main = OpenMain()
        Click(Main.Btn_LogUpload)
        Assert.Contains("選取" & Today.ToString("yyyy/MM/dd") & "日誌紀錄", Center.Lab_Log_Upload.Text)
        Dim Overlay = Forms.CTOpacityScreen
        ' Moving the overlay by (40, 30) drags the main window to the same spot and re-centres the
        ' dialog horizontally with integer division. For example, an overlay 1000 wide at x = 100
        ' and a dialog 400 wide give 100 + 300 = 400.
        Overlay.Location = Overlay.Location + New Size(40, 30)
        Assert.Equal(Overlay.Location, Main.Location)
        Assert.Equal(Overlay.Left + (Overlay.Width - Center.Width) \ 2, Center.Left)
        ' Cancelling the upload does not close the dialog but moves it to the problem-report tab;
        ' only cancelling there hides the overlay.
        Click(Center.Btn_Log_Upload_Cancel)
        Assert.Equal("問題回報", Center.TabControlExt_ActionCenter.SelectedTab.Name)
        Click(Center.Btn_Log_ProblemUpload_Cancel)
        Assert.False(Overlay.Visible)
    End Sub

    <Fact>
    Sub ExitButtonReportsLogoutAndEndsProgram()
        Dim Main = OpenMain()
        Dim Login = Forms.CTLogin
        ' The protected OnMouseClick is called through reflection with a left-button single click
        ' at (5, 5), so the button's MouseClick event is raised rather than its Click.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.Btn_Close, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Assert.Equal("系統登出", Center.TabControlExt_ActionCenter.SelectedTab.Name)
        Click(Center.Btn_Exit_OK)
        WaitFor(Function() HostLines.Any(Function(L) L.Contains("登出回報")))
        Assert.Contains(HostLines, Function(L) L.Contains("""Type"":""登出回報"""))
        Assert.True(Main.IsDisposed)
        Assert.True(Login.IsDisposed)
        ' The program has ended: the next test starts on a new login window, as a new run would.
        Dim App = GetType(Program).GetField("MainApplication", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        App.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(App, Forms.CTLogin)
    End Sub
End Class
