Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    'Sub New (CTMoneymanagement.Settings.vb) calls InitializeComponent, then builds the settings table.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Btn_BackPage = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2HtmlLabel30 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.FlowLayoutPanel_Money = New System.Windows.Forms.FlowLayoutPanel()
        Me.Guna2VScrollBar_Money = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.pn_WinError_TWD = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_WinError_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton1 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Guna2Panel3 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Win_Ratio_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Win_Money_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel6 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Stop_MM_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Win_Stop_HH_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Start_MM_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Win_Start_HH_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Win_StartBtn_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Action_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Ratio_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Win_Target_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Target_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2VSeparator1 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton2 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2Panel4 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2VSeparator2 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.Btn_Win_Ratio_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Win_Money_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel5 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Stop_MM_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Win_Stop_HH_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Start_MM_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Win_Start_HH_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Win_StartBtn_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Action_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Ratio_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Win_Target_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Win_Target_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pn_WinError_USD = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton2 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_WinError_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition()
        Me.Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel7 = New Guna.UI2.WinForms.Guna2Panel()
        Me.pn_LossError_TWD = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton3 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_LossError_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton3 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Guna2Panel8 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2VSeparator3 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.Btn_Loss_Ratio_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Loss_Money_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel9 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Stop_MM_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Loss_Stop_HH_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Start_MM_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Loss_Start_HH_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Loss_StartBtn_TWD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Action_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Loss_Target_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Target_TWD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Panel10 = New Guna.UI2.WinForms.Guna2Panel()
        Me.pn_LossError_USD = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton4 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_LossError_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel25 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton4 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Guna2Panel11 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2VSeparator4 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.Btn_Loss_Ratio_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Loss_Money_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel26 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel12 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel27 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Stop_MM_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Loss_Stop_HH_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel28 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel29 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Start_MM_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Loss_Start_HH_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Loss_StartBtn_USD = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel31 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Action_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Loss_Target_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Loss_Target_USD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Lab_Win_TargetMoney_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Win_TargetMoney_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Loss_TargetMoney_TWD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_Loss_TargetMoney_USD = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip(Me.components)
        Me.CheckBox_OnlyWinClose_TWD = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.CheckBox_OnlyLossClose_TWD = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.CheckBox_OnlyWinClose_USD = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.CheckBox_OnlyLossClose_USD = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.FlowLayoutPanel_Money.SuspendLayout()
        Me.Guna2Panel2.SuspendLayout()
        Me.pn_WinError_TWD.SuspendLayout()
        Me.Guna2Panel3.SuspendLayout()
        Me.Guna2Panel6.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.pn_WinError_USD.SuspendLayout()
        Me.Guna2Panel4.SuspendLayout()
        Me.Guna2Panel5.SuspendLayout()
        Me.Guna2Panel7.SuspendLayout()
        Me.pn_LossError_TWD.SuspendLayout()
        Me.Guna2Panel8.SuspendLayout()
        Me.Guna2Panel9.SuspendLayout()
        Me.Guna2Panel10.SuspendLayout()
        Me.pn_LossError_USD.SuspendLayout()
        Me.Guna2Panel11.SuspendLayout()
        Me.Guna2Panel12.SuspendLayout()
        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        'InitializeComponentPart4 stops part-way through Guna2HtmlLabel31; the Loss/USD set is
        'finished here.
        Me.Guna2HtmlLabel31.Location = New System.Drawing.Point(30, 209)
        Me.Guna2HtmlLabel31.Name = "Guna2HtmlLabel31"
        Me.Guna2HtmlLabel31.Size = New System.Drawing.Size(90, 18)
        Me.Guna2HtmlLabel31.TabIndex = 9
        Me.Guna2HtmlLabel31.Text = "預估停損金額"
        '
        'TB_Loss_Action_USD
        '
        Me.TB_Loss_Action_USD.Location = New System.Drawing.Point(17, 227)
        Me.TB_Loss_Action_USD.MaxLength = 16
        Me.TB_Loss_Action_USD.Name = "TB_Loss_Action_USD"
        Me.TB_Loss_Action_USD.PlaceholderText = "系統自動計算"
        Me.TB_Loss_Action_USD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Loss_Action_USD.TabIndex = 10
        '
        'Lab_Loss_Target_USD
        '
        Me.Lab_Loss_Target_USD.Location = New System.Drawing.Point(30, 122)
        Me.Lab_Loss_Target_USD.Name = "Lab_Loss_Target_USD"
        Me.Lab_Loss_Target_USD.Size = New System.Drawing.Size(90, 18)
        Me.Lab_Loss_Target_USD.TabIndex = 5
        Me.Lab_Loss_Target_USD.Text = "目標金額($)*"
        '
        'TB_Loss_Target_USD
        '
        Me.TB_Loss_Target_USD.Location = New System.Drawing.Point(17, 140)
        Me.TB_Loss_Target_USD.MaxLength = 10
        Me.TB_Loss_Target_USD.Name = "TB_Loss_Target_USD"
        Me.TB_Loss_Target_USD.PlaceholderText = "虧損達多少金額，執行智能停損?"
        Me.TB_Loss_Target_USD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Loss_Target_USD.TabIndex = 6
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me
        Me.Guna2DragControl1.TransparentWhileDrag = False
        '
        'CTMoneymanagement
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1036, 740)
        Me.Controls.Add(Me.Guna2VScrollBar_Money)
        Me.Controls.Add(Me.FlowLayoutPanel_Money)
        Me.Controls.Add(Me.Btn_BackPage)
        Me.Controls.Add(Me.Guna2HtmlLabel22)
        Me.Controls.Add(Me.Guna2HtmlLabel30)
        Me.Controls.Add(Me.Label8)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(1036, 740)
        Me.MinimumSize = New System.Drawing.Size(1036, 740)
        Me.Name = "CTMoneymanagement"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "資金管理"
        Me.Guna2Panel12.ResumeLayout(False)
        Me.Guna2Panel12.PerformLayout()
        Me.Guna2Panel11.ResumeLayout(False)
        Me.Guna2Panel11.PerformLayout()
        Me.pn_LossError_USD.ResumeLayout(False)
        Me.pn_LossError_USD.PerformLayout()
        Me.Guna2Panel10.ResumeLayout(False)
        Me.Guna2Panel10.PerformLayout()
        Me.Guna2Panel9.ResumeLayout(False)
        Me.Guna2Panel9.PerformLayout()
        Me.Guna2Panel8.ResumeLayout(False)
        Me.Guna2Panel8.PerformLayout()
        Me.pn_LossError_TWD.ResumeLayout(False)
        Me.pn_LossError_TWD.PerformLayout()
        Me.Guna2Panel7.ResumeLayout(False)
        Me.Guna2Panel7.PerformLayout()
        Me.Guna2Panel5.ResumeLayout(False)
        Me.Guna2Panel5.PerformLayout()
        Me.Guna2Panel4.ResumeLayout(False)
        Me.Guna2Panel4.PerformLayout()
        Me.pn_WinError_USD.ResumeLayout(False)
        Me.pn_WinError_USD.PerformLayout()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.Guna2Panel6.ResumeLayout(False)
        Me.Guna2Panel6.PerformLayout()
        Me.Guna2Panel3.ResumeLayout(False)
        Me.Guna2Panel3.PerformLayout()
        Me.pn_WinError_TWD.ResumeLayout(False)
        Me.pn_WinError_TWD.PerformLayout()
        Me.Guna2Panel2.ResumeLayout(False)
        Me.Guna2Panel2.PerformLayout()
        Me.FlowLayoutPanel_Money.ResumeLayout(False)
        Me.FlowLayoutPanel_Money.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Btn_BackPage
        '
        Me.Btn_BackPage.Location = New System.Drawing.Point(12, 2)
        Me.Btn_BackPage.Name = "Btn_BackPage"
        Me.Btn_BackPage.Size = New System.Drawing.Size(42, 42)
        Me.Btn_BackPage.TabIndex = 0
        Me.Btn_BackPage.Text = "返回"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 31)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "資金管理"
        '
        'Guna2HtmlLabel30
        '
        Me.Guna2HtmlLabel30.AutoSize = False
        Me.Guna2HtmlLabel30.Location = New System.Drawing.Point(26, 80)
        Me.Guna2HtmlLabel30.Name = "Guna2HtmlLabel30"
        Me.Guna2HtmlLabel30.Size = New System.Drawing.Size(990, 18)
        Me.Guna2HtmlLabel30.TabIndex = 2
        Me.Guna2HtmlLabel30.Text = "依幣別（台幣 / 外幣）分別設定智慧停利與智能停損，啟用後僅在設定的時段內自動執行。"
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.AutoSize = False
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(26, 100)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(990, 18)
        Me.Guna2HtmlLabel22.TabIndex = 3
        Me.Guna2HtmlLabel22.Text = "「權益百分比」以帳戶權益數計算目標金額，「固定金額」直接以輸入的金額為目標。"
        '
        'FlowLayoutPanel_Money
        '
        Me.FlowLayoutPanel_Money.AutoScroll = True
        Me.FlowLayoutPanel_Money.Controls.Add(Me.Guna2Panel2)
        Me.FlowLayoutPanel_Money.Controls.Add(Me.Guna2Panel1)
        Me.FlowLayoutPanel_Money.Controls.Add(Me.Guna2Panel7)
        Me.FlowLayoutPanel_Money.Controls.Add(Me.Guna2Panel10)
        Me.FlowLayoutPanel_Money.Location = New System.Drawing.Point(8, 124)
        Me.FlowLayoutPanel_Money.Name = "FlowLayoutPanel_Money"
        Me.FlowLayoutPanel_Money.Size = New System.Drawing.Size(1016, 604)
        Me.FlowLayoutPanel_Money.TabIndex = 4
        '
        'Guna2VScrollBar_Money
        '
        Me.Guna2VScrollBar_Money.Location = New System.Drawing.Point(1025, 124)
        Me.Guna2VScrollBar_Money.Name = "Guna2VScrollBar_Money"
        Me.Guna2VScrollBar_Money.Size = New System.Drawing.Size(10, 604)
        Me.Guna2VScrollBar_Money.TabIndex = 5
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.Controls.Add(Me.CheckBox_OnlyWinClose_TWD)
        Me.Guna2Panel2.Controls.Add(Me.pn_WinError_TWD)
        Me.Guna2Panel2.Controls.Add(Me.Lab_Win_TargetMoney_TWD)
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Guna2Panel2.Controls.Add(Me.Guna2CircleButton1)
        Me.Guna2Panel2.Controls.Add(Me.Label3)
        Me.Guna2Panel2.Controls.Add(Me.Guna2Panel3)
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2Panel2.Controls.Add(Me.Guna2Panel6)
        Me.Guna2Panel2.Controls.Add(Me.Btn_Win_StartBtn_TWD)
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2Panel2.Controls.Add(Me.TB_Win_Action_TWD)
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2Panel2.Controls.Add(Me.TB_Win_Ratio_TWD)
        Me.Guna2Panel2.Controls.Add(Me.Lab_Win_Target_TWD)
        Me.Guna2Panel2.Controls.Add(Me.TB_Win_Target_TWD)
        Me.Guna2Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel2.TabIndex = 0
        '
        'CheckBox_OnlyWinClose_TWD
        '
        Me.CheckBox_OnlyWinClose_TWD.AutoSize = True
        Me.CheckBox_OnlyWinClose_TWD.Location = New System.Drawing.Point(186, 370)
        Me.CheckBox_OnlyWinClose_TWD.Name = "CheckBox_OnlyWinClose_TWD"
        Me.CheckBox_OnlyWinClose_TWD.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox_OnlyWinClose_TWD.TabIndex = 14
        Me.CheckBox_OnlyWinClose_TWD.Text = "清倉後繼續交易"
        Me.Guna2HtmlToolTip1.SetToolTip(Me.CheckBox_OnlyWinClose_TWD, "未勾選，若是有啟動，當符合條件即【全部平倉轉模擬單停止交易】<br>" & Global.Microsoft.VisualBasic.vbCrLf & "有勾選，若是有啟動，當符合條件即【全部平倉並繼續依訊號交易】")
        '
        'pn_WinError_TWD
        '
        Me.pn_WinError_TWD.Controls.Add(Me.Guna2ImageButton1)
        Me.pn_WinError_TWD.Controls.Add(Me.Lab_WinError_TWD)
        Me.pn_WinError_TWD.Location = New System.Drawing.Point(17, 43)
        Me.pn_WinError_TWD.Name = "pn_WinError_TWD"
        Me.pn_WinError_TWD.Size = New System.Drawing.Size(293, 26)
        Me.pn_WinError_TWD.TabIndex = 0
        Me.pn_WinError_TWD.Visible = False
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(3, -1)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton1.TabIndex = 0
        '
        'Lab_WinError_TWD
        '
        Me.Lab_WinError_TWD.AutoSize = False
        Me.Lab_WinError_TWD.Location = New System.Drawing.Point(29, 4)
        Me.Lab_WinError_TWD.Name = "Lab_WinError_TWD"
        Me.Lab_WinError_TWD.Size = New System.Drawing.Size(255, 16)
        Me.Lab_WinError_TWD.TabIndex = 1
        Me.Lab_WinError_TWD.Text = ""
        '
        'Lab_Win_TargetMoney_TWD
        '
        Me.Lab_Win_TargetMoney_TWD.AutoSize = False
        Me.Lab_Win_TargetMoney_TWD.Location = New System.Drawing.Point(129, 163)
        Me.Lab_Win_TargetMoney_TWD.Name = "Lab_Win_TargetMoney_TWD"
        Me.Lab_Win_TargetMoney_TWD.Size = New System.Drawing.Size(172, 18)
        Me.Lab_Win_TargetMoney_TWD.TabIndex = 4
        Me.Lab_Win_TargetMoney_TWD.Text = "目標金額 : "
        Me.Lab_Win_TargetMoney_TWD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.AutoSize = False
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(17, 46)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(293, 16)
        Me.Guna2HtmlLabel16.TabIndex = 1
        Me.Guna2HtmlLabel16.Text = "當浮動損益達目標金額時，啟動移動停利鎖定獲利"
        Me.Guna2HtmlLabel16.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CircleButton1
        '
        Me.Guna2CircleButton1.Location = New System.Drawing.Point(279, 10)
        Me.Guna2CircleButton1.Name = "Guna2CircleButton1"
        Me.Guna2CircleButton1.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton1.TabIndex = 15
        Me.Guna2CircleButton1.Text = "台幣"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(310, 26)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "智慧停利"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.Controls.Add(Me.Guna2VSeparator1)
        Me.Guna2Panel3.Controls.Add(Me.Btn_Win_Ratio_TWD)
        Me.Guna2Panel3.Controls.Add(Me.Btn_Win_Money_TWD)
        Me.Guna2Panel3.Location = New System.Drawing.Point(17, 70)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel3.TabIndex = 2
        '
        'Guna2VSeparator1
        '
        Me.Guna2VSeparator1.Location = New System.Drawing.Point(141, 12)
        Me.Guna2VSeparator1.Name = "Guna2VSeparator1"
        Me.Guna2VSeparator1.Size = New System.Drawing.Size(10, 22)
        Me.Guna2VSeparator1.TabIndex = 2
        '
        'Btn_Win_Ratio_TWD
        '
        Me.Btn_Win_Ratio_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Win_Ratio_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_Ratio_TWD.Location = New System.Drawing.Point(9, 7)
        Me.Btn_Win_Ratio_TWD.Name = "Btn_Win_Ratio_TWD"
        Me.Btn_Win_Ratio_TWD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Win_Ratio_TWD.TabIndex = 0
        Me.Btn_Win_Ratio_TWD.Text = "權益百分比"
        '
        'Btn_Win_Money_TWD
        '
        Me.Btn_Win_Money_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Win_Money_TWD.Checked = True
        Me.Btn_Win_Money_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_Money_TWD.Location = New System.Drawing.Point(153, 7)
        Me.Btn_Win_Money_TWD.Name = "Btn_Win_Money_TWD"
        Me.Btn_Win_Money_TWD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Win_Money_TWD.TabIndex = 1
        Me.Btn_Win_Money_TWD.Text = "固定金額"
        '
        'Lab_Win_Target_TWD
        '
        Me.Lab_Win_Target_TWD.Location = New System.Drawing.Point(30, 122)
        Me.Lab_Win_Target_TWD.Name = "Lab_Win_Target_TWD"
        Me.Lab_Win_Target_TWD.Size = New System.Drawing.Size(90, 18)
        Me.Lab_Win_Target_TWD.TabIndex = 5
        Me.Lab_Win_Target_TWD.Text = "目標金額(元)*"
        '
        'TB_Win_Target_TWD
        '
        Me.TB_Win_Target_TWD.Location = New System.Drawing.Point(17, 140)
        Me.TB_Win_Target_TWD.MaxLength = 10
        Me.TB_Win_Target_TWD.Name = "TB_Win_Target_TWD"
        Me.TB_Win_Target_TWD.PlaceholderText = "預計達多少金額，啟動移動停利?"
        Me.TB_Win_Target_TWD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Win_Target_TWD.TabIndex = 6
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(30, 181)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(146, 18)
        Me.Guna2HtmlLabel10.TabIndex = 7
        Me.Guna2HtmlLabel10.Text = "鎖定獲利(0.1~100%)*"
        '
        'TB_Win_Ratio_TWD
        '
        Me.TB_Win_Ratio_TWD.Location = New System.Drawing.Point(17, 199)
        Me.TB_Win_Ratio_TWD.MaxLength = 4
        Me.TB_Win_Ratio_TWD.Name = "TB_Win_Ratio_TWD"
        Me.TB_Win_Ratio_TWD.PlaceholderText = "請輸入0.1~100"
        Me.TB_Win_Ratio_TWD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Win_Ratio_TWD.TabIndex = 8
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(30, 240)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(90, 18)
        Me.Guna2HtmlLabel9.TabIndex = 9
        Me.Guna2HtmlLabel9.Text = "預估停利金額"
        '
        'TB_Win_Action_TWD
        '
        Me.TB_Win_Action_TWD.Location = New System.Drawing.Point(17, 258)
        Me.TB_Win_Action_TWD.MaxLength = 16
        Me.TB_Win_Action_TWD.Name = "TB_Win_Action_TWD"
        Me.TB_Win_Action_TWD.PlaceholderText = "系統自動計算"
        Me.TB_Win_Action_TWD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Win_Action_TWD.TabIndex = 10
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(30, 297)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(120, 16)
        Me.Guna2HtmlLabel5.TabIndex = 11
        Me.Guna2HtmlLabel5.Text = "在此時段執行停利*"
        '
        'Guna2Panel6
        '
        Me.Guna2Panel6.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2Panel6.Controls.Add(Me.TB_Win_Stop_MM_TWD)
        Me.Guna2Panel6.Controls.Add(Me.TB_Win_Stop_HH_TWD)
        Me.Guna2Panel6.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2Panel6.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2Panel6.Controls.Add(Me.TB_Win_Start_MM_TWD)
        Me.Guna2Panel6.Controls.Add(Me.TB_Win_Start_HH_TWD)
        Me.Guna2Panel6.Location = New System.Drawing.Point(17, 304)
        Me.Guna2Panel6.Name = "Guna2Panel6"
        Me.Guna2Panel6.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel6.TabIndex = 12
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(214, 10)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel6.TabIndex = 5
        Me.Guna2HtmlLabel6.Text = ":"
        '
        'TB_Win_Stop_MM_TWD
        '
        Me.TB_Win_Stop_MM_TWD.DefaultText = "00"
        Me.TB_Win_Stop_MM_TWD.Location = New System.Drawing.Point(227, 10)
        Me.TB_Win_Stop_MM_TWD.MaxLength = 2
        Me.TB_Win_Stop_MM_TWD.Name = "TB_Win_Stop_MM_TWD"
        Me.TB_Win_Stop_MM_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Stop_MM_TWD.TabIndex = 3
        Me.TB_Win_Stop_MM_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Win_Stop_HH_TWD
        '
        Me.TB_Win_Stop_HH_TWD.DefaultText = "00"
        Me.TB_Win_Stop_HH_TWD.Location = New System.Drawing.Point(158, 10)
        Me.TB_Win_Stop_HH_TWD.MaxLength = 2
        Me.TB_Win_Stop_HH_TWD.Name = "TB_Win_Stop_HH_TWD"
        Me.TB_Win_Stop_HH_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Stop_HH_TWD.TabIndex = 2
        Me.TB_Win_Stop_HH_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(140, 10)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(16, 27)
        Me.Guna2HtmlLabel7.TabIndex = 6
        Me.Guna2HtmlLabel7.Text = "~"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(72, 10)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel8.TabIndex = 4
        Me.Guna2HtmlLabel8.Text = ":"
        '
        'TB_Win_Start_MM_TWD
        '
        Me.TB_Win_Start_MM_TWD.DefaultText = "00"
        Me.TB_Win_Start_MM_TWD.Location = New System.Drawing.Point(86, 10)
        Me.TB_Win_Start_MM_TWD.MaxLength = 2
        Me.TB_Win_Start_MM_TWD.Name = "TB_Win_Start_MM_TWD"
        Me.TB_Win_Start_MM_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Start_MM_TWD.TabIndex = 1
        Me.TB_Win_Start_MM_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Win_Start_HH_TWD
        '
        Me.TB_Win_Start_HH_TWD.DefaultText = "00"
        Me.TB_Win_Start_HH_TWD.Location = New System.Drawing.Point(16, 10)
        Me.TB_Win_Start_HH_TWD.MaxLength = 2
        Me.TB_Win_Start_HH_TWD.Name = "TB_Win_Start_HH_TWD"
        Me.TB_Win_Start_HH_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Start_HH_TWD.TabIndex = 0
        Me.TB_Win_Start_HH_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Win_StartBtn_TWD
        '
        Me.Btn_Win_StartBtn_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Win_StartBtn_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_StartBtn_TWD.Location = New System.Drawing.Point(33, 361)
        Me.Btn_Win_StartBtn_TWD.Name = "Btn_Win_StartBtn_TWD"
        Me.Btn_Win_StartBtn_TWD.Size = New System.Drawing.Size(143, 36)
        Me.Btn_Win_StartBtn_TWD.TabIndex = 13
        Me.Btn_Win_StartBtn_TWD.Text = "啟用智慧停利"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.CheckBox_OnlyWinClose_USD)
        Me.Guna2Panel1.Controls.Add(Me.pn_WinError_USD)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Win_TargetMoney_USD)
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CircleButton2)
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2Panel4)
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2Panel1.Controls.Add(Me.Guna2Panel5)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Win_StartBtn_USD)
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2Panel1.Controls.Add(Me.TB_Win_Action_USD)
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2Panel1.Controls.Add(Me.TB_Win_Ratio_USD)
        Me.Guna2Panel1.Controls.Add(Me.Lab_Win_Target_USD)
        Me.Guna2Panel1.Controls.Add(Me.TB_Win_Target_USD)
        Me.Guna2Panel1.Location = New System.Drawing.Point(332, 0)
        Me.Guna2Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel1.TabIndex = 1
        '
        'CheckBox_OnlyWinClose_USD
        '
        Me.CheckBox_OnlyWinClose_USD.AutoSize = True
        Me.CheckBox_OnlyWinClose_USD.Location = New System.Drawing.Point(186, 370)
        Me.CheckBox_OnlyWinClose_USD.Name = "CheckBox_OnlyWinClose_USD"
        Me.CheckBox_OnlyWinClose_USD.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox_OnlyWinClose_USD.TabIndex = 14
        Me.CheckBox_OnlyWinClose_USD.Text = "清倉後繼續交易"
        Me.Guna2HtmlToolTip1.SetToolTip(Me.CheckBox_OnlyWinClose_USD, "未勾選，若是有啟動，當符合條件即【全部平倉轉模擬單停止交易】<br>" & Global.Microsoft.VisualBasic.vbCrLf & "有勾選，若是有啟動，當符合條件即【全部平倉並繼續依訊號交易】")
        '
        'pn_WinError_USD
        '
        Me.pn_WinError_USD.Controls.Add(Me.Guna2ImageButton2)
        Me.pn_WinError_USD.Controls.Add(Me.Lab_WinError_USD)
        Me.pn_WinError_USD.Location = New System.Drawing.Point(17, 43)
        Me.pn_WinError_USD.Name = "pn_WinError_USD"
        Me.pn_WinError_USD.Size = New System.Drawing.Size(293, 26)
        Me.pn_WinError_USD.TabIndex = 0
        Me.pn_WinError_USD.Visible = False
        '
        'Guna2ImageButton2
        '
        Me.Guna2ImageButton2.Location = New System.Drawing.Point(3, -1)
        Me.Guna2ImageButton2.Name = "Guna2ImageButton2"
        Me.Guna2ImageButton2.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton2.TabIndex = 0
        '
        'Lab_WinError_USD
        '
        Me.Lab_WinError_USD.AutoSize = False
        Me.Lab_WinError_USD.Location = New System.Drawing.Point(29, 4)
        Me.Lab_WinError_USD.Name = "Lab_WinError_USD"
        Me.Lab_WinError_USD.Size = New System.Drawing.Size(255, 16)
        Me.Lab_WinError_USD.TabIndex = 1
        Me.Lab_WinError_USD.Text = ""
        '
        'Lab_Win_TargetMoney_USD
        '
        Me.Lab_Win_TargetMoney_USD.AutoSize = False
        Me.Lab_Win_TargetMoney_USD.Location = New System.Drawing.Point(129, 163)
        Me.Lab_Win_TargetMoney_USD.Name = "Lab_Win_TargetMoney_USD"
        Me.Lab_Win_TargetMoney_USD.Size = New System.Drawing.Size(172, 18)
        Me.Lab_Win_TargetMoney_USD.TabIndex = 4
        Me.Lab_Win_TargetMoney_USD.Text = "目標金額 : "
        Me.Lab_Win_TargetMoney_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.AutoSize = False
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(17, 46)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(293, 16)
        Me.Guna2HtmlLabel2.TabIndex = 1
        Me.Guna2HtmlLabel2.Text = "當浮動損益達目標金額時，啟動移動停利鎖定獲利"
        Me.Guna2HtmlLabel2.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CircleButton2
        '
        Me.Guna2CircleButton2.Location = New System.Drawing.Point(279, 10)
        Me.Guna2CircleButton2.Name = "Guna2CircleButton2"
        Me.Guna2CircleButton2.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton2.TabIndex = 15
        Me.Guna2CircleButton2.Text = "外幣"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 26)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "智慧停利"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel4
        '
        Me.Guna2Panel4.Controls.Add(Me.Guna2VSeparator2)
        Me.Guna2Panel4.Controls.Add(Me.Btn_Win_Ratio_USD)
        Me.Guna2Panel4.Controls.Add(Me.Btn_Win_Money_USD)
        Me.Guna2Panel4.Location = New System.Drawing.Point(17, 70)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel4.TabIndex = 2
        '
        'Guna2VSeparator2
        '
        Me.Guna2VSeparator2.Location = New System.Drawing.Point(141, 12)
        Me.Guna2VSeparator2.Name = "Guna2VSeparator2"
        Me.Guna2VSeparator2.Size = New System.Drawing.Size(10, 22)
        Me.Guna2VSeparator2.TabIndex = 2
        '
        'Btn_Win_Ratio_USD
        '
        Me.Btn_Win_Ratio_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Win_Ratio_USD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_Ratio_USD.Location = New System.Drawing.Point(9, 7)
        Me.Btn_Win_Ratio_USD.Name = "Btn_Win_Ratio_USD"
        Me.Btn_Win_Ratio_USD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Win_Ratio_USD.TabIndex = 0
        Me.Btn_Win_Ratio_USD.Text = "權益百分比"
        '
        'Btn_Win_Money_USD
        '
        Me.Btn_Win_Money_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Win_Money_USD.Checked = True
        Me.Btn_Win_Money_USD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_Money_USD.Location = New System.Drawing.Point(153, 7)
        Me.Btn_Win_Money_USD.Name = "Btn_Win_Money_USD"
        Me.Btn_Win_Money_USD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Win_Money_USD.TabIndex = 1
        Me.Btn_Win_Money_USD.Text = "固定金額"
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(30, 230)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(90, 18)
        Me.Guna2HtmlLabel13.TabIndex = 9
        Me.Guna2HtmlLabel13.Text = "預估停利金額"
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(30, 297)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(120, 16)
        Me.Guna2HtmlLabel3.TabIndex = 11
        Me.Guna2HtmlLabel3.Text = "在此時段執行停利*"
        '
        'Guna2Panel5
        '
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2Panel5.Controls.Add(Me.TB_Win_Stop_MM_USD)
        Me.Guna2Panel5.Controls.Add(Me.TB_Win_Stop_HH_USD)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2Panel5.Controls.Add(Me.TB_Win_Start_MM_USD)
        Me.Guna2Panel5.Controls.Add(Me.TB_Win_Start_HH_USD)
        Me.Guna2Panel5.Location = New System.Drawing.Point(17, 304)
        Me.Guna2Panel5.Name = "Guna2Panel5"
        Me.Guna2Panel5.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel5.TabIndex = 12
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(214, 10)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel4.TabIndex = 5
        Me.Guna2HtmlLabel4.Text = ":"
        '
        'TB_Win_Stop_MM_USD
        '
        Me.TB_Win_Stop_MM_USD.DefaultText = "00"
        Me.TB_Win_Stop_MM_USD.Location = New System.Drawing.Point(227, 10)
        Me.TB_Win_Stop_MM_USD.MaxLength = 2
        Me.TB_Win_Stop_MM_USD.Name = "TB_Win_Stop_MM_USD"
        Me.TB_Win_Stop_MM_USD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Stop_MM_USD.TabIndex = 3
        Me.TB_Win_Stop_MM_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Win_Stop_HH_USD
        '
        Me.TB_Win_Stop_HH_USD.DefaultText = "00"
        Me.TB_Win_Stop_HH_USD.Location = New System.Drawing.Point(158, 10)
        Me.TB_Win_Stop_HH_USD.MaxLength = 2
        Me.TB_Win_Stop_HH_USD.Name = "TB_Win_Stop_HH_USD"
        Me.TB_Win_Stop_HH_USD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Stop_HH_USD.TabIndex = 2
        Me.TB_Win_Stop_HH_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(140, 10)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(16, 27)
        Me.Guna2HtmlLabel11.TabIndex = 6
        Me.Guna2HtmlLabel11.Text = "~"
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(72, 10)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel12.TabIndex = 4
        Me.Guna2HtmlLabel12.Text = ":"
        '
        'TB_Win_Start_MM_USD
        '
        Me.TB_Win_Start_MM_USD.DefaultText = "00"
        Me.TB_Win_Start_MM_USD.Location = New System.Drawing.Point(86, 10)
        Me.TB_Win_Start_MM_USD.MaxLength = 2
        Me.TB_Win_Start_MM_USD.Name = "TB_Win_Start_MM_USD"
        Me.TB_Win_Start_MM_USD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Start_MM_USD.TabIndex = 1
        Me.TB_Win_Start_MM_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Win_Start_HH_USD
        '
        Me.TB_Win_Start_HH_USD.DefaultText = "00"
        Me.TB_Win_Start_HH_USD.Location = New System.Drawing.Point(16, 10)
        Me.TB_Win_Start_HH_USD.MaxLength = 2
        Me.TB_Win_Start_HH_USD.Name = "TB_Win_Start_HH_USD"
        Me.TB_Win_Start_HH_USD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Win_Start_HH_USD.TabIndex = 0
        Me.TB_Win_Start_HH_USD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Win_StartBtn_USD
        '
        Me.Btn_Win_StartBtn_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Win_StartBtn_USD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Win_StartBtn_USD.Location = New System.Drawing.Point(33, 361)
        Me.Btn_Win_StartBtn_USD.Name = "Btn_Win_StartBtn_USD"
        Me.Btn_Win_StartBtn_USD.Size = New System.Drawing.Size(143, 36)
        Me.Btn_Win_StartBtn_USD.TabIndex = 13
        Me.Btn_Win_StartBtn_USD.Text = "啟用智慧停利"
        '
        'Guna2Panel7
        '
        Me.Guna2Panel7.Controls.Add(Me.CheckBox_OnlyLossClose_TWD)
        Me.Guna2Panel7.Controls.Add(Me.pn_LossError_TWD)
        Me.Guna2Panel7.Controls.Add(Me.Lab_Loss_TargetMoney_TWD)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2Panel7.Controls.Add(Me.Guna2CircleButton3)
        Me.Guna2Panel7.Controls.Add(Me.Label2)
        Me.Guna2Panel7.Controls.Add(Me.Guna2Panel8)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Guna2Panel7.Controls.Add(Me.Guna2Panel9)
        Me.Guna2Panel7.Controls.Add(Me.Btn_Loss_StartBtn_TWD)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2Panel7.Controls.Add(Me.TB_Loss_Action_TWD)
        Me.Guna2Panel7.Controls.Add(Me.Lab_Loss_Target_TWD)
        Me.Guna2Panel7.Controls.Add(Me.TB_Loss_Target_TWD)
        Me.Guna2Panel7.Location = New System.Drawing.Point(664, 0)
        Me.Guna2Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel7.Name = "Guna2Panel7"
        Me.Guna2Panel7.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel7.TabIndex = 2
        '
        'CheckBox_OnlyLossClose_TWD
        '
        Me.CheckBox_OnlyLossClose_TWD.AutoSize = True
        Me.CheckBox_OnlyLossClose_TWD.Location = New System.Drawing.Point(186, 370)
        Me.CheckBox_OnlyLossClose_TWD.Name = "CheckBox_OnlyLossClose_TWD"
        Me.CheckBox_OnlyLossClose_TWD.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox_OnlyLossClose_TWD.TabIndex = 14
        Me.CheckBox_OnlyLossClose_TWD.Text = "清倉後繼續交易"
        Me.Guna2HtmlToolTip1.SetToolTip(Me.CheckBox_OnlyLossClose_TWD, "未勾選，若是有啟動，當符合條件即【全部平倉轉模擬單停止交易】<br>" & Global.Microsoft.VisualBasic.vbCrLf & "有勾選，若是有啟動，當符合條件即【全部平倉並繼續依訊號交易】")
        '
        'pn_LossError_TWD
        '
        Me.pn_LossError_TWD.Controls.Add(Me.Guna2ImageButton3)
        Me.pn_LossError_TWD.Controls.Add(Me.Lab_LossError_TWD)
        Me.pn_LossError_TWD.Location = New System.Drawing.Point(17, 43)
        Me.pn_LossError_TWD.Name = "pn_LossError_TWD"
        Me.pn_LossError_TWD.Size = New System.Drawing.Size(293, 26)
        Me.pn_LossError_TWD.TabIndex = 0
        Me.pn_LossError_TWD.Visible = False
        '
        'Guna2ImageButton3
        '
        Me.Guna2ImageButton3.Location = New System.Drawing.Point(3, -1)
        Me.Guna2ImageButton3.Name = "Guna2ImageButton3"
        Me.Guna2ImageButton3.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton3.TabIndex = 0
        '
        'Lab_LossError_TWD
        '
        Me.Lab_LossError_TWD.AutoSize = False
        Me.Lab_LossError_TWD.Location = New System.Drawing.Point(29, 4)
        Me.Lab_LossError_TWD.Name = "Lab_LossError_TWD"
        Me.Lab_LossError_TWD.Size = New System.Drawing.Size(255, 16)
        Me.Lab_LossError_TWD.TabIndex = 1
        Me.Lab_LossError_TWD.Text = ""
        '
        'Lab_Loss_TargetMoney_TWD
        '
        Me.Lab_Loss_TargetMoney_TWD.AutoSize = False
        Me.Lab_Loss_TargetMoney_TWD.Location = New System.Drawing.Point(129, 163)
        Me.Lab_Loss_TargetMoney_TWD.Name = "Lab_Loss_TargetMoney_TWD"
        Me.Lab_Loss_TargetMoney_TWD.Size = New System.Drawing.Size(172, 18)
        Me.Lab_Loss_TargetMoney_TWD.TabIndex = 4
        Me.Lab_Loss_TargetMoney_TWD.Text = "目標金額 : "
        Me.Lab_Loss_TargetMoney_TWD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.AutoSize = False
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(17, 46)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(293, 16)
        Me.Guna2HtmlLabel15.TabIndex = 1
        Me.Guna2HtmlLabel15.Text = "當浮動損益達預估停損金額時，全部清倉並改模擬交易"
        Me.Guna2HtmlLabel15.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CircleButton3
        '
        Me.Guna2CircleButton3.Location = New System.Drawing.Point(279, 10)
        Me.Guna2CircleButton3.Name = "Guna2CircleButton3"
        Me.Guna2CircleButton3.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton3.TabIndex = 15
        Me.Guna2CircleButton3.Text = "台幣"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 26)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "智能停損"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel8
        '
        Me.Guna2Panel8.Controls.Add(Me.Guna2VSeparator3)
        Me.Guna2Panel8.Controls.Add(Me.Btn_Loss_Ratio_TWD)
        Me.Guna2Panel8.Controls.Add(Me.Btn_Loss_Money_TWD)
        Me.Guna2Panel8.Location = New System.Drawing.Point(17, 70)
        Me.Guna2Panel8.Name = "Guna2Panel8"
        Me.Guna2Panel8.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel8.TabIndex = 2
        '
        'Guna2VSeparator3
        '
        Me.Guna2VSeparator3.Location = New System.Drawing.Point(141, 12)
        Me.Guna2VSeparator3.Name = "Guna2VSeparator3"
        Me.Guna2VSeparator3.Size = New System.Drawing.Size(10, 22)
        Me.Guna2VSeparator3.TabIndex = 2
        '
        'Btn_Loss_Ratio_TWD
        '
        Me.Btn_Loss_Ratio_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Loss_Ratio_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Loss_Ratio_TWD.Location = New System.Drawing.Point(9, 7)
        Me.Btn_Loss_Ratio_TWD.Name = "Btn_Loss_Ratio_TWD"
        Me.Btn_Loss_Ratio_TWD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Loss_Ratio_TWD.TabIndex = 0
        Me.Btn_Loss_Ratio_TWD.Text = "權益百分比"
        '
        'Btn_Loss_Money_TWD
        '
        Me.Btn_Loss_Money_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Loss_Money_TWD.Checked = True
        Me.Btn_Loss_Money_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Loss_Money_TWD.Location = New System.Drawing.Point(153, 7)
        Me.Btn_Loss_Money_TWD.Name = "Btn_Loss_Money_TWD"
        Me.Btn_Loss_Money_TWD.Size = New System.Drawing.Size(131, 32)
        Me.Btn_Loss_Money_TWD.TabIndex = 1
        Me.Btn_Loss_Money_TWD.Text = "固定金額"
        '
        'Lab_Loss_Target_TWD
        '
        Me.Lab_Loss_Target_TWD.Location = New System.Drawing.Point(30, 122)
        Me.Lab_Loss_Target_TWD.Name = "Lab_Loss_Target_TWD"
        Me.Lab_Loss_Target_TWD.Size = New System.Drawing.Size(90, 18)
        Me.Lab_Loss_Target_TWD.TabIndex = 5
        Me.Lab_Loss_Target_TWD.Text = "目標金額(元)*"
        '
        'TB_Loss_Target_TWD
        '
        Me.TB_Loss_Target_TWD.Location = New System.Drawing.Point(17, 140)
        Me.TB_Loss_Target_TWD.MaxLength = 10
        Me.TB_Loss_Target_TWD.Name = "TB_Loss_Target_TWD"
        Me.TB_Loss_Target_TWD.PlaceholderText = "虧損達多少金額，執行智能停損?"
        Me.TB_Loss_Target_TWD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Loss_Target_TWD.TabIndex = 6
        '
        'Guna2HtmlLabel21
        '
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(30, 209)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(90, 18)
        Me.Guna2HtmlLabel21.TabIndex = 9
        Me.Guna2HtmlLabel21.Text = "預估停損金額"
        '
        'TB_Loss_Action_TWD
        '
        Me.TB_Loss_Action_TWD.Location = New System.Drawing.Point(17, 227)
        Me.TB_Loss_Action_TWD.MaxLength = 16
        Me.TB_Loss_Action_TWD.Name = "TB_Loss_Action_TWD"
        Me.TB_Loss_Action_TWD.PlaceholderText = "系統自動計算"
        Me.TB_Loss_Action_TWD.Size = New System.Drawing.Size(293, 36)
        Me.TB_Loss_Action_TWD.TabIndex = 10
        '
        'Guna2HtmlLabel17
        '
        Me.Guna2HtmlLabel17.Location = New System.Drawing.Point(30, 297)
        Me.Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Me.Guna2HtmlLabel17.Size = New System.Drawing.Size(120, 16)
        Me.Guna2HtmlLabel17.TabIndex = 11
        Me.Guna2HtmlLabel17.Text = "在此時段執行停損*"
        '
        'Guna2Panel9
        '
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2Panel9.Controls.Add(Me.TB_Loss_Stop_MM_TWD)
        Me.Guna2Panel9.Controls.Add(Me.TB_Loss_Stop_HH_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel19)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2Panel9.Controls.Add(Me.TB_Loss_Start_MM_TWD)
        Me.Guna2Panel9.Controls.Add(Me.TB_Loss_Start_HH_TWD)
        Me.Guna2Panel9.Location = New System.Drawing.Point(17, 304)
        Me.Guna2Panel9.Name = "Guna2Panel9"
        Me.Guna2Panel9.Size = New System.Drawing.Size(293, 46)
        Me.Guna2Panel9.TabIndex = 12
        '
        'Guna2HtmlLabel18
        '
        Me.Guna2HtmlLabel18.Location = New System.Drawing.Point(214, 10)
        Me.Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Me.Guna2HtmlLabel18.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel18.TabIndex = 5
        Me.Guna2HtmlLabel18.Text = ":"
        '
        'TB_Loss_Stop_MM_TWD
        '
        Me.TB_Loss_Stop_MM_TWD.DefaultText = "00"
        Me.TB_Loss_Stop_MM_TWD.Location = New System.Drawing.Point(227, 10)
        Me.TB_Loss_Stop_MM_TWD.MaxLength = 2
        Me.TB_Loss_Stop_MM_TWD.Name = "TB_Loss_Stop_MM_TWD"
        Me.TB_Loss_Stop_MM_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Loss_Stop_MM_TWD.TabIndex = 3
        Me.TB_Loss_Stop_MM_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Loss_Stop_HH_TWD
        '
        Me.TB_Loss_Stop_HH_TWD.DefaultText = "00"
        Me.TB_Loss_Stop_HH_TWD.Location = New System.Drawing.Point(158, 10)
        Me.TB_Loss_Stop_HH_TWD.MaxLength = 2
        Me.TB_Loss_Stop_HH_TWD.Name = "TB_Loss_Stop_HH_TWD"
        Me.TB_Loss_Stop_HH_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Loss_Stop_HH_TWD.TabIndex = 2
        Me.TB_Loss_Stop_HH_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2HtmlLabel19
        '
        Me.Guna2HtmlLabel19.Location = New System.Drawing.Point(140, 10)
        Me.Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Me.Guna2HtmlLabel19.Size = New System.Drawing.Size(16, 27)
        Me.Guna2HtmlLabel19.TabIndex = 6
        Me.Guna2HtmlLabel19.Text = "~"
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(72, 10)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(8, 27)
        Me.Guna2HtmlLabel20.TabIndex = 4
        Me.Guna2HtmlLabel20.Text = ":"
        '
        'TB_Loss_Start_MM_TWD
        '
        Me.TB_Loss_Start_MM_TWD.DefaultText = "00"
        Me.TB_Loss_Start_MM_TWD.Location = New System.Drawing.Point(86, 10)
        Me.TB_Loss_Start_MM_TWD.MaxLength = 2
        Me.TB_Loss_Start_MM_TWD.Name = "TB_Loss_Start_MM_TWD"
        Me.TB_Loss_Start_MM_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Loss_Start_MM_TWD.TabIndex = 1
        Me.TB_Loss_Start_MM_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Loss_Start_HH_TWD
        '
        Me.TB_Loss_Start_HH_TWD.DefaultText = "00"
        Me.TB_Loss_Start_HH_TWD.Location = New System.Drawing.Point(16, 10)
        Me.TB_Loss_Start_HH_TWD.MaxLength = 2
        Me.TB_Loss_Start_HH_TWD.Name = "TB_Loss_Start_HH_TWD"
        Me.TB_Loss_Start_HH_TWD.Size = New System.Drawing.Size(50, 30)
        Me.TB_Loss_Start_HH_TWD.TabIndex = 0
        Me.TB_Loss_Start_HH_TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Loss_StartBtn_TWD
        '
        Me.Btn_Loss_StartBtn_TWD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Loss_StartBtn_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Loss_StartBtn_TWD.Location = New System.Drawing.Point(33, 361)
        Me.Btn_Loss_StartBtn_TWD.Name = "Btn_Loss_StartBtn_TWD"
        Me.Btn_Loss_StartBtn_TWD.Size = New System.Drawing.Size(143, 36)
        Me.Btn_Loss_StartBtn_TWD.TabIndex = 13
        Me.Btn_Loss_StartBtn_TWD.Text = "啟用智能停損"
    End Sub

End Class
