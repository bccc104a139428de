Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為設計工具所需的程序
    '可以使用設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        Me.Guna2HtmlLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel23.IsSelectionEnabled = False
        Me.Guna2HtmlLabel23.Location = New System.Drawing.Point(28, 45)
        Me.Guna2HtmlLabel23.Name = "Guna2HtmlLabel23"
        Me.Guna2HtmlLabel23.Size = New System.Drawing.Size(75, 18)
        Me.Guna2HtmlLabel23.TabIndex = 11363
        Me.Guna2HtmlLabel23.Text = "最大下單口數"
        Me.Guna2HtmlLabel23.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Btn_Currency.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Currency.Checked = True
        Me.Btn_Currency.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Currency.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Currency, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Currency.FillColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.Btn_Currency.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Currency.ForeColor = System.Drawing.Color.White
        Me.Btn_Currency.ImageSize = New System.Drawing.Size(28, 28)
        Me.Btn_Currency.Location = New System.Drawing.Point(293, 5)
        Me.Btn_Currency.Name = "Btn_Currency"
        Me.Btn_Currency.ShadowDecoration.Depth = 10
        Me.Btn_Currency.ShadowDecoration.Enabled = True
        Me.Btn_Currency.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Currency.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Btn_Currency.Size = New System.Drawing.Size(32, 32)
        Me.Btn_Currency.TabIndex = 11362
        Me.Btn_Currency.Text = "台幣"
        Me.Btn_Currency.UseTransparentBackground = True
        Me.NumericUpDown_CustomQty.BackColor = System.Drawing.Color.Transparent
        Me.NumericUpDown_CustomQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_CustomQty.BorderRadius = 6
        Me.NumericUpDown_CustomQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.NumericUpDown_CustomQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.NumericUpDown_CustomQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.NumericUpDown_CustomQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumericUpDown_CustomQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.NumericUpDown_CustomQty.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.NumericUpDown_CustomQty.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.NumericUpDown_CustomQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NumericUpDown_CustomQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_CustomQty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown_CustomQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_CustomQty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumericUpDown_CustomQty.Location = New System.Drawing.Point(117, 70)
        Me.NumericUpDown_CustomQty.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_CustomQty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_CustomQty.Name = "NumericUpDown_CustomQty"
        Me.NumericUpDown_CustomQty.ShadowDecoration.Enabled = True
        Me.NumericUpDown_CustomQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.NumericUpDown_CustomQty.Size = New System.Drawing.Size(64, 30)
        Me.NumericUpDown_CustomQty.TabIndex = 11316
        Me.NumericUpDown_CustomQty.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_CustomQty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RaBtn_OrderWeights_Custom.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.Checked = True
        Me.RaBtn_OrderWeights_Custom.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_Custom.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderWeights_Custom.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderWeights_Custom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderWeights_Custom, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderWeights_Custom.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderWeights_Custom.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderWeights_Custom.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_Custom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.Location = New System.Drawing.Point(30, 70)
        Me.RaBtn_OrderWeights_Custom.Name = "RaBtn_OrderWeights_Custom"
        Me.RaBtn_OrderWeights_Custom.Size = New System.Drawing.Size(88, 30)
        Me.RaBtn_OrderWeights_Custom.TabIndex = 11310
        Me.RaBtn_OrderWeights_Custom.TabStop = True
        Me.RaBtn_OrderWeights_Custom.Text = "最大口數  : "
        Me.RaBtn_OrderWeights_Custom.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderWeights_Custom.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_Custom.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_Custom.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_Custom.UseVisualStyleBackColor = False
        Me.RaBtn_OrderWeights_BySignal.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_BySignal.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderWeights_BySignal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderWeights_BySignal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderWeights_BySignal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderWeights_BySignal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaBtn_OrderWeights_BySignal.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_BySignal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.Location = New System.Drawing.Point(30, 113)
        Me.RaBtn_OrderWeights_BySignal.Name = "RaBtn_OrderWeights_BySignal"
        Me.RaBtn_OrderWeights_BySignal.Size = New System.Drawing.Size(95, 30)
        Me.RaBtn_OrderWeights_BySignal.TabIndex = 11311
        Me.RaBtn_OrderWeights_BySignal.Text = "依訊號來源"
        Me.Guna2HtmlToolTip1.SetToolTip(Me.RaBtn_OrderWeights_BySignal, "與訊號來源下單數量一致")
        Me.RaBtn_OrderWeights_BySignal.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderWeights_BySignal.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_BySignal.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_BySignal.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_BySignal.UseVisualStyleBackColor = False
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(23, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 26)
        Me.Label1.TabIndex = 11303
        Me.Label1.Text = "部位口數"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RaBtn_OrderWeights_ByAccMoney.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_ByAccMoney.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderWeights_ByAccMoney.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderWeights_ByAccMoney, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderWeights_ByAccMoney.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderWeights_ByAccMoney.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaBtn_OrderWeights_ByAccMoney.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_ByAccMoney.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.Location = New System.Drawing.Point(30, 156)
        Me.RaBtn_OrderWeights_ByAccMoney.Name = "RaBtn_OrderWeights_ByAccMoney"
        Me.RaBtn_OrderWeights_ByAccMoney.Size = New System.Drawing.Size(102, 30)
        Me.RaBtn_OrderWeights_ByAccMoney.TabIndex = 11312
        Me.RaBtn_OrderWeights_ByAccMoney.Text = "浮動權益數  /"
        Me.RaBtn_OrderWeights_ByAccMoney.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderWeights_ByAccMoney.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderWeights_ByAccMoney.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_ByAccMoney.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_ByAccMoney.UseVisualStyleBackColor = False
        Me.TB_OrderWeights_Qty.BackColor = System.Drawing.Color.Transparent
        Me.TB_OrderWeights_Qty.BorderRadius = 6
        Me.TB_OrderWeights_Qty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_OrderWeights_Qty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OrderWeights_Qty.DefaultText = "0"
        Me.TB_OrderWeights_Qty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OrderWeights_Qty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OrderWeights_Qty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderWeights_Qty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderWeights_Qty.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TB_OrderWeights_Qty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Qty.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_OrderWeights_Qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Qty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Qty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_OrderWeights_Qty.Location = New System.Drawing.Point(247, 156)
        Me.TB_OrderWeights_Qty.MaxLength = 12
        Me.TB_OrderWeights_Qty.Name = "TB_OrderWeights_Qty"
        Me.TB_OrderWeights_Qty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OrderWeights_Qty.PlaceholderText = ""
        Me.TB_OrderWeights_Qty.ReadOnly = True
        Me.TB_OrderWeights_Qty.SelectedText = ""
        Me.TB_OrderWeights_Qty.SelectionStart = 1
        Me.TB_OrderWeights_Qty.ShadowDecoration.Enabled = True
        Me.TB_OrderWeights_Qty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.TB_OrderWeights_Qty.Size = New System.Drawing.Size(47, 30)
        Me.TB_OrderWeights_Qty.TabIndex = 11317
        Me.TB_OrderWeights_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel15.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel15.IsSelectionEnabled = False
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(229, 161)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(13, 19)
        Me.Guna2HtmlLabel15.TabIndex = 11318
        Me.Guna2HtmlLabel15.Text = " = "
        Me.Guna2HtmlLabel15.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.TB_OrderWeights_Money.BackColor = System.Drawing.Color.Transparent
        Me.TB_OrderWeights_Money.BorderRadius = 6
        Me.TB_OrderWeights_Money.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_OrderWeights_Money, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OrderWeights_Money.DefaultText = "0"
        Me.TB_OrderWeights_Money.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OrderWeights_Money.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OrderWeights_Money.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderWeights_Money.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderWeights_Money.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TB_OrderWeights_Money.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Money.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_OrderWeights_Money.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Money.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderWeights_Money.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_OrderWeights_Money.Location = New System.Drawing.Point(134, 156)
        Me.TB_OrderWeights_Money.MaxLength = 12
        Me.TB_OrderWeights_Money.Name = "TB_OrderWeights_Money"
        Me.TB_OrderWeights_Money.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OrderWeights_Money.PlaceholderText = ""
        Me.TB_OrderWeights_Money.SelectedText = ""
        Me.TB_OrderWeights_Money.SelectionStart = 1
        Me.TB_OrderWeights_Money.ShadowDecoration.Enabled = True
        Me.TB_OrderWeights_Money.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.TB_OrderWeights_Money.Size = New System.Drawing.Size(88, 30)
        Me.TB_OrderWeights_Money.TabIndex = 11315
        Me.TB_OrderWeights_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel4.BackgroundImage = CType(resources.GetObject("Guna2Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel4.BorderRadius = 22
        Me.Guna2Panel4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Minute3)
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Hour3)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel68)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel69)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Minute3)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Hour3)
        Me.Guna2Panel4.Controls.Add(Me.Checkbox_Time3)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel70)
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Minute2)
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Hour2)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel65)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel66)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Minute2)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Hour2)
        Me.Guna2Panel4.Controls.Add(Me.Checkbox_Time2)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel67)
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Minute1)
        Me.Guna2Panel4.Controls.Add(Me.Time_Stop_Hour1)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel64)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel63)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel62)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Minute1)
        Me.Guna2Panel4.Controls.Add(Me.Time_Start_Hour1)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel61)
        Me.Guna2Panel4.Controls.Add(Me.Guna2Separator15)
        Me.Guna2Panel4.Controls.Add(Me.Checkbox_Time1)
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel58)
        Me.Guna2Panel4.Controls.Add(Me.Label9)
        Me.Guna2Panel4.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel4.Location = New System.Drawing.Point(0, 419)
        Me.Guna2Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel4.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel4.TabIndex = 11391
        Me.Time_Stop_Minute3.BorderRadius = 6
        Me.Time_Stop_Minute3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Minute3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Minute3.DefaultText = "0"
        Me.Time_Stop_Minute3.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Minute3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Minute3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute3.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute3.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Stop_Minute3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Minute3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Minute3.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute3.Location = New System.Drawing.Point(260, 207)
        Me.Time_Stop_Minute3.Name = "Time_Stop_Minute3"
        Me.Time_Stop_Minute3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Minute3.PlaceholderText = ""
        Me.Time_Stop_Minute3.SelectedText = ""
        Me.Time_Stop_Minute3.SelectionStart = 1
        Me.Time_Stop_Minute3.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Minute3.TabIndex = 11404
        Me.Time_Stop_Minute3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Time_Stop_Hour3.BorderRadius = 6
        Me.Time_Stop_Hour3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Hour3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Hour3.DefaultText = "5"
        Me.Time_Stop_Hour3.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Hour3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Hour3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour3.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour3.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Stop_Hour3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Hour3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Hour3.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour3.Location = New System.Drawing.Point(208, 207)
        Me.Time_Stop_Hour3.Name = "Time_Stop_Hour3"
        Me.Time_Stop_Hour3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Hour3.PlaceholderText = ""
        Me.Time_Stop_Hour3.SelectedText = ""
        Me.Time_Stop_Hour3.SelectionStart = 1
        Me.Time_Stop_Hour3.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Hour3.TabIndex = 11403
        Me.Time_Stop_Hour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2HtmlLabel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel68, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel68.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel68.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel68.IsSelectionEnabled = False
        Me.Guna2HtmlLabel68.Location = New System.Drawing.Point(251, 213)
        Me.Guna2HtmlLabel68.Name = "Guna2HtmlLabel68"
        Me.Guna2HtmlLabel68.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel68.TabIndex = 11405
        Me.Guna2HtmlLabel68.TabStop = False
        Me.Guna2HtmlLabel68.Text = ":"
        Me.Guna2HtmlLabel68.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlLabel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel69, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel69.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel69.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel69.IsSelectionEnabled = False
        Me.Guna2HtmlLabel69.Location = New System.Drawing.Point(194, 213)
        Me.Guna2HtmlLabel69.Name = "Guna2HtmlLabel69"
        Me.Guna2HtmlLabel69.Size = New System.Drawing.Size(13, 19)
        Me.Guna2HtmlLabel69.TabIndex = 11402
        Me.Guna2HtmlLabel69.TabStop = False
        Me.Guna2HtmlLabel69.Text = "~"
        Me.Guna2HtmlLabel69.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Time_Start_Minute3.BorderRadius = 6
        Me.Time_Start_Minute3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Minute3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Minute3.DefaultText = "0"
        Me.Time_Start_Minute3.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Minute3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Minute3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute3.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute3.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Minute3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Minute3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Minute3.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute3.Location = New System.Drawing.Point(152, 207)
        Me.Time_Start_Minute3.Name = "Time_Start_Minute3"
        Me.Time_Start_Minute3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Minute3.PlaceholderText = ""
        Me.Time_Start_Minute3.SelectedText = ""
        Me.Time_Start_Minute3.SelectionStart = 1
        Me.Time_Start_Minute3.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Minute3.TabIndex = 11400
        Me.Time_Start_Minute3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Time_Start_Hour3.BorderRadius = 6
        Me.Time_Start_Hour3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Hour3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Hour3.DefaultText = "15"
        Me.Time_Start_Hour3.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Hour3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Hour3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour3.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour3.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Hour3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Hour3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Hour3.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour3.Location = New System.Drawing.Point(100, 207)
        Me.Time_Start_Hour3.Name = "Time_Start_Hour3"
        Me.Time_Start_Hour3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Hour3.PlaceholderText = ""
        Me.Time_Start_Hour3.SelectedText = ""
        Me.Time_Start_Hour3.SelectionStart = 2
        Me.Time_Start_Hour3.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Hour3.TabIndex = 11399
        Me.Time_Start_Hour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Checkbox_Time3.Animated = True
        Me.Checkbox_Time3.AutoSize = True
        Me.Checkbox_Time3.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time3.CheckedState.BorderRadius = 0
        Me.Checkbox_Time3.CheckedState.BorderThickness = 0
        Me.Checkbox_Time3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Checkbox_Time3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Checkbox_Time3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Checkbox_Time3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Checkbox_Time3.Location = New System.Drawing.Point(35, 212)
        Me.Checkbox_Time3.Name = "Checkbox_Time3"
        Me.Checkbox_Time3.Size = New System.Drawing.Size(53, 21)
        Me.Checkbox_Time3.TabIndex = 11398
        Me.Checkbox_Time3.Text = "跨日"
        Me.Checkbox_Time3.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Checkbox_Time3.UncheckedState.BorderRadius = 0
        Me.Checkbox_Time3.UncheckedState.BorderThickness = 0
        Me.Checkbox_Time3.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Guna2HtmlLabel70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel70, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel70.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel70.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel70.IsSelectionEnabled = False
        Me.Guna2HtmlLabel70.Location = New System.Drawing.Point(142, 213)
        Me.Guna2HtmlLabel70.Name = "Guna2HtmlLabel70"
        Me.Guna2HtmlLabel70.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel70.TabIndex = 11401
        Me.Guna2HtmlLabel70.TabStop = False
        Me.Guna2HtmlLabel70.Text = ":"
        Me.Guna2HtmlLabel70.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Time_Stop_Minute2.BorderRadius = 6
        Me.Time_Stop_Minute2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Minute2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Minute2.DefaultText = "30"
        Me.Time_Stop_Minute2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Minute2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Minute2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Stop_Minute2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Minute2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Minute2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute2.Location = New System.Drawing.Point(260, 150)
        Me.Time_Stop_Minute2.Name = "Time_Stop_Minute2"
        Me.Time_Stop_Minute2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Minute2.PlaceholderText = ""
        Me.Time_Stop_Minute2.SelectedText = ""
        Me.Time_Stop_Minute2.SelectionStart = 2
        Me.Time_Stop_Minute2.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Minute2.TabIndex = 11396
        Me.Time_Stop_Minute2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Time_Stop_Hour2.BorderRadius = 6
        Me.Time_Stop_Hour2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Hour2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Hour2.DefaultText = "21"
        Me.Time_Stop_Hour2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Hour2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Hour2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Stop_Hour2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Hour2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Hour2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour2.Location = New System.Drawing.Point(208, 150)
        Me.Time_Stop_Hour2.Name = "Time_Stop_Hour2"
        Me.Time_Stop_Hour2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Hour2.PlaceholderText = ""
        Me.Time_Stop_Hour2.SelectedText = ""
        Me.Time_Stop_Hour2.SelectionStart = 2
        Me.Time_Stop_Hour2.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Hour2.TabIndex = 11395
        Me.Time_Stop_Hour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Guna2HtmlLabel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel65, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel65.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel65.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel65.IsSelectionEnabled = False
        Me.Guna2HtmlLabel65.Location = New System.Drawing.Point(251, 156)
        Me.Guna2HtmlLabel65.Name = "Guna2HtmlLabel65"
        Me.Guna2HtmlLabel65.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel65.TabIndex = 11397
        Me.Guna2HtmlLabel65.TabStop = False
        Me.Guna2HtmlLabel65.Text = ":"
        Me.Guna2HtmlLabel65.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlLabel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel66, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel66.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel66.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel66.IsSelectionEnabled = False
        Me.Guna2HtmlLabel66.Location = New System.Drawing.Point(194, 156)
        Me.Guna2HtmlLabel66.Name = "Guna2HtmlLabel66"
        Me.Guna2HtmlLabel66.Size = New System.Drawing.Size(13, 19)
        Me.Guna2HtmlLabel66.TabIndex = 11394
        Me.Guna2HtmlLabel66.TabStop = False
        Me.Guna2HtmlLabel66.Text = "~"
        Me.Guna2HtmlLabel66.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Time_Start_Minute2.BorderRadius = 6
        Me.Time_Start_Minute2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Minute2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Minute2.DefaultText = "30"
        Me.Time_Start_Minute2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Minute2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Minute2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Minute2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Minute2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Minute2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute2.Location = New System.Drawing.Point(152, 150)
        Me.Time_Start_Minute2.Name = "Time_Start_Minute2"
        Me.Time_Start_Minute2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Minute2.PlaceholderText = ""
        Me.Time_Start_Minute2.SelectedText = ""
        Me.Time_Start_Minute2.SelectionStart = 2
        Me.Time_Start_Minute2.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Minute2.TabIndex = 11392
        Me.Time_Start_Minute2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Time_Start_Hour2.BorderRadius = 6
        Me.Time_Start_Hour2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Hour2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Hour2.DefaultText = "14"
        Me.Time_Start_Hour2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Hour2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Hour2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour2.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Hour2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Hour2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Hour2.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour2.Location = New System.Drawing.Point(100, 150)
        Me.Time_Start_Hour2.Name = "Time_Start_Hour2"
        Me.Time_Start_Hour2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Hour2.PlaceholderText = ""
        Me.Time_Start_Hour2.SelectedText = ""
        Me.Time_Start_Hour2.SelectionStart = 2
        Me.Time_Start_Hour2.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Hour2.TabIndex = 11391
        Me.Time_Start_Hour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Checkbox_Time2.Animated = True
        Me.Checkbox_Time2.AutoSize = True
        Me.Checkbox_Time2.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time2.CheckedState.BorderRadius = 0
        Me.Checkbox_Time2.CheckedState.BorderThickness = 0
        Me.Checkbox_Time2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Checkbox_Time2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Checkbox_Time2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Checkbox_Time2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Checkbox_Time2.Location = New System.Drawing.Point(35, 155)
        Me.Checkbox_Time2.Name = "Checkbox_Time2"
        Me.Checkbox_Time2.Size = New System.Drawing.Size(61, 21)
        Me.Checkbox_Time2.TabIndex = 11390
        Me.Checkbox_Time2.Text = "時段2"
        Me.Checkbox_Time2.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Checkbox_Time2.UncheckedState.BorderRadius = 0
        Me.Checkbox_Time2.UncheckedState.BorderThickness = 0
        Me.Checkbox_Time2.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Guna2HtmlLabel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel67, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel67.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel67.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel67.IsSelectionEnabled = False
        Me.Guna2HtmlLabel67.Location = New System.Drawing.Point(142, 156)
        Me.Guna2HtmlLabel67.Name = "Guna2HtmlLabel67"
        Me.Guna2HtmlLabel67.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel67.TabIndex = 11393
        Me.Guna2HtmlLabel67.TabStop = False
        Me.Guna2HtmlLabel67.Text = ":"
        Me.Guna2HtmlLabel67.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Time_Stop_Minute1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Time_Stop_Minute1.BorderRadius = 6
        Me.Time_Stop_Minute1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Minute1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Minute1.DefaultText = "30"
        Me.Time_Stop_Minute1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Minute1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Minute1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Minute1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Stop_Minute1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Minute1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Minute1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Minute1.Location = New System.Drawing.Point(260, 92)
        Me.Time_Stop_Minute1.Name = "Time_Stop_Minute1"
        Me.Time_Stop_Minute1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Minute1.PlaceholderText = ""
        Me.Time_Stop_Minute1.SelectedText = ""
        Me.Time_Stop_Minute1.SelectionStart = 2
        Me.Time_Stop_Minute1.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Minute1.TabIndex = 11388
        Me.Time_Stop_Minute1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Time_Stop_Hour1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Time_Stop_Hour1.BorderRadius = 6
        Me.Time_Stop_Hour1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Stop_Hour1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Stop_Hour1.DefaultText = "8"
        Me.Time_Stop_Hour1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Stop_Hour1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Stop_Hour1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Stop_Hour1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
    End Sub

End Class
