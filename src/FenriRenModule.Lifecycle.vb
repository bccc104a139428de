' Runs the form's lifecycle and its back navigation. On load it applies the saved easy-mode
' setting and special conditions. When first shown it enables actions and builds the scroll
' helpers that keep the custom scrollbars in step with the module panel and the settlement grid.
' Going back first checks that a settlement list being created has been saved, then clears input,
' hides the form and its overlay, releases settlement data, writes both tables to XML and
' refreshes the INI.
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Helpers

Partial Public Class FenriRenModule
    Inherits System.Windows.Forms.Form

    Private Sub FenriRenModule_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetEasyModel(My.Settings.TRModule_EasyModel)
        SetSpecalCondition()
    End Sub

    Private Sub FenriRenModule_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' ActionGo is set only once the form is shown, after Load has applied its settings.
        ActionGo = True
        SetScrollBar()
    End Sub

    Sub SetScrollBar()
        ' Helpers are built here rather than in Load, so the resize handlers skip updates while
        ' these are still Nothing.
        vScrollHelper_Module = New PanelScrollHelper(FlowLayoutPanel_Module, Guna2VScrollBar_Module, True)
        vScrollHelper_Module.UpdateScrollBar()

        vScrollHelper_Settlement = New DataGridViewScrollHelper(DataGridView_Settlement, Guna2VScrollBar_Settlement, True)
        vScrollHelper_Settlement.UpdateScrollBar()
    End Sub

    Private Sub FlowLayoutPanel_Module_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanel_Module.Resize
        If vScrollHelper_Module IsNot Nothing Then vScrollHelper_Module.UpdateScrollBar()
    End Sub

    Private Sub FlowLayoutPanel_Symb_Resize(sender As Object, e As EventArgs)
        If hScrollHelper_Symb IsNot Nothing Then hScrollHelper_Symb.UpdateScrollBar()
    End Sub


    Private Sub DataGridView_Settlement_Resize(sender As Object, e As EventArgs) Handles DataGridView_Settlement.Resize
        If vScrollHelper_Settlement IsNot Nothing Then vScrollHelper_Settlement.UpdateScrollBar()
    End Sub

    Private Sub Btn_BackPage_Click(sender As Object, e As EventArgs) Handles Btn_BackPage.Click
        If CheckCreateListStatus() = False Then Exit Sub

        SetBackPage()
    End Sub

    Function CheckCreateListStatus() As Boolean
        Dim result As Boolean = False
        ' Only tab index 1 can block leaving, and only while CreateSettlementListStatus is True.
        ' Any other tab returns True.
        If TabControlExt_ModuleName.SelectedIndex = 1 Then
            If CreateSettlementListStatus = True Then
                SetMsgCondition(False, "建立換倉明細必須儲存設定")
                Return result
            End If
        End If
        result = True

        Return result
    End Function

    Sub SetBackPage()
        TB_Create_ModuleName.Text = ""

        pnEditCombox.Enabled = True
        pnDelBtn.Enabled = True

        SetMsgHide()
        ' Passing True hides the overlay first, so FenriRen is then brought to the front.
        CloseFrom(True)
        ReleaseSettlement()
        SaveDataTable()
        SetModule_INI()

        SetDPKclose()
    End Sub

    Sub CloseFrom(OpacitySwitch As Boolean)
        ' The overlay is hidden only when asked. With False, a visible overlay stays up and
        ' FenriRen is not brought to the front.
        If OpacitySwitch = True Then CTOpacityScreen.Hide()
        Me.Opacity = 0
        Me.Hide()
        '#確認換頁不會顯示半透明黑背景問題
        If CTOpacityScreen.Visible = False Then
            FenriRen.SetBringToFront()
        End If
    End Sub

    Sub SaveDataTable()
        ' Both files go to the DB folder under the startup path. WriteXml replaces any existing
        ' file.
        dt_Module.WriteXml(Application.StartupPath & "/DB/" & TextXML_Module)
        dt_Settlement.WriteXml(Application.StartupPath & "/DB/" & TextXML_Settlement)
    End Sub

End Class
