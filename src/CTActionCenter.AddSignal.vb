' Builds the signal-selection and module-selection panels of the action-center form and turns the
' user's choices into new signals. SetAddSignal fills dt_GroupSignal with one row per unexpired
' subscription and adds a matching toggle button named "AddSignal_" plus the group name. Clicks on
' those buttons update the rows, and the counts are written into Lab_SelectCount and
' Lab_UsedCount, which SetSelectAllChange parses back. The OK button moves to the "選擇模組" tab,
' where one radio-style button per module is built under the "AddMoudle_" prefix. The add actions
' then pass each chosen strategy row from dt_GroupStrategy and the SelectModule module to
' FenriRen.Add_NewSignal, and refresh weights, quantities and the backup.
Partial Public Class CTActionCenter
    Inherits System.Windows.Forms.Form

#Region "新增訊號"
    Public Sub SetAddSignal(Dt As DataTable, SubSignal As DataTable)
        Try
            ' The strategy table is copied first because Remove_SignalTableObject and the add
            ' actions later look up rows in dt_GroupStrategy by group name.
            dt_GroupStrategy = Dt.Copy()

            ' Clearing before rebuilding keeps rows and buttons one-to-one. Otherwise a second
            ' call would add duplicate buttons, and Rows.Add could fail on a duplicate key.
            SetClear_Signal()

            Create_AddSignal_Datatable(SubSignal.Select())
            SetSelectCount()
        Catch ex As Exception
            FenriRen.Log_Add("異常", "建立群組訊號物件程序，" & ex.Message, True, True)
        End Try
    End Sub

    ''' <summary>
    ''' The Select Case dispatches on the sender's Name, so only the button named
    ''' "Btn_Add_Signal_OK" does anything here.
    ''' </summary>
    Private Sub Btn_Add_Signal_OK_Click(sender As Object, e As EventArgs) Handles Btn_Add_Signal_OK.Click
        Dim btn_sender As Guna.UI2.WinForms.Guna2Button = sender
        Dim btn_Name As String = btn_sender.Name
        Select Case btn_Name
            Case "Btn_Add_Signal_OK"

                If GetSelectSignalStatus() = False Then Exit Sub

                Guna2Transition2.HideSync(TabControlExt_ActionCenter)
                ' BeginInvoke queues the module list build on the message loop, so it runs after
                ' this handler has switched tabs and finished the show transition.
                BeginInvoke(
                    Sub()
                        Create_AddModule_Object()
                    End Sub)
                TabControlExt_ActionCenter.SelectTab("選擇模組")
                Guna2Transition2.ShowSync(TabControlExt_ActionCenter)
        End Select
    End Sub


    ''' <summary>
    ''' Adds a row for each group in the "群組" column that is not already present, skipping
    ''' duplicates through Rows.Find. No button is created here.
    ''' </summary>
    Public Sub Add_SignalTableObject(DR() As DataRow)
        Btn_Add_Signal_SelectAll.Checked = False

        For i As Integer = 0 To DR.Count - 1

            If dt_GroupSignal.Rows.Find(DR(i)("群組")) IsNot Nothing Then Continue For

            Dim dRow As DataRow = dt_GroupSignal.NewRow()
            dRow("選取") = False
            dRow("已使用") = FenriRen.GetGroupSignalUseStatus(DR(i)("群組"))
            dRow("群組名稱") = DR(i)("群組")
            dt_GroupSignal.Rows.Add(dRow)
        Next
    End Sub

    ''' <summary>
    ''' Drops every signal row, and its button, whose group name no longer exists in
    ''' dt_GroupStrategy. Buttons are found by the "AddSignal_" name key.
    ''' </summary>
    Public Sub Remove_SignalTableObject()

        Dim DR() As DataRow = dt_GroupSignal.Select()

        For i As Integer = DR.Count - 1 To 0 Step -1

            If dt_GroupStrategy.Rows.Find(DR(i)("群組名稱")) IsNot Nothing Then Continue For

            FlowLayoutPanel_Add_Signal.Controls.RemoveByKey("AddSignal_" & DR(i)("群組名稱"))
            DR(i).Delete()
        Next

    End Sub

    ''' <summary>
    ''' When dt_GroupSignal is Nothing, neither the table nor the panel is touched.
    ''' </summary>
    Public Sub SetClear_Signal()
        Btn_Add_Signal_SelectAll.Checked = False
        If dt_GroupSignal IsNot Nothing Then
            dt_GroupSignal.Clear()
            ' The loop runs backwards because disposing a control also removes it from the panel's
            ' Controls collection, which shifts the later indices.
            For i As Integer = FlowLayoutPanel_Add_Signal.Controls.Count - 1 To 0 Step -1
                Dim oldCtrl As Control = FlowLayoutPanel_Add_Signal.Controls(i)
                Dim oldFont As Font = oldCtrl.Font
                oldCtrl.Dispose()
                ' Each signal button gets its own Font in Create_AddSignal_Object, so it is
                ' disposed here unless it is the panel's shared font.
                If oldFont IsNot FlowLayoutPanel_Add_Signal.Font Then oldFont.Dispose()
            Next
            FlowLayoutPanel_Add_Signal.Controls.Clear()
        End If
    End Sub


    Public Sub Create_AddSignal_Datatable(DR() As DataRow)
        For i As Integer = 0 To DR.Count - 1

            Dim StopTime As DateTime = DR(i)("到期日")

            ' The formatted date is converted back to a Date for the comparison, so the time of
            ' day is dropped. A subscription whose 到期日 is today at midnight is kept, because
            ' today's midnight is not greater than it.
            If Now.ToString("yyyy/MM/dd") > StopTime Then
                Continue For
            End If


            ' If the table was never created, every row is skipped and no buttons are built.
            If dt_GroupSignal Is Nothing Then Continue For

            Dim newRow As DataRow = dt_GroupSignal.NewRow()
            newRow("選取") = False
            ' Here the group name comes from the "訂閱方案" column, whereas Add_SignalTableObject
            ' reads "群組".
            newRow("已使用") = FenriRen.GetGroupSignalUseStatus(DR(i)("訂閱方案"))
            newRow("群組名稱") = DR(i)("訂閱方案")
            dt_GroupSignal.Rows.Add(newRow)

            ' The expiry value is converted implicitly to text, and that text appears on the
            ' button label.
            Create_AddSignal_Object(DR(i)("訂閱方案"), newRow("選取"), newRow("已使用"), DR(i)("到期日")) '新建UI

        Next
    End Sub

    Public Sub Create_AddSignal_Object(sName As String, selStatus As Boolean, useStatus As Boolean, StopDay As String)
        Dim Btn_AddSignal As New Guna.UI2.WinForms.Guna2Button
        With Btn_AddSignal
            .Name = "AddSignal_" & sName
            .Text = sName & "  到期日 : " & StopDay
            .AutoSize = False
            .ForeColor = Color.FromArgb(35, 48, 68)
            .Font = New Font("微軟正黑體", 9, FontStyle.Bold)
            .FillColor = Color.FromArgb(212, 215, 224)
            .PressedColor = Color.Transparent
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
            ' A group that is already in use shows as checked even when it is not selected. The
            ' green checked image marks it apart from the blue one used for a fresh selection.
            .Checked = selStatus Or useStatus
            .Image = My.Resources.checkbox_blank_circle_line_g
            .CheckedState.Image = If(useStatus, My.Resources.checkbox_circle_fill_g, My.Resources.checkbox_circle_fill_b)
            .ImageAlign = HorizontalAlignment.Left
            .ImageSize = New Size(24, 24)
            .Cursor = Cursors.Hand
            .Width = 309
            .Height = 32
            .Margin = New Padding(3, 0, 3, 0)
            AddHandler .Click, AddressOf SetAddSignalClick
        End With
        FlowLayoutPanel_Add_Signal.Controls.AddRange(New Control() {Btn_AddSignal})
    End Sub

    Public Sub SetSelectCount()
        If dt_GroupSignal Is Nothing Then
            Lab_SelectCount.Text = "選取 : 0"
            Lab_UsedCount.Text = "已使用 : 0"
        Else
            ' Compute counts only the rows whose flag is 'True'. The "label : n" text format
            ' matters because SetSelectAllChange splits it on ":".
            Lab_SelectCount.Text = "選取 : " & If(dt_GroupSignal Is Nothing, 0, CTMoneymanagement.GetNullChange(dt_GroupSignal.Compute("Count(選取)", "選取='True'")))
            Lab_UsedCount.Text = "已使用 : " & If(dt_GroupSignal Is Nothing, 0, CTMoneymanagement.GetNullChange(dt_GroupSignal.Compute("Count(已使用)", "已使用='True'")))
        End If
        SetSelectAllChange()
    End Sub

    Public Sub SetAddSignalClick(sender As Object, e As EventArgs)
        Try
            Dim btn_Name As Guna.UI2.WinForms.Guna2Button = sender
            ' The group name is taken as the text after the "AddSignal_" prefix of the button name.
            Dim DR As DataRow = dt_GroupSignal.Rows.Find(btn_Name.Name.Substring("AddSignal_".Length))
            If DR Is Nothing Then Exit Sub
            ' The toggle has already flipped by the time Click fires, so a used group is forced
            ' back to checked.
            If DR("已使用") Then btn_Name.Checked = True

            ' 選取 becomes true only for an unused group whose button is now checked. Clicking an
            ' unused button on sets True, clicking it off sets False, and a used group always
            ' stays False.
            DR("選取") = Not CBool(DR("已使用")) AndAlso btn_Name.Checked
            DR.EndEdit()
            ' AcceptChanges commits the edit, so the row is left in the Unchanged state.
            DR.AcceptChanges()
            SetSelectCount()
        Catch ex As Exception
            FenriRen.Log_Add("異常", "加入訊號按鈕程序，" & ex.Message, True, True)
        End Try
    End Sub

    Private Sub Btn_Add_Signal_SelectAll_Click(sender As Object, e As EventArgs) Handles Btn_Add_Signal_SelectAll.Click
        Try
            Dim IC As New ImageConverter()

            Dim DR() As DataRow = dt_GroupSignal.Select()
            For i As Integer = 0 To DR.Count - 1
                ' Used rows always get 選取 = False. Their buttons are not updated below, so they
                ' keep showing checked.
                DR(i)("選取") = Not CBool(DR(i)("已使用")) AndAlso Btn_Add_Signal_SelectAll.Checked

                If DR(i)("已使用") = False Then
                    ' Setting Checked from code does not raise Click, so SetAddSignalClick does
                    ' not run again for these buttons.
                    Update_Add_Signal_Object(DR(i)("群組名稱"), DR(i)("選取"))
                End If

            Next

            SetSelectCount()
        Catch ex As Exception
            FenriRen.Log_Add("異常", "全選訊號物件程序，" & ex.Message, True, True)
        End Try
    End Sub


    Public Sub SetSelectAllChange()
        ' Reads the two label counts back: "選取 : 4" splits to " 4", which trims to 4. With 4
        ' selected and 2 used, useCount is 6.
        Dim useCount As Short = Int(Lab_SelectCount.Text.Split(":")(1).Trim) + Int(Lab_UsedCount.Text.Split(":")(1).Trim)

        ' At a combined count of 6 or more, the panel is darkened and Btn_AddSignal is shown
        ' unchecked. Below 6 it is hidden. In both cases the panel returns to its narrow layout.
        If useCount >= 6 Then
            Guna2Panel14.FillColor = Color.FromArgb(180, 183, 190)
            Btn_AddSignal.Show()
            Btn_AddSignal.Checked = False
            SetScrollBarShow(False)
        Else
            Guna2Panel14.FillColor = Color.FromArgb(212, 215, 224)
            Btn_AddSignal.Hide()
            SetScrollBarShow(False)
        End If
    End Sub

    Private Sub Btn_AddSignal_Click(sender As Object, e As EventArgs) Handles Btn_AddSignal.Click
        ' Btn_AddSignal's checked state widens or narrows the signal panel.
        SetScrollBarShow(Btn_AddSignal.Checked)
    End Sub

    Public Sub SetScrollBarShow(status As Boolean)
        With Guna2Panel14
            ' Expanded gives width 339 at left 13. Collapsed gives width 315 at left 27.
            .Width = If(status = True, 339, 315)
            .Left = If(status = True, 13, 27)
        End With
    End Sub


    Public Sub Update_Add_Signal_Object(sName As String, bStutas As Boolean)
        Try
            For Each ctrl In FlowLayoutPanel_Add_Signal.Controls
                ' ctrl is typed as Object, so Name and Checked are resolved late-bound here.
                If ctrl.name = "AddSignal_" & sName Then
                    Dim btn As Guna.UI2.WinForms.Guna2Button = ctrl
                    ' Checked is assigned only when it differs from the wanted state.
                    If btn.Checked <> bStutas Then btn.Checked = bStutas
                End If
            Next
        Catch ex As Exception
            FenriRen.Log_Add("異常", "更新訊號物件選取狀況程序，" & ex.Message, True, True)
        End Try
    End Sub

    Public Sub SetAddSignalAction()

        ' Only rows flagged 選取 are added. Each is paired with the strategy row of the same group
        ' name and the module currently held in SelectModule.
        Dim DR() As DataRow = dt_GroupSignal.Select("選取='True'")

        For i As Integer = 0 To DR.Count - 1
            FenriRen.Add_NewSignal(dt_GroupStrategy.Rows.Find(DR(i)("群組名稱")), FenriRenModule.GetModule(SelectModule))
        Next
        ' These follow-up calls run once, after all signals are added.
        FenriRen.SetReSumWeight()
        FenriRen.Update_Acc_SignalQty()
        FenriRen.Restart_Acc_Qty()
        FenriRen.SetImBackup()
    End Sub

    Public Sub SetAddSignalAction_New() '勾選同商品
        Try
            ' With sync checked, every strategy from FenriRen.GetStrategyList that also exists in
            ' dt_GroupStrategy and trades SubSignalSymbName gets the signal. Otherwise only
            ' SubSignalName does. Both names must first be set through
            ' SetStrategyNameToAddSubSignal.
            If Chk_SyncAllSymbStrategy.Checked = True Then

                Dim DR() As DataRow = FenriRen.GetStrategyList.Select

                For i As Integer = 0 To DR.Count - 1
                    Dim DR2 As DataRow = dt_GroupStrategy.Rows.Find(DR(i)("策略名稱"))

                    If DR2 Is Nothing Then Continue For
                    Dim strCheck = DR2("交易商品") = SubSignalSymbName
                    If strCheck Then
                        FenriRen.Add_NewSignal(dt_GroupStrategy.Rows.Find(DR(i)("策略名稱")), FenriRenModule.GetModule(SelectModule))
                    End If

                Next

            Else
                FenriRen.Add_NewSignal(dt_GroupStrategy.Rows.Find(SubSignalName), FenriRenModule.GetModule(SelectModule))
            End If

        Catch ex As Exception
            FenriRen.Log_Add("異常", "執行新增訊號動作(新)，" & ex.Message, True, True)
        End Try

        ' These calls sit outside the Try, so they still run when adding a signal threw and was
        ' logged. Unlike the other add actions, this one also calls SetUpdateSubStatus_GPT.
        FenriRen.SetReSumWeight()
        FenriRen.Update_Acc_SignalQty()
        FenriRen.Restart_Acc_Qty()
        FenriRen.SetUpdateSubStatus_GPT()
        FenriRen.SetImBackup()


    End Sub

    Public Sub SetStrategyNameToAddSubSignal(sName As String, symb As String)
        ' Stores the strategy name and trading symbol that SetAddSignalAction_New reads when it
        ' adds the signal.
        SubSignalName = sName
        SubSignalSymbName = symb

        Btn_AddStrategyName.Text = sName
    End Sub

    ''' <summary>
    ''' Performs the same steps as SetAddSignalAction.
    ''' </summary>
    Public Sub SetAddSignalActionNew()

        Dim DR() As DataRow = dt_GroupSignal.Select("選取='True'")

        For i As Integer = 0 To DR.Count - 1
            FenriRen.Add_NewSignal(dt_GroupStrategy.Rows.Find(DR(i)("群組名稱")), FenriRenModule.GetModule(SelectModule))
        Next

        FenriRen.SetReSumWeight()
        FenriRen.Update_Acc_SignalQty()
        FenriRen.Restart_Acc_Qty()
        FenriRen.SetImBackup()
    End Sub

#End Region

#Region "選擇動作模組"

    ''' <summary>
    ''' Rebuilds the module list from FenriRenModule.GetModuleTable. Each module gets a radio-style
    ''' button whose Name and Text come from 模組名稱 and whose click goes to SetAddModuleClick.
    ''' </summary>
    Public Sub Create_AddModule_Object()
        Try
            SetClear_Module()

            Dim DR() As DataRow = FenriRenModule.GetModuleTable
            For i As Integer = 0 To DR.Count - 1
                Dim btn As New Guna.UI2.WinForms.Guna2Button
                With btn
                    .Name = "AddMoudle_" & DR(i)("模組名稱")
                    .Text = DR(i)("模組名稱")
                    .AutoSize = False
                    .ForeColor = Color.FromArgb(35, 48, 68)
                    .Font = New Font("微軟正黑體", 9, FontStyle.Bold)
                    .FillColor = Color.FromArgb(212, 215, 224)
                    .PressedColor = Color.Transparent
                    .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
                    .Checked = False
                    .Image = My.Resources.checkbox_blank_circle_line_g
                    .CheckedState.Image = My.Resources.checkbox_circle_fill_b
                    .ImageAlign = HorizontalAlignment.Left
                    .ImageSize = New Size(24, 24)
                    .Cursor = Cursors.Hand
                    .Width = 309
                    .Height = 32
                    .Margin = New Padding(3, 0, 3, 0)
                    .UseTransparentBackground = True
                    AddHandler .Click, AddressOf SetAddModuleClick
                End With
                FlowLayoutPanel_Add_Module.Controls.AddRange(New Control() {btn})
            Next
        Catch ex As Exception
            FenriRen.Log_Add("異常", "建立模組按鈕物件程序，" & ex.Message, True, True)
        End Try
    End Sub


    Public Sub SetFristCreatModuleObject()
        Try
            ' This runs only once. After dt_Module is loaded, later calls return at once, and that
            ' cached table is what the module search filters.
            If dt_Module IsNot Nothing Then Exit Sub
            SetClear_Module()
            dt_Module = FenriRenModule.GetModuleDataTable
            Dim DR() As DataRow = dt_Module.Select
            For i As Integer = 0 To DR.Count - 1
                Dim btn As New Guna.UI2.WinForms.Guna2Button
                With btn
                    .Name = "AddMoudle_" & DR(i)("模組名稱")
                    .Text = DR(i)("模組名稱")
                    .AutoSize = False
                    .ForeColor = Color.FromArgb(35, 48, 68)
                    .Font = New Font("微軟正黑體", 9, FontStyle.Bold)
                    .FillColor = Color.FromArgb(212, 215, 224)
                    .PressedColor = Color.Transparent
                    .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
                    .Checked = False
                    .Image = My.Resources.checkbox_blank_circle_line_g
                    .CheckedState.Image = My.Resources.checkbox_circle_fill_b
                    .ImageAlign = HorizontalAlignment.Left
                    .ImageSize = New Size(24, 24)
                    .Cursor = Cursors.Hand
                    .Width = 309
                    .Height = 32
                    .Margin = New Padding(3, 0, 3, 0)
                    .UseTransparentBackground = True
                    AddHandler .Click, AddressOf SetAddModuleClick
                End With
                FlowLayoutPanel_Add_Module.Controls.AddRange(New Control() {btn})
            Next

        Catch ex As Exception
            FenriRen.Log_Add("異常", "第一次呼叫表單建立交易模組動態物件，" & ex.Message, True, True)
        End Try
    End Sub

    Public Sub SetAddModule_byLite()
        ' Copies the chosen module name into FenriRen's module text box, then moves focus to its
        ' confirm button and runs its step-3 OK routine.
        If GetSelectModuleStatus() = False Then Exit Sub

        FenriRen.TB_TradModule.Text = SelectModule
        FenriRen.Btn_SignalSetup3_OK.Focus()
        FenriRen.SetNo3OK()
    End Sub

#End Region

#Region "查詢模組顯示"

    Private Sub Btn_SearchNoMoulde_OK_Click(sender As Object, e As EventArgs) Handles Btn_SearchNoMoulde_OK.Click
        ' Closes this form, then opens the module screen and starts module creation there.
        CloseFrom(False)
        FenriRen.ShowModule()
        FenriRenModule.SetCreateModule()
    End Sub

    Private Sub TB_SerachSymb_KeyUp(sender As Object, e As KeyEventArgs) Handles TB_SerachSymb.KeyUp
        SetSearchModuleFun()
    End Sub

    Public Sub SetSearchModuleFun()
        Try
            ' The typed text is escaped and wrapped in % so any module name containing it matches.
            ' If dt_Module is Nothing, Select throws before anything is hidden, and the empty
            ' Catch leaves the list as it was.
            Dim DR() As DataRow = dt_Module.Select("模組名稱 like'%" & EscapeFilterValue(TB_SerachSymb.Text) & "%'")
            ' All module buttons are hidden first, and then only the matches are made visible
            ' again.
            SetResetModuleFun(False)

            For Each dRow In DR
                Dim ctrl() As Control = FlowLayoutPanel_Add_Module.Controls.Find("AddMoudle_" & dRow("模組名稱"), True)
                If ctrl IsNot Nothing AndAlso ctrl.Length > 0 Then
                    Dim ctrl2 = TryCast(ctrl(0), Guna.UI2.WinForms.Guna2Button)
                    If ctrl2 IsNot Nothing Then
                        ctrl2.Visible = True
                    End If
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Makes the text safe for a DataTable LIKE filter. Quotes are doubled, and [, ], * and % are
    ''' bracketed so they match literally. For example, a%b' becomes a[%]b''. A Nothing value gives
    ''' an empty string.
    ''' </summary>
    Private Function EscapeFilterValue(value As String) As String
        If value Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Public Sub SetResetModuleFun(HideShowStatus As Boolean)
        For Each ctrl2 As Guna.UI2.WinForms.Guna2Button In FlowLayoutPanel_Add_Module.Controls.OfType(Of Guna.UI2.WinForms.Guna2Button)()
            ' Only buttons with the "AddMoudle_" prefix are shown or hidden.
            If ctrl2.Name.StartsWith("AddMoudle_") Then
                ctrl2.Visible = HideShowStatus
            End If
        Next
    End Sub

    ''' <summary>
    ''' Removes and disposes the first module button whose name matches. dt_Module is left
    ''' unchanged, and the call does nothing before the module list has been loaded once.
    ''' </summary>
    Public Sub RemoveModule(moduleName As String)
        If dt_Module Is Nothing Then Exit Sub
        For Each ctrl2 As Guna.UI2.WinForms.Guna2Button In FlowLayoutPanel_Add_Module.Controls.OfType(Of Guna.UI2.WinForms.Guna2Button)()
            If ctrl2.Name = "AddMoudle_" & moduleName Then
                FlowLayoutPanel_Add_Module.Controls.Remove(ctrl2)
                ctrl2.Dispose()
                Exit Sub
            End If
        Next
    End Sub

    Public Sub AddModuleIfNotExist(moduleName As String)
        If dt_Module Is Nothing Then Exit Sub
        Dim exists As Boolean = False
        For Each btn As Guna.UI2.WinForms.Guna2Button In FlowLayoutPanel_Add_Module.Controls.OfType(Of Guna.UI2.WinForms.Guna2Button)()
            ' An existing module is detected by the button's Text rather than its Name. The button
            ' is created only when no match is found.
            If btn.Text = moduleName Then
                exists = True
                Exit For
            End If
        Next
        If exists = False Then
            CreateModuleButton(moduleName)
        End If
    End Sub


#End Region

End Class
