' Keeps the group-signal table and the position list in step. A strategy row becomes a group bound
' to a trading module, and each code's dynamic weight is recomputed from the groups that use
' weights. Each code's signal quantity is summed from the live groups into the position list,
' which creates a new position card for a code it lacks. Both tables are written to XML in the DB
' folder under the startup path.
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 新增策略：尚無交易模組時詢問是否前往建立，否則開啟新增訊號頁(訂閱方案來自Adviser)
    ''' </summary>
    Private Sub Btn_Add_Group_Click(sender As Object, e As EventArgs) Handles Btn_Add_Group.Click
        CTActionCenter.SetFristCreatModuleObject()
        ' With no trading module defined, the action center shows the 查無模組 prompt and the
        ' add-signal page is never opened.
        If FenriRenModule.GetModuleTable.Count = 0 Then
            CTActionCenter.SetActionCenter("查無模組", "", "")
            Exit Sub
        End If
        CTActionCenter.SetActionCenter("新增訊號", "", "")
        CTActionCenter.SetAddSignal(dt_StrategyList, dt_SubSignal)
    End Sub

    ''' <summary>
    ''' 策略列表(Adviser提供，主鍵為策略名稱)
    ''' </summary>
    Public Function GetStrategyList() As DataTable
        Return dt_StrategyList
    End Function

    ''' <summary>
    ''' 該群組(訂閱方案)是否已加入群組訊號列表
    ''' </summary>
    Public Function GetGroupSignalUseStatus(Plan As Object) As Boolean
        Return dt_Group_Signal.Rows.Find(Plan) IsNot Nothing
    End Function

    ''' <summary>
    ''' 將策略(DR)加入群組訊號列表並綁定交易模組(ModuleDR)；群組已在列表中則改綁該模組
    ''' </summary>
    Public Sub Add_NewSignal(DR As DataRow, ModuleDR As DataRow)
        Try
            ' Rows.Find looks up the group table's primary key by strategy name. A strategy
            ' already listed reuses its row, which is rebound to the new module without changing
            ' its number, date or flags.
            Dim dRow As DataRow = dt_Group_Signal.Rows.Find(DR("策略名稱"))
            Dim IsNew As Boolean = dRow Is Nothing
            If IsNew Then
                dRow = dt_Group_Signal.NewRow
                ' The number follows the current row count, so a table with 4 rows gives the new
                ' group No. 5.
                dRow("No.") = dt_Group_Signal.Rows.Count + 1
                dRow("紀錄日期") = Now.ToString("yyyy/MM/dd")
                dRow("群組") = DR("策略名稱")
                dRow("權重Check") = False
                dRow("模擬Check") = False
            End If
            dRow("代碼") = FenriRenModule.GetCurrectSymbCode(ModuleDR("模組名稱"))
            dRow("模組") = ModuleDR("模組名稱")
            dRow("商品") = ModuleDR("商品")
            dRow("報價") = DR("報價")
            dRow("Max") = DR("Max")
            dRow("Qty") = DR("Qty")
            dRow("槓桿") = DR("槓桿倍數")
            dRow("比例值") = DR("Ratio")
            dRow("訊號") = DR("訊號")
            ' Only a new row is added; an existing row has already been changed in place above.
            If IsNew Then dt_Group_Signal.Rows.Add(dRow)
            Log_Add("訊號", "新增了一個群組訊號，【群組 : " & dRow("群組") & "】【模組 : " & dRow("模組") & "】", True, False)
            ' The row is pushed to Update_Signal_Object only after it is in the table and logged.
            Update_Signal_Object(dRow)
        Catch ex As Exception
            Log_Add("異常", "新增群組訊號程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 重算動態權重：同一代碼中使用權重的群組，依權重值占其合計的比例；未使用權重者留空
    ''' </summary>
    Public Sub SetReSumWeight()
        Try
            ' Every group whose flag is not the text 'True', including a null flag, has its
            ' dynamic weight cleared to DBNull.
            For Each DR As DataRow In dt_Group_Signal.Select("權重Check<>'True' OR 權重Check IS NULL")
                DR("動態權重") = DBNull.Value
            Next
            For Each SymbGroup In dt_Group_Signal.Select("權重Check='True'").GroupBy(Function(R) R("代碼").ToString)
                ' Val turns blank or non-numeric weights into 0, so they add nothing to the sum.
                Dim SumWeight As Double = SymbGroup.Sum(Function(R) Val(R("權重值").ToString))
                For Each DR As DataRow In SymbGroup
                    ' Each weight becomes its share of the code's total, rounded to 2 places.
                    ' Weights 1 and 3 give 0.25 and 0.75, and a zero total gives 0 for every group
                    ' instead of dividing by zero.
                    DR("動態權重") = If(SumWeight = 0, 0, Math.Round(Val(DR("權重值").ToString) / SumWeight, 2))
                Next
            Next
        Catch ex As Exception
            Log_Add("異常", "重算群組權重程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 各代碼的訊號口數 = 非模擬群組訊號的合計；列表中沒有的代碼新增一筆並建立庫存卡片
    ''' </summary>
    Public Sub Update_Acc_SignalQty()
        Try
            Dim LiveDR() As DataRow = dt_Group_Signal.Select("模擬Check='False'")
            ' Live groups are summed per code, so two live groups on one code with signals 2 and
            ' -1 give that code 1.
            Dim SignalQty As Dictionary(Of String, Integer) = LiveDR.GroupBy(Function(R) R("代碼").ToString).ToDictionary(Function(G) G.Key, Function(G) G.Sum(Function(R) CInt(Val(R("訊號").ToString))))

            For Each Code In SignalQty.Keys
                ' Codes already in the position list are skipped here; only missing codes get a
                ' new row with zero holding and zero average price.
                If dt_Acc_List.Rows.Find(Code) IsNot Nothing Then Continue For
                Dim AccDR As DataRow = dt_Acc_List.NewRow
                AccDR("代碼") = Code
                ' The new position takes its product from the first live group with that code.
                AccDR("商品") = LiveDR.First(Function(R) R("代碼").ToString = Code)("商品")
                AccDR("訊號") = SignalQty(Code)
                AccDR("庫存") = 0
                AccDR("均價") = 0
                dt_Acc_List.Rows.Add(AccDR)
                Create_Acc_Object(AccDR)
            Next

            For Each AccDR As DataRow In dt_Acc_List.Select()
                ' A code with no live group left drops to a signal of 0.
                AccDR("訊號") = If(SignalQty.ContainsKey(AccDR("代碼")), SignalQty(AccDR("代碼")), 0)
                ' 狀態 is True only when signal equals holding, for example signal 1 with holding 1.
                AccDR("狀態") = AccDR("訊號") = AccDR("庫存")
                Update_Acc_Object(AccDR)
            Next
        Catch ex As Exception
            Log_Add("異常", "更新庫存訊號口數程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 即時備份：群組訊號與庫存列表寫入 DB(主畫面啟動時讀回)
    ''' </summary>
    Public Sub SetImBackup()
        Try
            dt_Group_Signal.WriteXml(Application.StartupPath & "/DB/" & TextXML_Group_Signal)
            dt_Acc_List.WriteXml(Application.StartupPath & "/DB/" & TextXML_Acc_List)
        Catch ex As Exception
            Log_Add("異常", "即時備份程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' 訊號設定第3步確定：選取的群組訊號綁定 TB_TradModule 的交易模組
    ''' </summary>
    Public Sub SetNo3OK()
        CTActionCenter.SetAddSignalAction()
    End Sub

    ''' <summary>
    ''' 開啟交易模組視窗(半透明幕布上，位置同 CTOpacityScreen_Move)
    ''' </summary>
    Public Sub ShowModule()
        SetOpacityScreen()
        With FenriRenModule
            ' The module window opens offset from the form by the menu width plus 6 and the header
            ' height plus 3.
            .Location = New Point(Me.Location.X + pnMenu.Width + 6, Me.Location.Y + pnHeader.Height + 3)
            .Opacity = 1
            .Show()
            .BringToFront()
            .TopMost = True
        End With
    End Sub

    ''' <summary>
    ''' 策略 buttons show the group signals' list (清單) or chart page.
    ''' </summary>
    Private Sub Btn_Signal_Page_Click(sender As Object, e As EventArgs) Handles Btn_Signal_List.Click, Btn_Signal_Chart.Click
        ' The list button selects 訊號明細; the other handled button selects 訊號圖示.
        TabControl_Signal.SelectedTab = If(sender Is Btn_Signal_List, 訊號明細, 訊號圖示)
    End Sub
End Class
