Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTMoneymanagement))
        TB_Win_Action_USD.Animated = True
        TB_Win_Action_USD.BackColor = Color.Transparent
        TB_Win_Action_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Win_Action_USD.BorderRadius = 6
        TB_Win_Action_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Win_Action_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Win_Action_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Win_Action_USD.DefaultText = ""
        TB_Win_Action_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Win_Action_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Win_Action_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Action_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Action_USD.FillColor = Color.FromArgb(241, 245, 254)
        TB_Win_Action_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Action_USD.Font = New Font("微軟正黑體", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        TB_Win_Action_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Win_Action_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Action_USD.HoverState.FillColor = Color.Transparent
        TB_Win_Action_USD.ImeMode = ImeMode.Disable
        TB_Win_Action_USD.Location = New Point(17, 248)
        TB_Win_Action_USD.MaxLength = 16
        TB_Win_Action_USD.Name = "TB_Win_Action_USD"
        TB_Win_Action_USD.PasswordChar = ChrW(0)
        TB_Win_Action_USD.PlaceholderText = "系統自動計算"
        TB_Win_Action_USD.SelectedText = ""
        TB_Win_Action_USD.ShadowDecoration.Enabled = True
        TB_Win_Action_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Win_Action_USD.Size = New Size(293, 46)
        TB_Win_Action_USD.TabIndex = 11241
        TB_Win_Action_USD.TextOffset = New Point(5, 0)
        Guna2HtmlLabel14.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel14.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel14.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel14.IsSelectionEnabled = False
        Guna2HtmlLabel14.Location = New Point(30, 181)
        Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Guna2HtmlLabel14.Size = New Size(146, 18)
        Guna2HtmlLabel14.TabIndex = 11240
        Guna2HtmlLabel14.TabStop = False
        Guna2HtmlLabel14.Text = "鎖定獲利獲利(0.1~100%)* "
        Guna2HtmlLabel14.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        TB_Win_Ratio_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Win_Ratio_USD.Animated = True
        TB_Win_Ratio_USD.BackColor = Color.Transparent
        TB_Win_Ratio_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Win_Ratio_USD.BorderRadius = 6
        TB_Win_Ratio_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Win_Ratio_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Win_Ratio_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Win_Ratio_USD.DefaultText = ""
        TB_Win_Ratio_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Win_Ratio_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Win_Ratio_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Ratio_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Ratio_USD.FillColor = Color.FromArgb(241, 245, 254)
        TB_Win_Ratio_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Ratio_USD.Font = New Font("微軟正黑體", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        TB_Win_Ratio_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Win_Ratio_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Ratio_USD.HoverState.FillColor = Color.Transparent
        TB_Win_Ratio_USD.ImeMode = ImeMode.Disable
        TB_Win_Ratio_USD.Location = New Point(17, 189)
        TB_Win_Ratio_USD.MaxLength = 4
        TB_Win_Ratio_USD.Name = "TB_Win_Ratio_USD"
        TB_Win_Ratio_USD.PasswordChar = ChrW(0)
        TB_Win_Ratio_USD.PlaceholderText = "請輸入0.1~100"
        TB_Win_Ratio_USD.SelectedText = ""
        TB_Win_Ratio_USD.ShadowDecoration.Enabled = True
        TB_Win_Ratio_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Win_Ratio_USD.Size = New Size(293, 46)
        TB_Win_Ratio_USD.TabIndex = 11239
        TB_Win_Ratio_USD.TextOffset = New Point(5, 0)
        Lab_Win_Target_USD.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Lab_Win_Target_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Win_Target_USD.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lab_Win_Target_USD.ForeColor = Color.FromArgb(135, 141, 150)
        Lab_Win_Target_USD.ImeMode = ImeMode.Disable
        Lab_Win_Target_USD.IsSelectionEnabled = False
        Lab_Win_Target_USD.Location = New Point(30, 122)
        Lab_Win_Target_USD.Name = "Lab_Win_Target_USD"
        Lab_Win_Target_USD.Size = New Size(71, 18)
        Lab_Win_Target_USD.TabIndex = 11238
        Lab_Win_Target_USD.TabStop = False
        Lab_Win_Target_USD.Text = "目標金額($)*"
        Lab_Win_Target_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        TB_Win_Target_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Win_Target_USD.Animated = True
        TB_Win_Target_USD.BackColor = Color.Transparent
        TB_Win_Target_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Win_Target_USD.BorderRadius = 6
        TB_Win_Target_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Win_Target_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Win_Target_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Win_Target_USD.DefaultText = ""
        TB_Win_Target_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Win_Target_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Win_Target_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Target_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Win_Target_USD.FillColor = Color.FromArgb(241, 245, 254)
        TB_Win_Target_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Target_USD.Font = New Font("微軟正黑體", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        TB_Win_Target_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Win_Target_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Win_Target_USD.HoverState.FillColor = Color.Transparent
        TB_Win_Target_USD.ImeMode = ImeMode.Disable
        TB_Win_Target_USD.Location = New Point(17, 130)
        TB_Win_Target_USD.MaxLength = 10
        TB_Win_Target_USD.Name = "TB_Win_Target_USD"
        TB_Win_Target_USD.PasswordChar = ChrW(0)
        TB_Win_Target_USD.PlaceholderText = "預計達多少金額，啟動移動停利?"
        TB_Win_Target_USD.SelectedText = ""
        TB_Win_Target_USD.ShadowDecoration.Enabled = True
        TB_Win_Target_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Win_Target_USD.Size = New Size(293, 46)
        TB_Win_Target_USD.TabIndex = 11237
        TB_Win_Target_USD.TextOffset = New Point(5, 0)
        Guna2Panel10.BackColor = Color.Transparent
        Guna2Panel10.BackgroundImage = CType(resources.GetObject("Guna2Panel10.BackgroundImage"), Image)
        Guna2Panel10.BackgroundImageLayout = ImageLayout.Stretch
        Guna2Panel10.BorderColor = Color.FromArgb(62, 73, 91)
        Guna2Panel10.BorderRadius = 22
        Guna2Panel10.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Panel10.Controls.Add(CheckBox_OnlyLossClose_USD)
        Guna2Panel10.Controls.Add(pn_LossError_USD)
        Guna2Panel10.Controls.Add(Lab_Loss_TargetMoney_USD)
        Guna2Panel10.Controls.Add(Guna2HtmlLabel25)
        Guna2Panel10.Controls.Add(Guna2CircleButton4)
        Guna2Panel10.Controls.Add(Label4)
        Guna2Panel10.Controls.Add(Guna2Panel11)
        Guna2Panel10.Controls.Add(Guna2HtmlLabel26)
        Guna2Panel10.Controls.Add(Guna2Panel12)
        Guna2Panel10.Controls.Add(Btn_Loss_StartBtn_USD)
        Guna2Panel10.Controls.Add(Guna2HtmlLabel31)
        Guna2Panel10.Controls.Add(TB_Loss_Action_USD)
        Guna2Panel10.Controls.Add(Lab_Loss_Target_USD)
        Guna2Panel10.Controls.Add(TB_Loss_Target_USD)
        Guna2Panel10.CustomBorderColor = Color.FromArgb(62, 73, 91)
        Guna2Transition1.SetDecoration(Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel10.FillColor = Color.Transparent
        Guna2Panel10.Location = New Point(0, 419)
        Guna2Panel10.Margin = New Padding(0)
        Guna2Panel10.Name = "Guna2Panel10"
        Guna2Panel10.ShadowDecoration.BorderRadius = 25
        Guna2Panel10.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel10.Size = New Size(332, 419)
        Guna2Panel10.TabIndex = 11309
        CheckBox_OnlyLossClose_USD.Animated = True
        CheckBox_OnlyLossClose_USD.AutoSize = True
        CheckBox_OnlyLossClose_USD.CheckedState.BorderColor = Color.FromArgb(202, 164, 82)
        CheckBox_OnlyLossClose_USD.CheckedState.BorderRadius = 0
        CheckBox_OnlyLossClose_USD.CheckedState.BorderThickness = 0
        CheckBox_OnlyLossClose_USD.CheckedState.FillColor = Color.FromArgb(202, 164, 82)
        CheckBox_OnlyLossClose_USD.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(CheckBox_OnlyLossClose_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        CheckBox_OnlyLossClose_USD.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold)
        CheckBox_OnlyLossClose_USD.Location = New Point(186, 370)
        CheckBox_OnlyLossClose_USD.Name = "CheckBox_OnlyLossClose_USD"
        CheckBox_OnlyLossClose_USD.Size = New Size(111, 20)
        CheckBox_OnlyLossClose_USD.TabIndex = 11319
        CheckBox_OnlyLossClose_USD.Text = "清倉後繼續交易"
        Guna2HtmlToolTip1.SetToolTip(CheckBox_OnlyLossClose_USD, "未勾選，若是有啟動，當符合條件即【全部平倉轉模擬單停止交易】<br>" & vbCrLf & "有勾選，若是有啟動，當符合條件即【全部平倉並繼續依訊號交易】")
        CheckBox_OnlyLossClose_USD.UncheckedState.BorderColor = Color.FromArgb(228, 231, 240)
        CheckBox_OnlyLossClose_USD.UncheckedState.BorderRadius = 0
        CheckBox_OnlyLossClose_USD.UncheckedState.BorderThickness = 0
        CheckBox_OnlyLossClose_USD.UncheckedState.FillColor = Color.FromArgb(212, 215, 224)
        pn_LossError_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pn_LossError_USD.BackColor = Color.Transparent
        pn_LossError_USD.BorderColor = Color.Transparent
        pn_LossError_USD.BorderRadius = 4
        pn_LossError_USD.Controls.Add(Guna2ImageButton4)
        pn_LossError_USD.Controls.Add(Lab_LossError_USD)
        pn_LossError_USD.CustomBorderColor = Color.FromArgb(24, 6, 5)
        Guna2Transition1.SetDecoration(pn_LossError_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        pn_LossError_USD.FillColor = Color.FromArgb(24, 6, 5)
        pn_LossError_USD.Font = New Font("Segoe UI", 9.0!)
        pn_LossError_USD.ForeColor = Color.FromArgb(125, 137, 149)
        pn_LossError_USD.Location = New Point(17, 43)
        pn_LossError_USD.Name = "pn_LossError_USD"
        pn_LossError_USD.ShadowDecoration.BorderRadius = 11
        pn_LossError_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        pn_LossError_USD.Size = New Size(293, 26)
        pn_LossError_USD.TabIndex = 11299
        pn_LossError_USD.Visible = False
        Guna2ImageButton4.BackColor = Color.Transparent
        Guna2ImageButton4.CheckedState.ImageSize = New Size(64, 64)
        Guna2ImageButton4.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Guna2ImageButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton4.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Guna2ImageButton4.HoverState.ImageRotate = 4.0!
        Guna2ImageButton4.HoverState.ImageSize = New Size(22, 22)
        Guna2ImageButton4.Image = CType(resources.GetObject("Guna2ImageButton4.Image"), Image)
        Guna2ImageButton4.ImageOffset = New Point(0, 0)
        Guna2ImageButton4.ImageRotate = 0!
        Guna2ImageButton4.ImageSize = New Size(18, 18)
        Guna2ImageButton4.Location = New Point(3, -1)
        Guna2ImageButton4.Name = "Guna2ImageButton4"
        Guna2ImageButton4.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Guna2ImageButton4.PressedState.ImageRotate = 22.0!
        Guna2ImageButton4.PressedState.ImageSize = New Size(22, 22)
        Guna2ImageButton4.Size = New Size(26, 26)
        Guna2ImageButton4.TabIndex = 726
        Lab_LossError_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Lab_LossError_USD.AutoSize = False
        Lab_LossError_USD.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Lab_LossError_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_LossError_USD.Font = New Font("微軟正黑體", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Lab_LossError_USD.ForeColor = Color.FromArgb(250, 171, 163)
        Lab_LossError_USD.IsSelectionEnabled = False
        Lab_LossError_USD.Location = New Point(29, 4)
        Lab_LossError_USD.Name = "Lab_LossError_USD"
        Lab_LossError_USD.Size = New Size(255, 16)
        Lab_LossError_USD.TabIndex = 1
        Lab_LossError_USD.Text = "你的資料已讀取完畢 !"
        Lab_LossError_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Lab_Loss_TargetMoney_USD.AutoSize = False
        Lab_Loss_TargetMoney_USD.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Lab_Loss_TargetMoney_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Loss_TargetMoney_USD.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Lab_Loss_TargetMoney_USD.ForeColor = Color.FromArgb(202, 164, 82)
        Lab_Loss_TargetMoney_USD.IsSelectionEnabled = False
        Lab_Loss_TargetMoney_USD.Location = New Point(129, 163)
        Lab_Loss_TargetMoney_USD.Name = "Lab_Loss_TargetMoney_USD"
        Lab_Loss_TargetMoney_USD.Size = New Size(172, 18)
        Lab_Loss_TargetMoney_USD.TabIndex = 11309
        Lab_Loss_TargetMoney_USD.TabStop = False
        Lab_Loss_TargetMoney_USD.Text = "目標金額  : "
        Lab_Loss_TargetMoney_USD.TextAlignment = ContentAlignment.TopRight
        Lab_Loss_TargetMoney_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Guna2HtmlLabel25.AutoSize = False
        Guna2HtmlLabel25.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel25.Font = New Font("微軟正黑體", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel25.ForeColor = Color.FromArgb(116, 121, 129)
        Guna2HtmlLabel25.IsSelectionEnabled = False
        Guna2HtmlLabel25.Location = New Point(17, 46)
        Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Guna2HtmlLabel25.Size = New Size(293, 16)
        Guna2HtmlLabel25.TabIndex = 11305
        Guna2HtmlLabel25.Text = "當浮動損益達預估停損金額時，全部清倉並改模擬交易"
        Guna2HtmlLabel25.TextAlignment = ContentAlignment.TopCenter
        Guna2CircleButton4.BackColor = Color.Transparent
        Guna2CircleButton4.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Guna2CircleButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2CircleButton4.FillColor = Color.FromArgb(35, 48, 68)
        Guna2CircleButton4.Font = New Font("Segoe UI", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2CircleButton4.ForeColor = Color.White
        Guna2CircleButton4.ImageSize = New Size(28, 28)
        Guna2CircleButton4.Location = New Point(279, 10)
        Guna2CircleButton4.Name = "Guna2CircleButton4"
        Guna2CircleButton4.ShadowDecoration.Depth = 10
        Guna2CircleButton4.ShadowDecoration.Enabled = True
        Guna2CircleButton4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Guna2CircleButton4.ShadowDecoration.Shadow = New Padding(0, 0, 5, 5)
        Guna2CircleButton4.Size = New Size(32, 32)
        Guna2CircleButton4.TabIndex = 11304
        Guna2CircleButton4.Text = "外幣"
        Guna2CircleButton4.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Label4, Guna.UI2.AnimatorNS.DecorationType.None)
        Label4.Font = New Font("微軟正黑體", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Label4.ForeColor = Color.Black
        Label4.Location = New Point(8, 17)
        Label4.Name = "Label4"
        Label4.Size = New Size(310, 26)
        Label4.TabIndex = 11303
        Label4.Text = "智能停損"
        Label4.TextAlign = ContentAlignment.MiddleCenter
        Guna2Panel11.BackColor = Color.Transparent
        Guna2Panel11.BorderColor = Color.FromArgb(212, 215, 224)
        Guna2Panel11.BorderRadius = 6
        Guna2Panel11.BorderThickness = 1
        Guna2Panel11.Controls.Add(Guna2VSeparator4)
        Guna2Panel11.Controls.Add(Btn_Loss_Ratio_USD)
        Guna2Panel11.Controls.Add(Btn_Loss_Money_USD)
        Guna2Transition1.SetDecoration(Guna2Panel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel11.FillColor = Color.FromArgb(212, 215, 224)
        Guna2Panel11.Location = New Point(17, 70)
        Guna2Panel11.Name = "Guna2Panel11"
        Guna2Panel11.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Guna2Panel11.Size = New Size(293, 46)
        Guna2Panel11.TabIndex = 11302
        Guna2VSeparator4.BackColor = Color.FromArgb(212, 215, 224)
        Guna2Transition1.SetDecoration(Guna2VSeparator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VSeparator4.Location = New Point(141, 12)
        Guna2VSeparator4.Name = "Guna2VSeparator4"
        Guna2VSeparator4.Size = New Size(10, 22)
        Guna2VSeparator4.TabIndex = 11274
        Btn_Loss_Ratio_USD.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Btn_Loss_Ratio_USD.BorderColor = Color.FromArgb(46, 63, 88)
        Btn_Loss_Ratio_USD.BorderRadius = 4
        Btn_Loss_Ratio_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Loss_Ratio_USD.CheckedState.FillColor = Color.FromArgb(202, 164, 82)
        Btn_Loss_Ratio_USD.CheckedState.ForeColor = Color.White
        Btn_Loss_Ratio_USD.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Loss_Ratio_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Loss_Ratio_USD.FillColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Ratio_USD.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Btn_Loss_Ratio_USD.ForeColor = Color.Black
        Btn_Loss_Ratio_USD.HoverState.FillColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Ratio_USD.ImageAlign = HorizontalAlignment.Left
        Btn_Loss_Ratio_USD.ImageOffset = New Point(2, 0)
        Btn_Loss_Ratio_USD.Location = New Point(9, 7)
        Btn_Loss_Ratio_USD.Name = "Btn_Loss_Ratio_USD"
        Btn_Loss_Ratio_USD.PressedColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Ratio_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Loss_Ratio_USD.Size = New Size(131, 32)
        Btn_Loss_Ratio_USD.TabIndex = 11247
        Btn_Loss_Ratio_USD.Text = "權益百分比"
        Btn_Loss_Ratio_USD.UseTransparentBackground = True
        Btn_Loss_Money_USD.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Btn_Loss_Money_USD.BackColor = Color.Transparent
        Btn_Loss_Money_USD.BorderColor = Color.FromArgb(46, 63, 88)
        Btn_Loss_Money_USD.BorderRadius = 4
        Btn_Loss_Money_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_Loss_Money_USD.Checked = True
        Btn_Loss_Money_USD.CheckedState.FillColor = Color.FromArgb(202, 164, 82)
        Btn_Loss_Money_USD.CheckedState.ForeColor = Color.White
        Btn_Loss_Money_USD.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Loss_Money_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Loss_Money_USD.FillColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Money_USD.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Btn_Loss_Money_USD.ForeColor = Color.Black
        Btn_Loss_Money_USD.HoverState.FillColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Money_USD.ImageAlign = HorizontalAlignment.Left
        Btn_Loss_Money_USD.ImageOffset = New Point(2, 0)
        Btn_Loss_Money_USD.Location = New Point(153, 7)
        Btn_Loss_Money_USD.Name = "Btn_Loss_Money_USD"
        Btn_Loss_Money_USD.PressedColor = Color.FromArgb(241, 245, 254)
        Btn_Loss_Money_USD.ShadowDecoration.Enabled = True
        Btn_Loss_Money_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Loss_Money_USD.Size = New Size(131, 32)
        Btn_Loss_Money_USD.TabIndex = 11246
        Btn_Loss_Money_USD.Text = "固定金額"
        Btn_Loss_Money_USD.UseTransparentBackground = True
        Guna2HtmlLabel26.AutoSize = False
        Guna2HtmlLabel26.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel26.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel26.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel26.IsSelectionEnabled = False
        Guna2HtmlLabel26.Location = New Point(30, 297)
        Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Guna2HtmlLabel26.Size = New Size(105, 16)
        Guna2HtmlLabel26.TabIndex = 11255
        Guna2HtmlLabel26.TabStop = False
        Guna2HtmlLabel26.Text = "在此時段執行停損*"
        Guna2HtmlLabel26.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Guna2Panel12.BackColor = Color.Transparent
        Guna2Panel12.BorderColor = Color.FromArgb(99, 108, 122)
        Guna2Panel12.BorderRadius = 6
        Guna2Panel12.BorderThickness = 1
        Guna2Panel12.Controls.Add(Guna2HtmlLabel27)
        Guna2Panel12.Controls.Add(TB_Loss_Stop_MM_USD)
        Guna2Panel12.Controls.Add(TB_Loss_Stop_HH_USD)
        Guna2Panel12.Controls.Add(Guna2HtmlLabel28)
        Guna2Panel12.Controls.Add(Guna2HtmlLabel29)
        Guna2Panel12.Controls.Add(TB_Loss_Start_MM_USD)
        Guna2Panel12.Controls.Add(TB_Loss_Start_HH_USD)
        Guna2Transition1.SetDecoration(Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel12.FillColor = Color.FromArgb(241, 245, 254)
        Guna2Panel12.Location = New Point(17, 304)
        Guna2Panel12.Name = "Guna2Panel12"
        Guna2Panel12.ShadowDecoration.Enabled = True
        Guna2Panel12.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Guna2Panel12.Size = New Size(293, 46)
        Guna2Panel12.TabIndex = 11299
        Guna2HtmlLabel27.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel27.Font = New Font("Segoe UI", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel27.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel27.IsSelectionEnabled = False
        Guna2HtmlLabel27.Location = New Point(214, 10)
        Guna2HtmlLabel27.Name = "Guna2HtmlLabel27"
        Guna2HtmlLabel27.Size = New Size(8, 27)
        Guna2HtmlLabel27.TabIndex = 11260
        Guna2HtmlLabel27.TabStop = False
        Guna2HtmlLabel27.Text = ":"
        TB_Loss_Stop_MM_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Loss_Stop_MM_USD.Animated = True
        TB_Loss_Stop_MM_USD.BackColor = Color.Transparent
        TB_Loss_Stop_MM_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Loss_Stop_MM_USD.BorderRadius = 3
        TB_Loss_Stop_MM_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Loss_Stop_MM_USD.BorderThickness = 0
        TB_Loss_Stop_MM_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Loss_Stop_MM_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Loss_Stop_MM_USD.DefaultText = "00"
        TB_Loss_Stop_MM_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Loss_Stop_MM_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Loss_Stop_MM_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Stop_MM_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Stop_MM_USD.FillColor = Color.FromArgb(212, 215, 224)
        TB_Loss_Stop_MM_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_MM_USD.Font = New Font("Segoe UI", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TB_Loss_Stop_MM_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_MM_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_MM_USD.HoverState.FillColor = Color.Transparent
        TB_Loss_Stop_MM_USD.ImeMode = ImeMode.Disable
        TB_Loss_Stop_MM_USD.Location = New Point(227, 10)
        TB_Loss_Stop_MM_USD.MaxLength = 2
        TB_Loss_Stop_MM_USD.Name = "TB_Loss_Stop_MM_USD"
        TB_Loss_Stop_MM_USD.PasswordChar = ChrW(0)
        TB_Loss_Stop_MM_USD.PlaceholderForeColor = Color.FromArgb(135, 141, 150)
        TB_Loss_Stop_MM_USD.PlaceholderText = ""
        TB_Loss_Stop_MM_USD.SelectedText = ""
        TB_Loss_Stop_MM_USD.SelectionStart = 2
        TB_Loss_Stop_MM_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Loss_Stop_MM_USD.Size = New Size(50, 30)
        TB_Loss_Stop_MM_USD.TabIndex = 11259
        TB_Loss_Stop_MM_USD.TextAlign = HorizontalAlignment.Center
        TB_Loss_Stop_HH_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Loss_Stop_HH_USD.Animated = True
        TB_Loss_Stop_HH_USD.BackColor = Color.Transparent
        TB_Loss_Stop_HH_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Loss_Stop_HH_USD.BorderRadius = 3
        TB_Loss_Stop_HH_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Loss_Stop_HH_USD.BorderThickness = 0
        TB_Loss_Stop_HH_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Loss_Stop_HH_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Loss_Stop_HH_USD.DefaultText = "00"
        TB_Loss_Stop_HH_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Loss_Stop_HH_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Loss_Stop_HH_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Stop_HH_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Stop_HH_USD.FillColor = Color.FromArgb(212, 215, 224)
        TB_Loss_Stop_HH_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_HH_USD.Font = New Font("Segoe UI", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TB_Loss_Stop_HH_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_HH_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Stop_HH_USD.HoverState.FillColor = Color.Transparent
        TB_Loss_Stop_HH_USD.ImeMode = ImeMode.Disable
        TB_Loss_Stop_HH_USD.Location = New Point(158, 10)
        TB_Loss_Stop_HH_USD.MaxLength = 2
        TB_Loss_Stop_HH_USD.Name = "TB_Loss_Stop_HH_USD"
        TB_Loss_Stop_HH_USD.PasswordChar = ChrW(0)
        TB_Loss_Stop_HH_USD.PlaceholderForeColor = Color.FromArgb(135, 141, 150)
        TB_Loss_Stop_HH_USD.PlaceholderText = ""
        TB_Loss_Stop_HH_USD.SelectedText = ""
        TB_Loss_Stop_HH_USD.SelectionStart = 2
        TB_Loss_Stop_HH_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Loss_Stop_HH_USD.Size = New Size(50, 30)
        TB_Loss_Stop_HH_USD.TabIndex = 11258
        TB_Loss_Stop_HH_USD.TextAlign = HorizontalAlignment.Center
        Guna2HtmlLabel28.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel28.Font = New Font("Segoe UI", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel28.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel28.IsSelectionEnabled = False
        Guna2HtmlLabel28.Location = New Point(140, 10)
        Guna2HtmlLabel28.Name = "Guna2HtmlLabel28"
        Guna2HtmlLabel28.Size = New Size(16, 27)
        Guna2HtmlLabel28.TabIndex = 11257
        Guna2HtmlLabel28.TabStop = False
        Guna2HtmlLabel28.Text = "~"
        Guna2HtmlLabel29.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel29, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel29.Font = New Font("Segoe UI", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel29.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel29.IsSelectionEnabled = False
        Guna2HtmlLabel29.Location = New Point(72, 10)
        Guna2HtmlLabel29.Name = "Guna2HtmlLabel29"
        Guna2HtmlLabel29.Size = New Size(8, 27)
        Guna2HtmlLabel29.TabIndex = 11256
        Guna2HtmlLabel29.TabStop = False
        Guna2HtmlLabel29.Text = ":"
        TB_Loss_Start_MM_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Loss_Start_MM_USD.Animated = True
        TB_Loss_Start_MM_USD.BackColor = Color.Transparent
        TB_Loss_Start_MM_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Loss_Start_MM_USD.BorderRadius = 3
        TB_Loss_Start_MM_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Loss_Start_MM_USD.BorderThickness = 0
        TB_Loss_Start_MM_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Loss_Start_MM_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Loss_Start_MM_USD.DefaultText = "00"
        TB_Loss_Start_MM_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Loss_Start_MM_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Loss_Start_MM_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Start_MM_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Start_MM_USD.FillColor = Color.FromArgb(212, 215, 224)
        TB_Loss_Start_MM_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_MM_USD.Font = New Font("Segoe UI", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TB_Loss_Start_MM_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_MM_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_MM_USD.HoverState.FillColor = Color.Transparent
        TB_Loss_Start_MM_USD.ImeMode = ImeMode.Disable
        TB_Loss_Start_MM_USD.Location = New Point(86, 10)
        TB_Loss_Start_MM_USD.MaxLength = 2
        TB_Loss_Start_MM_USD.Name = "TB_Loss_Start_MM_USD"
        TB_Loss_Start_MM_USD.PasswordChar = ChrW(0)
        TB_Loss_Start_MM_USD.PlaceholderForeColor = Color.FromArgb(135, 141, 150)
        TB_Loss_Start_MM_USD.PlaceholderText = ""
        TB_Loss_Start_MM_USD.SelectedText = ""
        TB_Loss_Start_MM_USD.SelectionStart = 2
        TB_Loss_Start_MM_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Loss_Start_MM_USD.Size = New Size(50, 30)
        TB_Loss_Start_MM_USD.TabIndex = 11255
        TB_Loss_Start_MM_USD.TextAlign = HorizontalAlignment.Center
        TB_Loss_Start_HH_USD.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TB_Loss_Start_HH_USD.Animated = True
        TB_Loss_Start_HH_USD.BackColor = Color.Transparent
        TB_Loss_Start_HH_USD.BorderColor = Color.FromArgb(99, 108, 122)
        TB_Loss_Start_HH_USD.BorderRadius = 3
        TB_Loss_Start_HH_USD.BorderStyle = System.Drawing.Drawing2D.DashStyle.Custom
        TB_Loss_Start_HH_USD.BorderThickness = 0
        TB_Loss_Start_HH_USD.Cursor = Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Loss_Start_HH_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Loss_Start_HH_USD.DefaultText = "00"
        TB_Loss_Start_HH_USD.DisabledState.BorderColor = Color.FromArgb(208, 208, 208)
        TB_Loss_Start_HH_USD.DisabledState.FillColor = Color.FromArgb(226, 226, 226)
        TB_Loss_Start_HH_USD.DisabledState.ForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Start_HH_USD.DisabledState.PlaceholderForeColor = Color.FromArgb(138, 138, 138)
        TB_Loss_Start_HH_USD.FillColor = Color.FromArgb(212, 215, 224)
        TB_Loss_Start_HH_USD.FocusedState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_HH_USD.Font = New Font("Segoe UI", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        TB_Loss_Start_HH_USD.ForeColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_HH_USD.HoverState.BorderColor = Color.FromArgb(202, 164, 82)
        TB_Loss_Start_HH_USD.HoverState.FillColor = Color.Transparent
        TB_Loss_Start_HH_USD.ImeMode = ImeMode.Disable
        TB_Loss_Start_HH_USD.Location = New Point(16, 10)
        TB_Loss_Start_HH_USD.MaxLength = 2
        TB_Loss_Start_HH_USD.Name = "TB_Loss_Start_HH_USD"
        TB_Loss_Start_HH_USD.PasswordChar = ChrW(0)
        TB_Loss_Start_HH_USD.PlaceholderForeColor = Color.FromArgb(135, 141, 150)
        TB_Loss_Start_HH_USD.PlaceholderText = ""
        TB_Loss_Start_HH_USD.SelectedText = ""
        TB_Loss_Start_HH_USD.SelectionStart = 2
        TB_Loss_Start_HH_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        TB_Loss_Start_HH_USD.Size = New Size(50, 30)
        TB_Loss_Start_HH_USD.TabIndex = 11254
        TB_Loss_Start_HH_USD.TextAlign = HorizontalAlignment.Center
        Btn_Loss_StartBtn_USD.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Btn_Loss_StartBtn_USD.BackColor = Color.Transparent
        Btn_Loss_StartBtn_USD.BorderColor = Color.FromArgb(46, 63, 88)
        Btn_Loss_StartBtn_USD.BorderRadius = 6
        Btn_Loss_StartBtn_USD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Btn_Loss_StartBtn_USD.CheckedState.FillColor = Color.FromArgb(202, 164, 82)
        Btn_Loss_StartBtn_USD.CheckedState.ForeColor = Color.White
        Btn_Loss_StartBtn_USD.CheckedState.Image = CType(resources.GetObject("resource.Image3"), Image)
        Btn_Loss_StartBtn_USD.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Loss_StartBtn_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Loss_StartBtn_USD.FillColor = Color.FromArgb(212, 215, 224)
        Btn_Loss_StartBtn_USD.Font = New Font("微軟正黑體", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(136, Byte))
        Btn_Loss_StartBtn_USD.ForeColor = Color.Black
        Btn_Loss_StartBtn_USD.HoverState.FillColor = Color.FromArgb(212, 215, 224)
        Btn_Loss_StartBtn_USD.Image = CType(resources.GetObject("Btn_Loss_StartBtn_USD.Image"), Image)
        Btn_Loss_StartBtn_USD.ImageAlign = HorizontalAlignment.Left
        Btn_Loss_StartBtn_USD.ImageOffset = New Point(2, 0)
        Btn_Loss_StartBtn_USD.Location = New Point(33, 361)
        Btn_Loss_StartBtn_USD.Name = "Btn_Loss_StartBtn_USD"
        Btn_Loss_StartBtn_USD.PressedColor = Color.FromArgb(212, 215, 224)
        Btn_Loss_StartBtn_USD.ShadowDecoration.Enabled = True
        Btn_Loss_StartBtn_USD.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Loss_StartBtn_USD.Size = New Size(143, 36)
        Btn_Loss_StartBtn_USD.TabIndex = 11245
        Btn_Loss_StartBtn_USD.Text = "啟用智能停損"
        Btn_Loss_StartBtn_USD.TextOffset = New Point(13, 0)
        Btn_Loss_StartBtn_USD.UseTransparentBackground = True
        Guna2HtmlLabel31.BackColor = Color.FromArgb(241, 245, 254)
        Guna2Transition1.SetDecoration(Guna2HtmlLabel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel31.Font = New Font("微軟正黑體", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel31.ForeColor = Color.FromArgb(135, 141, 150)
        Guna2HtmlLabel31.IsSelectionEnabled = False
    End Sub

End Class
