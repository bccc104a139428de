Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        Me.RaBtn_OrderType_CheckOrder.CheckedState.Image = Global.BelsaVel.My.Resources.Resources.checkbox_circle_fill_y
        Me.RaBtn_OrderType_CheckOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaBtn_OrderType_CheckOrder.CustomizableEdges.BottomLeft = False
        Me.RaBtn_OrderType_CheckOrder.CustomizableEdges.BottomRight = False
        Me.RaBtn_OrderType_CheckOrder.CustomizableEdges.TopLeft = False
        Me.RaBtn_OrderType_CheckOrder.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_CheckOrder, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_CheckOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_CheckOrder.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_CheckOrder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RaBtn_OrderType_CheckOrder.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_CheckOrder.Image = CType(resources.GetObject("RaBtn_OrderType_CheckOrder.Image"), System.Drawing.Image)
        Me.RaBtn_OrderType_CheckOrder.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_CheckOrder.ImageOffset = New System.Drawing.Point(-8, 0)
        Me.RaBtn_OrderType_CheckOrder.Location = New System.Drawing.Point(141, 2)
        Me.RaBtn_OrderType_CheckOrder.Name = "RaBtn_OrderType_CheckOrder"
        Me.RaBtn_OrderType_CheckOrder.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_CheckOrder.Size = New System.Drawing.Size(132, 36)
        Me.RaBtn_OrderType_CheckOrder.TabIndex = 11327
        Me.RaBtn_OrderType_CheckOrder.Text = "校正部位"
        Me.RaBtn_OrderType_CheckOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_CheckOrder.TextOffset = New System.Drawing.Point(-14, 0)
        Me.Guna2HtmlToolTip1.SetToolTip(Me.RaBtn_OrderType_CheckOrder, resources.GetString("RaBtn_OrderType_CheckOrder.ToolTip"))
        Me.RaBtn_OrderType_CheckOrder.UseTransparentBackground = True
        '
        'RaBtn_OrderType_DayTrading
        '
        Me.RaBtn_OrderType_DayTrading.BackColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_DayTrading.BorderRadius = 6
        Me.RaBtn_OrderType_DayTrading.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.RaBtn_OrderType_DayTrading.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_DayTrading.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.CheckedState.Image = Global.BelsaVel.My.Resources.Resources.checkbox_circle_fill_y
        Me.RaBtn_OrderType_DayTrading.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaBtn_OrderType_DayTrading.CustomizableEdges.BottomLeft = False
        Me.RaBtn_OrderType_DayTrading.CustomizableEdges.BottomRight = False
        Me.RaBtn_OrderType_DayTrading.CustomizableEdges.TopLeft = False
        Me.RaBtn_OrderType_DayTrading.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_DayTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_DayTrading.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_DayTrading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.Image = CType(resources.GetObject("RaBtn_OrderType_DayTrading.Image"), System.Drawing.Image)
        Me.RaBtn_OrderType_DayTrading.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_DayTrading.ImageOffset = New System.Drawing.Point(-8, 0)
        Me.RaBtn_OrderType_DayTrading.Location = New System.Drawing.Point(3, 2)
        Me.RaBtn_OrderType_DayTrading.Name = "RaBtn_OrderType_DayTrading"
        Me.RaBtn_OrderType_DayTrading.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_DayTrading.Size = New System.Drawing.Size(132, 36)
        Me.RaBtn_OrderType_DayTrading.TabIndex = 11324
        Me.RaBtn_OrderType_DayTrading.Text = "當沖減半"
        Me.RaBtn_OrderType_DayTrading.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_DayTrading.TextOffset = New System.Drawing.Point(-14, 0)
        Me.RaBtn_OrderType_DayTrading.UseTransparentBackground = True
        '
        'pnLimitOrder
        '
        Me.pnLimitOrder.BackColor = System.Drawing.Color.Transparent
        Me.pnLimitOrder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.pnLimitOrder.BorderRadius = 6
        Me.pnLimitOrder.Controls.Add(Me.RaBtn_OrderType_ROD3)
        Me.pnLimitOrder.Controls.Add(Me.NumericUpDown_ROD2)
        Me.pnLimitOrder.Controls.Add(Me.RaBtn_OrderType_ROD2)
        Me.pnLimitOrder.Controls.Add(Me.RaBtn_OrderType_ROD1)
        Me.pnLimitOrder.Controls.Add(Me.Guna2HtmlLabel14)
        Me.pnLimitOrder.Controls.Add(Me.NumericUpDown_ROD3)
        Me.pnLimitOrder.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2Transition1.SetDecoration(Me.pnLimitOrder, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnLimitOrder.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLimitOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnLimitOrder.Location = New System.Drawing.Point(0, 0)
        Me.pnLimitOrder.Name = "pnLimitOrder"
        Me.pnLimitOrder.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.pnLimitOrder.Size = New System.Drawing.Size(312, 121)
        Me.pnLimitOrder.TabIndex = 11325
        '
        'RaBtn_OrderType_ROD3
        '
        Me.RaBtn_OrderType_ROD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD3.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_ROD3.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_ROD3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_ROD3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_ROD3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_ROD3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_ROD3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_ROD3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.Location = New System.Drawing.Point(44, 86)
        Me.RaBtn_OrderType_ROD3.Name = "RaBtn_OrderType_ROD3"
        Me.RaBtn_OrderType_ROD3.Size = New System.Drawing.Size(54, 30)
        Me.RaBtn_OrderType_ROD3.TabIndex = 11338
        Me.RaBtn_OrderType_ROD3.Text = "ROD"
        Me.RaBtn_OrderType_ROD3.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_ROD3.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD3.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD3.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD3.UseVisualStyleBackColor = False
        '
        'NumericUpDown_ROD2
        '
        Me.NumericUpDown_ROD2.BackColor = System.Drawing.Color.Transparent
        Me.NumericUpDown_ROD2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_ROD2.BorderRadius = 6
        Me.NumericUpDown_ROD2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.NumericUpDown_ROD2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.NumericUpDown_ROD2.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.NumericUpDown_ROD2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumericUpDown_ROD2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.NumericUpDown_ROD2.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.NumericUpDown_ROD2.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.NumericUpDown_ROD2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NumericUpDown_ROD2.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_ROD2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown_ROD2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_ROD2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumericUpDown_ROD2.Location = New System.Drawing.Point(99, 45)
        Me.NumericUpDown_ROD2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_ROD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_ROD2.Name = "NumericUpDown_ROD2"
        Me.NumericUpDown_ROD2.ShadowDecoration.Enabled = True
        Me.NumericUpDown_ROD2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.NumericUpDown_ROD2.Size = New System.Drawing.Size(64, 30)
        Me.NumericUpDown_ROD2.TabIndex = 11330
        Me.NumericUpDown_ROD2.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_ROD2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RaBtn_OrderType_ROD2
        '
        Me.RaBtn_OrderType_ROD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD2.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_ROD2.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_ROD2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_ROD2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_ROD2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_ROD2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_ROD2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_ROD2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.Location = New System.Drawing.Point(44, 47)
        Me.RaBtn_OrderType_ROD2.Name = "RaBtn_OrderType_ROD2"
        Me.RaBtn_OrderType_ROD2.Size = New System.Drawing.Size(54, 30)
        Me.RaBtn_OrderType_ROD2.TabIndex = 11337
        Me.RaBtn_OrderType_ROD2.Text = "ROD"
        Me.RaBtn_OrderType_ROD2.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_ROD2.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD2.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD2.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD2.UseVisualStyleBackColor = False
        '
        'RaBtn_OrderType_ROD1
        '
        Me.RaBtn_OrderType_ROD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.Checked = True
        Me.RaBtn_OrderType_ROD1.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD1.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_ROD1.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_ROD1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_ROD1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_ROD1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_ROD1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_ROD1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_ROD1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.Location = New System.Drawing.Point(44, 8)
        Me.RaBtn_OrderType_ROD1.Name = "RaBtn_OrderType_ROD1"
        Me.RaBtn_OrderType_ROD1.Size = New System.Drawing.Size(145, 30)
        Me.RaBtn_OrderType_ROD1.TabIndex = 11336
        Me.RaBtn_OrderType_ROD1.TabStop = True
        Me.RaBtn_OrderType_ROD1.Text = "ROD當日有效單"
        Me.RaBtn_OrderType_ROD1.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_ROD1.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_ROD1.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD1.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_ROD1.UseVisualStyleBackColor = False
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel14.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel14.IsSelectionEnabled = False
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(170, 90)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(123, 18)
        Me.Guna2HtmlLabel14.TabIndex = 11335
        Me.Guna2HtmlLabel14.Text = "秒，沒成交，轉市價單"
        '
        'NumericUpDown_ROD3
        '
        Me.NumericUpDown_ROD3.BackColor = System.Drawing.Color.Transparent
        Me.NumericUpDown_ROD3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_ROD3.BorderRadius = 6
        Me.NumericUpDown_ROD3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.NumericUpDown_ROD3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.NumericUpDown_ROD3.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.NumericUpDown_ROD3.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumericUpDown_ROD3.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.NumericUpDown_ROD3.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.NumericUpDown_ROD3.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.NumericUpDown_ROD3.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NumericUpDown_ROD3.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_ROD3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown_ROD3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_ROD3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumericUpDown_ROD3.Location = New System.Drawing.Point(99, 84)
        Me.NumericUpDown_ROD3.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_ROD3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_ROD3.Name = "NumericUpDown_ROD3"
        Me.NumericUpDown_ROD3.ShadowDecoration.Enabled = True
        Me.NumericUpDown_ROD3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.NumericUpDown_ROD3.Size = New System.Drawing.Size(64, 30)
        Me.NumericUpDown_ROD3.TabIndex = 11334
        Me.NumericUpDown_ROD3.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_ROD3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel7.IsSelectionEnabled = False
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(170, 52)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(99, 18)
        Me.Guna2HtmlLabel7.TabIndex = 11332
        Me.Guna2HtmlLabel7.Text = "秒，沒成交，刪單"
        '
        'RaBtn_OrderType_NowPrice
        '
        Me.RaBtn_OrderType_NowPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.Checked = True
        Me.RaBtn_OrderType_NowPrice.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_NowPrice.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_NowPrice.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_NowPrice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_NowPrice, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_NowPrice.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_NowPrice.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_NowPrice.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_NowPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.Location = New System.Drawing.Point(30, 70)
        Me.RaBtn_OrderType_NowPrice.Name = "RaBtn_OrderType_NowPrice"
        Me.RaBtn_OrderType_NowPrice.Size = New System.Drawing.Size(86, 30)
        Me.RaBtn_OrderType_NowPrice.TabIndex = 11319
        Me.RaBtn_OrderType_NowPrice.TabStop = True
        Me.RaBtn_OrderType_NowPrice.Text = "市價"
        Me.RaBtn_OrderType_NowPrice.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_NowPrice.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_NowPrice.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_NowPrice.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_NowPrice.UseVisualStyleBackColor = False
        '
        'RaBtn_OrderType_PriceLimit
        '
        Me.RaBtn_OrderType_PriceLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_PriceLimit.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_PriceLimit.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_PriceLimit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_PriceLimit, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_PriceLimit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_PriceLimit.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_PriceLimit.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_PriceLimit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.Location = New System.Drawing.Point(30, 156)
        Me.RaBtn_OrderType_PriceLimit.Name = "RaBtn_OrderType_PriceLimit"
        Me.RaBtn_OrderType_PriceLimit.Size = New System.Drawing.Size(100, 30)
        Me.RaBtn_OrderType_PriceLimit.TabIndex = 11321
        Me.RaBtn_OrderType_PriceLimit.Text = "限價，讓點 : "
        Me.RaBtn_OrderType_PriceLimit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_PriceLimit.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_PriceLimit.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_PriceLimit.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_PriceLimit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(23, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(287, 26)
        Me.Label7.TabIndex = 11303
        Me.Label7.Text = "下單方式"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RaBtn_OrderType_PriceRange
        '
        Me.RaBtn_OrderType_PriceRange.Animated = True
        Me.RaBtn_OrderType_PriceRange.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.CheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_PriceRange.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_OrderType_PriceRange.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.CheckedState.InnerOffset = -4
        Me.RaBtn_OrderType_PriceRange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_PriceRange, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_PriceRange.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.FlatAppearance.BorderSize = 8
        Me.RaBtn_OrderType_PriceRange.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_OrderType_PriceRange.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_PriceRange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.Location = New System.Drawing.Point(30, 113)
        Me.RaBtn_OrderType_PriceRange.Name = "RaBtn_OrderType_PriceRange"
        Me.RaBtn_OrderType_PriceRange.Size = New System.Drawing.Size(145, 30)
        Me.RaBtn_OrderType_PriceRange.TabIndex = 11320
        Me.RaBtn_OrderType_PriceRange.Text = "範圍市價(台指限定)"
        Me.RaBtn_OrderType_PriceRange.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_OrderType_PriceRange.UncheckedState.BorderThickness = 2
        Me.RaBtn_OrderType_PriceRange.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_PriceRange.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_PriceRange.UseVisualStyleBackColor = False
        '
        'NumericUpDown_Limit
        '
        Me.NumericUpDown_Limit.BackColor = System.Drawing.Color.Transparent
        Me.NumericUpDown_Limit.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_Limit.BorderRadius = 6
        Me.NumericUpDown_Limit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NumericUpDown_Limit.DecimalPlaces = 1
        Me.Guna2Transition1.SetDecoration(Me.NumericUpDown_Limit, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.NumericUpDown_Limit.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.NumericUpDown_Limit.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumericUpDown_Limit.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.NumericUpDown_Limit.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.NumericUpDown_Limit.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.NumericUpDown_Limit.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NumericUpDown_Limit.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown_Limit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown_Limit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_Limit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumericUpDown_Limit.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_Limit.Location = New System.Drawing.Point(125, 155)
        Me.NumericUpDown_Limit.Name = "NumericUpDown_Limit"
        Me.NumericUpDown_Limit.ShadowDecoration.Enabled = True
        Me.NumericUpDown_Limit.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.NumericUpDown_Limit.Size = New System.Drawing.Size(102, 30)
        Me.NumericUpDown_Limit.TabIndex = 11322
        Me.NumericUpDown_Limit.TextOffset = New System.Drawing.Point(22, 0)
        Me.NumericUpDown_Limit.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NumericUpDown_Limit.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'Guna2Panel17
        '
        Me.Guna2Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel17.BackgroundImage = CType(resources.GetObject("Guna2Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel17.BorderRadius = 22
        Me.Guna2Panel17.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel17.Controls.Add(Me.Guna2Panel1)
        Me.Guna2Panel17.Controls.Add(Me.pnQtyType)
        Me.Guna2Panel17.Controls.Add(Me.Guna2HtmlLabel23)
        Me.Guna2Panel17.Controls.Add(Me.Btn_Currency)
        Me.Guna2Panel17.Controls.Add(Me.NumericUpDown_CustomQty)
        Me.Guna2Panel17.Controls.Add(Me.RaBtn_OrderWeights_Custom)
        Me.Guna2Panel17.Controls.Add(Me.RaBtn_OrderWeights_BySignal)
        Me.Guna2Panel17.Controls.Add(Me.Label1)
        Me.Guna2Panel17.Controls.Add(Me.RaBtn_OrderWeights_ByAccMoney)
        Me.Guna2Panel17.Controls.Add(Me.TB_OrderWeights_Qty)
        Me.Guna2Panel17.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2Panel17.Controls.Add(Me.TB_OrderWeights_Money)
        Me.Guna2Panel17.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel17.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel17.Location = New System.Drawing.Point(664, 0)
        Me.Guna2Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel17.Name = "Guna2Panel17"
        Me.Guna2Panel17.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel17.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel17.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel17.TabIndex = 11322
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel1.Controls.Add(Me.RaBtn_OrderWeights_byRatio)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel1.Location = New System.Drawing.Point(187, 67)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(119, 36)
        Me.Guna2Panel1.TabIndex = 11369
        '
        'RaBtn_OrderWeights_byRatio
        '
        Me.RaBtn_OrderWeights_byRatio.BackColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_byRatio.BorderRadius = 6
        Me.RaBtn_OrderWeights_byRatio.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.RaBtn_OrderWeights_byRatio.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_byRatio.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.CheckedState.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        Me.RaBtn_OrderWeights_byRatio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaBtn_OrderWeights_byRatio.CustomizableEdges.BottomLeft = False
        Me.RaBtn_OrderWeights_byRatio.CustomizableEdges.BottomRight = False
        Me.RaBtn_OrderWeights_byRatio.CustomizableEdges.TopLeft = False
        Me.RaBtn_OrderWeights_byRatio.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderWeights_byRatio, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderWeights_byRatio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RaBtn_OrderWeights_byRatio.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_byRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.Image = CType(resources.GetObject("RaBtn_OrderWeights_byRatio.Image"), System.Drawing.Image)
        Me.RaBtn_OrderWeights_byRatio.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderWeights_byRatio.ImageOffset = New System.Drawing.Point(-8, 0)
        Me.RaBtn_OrderWeights_byRatio.Location = New System.Drawing.Point(0, 0)
        Me.RaBtn_OrderWeights_byRatio.Name = "RaBtn_OrderWeights_byRatio"
        Me.RaBtn_OrderWeights_byRatio.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_byRatio.Size = New System.Drawing.Size(119, 36)
        Me.RaBtn_OrderWeights_byRatio.TabIndex = 11344
        Me.RaBtn_OrderWeights_byRatio.Text = "依比例計算"
        Me.RaBtn_OrderWeights_byRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderWeights_byRatio.TextOffset = New System.Drawing.Point(-14, 0)
        Me.Guna2HtmlToolTip1.SetToolTip(Me.RaBtn_OrderWeights_byRatio, "勾選 : 依據多空比例乘上最大口數，計算當前下單數量<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不勾選 : 依據訊號順序進出場，以最大口數最為下單上限<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆使用不勾選方式將無法使用動態權重功能")
        Me.RaBtn_OrderWeights_byRatio.UseTransparentBackground = True
        '
        'pnQtyType
        '
        Me.pnQtyType.Controls.Add(Me.Guna2Panel22)
        Me.pnQtyType.Controls.Add(Me.pnLimitUpOrder)
        Me.Guna2Transition1.SetDecoration(Me.pnQtyType, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnQtyType.Location = New System.Drawing.Point(7, 192)
        Me.pnQtyType.Name = "pnQtyType"
        Me.pnQtyType.Size = New System.Drawing.Size(312, 195)
        Me.pnQtyType.TabIndex = 11368
        '
        'Guna2Panel22
        '
        Me.Guna2Panel22.Controls.Add(Me.Guna2Separator2)
        Me.Guna2Panel22.Controls.Add(Me.PnWeightsSync)
        Me.Guna2Panel22.Controls.Add(Me.Lab_WeightsSync)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel22.Location = New System.Drawing.Point(0, 36)
        Me.Guna2Panel22.Name = "Guna2Panel22"
        Me.Guna2Panel22.Size = New System.Drawing.Size(312, 159)
        Me.Guna2Panel22.TabIndex = 11367
        '
        'Guna2Separator2
        '
        Me.Guna2Separator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator2.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator2.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator2.Location = New System.Drawing.Point(-2, 13)
        Me.Guna2Separator2.Name = "Guna2Separator2"
        Me.Guna2Separator2.Size = New System.Drawing.Size(310, 10)
        Me.Guna2Separator2.TabIndex = 11319
        '
        'PnWeightsSync
        '
        Me.PnWeightsSync.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PnWeightsSync.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.PnWeightsSync.BorderRadius = 6
        Me.PnWeightsSync.Controls.Add(Me.RaBtn_OrderWeights_UseWeights)
        Me.Guna2Transition1.SetDecoration(Me.PnWeightsSync, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.PnWeightsSync.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PnWeightsSync.Location = New System.Drawing.Point(16, 41)
        Me.PnWeightsSync.Name = "PnWeightsSync"
        Me.PnWeightsSync.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.PnWeightsSync.Size = New System.Drawing.Size(280, 46)
        Me.PnWeightsSync.TabIndex = 11325
        '
        'RaBtn_OrderWeights_UseWeights
        '
        Me.RaBtn_OrderWeights_UseWeights.BackColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderWeights_UseWeights.BorderRadius = 6
        Me.RaBtn_OrderWeights_UseWeights.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.RaBtn_OrderWeights_UseWeights.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_UseWeights.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.CheckedState.Image = Global.BelsaVel.My.Resources.Resources.checkbox_circle_fill_y
        Me.RaBtn_OrderWeights_UseWeights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaBtn_OrderWeights_UseWeights.CustomizableEdges.BottomLeft = False
        Me.RaBtn_OrderWeights_UseWeights.CustomizableEdges.BottomRight = False
        Me.RaBtn_OrderWeights_UseWeights.CustomizableEdges.TopLeft = False
        Me.RaBtn_OrderWeights_UseWeights.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderWeights_UseWeights, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderWeights_UseWeights.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderWeights_UseWeights.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.Image = CType(resources.GetObject("RaBtn_OrderWeights_UseWeights.Image"), System.Drawing.Image)
        Me.RaBtn_OrderWeights_UseWeights.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderWeights_UseWeights.ImageOffset = New System.Drawing.Point(-8, 0)
        Me.RaBtn_OrderWeights_UseWeights.Location = New System.Drawing.Point(3, 5)
        Me.RaBtn_OrderWeights_UseWeights.Name = "RaBtn_OrderWeights_UseWeights"
        Me.RaBtn_OrderWeights_UseWeights.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderWeights_UseWeights.Size = New System.Drawing.Size(164, 36)
        Me.RaBtn_OrderWeights_UseWeights.TabIndex = 11326
        Me.RaBtn_OrderWeights_UseWeights.Text = "使用績效動態權重"
        Me.RaBtn_OrderWeights_UseWeights.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderWeights_UseWeights.TextOffset = New System.Drawing.Point(-14, 0)
        Me.RaBtn_OrderWeights_UseWeights.UseTransparentBackground = True
        '
        'Lab_WeightsSync
        '
        Me.Lab_WeightsSync.AutoSize = False
        Me.Lab_WeightsSync.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Lab_WeightsSync, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_WeightsSync.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Lab_WeightsSync.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Lab_WeightsSync.IsSelectionEnabled = False
        Me.Lab_WeightsSync.Location = New System.Drawing.Point(26, 95)
        Me.Lab_WeightsSync.Name = "Lab_WeightsSync"
        Me.Lab_WeightsSync.Size = New System.Drawing.Size(273, 54)
        Me.Lab_WeightsSync.TabIndex = 11359
        Me.Lab_WeightsSync.Text = "◆使用動態權重進行二次槓桿配置，系統依據各訊號總體績效，計算出各組Kelly權重，總部位將隨權重動態調整縮放下單口數。"
        '
        'pnLimitUpOrder
        '
        Me.pnLimitUpOrder.BackColor = System.Drawing.Color.Transparent
        Me.pnLimitUpOrder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.pnLimitUpOrder.BorderRadius = 6
        Me.pnLimitUpOrder.Controls.Add(Me.TB_OrderLimitQty)
        Me.pnLimitUpOrder.Controls.Add(Me.Guna2Button2)
        Me.Guna2Transition1.SetDecoration(Me.pnLimitUpOrder, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnLimitUpOrder.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLimitUpOrder.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnLimitUpOrder.Location = New System.Drawing.Point(0, 0)
        Me.pnLimitUpOrder.Name = "pnLimitUpOrder"
        Me.pnLimitUpOrder.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.pnLimitUpOrder.Size = New System.Drawing.Size(312, 36)
        Me.pnLimitUpOrder.TabIndex = 11366
        '
        'TB_OrderLimitQty
        '
        Me.TB_OrderLimitQty.BackColor = System.Drawing.Color.Transparent
        Me.TB_OrderLimitQty.BorderRadius = 6
        Me.TB_OrderLimitQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_OrderLimitQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_OrderLimitQty.DefaultText = "0"
        Me.TB_OrderLimitQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_OrderLimitQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_OrderLimitQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderLimitQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_OrderLimitQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TB_OrderLimitQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderLimitQty.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_OrderLimitQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderLimitQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_OrderLimitQty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_OrderLimitQty.Location = New System.Drawing.Point(127, 4)
        Me.TB_OrderLimitQty.MaxLength = 12
        Me.TB_OrderLimitQty.Name = "TB_OrderLimitQty"
        Me.TB_OrderLimitQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OrderLimitQty.PlaceholderText = ""
        Me.TB_OrderLimitQty.SelectedText = ""
        Me.TB_OrderLimitQty.SelectionStart = 1
        Me.TB_OrderLimitQty.ShadowDecoration.Enabled = True
        Me.TB_OrderLimitQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.TB_OrderLimitQty.Size = New System.Drawing.Size(160, 30)
        Me.TB_OrderLimitQty.TabIndex = 11366
        Me.TB_OrderLimitQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2Button2
        '
        Me.Guna2Button2.BorderRadius = 6
        Me.Guna2Button2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Guna2Button2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2Button2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button2.Image = CType(resources.GetObject("Guna2Button2.Image"), System.Drawing.Image)
        Me.Guna2Button2.Location = New System.Drawing.Point(26, 6)
        Me.Guna2Button2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Guna2Button2.Size = New System.Drawing.Size(92, 27)
        Me.Guna2Button2.TabIndex = 11364
        Me.Guna2Button2.Text = "上限口數"
        Me.Guna2Button2.TextOffset = New System.Drawing.Point(-3, 0)
        Me.Guna2Button2.UseTransparentBackground = True
        '
        'Guna2HtmlLabel23
        '
        Me.Guna2HtmlLabel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel23.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
    End Sub

End Class
