Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        Label5.Location = New System.Drawing.Point(23, 19)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(287, 26)
        Label5.TabIndex = 11303
        Label5.Text = "小數進位方式"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RaBtn_Decimal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Decimal_3.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_3.CheckedState.BorderThickness = 2
        RaBtn_Decimal_3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Decimal_3.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_3.CheckedState.InnerOffset = -4
        RaBtn_Decimal_3.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Decimal_3, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Decimal_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_3.FlatAppearance.BorderSize = 8
        RaBtn_Decimal_3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Decimal_3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Decimal_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Decimal_3.Location = New System.Drawing.Point(30, 157)
        RaBtn_Decimal_3.Name = "RaBtn_Decimal_3"
        RaBtn_Decimal_3.Size = New System.Drawing.Size(112, 30)
        RaBtn_Decimal_3.TabIndex = 11307
        RaBtn_Decimal_3.Text = "無條件進位"
        RaBtn_Decimal_3.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Decimal_3.UncheckedState.BorderThickness = 2
        RaBtn_Decimal_3.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_3.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_3.UseVisualStyleBackColor = False
        RaBtn_Decimal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Decimal_2.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.CheckedState.BorderThickness = 2
        RaBtn_Decimal_2.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Decimal_2.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.CheckedState.InnerOffset = -4
        RaBtn_Decimal_2.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Decimal_2, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Decimal_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.FlatAppearance.BorderSize = 8
        RaBtn_Decimal_2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        RaBtn_Decimal_2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Decimal_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Decimal_2.Location = New System.Drawing.Point(30, 113)
        RaBtn_Decimal_2.Name = "RaBtn_Decimal_2"
        RaBtn_Decimal_2.Size = New System.Drawing.Size(78, 30)
        RaBtn_Decimal_2.TabIndex = 11306
        RaBtn_Decimal_2.Text = "四捨六入"
        RaBtn_Decimal_2.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Decimal_2.UncheckedState.BorderThickness = 2
        RaBtn_Decimal_2.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_2.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_2.UseVisualStyleBackColor = False
        RaBtn_Decimal_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Decimal_4.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_4.CheckedState.BorderThickness = 2
        RaBtn_Decimal_4.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Decimal_4.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Decimal_4.CheckedState.InnerOffset = -4
        RaBtn_Decimal_4.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Decimal_4, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Decimal_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_4.FlatAppearance.BorderSize = 8
        RaBtn_Decimal_4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Decimal_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Decimal_4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Decimal_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Decimal_4.Location = New System.Drawing.Point(30, 201)
        RaBtn_Decimal_4.Name = "RaBtn_Decimal_4"
        RaBtn_Decimal_4.Size = New System.Drawing.Size(112, 30)
        RaBtn_Decimal_4.TabIndex = 11311
        RaBtn_Decimal_4.Text = "無條件捨去"
        RaBtn_Decimal_4.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Decimal_4.UncheckedState.BorderThickness = 2
        RaBtn_Decimal_4.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_4.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Decimal_4.UseVisualStyleBackColor = False
        Guna2Panel16.BackColor = System.Drawing.Color.Transparent
        Guna2Panel16.BackgroundImage = CType(resources.GetObject("Guna2Panel16.BackgroundImage"), System.Drawing.Image)
        Guna2Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Guna2Panel16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Guna2Panel16.BorderRadius = 22
        Guna2Panel16.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Panel16.Controls.Add(NumericUpDown_earlyDay)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_OnlineAuto)
        Guna2Panel16.Controls.Add(Btn_UpdateChangeFun)
        Guna2Panel16.Controls.Add(Btn_UpdateChangeTime)
        Guna2Panel16.Controls.Add(DateTimePicker_Settltment)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel13)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_Auto)
        Guna2Panel16.Controls.Add(Btn_SettlementList)
        Guna2Panel16.Controls.Add(NumericUpDown_Week)
        Guna2Panel16.Controls.Add(Label2)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_Last)
        Guna2Panel16.Controls.Add(Btn_MarketRollover)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_Custom)
        Guna2Panel16.Controls.Add(NumericUpDown_Weekday)
        Guna2Panel16.Controls.Add(NumericUpDown_Last)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_Fixed)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel20)
        Guna2Panel16.Controls.Add(Guna2Separator9)
        Guna2Panel16.Controls.Add(TB_Settlement_MM)
        Guna2Panel16.Controls.Add(RaBtn_Settlement_NoDay)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel22)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel18)
        Guna2Panel16.Controls.Add(TB_Settlement_HH)
        Guna2Panel16.Controls.Add(NumericUpDown_NoDay)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel19)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel21)
        Guna2Panel16.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Panel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel16.FillColor = System.Drawing.Color.Transparent
        Guna2Panel16.Location = New System.Drawing.Point(0, 838)
        Guna2Panel16.Margin = New System.Windows.Forms.Padding(0)
        Guna2Panel16.Name = "Guna2Panel16"
        Guna2Panel16.ShadowDecoration.BorderRadius = 25
        Guna2Panel16.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel16.Size = New System.Drawing.Size(332, 419)
        Guna2Panel16.TabIndex = 11331
        NumericUpDown_earlyDay.BackColor = System.Drawing.Color.Transparent
        NumericUpDown_earlyDay.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_earlyDay.BorderRadius = 6
        NumericUpDown_earlyDay.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(NumericUpDown_earlyDay, Guna.UI2.AnimatorNS.DecorationType.None)
        NumericUpDown_earlyDay.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        NumericUpDown_earlyDay.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        NumericUpDown_earlyDay.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        NumericUpDown_earlyDay.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        NumericUpDown_earlyDay.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        NumericUpDown_earlyDay.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        NumericUpDown_earlyDay.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_earlyDay.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        NumericUpDown_earlyDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_earlyDay.ImeMode = System.Windows.Forms.ImeMode.Disable
        NumericUpDown_earlyDay.Location = New System.Drawing.Point(220, 81)
        NumericUpDown_earlyDay.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NumericUpDown_earlyDay.Name = "NumericUpDown_earlyDay"
        NumericUpDown_earlyDay.ShadowDecoration.Enabled = True
        NumericUpDown_earlyDay.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        NumericUpDown_earlyDay.Size = New System.Drawing.Size(58, 30)
        NumericUpDown_earlyDay.TabIndex = 11339
        NumericUpDown_earlyDay.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.CheckedState.BorderThickness = 2
        RaBtn_Settlement_OnlineAuto.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Settlement_OnlineAuto.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.CheckedState.InnerOffset = -4
        RaBtn_Settlement_OnlineAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_OnlineAuto, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_OnlineAuto.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_OnlineAuto.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        RaBtn_Settlement_OnlineAuto.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_OnlineAuto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.Location = New System.Drawing.Point(29, 81)
        RaBtn_Settlement_OnlineAuto.Name = "RaBtn_Settlement_OnlineAuto"
        RaBtn_Settlement_OnlineAuto.Size = New System.Drawing.Size(196, 30)
        RaBtn_Settlement_OnlineAuto.TabIndex = 11338
        RaBtn_Settlement_OnlineAuto.Text = "外期商品自動換倉，提前天數"
        RaBtn_Settlement_OnlineAuto.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_OnlineAuto.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_OnlineAuto.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_OnlineAuto.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_OnlineAuto.UseVisualStyleBackColor = False
        Btn_UpdateChangeFun.BackColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeFun.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeFun.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_UpdateChangeFun, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_UpdateChangeFun.FillColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeFun.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeFun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_UpdateChangeFun.HoverState.FillColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeFun.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeFun.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_UpdateChangeFun.Location = New System.Drawing.Point(237, 322)
        Btn_UpdateChangeFun.Name = "Btn_UpdateChangeFun"
        Btn_UpdateChangeFun.PressedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Btn_UpdateChangeFun.PressedDepth = 1
        Btn_UpdateChangeFun.Size = New System.Drawing.Size(81, 19)
        Btn_UpdateChangeFun.TabIndex = 11337
        Btn_UpdateChangeFun.Text = "更新清單"
        Btn_UpdateChangeFun.UseTransparentBackground = True
        Btn_UpdateChangeTime.BackColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeTime.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeTime.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_UpdateChangeTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_UpdateChangeTime.FillColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeTime.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_UpdateChangeTime.HoverState.FillColor = System.Drawing.Color.Transparent
        Btn_UpdateChangeTime.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_UpdateChangeTime.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_UpdateChangeTime.Location = New System.Drawing.Point(238, 288)
        Btn_UpdateChangeTime.Name = "Btn_UpdateChangeTime"
        Btn_UpdateChangeTime.PressedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Btn_UpdateChangeTime.PressedDepth = 1
        Btn_UpdateChangeTime.Size = New System.Drawing.Size(81, 19)
        Btn_UpdateChangeTime.TabIndex = 11336
        Btn_UpdateChangeTime.Text = "更新清單"
        Btn_UpdateChangeTime.UseTransparentBackground = True
        DateTimePicker_Settltment.Animated = True
        DateTimePicker_Settltment.BackColor = System.Drawing.Color.Transparent
        DateTimePicker_Settltment.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        DateTimePicker_Settltment.BorderRadius = 6
        DateTimePicker_Settltment.BorderThickness = 1
        DateTimePicker_Settltment.Checked = True
        Guna2Transition1.SetDecoration(DateTimePicker_Settltment, Guna.UI2.AnimatorNS.DecorationType.None)
        DateTimePicker_Settltment.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DateTimePicker_Settltment.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        DateTimePicker_Settltment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        DateTimePicker_Settltment.Format = System.Windows.Forms.DateTimePickerFormat.Long
        DateTimePicker_Settltment.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        DateTimePicker_Settltment.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DateTimePicker_Settltment.Location = New System.Drawing.Point(134, 232)
        DateTimePicker_Settltment.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        DateTimePicker_Settltment.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        DateTimePicker_Settltment.Name = "DateTimePicker_Settltment"
        DateTimePicker_Settltment.ShadowDecoration.Enabled = True
        DateTimePicker_Settltment.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        DateTimePicker_Settltment.Size = New System.Drawing.Size(153, 30)
        DateTimePicker_Settltment.TabIndex = 11328
        DateTimePicker_Settltment.UseTransparentBackground = True
        DateTimePicker_Settltment.Value = New Date(2021, 8, 31, 12, 50, 15, 972)
        Guna2HtmlLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2HtmlLabel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel13.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel13.IsSelectionEnabled = False
        Guna2HtmlLabel13.Location = New System.Drawing.Point(29, 322)
        Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Guna2HtmlLabel13.Size = New System.Drawing.Size(11, 19)
        Guna2HtmlLabel13.TabIndex = 11325
        Guna2HtmlLabel13.Text = "◆ "
        Guna2HtmlLabel13.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        RaBtn_Settlement_Auto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_Auto.Checked = True
        RaBtn_Settlement_Auto.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.CheckedState.BorderThickness = 2
        RaBtn_Settlement_Auto.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Settlement_Auto.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.CheckedState.InnerOffset = -4
        RaBtn_Settlement_Auto.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_Auto, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_Auto.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_Auto.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Auto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        RaBtn_Settlement_Auto.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_Auto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_Auto.Location = New System.Drawing.Point(30, 44)
        RaBtn_Settlement_Auto.Name = "RaBtn_Settlement_Auto"
        RaBtn_Settlement_Auto.Size = New System.Drawing.Size(136, 30)
        RaBtn_Settlement_Auto.TabIndex = 11321
        RaBtn_Settlement_Auto.TabStop = True
        RaBtn_Settlement_Auto.Text = "台指期自動換倉"
        RaBtn_Settlement_Auto.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_Auto.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_Auto.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Auto.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Auto.UseVisualStyleBackColor = False
        Btn_SettlementList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_SettlementList.BackColor = System.Drawing.Color.Transparent
        Btn_SettlementList.BorderRadius = 6
        Btn_SettlementList.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_SettlementList, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_SettlementList.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_SettlementList.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_SettlementList.ForeColor = System.Drawing.Color.White
        Btn_SettlementList.Image = CType(resources.GetObject("Btn_SettlementList.Image"), System.Drawing.Image)
        Btn_SettlementList.Location = New System.Drawing.Point(29, 352)
        Btn_SettlementList.Name = "Btn_SettlementList"
        Btn_SettlementList.ShadowDecoration.Enabled = True
        Btn_SettlementList.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_SettlementList.Size = New System.Drawing.Size(143, 36)
        Btn_SettlementList.TabIndex = 11326
        Btn_SettlementList.Text = "建立明細"
        NumericUpDown_Week.BackColor = System.Drawing.Color.Transparent
        NumericUpDown_Week.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Week.BorderRadius = 6
        NumericUpDown_Week.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(NumericUpDown_Week, Guna.UI2.AnimatorNS.DecorationType.None)
        NumericUpDown_Week.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        NumericUpDown_Week.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        NumericUpDown_Week.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        NumericUpDown_Week.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        NumericUpDown_Week.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        NumericUpDown_Week.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        NumericUpDown_Week.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Week.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        NumericUpDown_Week.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Week.ImeMode = System.Windows.Forms.ImeMode.Disable
        NumericUpDown_Week.Location = New System.Drawing.Point(108, 117)
        NumericUpDown_Week.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        NumericUpDown_Week.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown_Week.Name = "NumericUpDown_Week"
        NumericUpDown_Week.ShadowDecoration.Enabled = True
        NumericUpDown_Week.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        NumericUpDown_Week.Size = New System.Drawing.Size(58, 30)
        NumericUpDown_Week.TabIndex = 11314
        NumericUpDown_Week.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Week.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Label2, Guna.UI2.AnimatorNS.DecorationType.None)
        Label2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(23, 19)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(287, 26)
        Label2.TabIndex = 11303
        Label2.Text = "換倉設定"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        RaBtn_Settlement_Last.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_Last.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Last.CheckedState.BorderThickness = 2
        RaBtn_Settlement_Last.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_Last.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Last.CheckedState.InnerOffset = -4
        RaBtn_Settlement_Last.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_Last, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_Last.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_Last.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_Last.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_Last.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_Last.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_Last.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Settlement_Last.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_Last.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_Last.Location = New System.Drawing.Point(30, 156)
        RaBtn_Settlement_Last.Name = "RaBtn_Settlement_Last"
        RaBtn_Settlement_Last.Size = New System.Drawing.Size(78, 30)
        RaBtn_Settlement_Last.TabIndex = 11307
        RaBtn_Settlement_Last.Text = "當月最後"
        RaBtn_Settlement_Last.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_Last.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_Last.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Last.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Last.UseVisualStyleBackColor = False
        Btn_MarketRollover.BorderRadius = 6
        Btn_MarketRollover.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Btn_MarketRollover.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_MarketRollover.CheckedState.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_MarketRollover.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_MarketRollover.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_y
        Btn_MarketRollover.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_MarketRollover.CustomizableEdges.BottomLeft = False
        Btn_MarketRollover.CustomizableEdges.BottomRight = False
        Btn_MarketRollover.CustomizableEdges.TopLeft = False
        Btn_MarketRollover.CustomizableEdges.TopRight = False
        Guna2Transition1.SetDecoration(Btn_MarketRollover, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_MarketRollover.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_MarketRollover.Font = New System.Drawing.Font("微軟正黑體", 9.75!)
        Btn_MarketRollover.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Btn_MarketRollover.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_MarketRollover.Image = CType(resources.GetObject("Btn_MarketRollover.Image"), System.Drawing.Image)
        Btn_MarketRollover.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_MarketRollover.ImageOffset = New System.Drawing.Point(-8, 0)
        Btn_MarketRollover.Location = New System.Drawing.Point(40, 317)
        Btn_MarketRollover.Name = "Btn_MarketRollover"
        Btn_MarketRollover.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_MarketRollover.Size = New System.Drawing.Size(258, 28)
        Btn_MarketRollover.TabIndex = 11327
        Btn_MarketRollover.Text = "範圍市價換倉-(平舊倉→建新倉)"
        Btn_MarketRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_MarketRollover.TextOffset = New System.Drawing.Point(-14, 0)
        Btn_MarketRollover.UseTransparentBackground = True
        RaBtn_Settlement_Custom.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_Custom.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.CheckedState.BorderThickness = 2
        RaBtn_Settlement_Custom.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Settlement_Custom.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.CheckedState.InnerOffset = -4
        RaBtn_Settlement_Custom.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_Custom, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_Custom.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_Custom.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Custom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        RaBtn_Settlement_Custom.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_Custom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_Custom.Location = New System.Drawing.Point(29, 232)
        RaBtn_Settlement_Custom.Name = "RaBtn_Settlement_Custom"
        RaBtn_Settlement_Custom.Size = New System.Drawing.Size(113, 30)
        RaBtn_Settlement_Custom.TabIndex = 11322
        RaBtn_Settlement_Custom.Text = "自訂換倉日期"
        RaBtn_Settlement_Custom.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_Custom.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_Custom.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Custom.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Custom.UseVisualStyleBackColor = False
        NumericUpDown_Weekday.BackColor = System.Drawing.Color.Transparent
        NumericUpDown_Weekday.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Weekday.BorderRadius = 6
        NumericUpDown_Weekday.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(NumericUpDown_Weekday, Guna.UI2.AnimatorNS.DecorationType.None)
        NumericUpDown_Weekday.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        NumericUpDown_Weekday.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        NumericUpDown_Weekday.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        NumericUpDown_Weekday.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        NumericUpDown_Weekday.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        NumericUpDown_Weekday.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        NumericUpDown_Weekday.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Weekday.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        NumericUpDown_Weekday.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Weekday.ImeMode = System.Windows.Forms.ImeMode.Disable
        NumericUpDown_Weekday.Location = New System.Drawing.Point(220, 117)
        NumericUpDown_Weekday.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        NumericUpDown_Weekday.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown_Weekday.Name = "NumericUpDown_Weekday"
        NumericUpDown_Weekday.ShadowDecoration.Enabled = True
        NumericUpDown_Weekday.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        NumericUpDown_Weekday.Size = New System.Drawing.Size(58, 30)
        NumericUpDown_Weekday.TabIndex = 11318
        NumericUpDown_Weekday.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Weekday.Value = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown_Last.BackColor = System.Drawing.Color.Transparent
        NumericUpDown_Last.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Last.BorderRadius = 6
        NumericUpDown_Last.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(NumericUpDown_Last, Guna.UI2.AnimatorNS.DecorationType.None)
        NumericUpDown_Last.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        NumericUpDown_Last.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        NumericUpDown_Last.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        NumericUpDown_Last.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        NumericUpDown_Last.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        NumericUpDown_Last.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        NumericUpDown_Last.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_Last.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        NumericUpDown_Last.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Last.ImeMode = System.Windows.Forms.ImeMode.Disable
        NumericUpDown_Last.Location = New System.Drawing.Point(108, 155)
        NumericUpDown_Last.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        NumericUpDown_Last.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown_Last.Name = "NumericUpDown_Last"
        NumericUpDown_Last.ShadowDecoration.Enabled = True
        NumericUpDown_Last.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        NumericUpDown_Last.Size = New System.Drawing.Size(58, 30)
        NumericUpDown_Last.TabIndex = 11309
        NumericUpDown_Last.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_Last.Value = New Decimal(New Integer() {1, 0, 0, 0})
        RaBtn_Settlement_Fixed.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_Fixed.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.CheckedState.BorderThickness = 2
        RaBtn_Settlement_Fixed.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Settlement_Fixed.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.CheckedState.InnerOffset = -4
        RaBtn_Settlement_Fixed.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_Fixed, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_Fixed.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_Fixed.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_Fixed.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        RaBtn_Settlement_Fixed.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_Fixed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_Fixed.Location = New System.Drawing.Point(30, 118)
        RaBtn_Settlement_Fixed.Name = "RaBtn_Settlement_Fixed"
        RaBtn_Settlement_Fixed.Size = New System.Drawing.Size(78, 30)
        RaBtn_Settlement_Fixed.TabIndex = 11306
        RaBtn_Settlement_Fixed.Text = "當月份第"
        RaBtn_Settlement_Fixed.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_Fixed.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_Fixed.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Fixed.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_Fixed.UseVisualStyleBackColor = False
        Guna2HtmlLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2HtmlLabel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel20.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel20.IsSelectionEnabled = False
        Guna2HtmlLabel20.Location = New System.Drawing.Point(172, 198)
        Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Guna2HtmlLabel20.Size = New System.Drawing.Size(42, 19)
        Guna2HtmlLabel20.TabIndex = 11313
        Guna2HtmlLabel20.Text = "交易日"
        Guna2HtmlLabel20.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Guna2Separator9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Separator9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator9.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Separator9.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator9.Location = New System.Drawing.Point(9, 266)
        Guna2Separator9.Name = "Guna2Separator9"
        Guna2Separator9.Size = New System.Drawing.Size(310, 10)
        Guna2Separator9.TabIndex = 11308
        TB_Settlement_MM.BackColor = System.Drawing.Color.Transparent
        TB_Settlement_MM.BorderRadius = 6
        TB_Settlement_MM.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Settlement_MM, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Settlement_MM.DefaultText = "30"
        TB_Settlement_MM.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        TB_Settlement_MM.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        TB_Settlement_MM.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Settlement_MM.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Settlement_MM.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TB_Settlement_MM.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Settlement_MM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Settlement_MM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Settlement_MM.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Settlement_MM.ImeMode = System.Windows.Forms.ImeMode.Disable
        TB_Settlement_MM.Location = New System.Drawing.Point(131, 282)
        TB_Settlement_MM.MaxLength = 2
        TB_Settlement_MM.Name = "TB_Settlement_MM"
        TB_Settlement_MM.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        TB_Settlement_MM.PlaceholderText = ""
        TB_Settlement_MM.SelectedText = ""
        TB_Settlement_MM.SelectionStart = 2
        TB_Settlement_MM.ShadowDecoration.Enabled = True
        TB_Settlement_MM.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        TB_Settlement_MM.Size = New System.Drawing.Size(38, 30)
        TB_Settlement_MM.TabIndex = 11320
        TB_Settlement_MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        RaBtn_Settlement_NoDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_NoDay.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_NoDay.CheckedState.BorderThickness = 2
        RaBtn_Settlement_NoDay.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        RaBtn_Settlement_NoDay.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Settlement_NoDay.CheckedState.InnerOffset = -4
        RaBtn_Settlement_NoDay.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Settlement_NoDay, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Settlement_NoDay.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_NoDay.FlatAppearance.BorderSize = 8
        RaBtn_Settlement_NoDay.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_NoDay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
End Class
