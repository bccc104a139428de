' The program reads DB\ under Application.StartupPath, which under the test host is the host's
' folder: the exchange lists shipped beside BelsaVel.exe are copied there before any test of the
' collection creates the module window.
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ShippedDB)
End Class

Public Class ShippedDB
    ''' <summary>
    ''' xUnit builds this fixture once for the "Program" collection and shares it. Files are copied
    ''' with overwrite on, so reruns replace older copies. Only top-level files of DB are copied,
    ''' not subfolders.
    ''' </summary>
    Sub New()
        Dim DB = IO.Path.Combine(Application.StartupPath, "DB")
        IO.Directory.CreateDirectory(DB)
        For Each F In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB"))
            IO.File.Copy(F, IO.Path.Combine(DB, IO.Path.GetFileName(F)), True)
        Next
    End Sub
End Class

<Collection("Program")>
Public Class ModuleTests

    ' Signed in, the main window is up (its log and holdings are read); Btn_Setup_Module opens the module window.
    Function ModuleWindow(Open As Boolean) As BelsaVel.FenriRenModule
        ' The main window is reused when it is already visible; otherwise a fresh sign-in opens
        ' it.
        Dim Main = BelsaVel.My.Forms.FenriRen
        If Not Main.Visible Then Main = MainWindowTests.SignIn()
        If Open Then Click(Main.Btn_Setup_Module)
        ' DoEvents lets pending window messages run, so the module window has finished opening
        ' before it is used.
        Application.DoEvents()
        Return BelsaVel.My.Forms.FenriRenModule
    End Function

    Shared Sub CreateModule(M As BelsaVel.FenriRenModule, Name As String)
        M.TB_Create_ModuleName.Text = Name
        ' The values chosen here are TAIFEX, MXF and limit orders. Btn_Create_Next then moves the
        ' window to its second page, index 1, as the rollover test asserts.
        M.ComboBox_Exchange.SelectedItem = "TAIFEX"
        M.ComboBox_Symb.SelectedItem = "MXF"
        M.RaBtn_OrderType_PriceLimit.Checked = True
        Click(M.Btn_Create_Next)
    End Sub

    <Fact>
    Sub ModuleButtonOpensWindowOverOverlayAndBackPageClosesBoth()
        Dim M = ModuleWindow(True)
        Dim Main = BelsaVel.My.Forms.FenriRen
        Assert.True(M.Visible)
        Assert.True(BelsaVel.My.Forms.CTOpacityScreen.Visible)
        ' The window sits just inside the main window's content area: 6 pixels right of the menu
        ' and 3 below the header. For example, a main window at (100, 50) with a 200-wide menu and
        ' a 60-high header gives (306, 113).
        Assert.Equal(New Drawing.Point(Main.Left + Main.pnMenu.Width + 6, Main.Top + Main.pnHeader.Height + 3), M.Location)
        Click(M.Btn_BackPage)
        Assert.False(M.Visible)
        Assert.False(BelsaVel.My.Forms.CTOpacityScreen.Visible)
    End Sub

    <Fact>
    Sub ExchangeOfTaifexAndForeignSymbols()
        ' A separate instance, not the default one, is enough for the exchange lookups and is
        ' disposed at the end.
        Using M As New BelsaVel.FenriRenModule
            Assert.Equal("TAIFEX", M.GetExchangeName("TXF"))
            Assert.True(M.GetTWExchange("TXF"))
            Assert.Equal("CME", M.GetExchangeName("NQ"))
            Assert.False(M.GetTWExchange("NQ"))
        End Using
    End Sub

    <Fact>
    Sub BackPageWithUnsavedRolloverListShowsMessageAndStays()
        Dim M = ModuleWindow(True)
        CreateModule(M, "測試換倉")
        Try
            Assert.Equal(1, M.TabControlExt_ModuleName.SelectedIndex)
            Click(M.Btn_SettlementList)
            Assert.True(M.DataGridView_Settlement.Rows.Count > 0)
            Click(M.Btn_BackPage)
            Assert.True(M.Visible)
            ' On the second page, a rollover list that has not been saved keeps the window open
            ' and shows a message instead.
            Assert.True(M.pn_Msg.Visible)
            Assert.Equal("建立換倉明細必須儲存設定", M.Lab_Msg.Text)
            ' From the other page the window closes and the unsaved list is dropped.
            M.TabControlExt_ModuleName.SelectedIndex = 0
            Click(M.Btn_BackPage)
            Assert.False(M.Visible)
            M.Cmb_Module.SelectedItem = "測試換倉"
            ' Reselecting the module reloads it from what was saved, and the dropped list leaves
            ' no rows.
            Assert.Equal(0, M.DataGridView_Settlement.Rows.Count)
        Finally
            M.SetDelModuleProgram()
        End Try
    End Sub

    <Fact>
    Sub SavedModulesAreReadBackByANewWindow()
        Dim M = ModuleWindow(False)
        CreateModule(M, "測試儲存")
        Try
            ' SaveDataTable writes the modules out, and a fresh window reading them back must find
            ' the same module count and fields.
            M.SaveDataTable()
            Using W As New BelsaVel.FenriRenModule
                Dim DR = W.GetModule("測試儲存")
                Assert.NotNull(DR)
                Assert.Equal("MXF", DR("商品"))
                ' The limit-order radio button is stored as 限價.
                Assert.Equal("限價", DR("委託方式"))
                Assert.Equal(M.GetModuleTable().Length, W.GetModuleTable().Length)
            End Using
        Finally
            M.Cmb_Module.SelectedItem = "測試儲存"
            M.SetDelModuleProgram()
        End Try
    End Sub

    <Fact>
    Sub DueRolloverMovesModuleToNewMonth()
        Dim M = ModuleWindow(False)
        CreateModule(M, "測試到期")
        Try
            Dim Near = M.GetCurrectSymbCode("測試到期")
            M.RaBtn_Settlement_Custom.Checked = True
            ' A custom rollover set to today at 00:00 is already due when the test runs.
            M.DateTimePicker_Settltment.Value = Today
            M.TB_Settlement_HH.Text = "0"
            M.TB_Settlement_MM.Text = "0"
            Click(M.Btn_SettlementList)
            M.CheckSettlement()
            ' Before the edit is saved, CheckSettlement leaves the module on its current contract.
            Assert.Equal(Near, M.GetCurrectSymbCode("測試到期"))
            Click(M.Btn_Edit_Save)
            M.CheckSettlement()
            Dim DR = CType(M.BindingSource_Settlement(0), DataRowView)
            Assert.True(DR("狀態"))
            ' Once saved and checked, the rollover row is marked done and the module's contract
            ' becomes MXF plus the row's 新月份.
            Assert.Equal("MXF" & DR("新月份"), M.GetCurrectSymbCode("測試到期"))
            Assert.NotEqual(Near, M.GetCurrectSymbCode("測試到期"))
        Finally
            M.SetDelModuleProgram()
        End Try
    End Sub
End Class
