Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為必要程序 (Designer 所必須的
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lab_Ver_Day.Size = New System.Drawing.Size(92, 19)
        Me.Lab_Ver_Day.TabIndex = 823
        Me.Lab_Ver_Day.Text = "－ 2020/11/11"
        Me.Lab_Ver_Day.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Btn_OnlineUpdate2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate2.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate2.BorderRadius = 6
        Me.Btn_OnlineUpdate2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate2.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OnlineUpdate2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OnlineUpdate2.ForeColor = System.Drawing.Color.White
        Me.Btn_OnlineUpdate2.Image = CType(resources.GetObject("Btn_OnlineUpdate2.Image"), System.Drawing.Image)
        Me.Btn_OnlineUpdate2.Location = New System.Drawing.Point(-2559, 33)
        Me.Btn_OnlineUpdate2.Name = "Btn_OnlineUpdate2"
        Me.Btn_OnlineUpdate2.ShadowDecoration.BorderRadius = 11
        Me.Btn_OnlineUpdate2.ShadowDecoration.Enabled = True
        Me.Btn_OnlineUpdate2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 3, 3)
        Me.Btn_OnlineUpdate2.Size = New System.Drawing.Size(103, 32)
        Me.Btn_OnlineUpdate2.TabIndex = 821
        Me.Btn_OnlineUpdate2.Text = "版本更新"
        Me.Btn_OnlineUpdate2.Visible = False
        '
        '策略
        '
        Me.策略.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.策略.Controls.Add(Me.Guna2GroupBox1)
        Me.策略.Controls.Add(Me.Guna2Panel21)
        Me.策略.Controls.Add(Me.Guna2CircleButton1)
        Me.策略.Controls.Add(Me.Guna2Button2)
        Me.策略.Controls.Add(Me.Guna2Separator4)
        Me.策略.Controls.Add(Me.Guna2HtmlLabel24)
        Me.策略.Controls.Add(Me.Label12)
        Me.策略.Controls.Add(Me.Guna2Panel20)
        Me.Guna2Transition1.SetDecoration(Me.策略, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.策略.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.策略.Location = New System.Drawing.Point(4, 54)
        Me.策略.Name = "策略"
        Me.策略.Size = New System.Drawing.Size(192, 42)
        Me.策略.TabIndex = 4
        '
        'Guna2GroupBox1
        '
        Me.Guna2GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox1.BorderRadius = 7
        Me.Guna2GroupBox1.Controls.Add(Me.Btn_UpdateStrategyList)
        Me.Guna2GroupBox1.Controls.Add(Me.Pic_StrategyUpdate)
        Me.Guna2GroupBox1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2GroupBox1.CustomBorderThickness = New System.Windows.Forms.Padding(0, 0, 40, 0)
        Me.Guna2Transition1.SetDecoration(Me.Guna2GroupBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2GroupBox1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.Guna2GroupBox1.Location = New System.Drawing.Point(881, 21)
        Me.Guna2GroupBox1.Name = "Guna2GroupBox1"
        Me.Guna2GroupBox1.ShadowDecoration.BorderRadius = 7
        Me.Guna2GroupBox1.ShadowDecoration.Enabled = True
        Me.Guna2GroupBox1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.Guna2GroupBox1.Size = New System.Drawing.Size(123, 36)
        Me.Guna2GroupBox1.TabIndex = 11301
        '
        'Btn_UpdateStrategyList
        '
        Me.Btn_UpdateStrategyList.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_UpdateStrategyList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_UpdateStrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_UpdateStrategyList.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Btn_UpdateStrategyList.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Btn_UpdateStrategyList.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Btn_UpdateStrategyList.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Btn_UpdateStrategyList.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_UpdateStrategyList.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_UpdateStrategyList.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_UpdateStrategyList.ForeColor = System.Drawing.Color.Black
        Me.Btn_UpdateStrategyList.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_UpdateStrategyList.Location = New System.Drawing.Point(3, 4)
        Me.Btn_UpdateStrategyList.Name = "Btn_UpdateStrategyList"
        Me.Btn_UpdateStrategyList.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_UpdateStrategyList.Size = New System.Drawing.Size(80, 28)
        Me.Btn_UpdateStrategyList.TabIndex = 11302
        Me.Btn_UpdateStrategyList.Text = "Loading..."
        '
        'Pic_StrategyUpdate
        '
        Me.Guna2Transition1.SetDecoration(Me.Pic_StrategyUpdate, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Pic_StrategyUpdate.Image = My.Resources.Resources.Ripple_200px
        Me.Pic_StrategyUpdate.ImageRotate = 0!
        Me.Pic_StrategyUpdate.Location = New System.Drawing.Point(87, 2)
        Me.Pic_StrategyUpdate.Name = "Pic_StrategyUpdate"
        Me.Pic_StrategyUpdate.Size = New System.Drawing.Size(32, 32)
        Me.Pic_StrategyUpdate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_StrategyUpdate.TabIndex = 11296
        Me.Pic_StrategyUpdate.TabStop = False
        '
        'Guna2Panel21
        '
        Me.Guna2Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel21.BorderRadius = 7
        Me.Guna2Panel21.BorderThickness = 1
        Me.Guna2Panel21.Controls.Add(Me.Btn_Strategy_HaveQty)
        Me.Guna2Panel21.Controls.Add(Me.Btn_Strategy_NotQty)
        Me.Guna2Panel21.Controls.Add(Me.Cmb_STList)
        Me.Guna2Panel21.Controls.Add(Me.Guna2Button5)
        Me.Guna2Panel21.Controls.Add(Me.Guna2Button7)
        Me.Guna2Panel21.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel21.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel21.Location = New System.Drawing.Point(701, 74)
        Me.Guna2Panel21.Name = "Guna2Panel21"
        Me.Guna2Panel21.ShadowDecoration.BorderRadius = 5
        Me.Guna2Panel21.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Guna2Panel21.Size = New System.Drawing.Size(303, 36)
        Me.Guna2Panel21.TabIndex = 11291
        '
        'Btn_Strategy_HaveQty
        '
        Me.Btn_Strategy_HaveQty.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Strategy_HaveQty.BorderRadius = 6
        Me.Btn_Strategy_HaveQty.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Strategy_HaveQty.Checked = True
        Me.Btn_Strategy_HaveQty.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.CheckedState.Image = CType(resources.GetObject("resource.Image28"), System.Drawing.Image)
        Me.Btn_Strategy_HaveQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Strategy_HaveQty.CustomizableEdges.BottomLeft = False
        Me.Btn_Strategy_HaveQty.CustomizableEdges.BottomRight = False
        Me.Btn_Strategy_HaveQty.CustomizableEdges.TopLeft = False
        Me.Btn_Strategy_HaveQty.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Strategy_HaveQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Strategy_HaveQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.DisabledState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Strategy_HaveQty.ForeColor = System.Drawing.Color.White
        Me.Btn_Strategy_HaveQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.HoverState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.Image = CType(resources.GetObject("Btn_Strategy_HaveQty.Image"), System.Drawing.Image)
        Me.Btn_Strategy_HaveQty.Location = New System.Drawing.Point(184, 1)
        Me.Btn_Strategy_HaveQty.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.Btn_Strategy_HaveQty.Name = "Btn_Strategy_HaveQty"
        Me.Btn_Strategy_HaveQty.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_HaveQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Btn_Strategy_HaveQty.Size = New System.Drawing.Size(38, 34)
        Me.Btn_Strategy_HaveQty.TabIndex = 11291
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Strategy_HaveQty, "顯示有持倉策略")
        '
        'Btn_Strategy_NotQty
        '
        Me.Btn_Strategy_NotQty.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Strategy_NotQty.BorderRadius = 6
        Me.Btn_Strategy_NotQty.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Strategy_NotQty.Checked = True
        Me.Btn_Strategy_NotQty.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_y
        Me.Btn_Strategy_NotQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Strategy_NotQty.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.CustomizableEdges.BottomLeft = False
        Me.Btn_Strategy_NotQty.CustomizableEdges.TopLeft = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Strategy_NotQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Strategy_NotQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.DisabledState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Strategy_NotQty.ForeColor = System.Drawing.Color.White
        Me.Btn_Strategy_NotQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.HoverState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.Image = My.Resources.Resources.checkbox_blank_circle_line_g
        Me.Btn_Strategy_NotQty.Location = New System.Drawing.Point(263, 1)
        Me.Btn_Strategy_NotQty.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.Btn_Strategy_NotQty.Name = "Btn_Strategy_NotQty"
        Me.Btn_Strategy_NotQty.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_NotQty.ShadowDecoration.BorderRadius = 4
        Me.Btn_Strategy_NotQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Strategy_NotQty.Size = New System.Drawing.Size(38, 34)
        Me.Btn_Strategy_NotQty.TabIndex = 11290
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Strategy_NotQty, "顯示無持倉策略")
        Me.Btn_Strategy_NotQty.UseTransparentBackground = True
        '
        'Cmb_STList
        '
        Me.Cmb_STList.BackColor = System.Drawing.Color.Transparent
        Me.Cmb_STList.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_STList.BorderThickness = 0
        Me.Guna2Transition1.SetDecoration(Me.Cmb_STList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Cmb_STList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_STList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_STList.DropDownWidth = 199
        Me.Cmb_STList.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_STList.FocusedColor = System.Drawing.Color.Empty
        Me.Cmb_STList.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_STList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Cmb_STList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Cmb_STList.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_STList.ItemHeight = 24
        Me.Cmb_STList.Items.AddRange(New Object() {"全部"})
        Me.Cmb_STList.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_STList.Location = New System.Drawing.Point(3, 3)
        Me.Cmb_STList.Name = "Cmb_STList"
        Me.Cmb_STList.Size = New System.Drawing.Size(122, 30)
        Me.Cmb_STList.StartIndex = 0
        Me.Cmb_STList.TabIndex = 11289
        '
        'Guna2Button5
        '
        Me.Guna2Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Button5.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button5.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button5.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button5.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button5.Location = New System.Drawing.Point(210, 1)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button5.Size = New System.Drawing.Size(66, 34)
        Me.Guna2Button5.TabIndex = 11293
        Me.Guna2Button5.Text = "無部位"
        '
        'Guna2Button7
        '
        Me.Guna2Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Button7.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button7.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button7.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button7.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button7.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button7.Location = New System.Drawing.Point(132, 1)
        Me.Guna2Button7.Name = "Guna2Button7"
        Me.Guna2Button7.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Button7.Size = New System.Drawing.Size(66, 34)
        Me.Guna2Button7.TabIndex = 11291
        Me.Guna2Button7.Text = "有部位"
        '
        'Guna2CircleButton1
        '
        Me.Guna2CircleButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Guna2CircleButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.ImageSize = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton1.Location = New System.Drawing.Point(51, 103)
        Me.Guna2CircleButton1.Name = "Guna2CircleButton1"
        Me.Guna2CircleButton1.ShadowDecoration.Depth = 16
        Me.Guna2CircleButton1.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Square
        Me.Guna2CircleButton1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 5, 6)
        Me.Guna2CircleButton1.Size = New System.Drawing.Size(8, 8)
        Me.Guna2CircleButton1.TabIndex = 11288
        Me.Guna2CircleButton1.UseTransparentBackground = True
        '
        'Guna2Button2
        '
        Me.Guna2Button2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.CheckBox
        Me.Guna2Button2.Checked = True
        Me.Guna2Button2.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2Button2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Button2.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button2.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Guna2Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2Button2.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.Location = New System.Drawing.Point(18, 75)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.Size = New System.Drawing.Size(74, 30)
        Me.Guna2Button2.TabIndex = 11286
        Me.Guna2Button2.Text = "期貨"
        Me.Guna2Button2.UseTransparentBackground = True
        '
        'Guna2Separator4
        '
        Me.Guna2Separator4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator4.Location = New System.Drawing.Point(13, 61)
        Me.Guna2Separator4.Name = "Guna2Separator4"
        Me.Guna2Separator4.Size = New System.Drawing.Size(1010, 10)
        Me.Guna2Separator4.TabIndex = 11285
        '
        'Guna2HtmlLabel24
        '
        Me.Guna2HtmlLabel24.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel24.IsSelectionEnabled = False
        Me.Guna2HtmlLabel24.Location = New System.Drawing.Point(18, 34)
        Me.Guna2HtmlLabel24.Name = "Guna2HtmlLabel24"
        Me.Guna2HtmlLabel24.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel24.TabIndex = 11284
        Me.Guna2HtmlLabel24.Text = "策略清單"
        Me.Guna2HtmlLabel24.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(9, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 24)
        Me.Label12.TabIndex = 11283
        Me.Label12.Text = "策略"
        '
        'Guna2Panel20
        '
        Me.Guna2Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.BackgroundImage = CType(resources.GetObject("Guna2Panel20.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel20.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.BorderRadius = 9
        Me.Guna2Panel20.BorderThickness = 1
        Me.Guna2Panel20.Controls.Add(Me.Lab_Strategy_STCount)
        Me.Guna2Panel20.Controls.Add(Me.Lab_UpdateTimeforStrategy)
        Me.Guna2Panel20.Controls.Add(Me.Guna2VScrollBar_Strategy_List)
        Me.Guna2Panel20.Controls.Add(Me.DataGridView_STList)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel20.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2Panel20.Location = New System.Drawing.Point(3, 116)
        Me.Guna2Panel20.Name = "Guna2Panel20"
        Me.Guna2Panel20.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel20.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel20.Size = New System.Drawing.Size(0, 0)
        Me.Guna2Panel20.TabIndex = 11282
        '
        'Lab_Strategy_STCount
        '
        Me.Lab_Strategy_STCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Strategy_STCount.AutoSize = False
        Me.Lab_Strategy_STCount.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Strategy_STCount, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Strategy_STCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Strategy_STCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_Strategy_STCount.IsContextMenuEnabled = False
        Me.Lab_Strategy_STCount.IsSelectionEnabled = False
        Me.Lab_Strategy_STCount.Location = New System.Drawing.Point(-1005, 577)
        Me.Lab_Strategy_STCount.Name = "Lab_Strategy_STCount"
        Me.Lab_Strategy_STCount.Size = New System.Drawing.Size(168, 16)
        Me.Lab_Strategy_STCount.TabIndex = 11292
        Me.Lab_Strategy_STCount.Text = "已訂閱數量 : 0"
        Me.Lab_Strategy_STCount.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_UpdateTimeforStrategy
        '
        Me.Lab_UpdateTimeforStrategy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_UpdateTimeforStrategy.AutoSize = False
        Me.Lab_UpdateTimeforStrategy.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_UpdateTimeforStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_UpdateTimeforStrategy.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_UpdateTimeforStrategy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_UpdateTimeforStrategy.IsContextMenuEnabled = False
        Me.Lab_UpdateTimeforStrategy.IsSelectionEnabled = False
        Me.Lab_UpdateTimeforStrategy.Location = New System.Drawing.Point(-198, 577)
        Me.Lab_UpdateTimeforStrategy.Name = "Lab_UpdateTimeforStrategy"
        Me.Lab_UpdateTimeforStrategy.Size = New System.Drawing.Size(168, 16)
        Me.Lab_UpdateTimeforStrategy.TabIndex = 11302
        Me.Lab_UpdateTimeforStrategy.Text = "2023/12/24 14:22:44"
        Me.Lab_UpdateTimeforStrategy.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Lab_UpdateTimeforStrategy.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2VScrollBar_Strategy_List
        '
        Me.Guna2VScrollBar_Strategy_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Strategy_List.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Strategy_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Strategy_List.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Strategy_List.HighlightOnWheel = True
        Me.Guna2VScrollBar_Strategy_List.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Strategy_List.InUpdate = False
        Me.Guna2VScrollBar_Strategy_List.LargeChange = 10
        Me.Guna2VScrollBar_Strategy_List.Location = New System.Drawing.Point(1028, 17)
        Me.Guna2VScrollBar_Strategy_List.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Strategy_List.Name = "Guna2VScrollBar_Strategy_List"
        Me.Guna2VScrollBar_Strategy_List.ScrollbarSize = 21
        Me.Guna2VScrollBar_Strategy_List.Size = New System.Drawing.Size(21, 504)
        Me.Guna2VScrollBar_Strategy_List.TabIndex = 14
        Me.Guna2VScrollBar_Strategy_List.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Strategy_List.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Strategy_List.Value = 50
        '
        'DataGridView_STList
        '
        Me.DataGridView_STList.AllowUserToAddRows = False
        Me.DataGridView_STList.AllowUserToDeleteRows = False
        Me.DataGridView_STList.AllowUserToResizeRows = False
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle74.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_STList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridView_STList.AutoGenerateColumns = False
        Me.DataGridView_STList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle75.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_STList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView_STList.ColumnHeadersHeight = 40
        Me.DataGridView_STList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.Column29, Me.Column30, Me.Column35, Me.Column31, Me.Column32, Me.Column33, Me.Column53, Me.Column34, Me.Column36, Me.Column37, Me.Column38, Me.Column39, Me.Column40, Me.Column41, Me.Column42, Me.Column43, Me.Column52, Me.Column44, Me.Column45, Me.Column46, Me.Column47, Me.Column48, Me.Column49, Me.Column50, Me.Column51})
        Me.DataGridView_STList.ContextMenuStrip = Me.ConMenuStrip_StrategyList
        Me.DataGridView_STList.DataSource = Me.BindingSource_StrategyList
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_STList, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle76.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_STList.DefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridView_STList.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_STList.Location = New System.Drawing.Point(8, 21)
        Me.DataGridView_STList.Name = "DataGridView_STList"
        Me.DataGridView_STList.ReadOnly = True
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle77.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_STList.RowHeadersDefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridView_STList.RowHeadersVisible = False
        Me.DataGridView_STList.RowHeadersWidth = 26
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle78.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView_STList.RowsDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridView_STList.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_STList.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_STList.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DataGridView_STList.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_STList.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView_STList.RowTemplate.Height = 26
        Me.DataGridView_STList.Size = New System.Drawing.Size(1007, 552)
        Me.DataGridView_STList.TabIndex = 0
        Me.DataGridView_STList.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridView_STList.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_STList.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_STList.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_STList.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_STList.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_STList.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_STList.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_STList.ThemeStyle.ReadOnly = True
        Me.DataGridView_STList.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_STList.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_STList.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_STList.ThemeStyle.RowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView_STList.ThemeStyle.RowsStyle.Height = 26
        Me.DataGridView_STList.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_STList.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "NO."
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridViewTextBoxColumn14.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "NO."
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "策略名稱"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle80.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn18.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn18.HeaderText = "策略名稱"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "交易市場"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridViewTextBoxColumn19.FillWeight = 65.65144!
        Me.DataGridViewTextBoxColumn19.HeaderText = "交易市場"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "交易商品"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle82.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridViewTextBoxColumn20.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "交易商品"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'Column29
        '
        Me.Column29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column29.DataPropertyName = "交易週期"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle83.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle83
        Me.Column29.FillWeight = 80.0!
        Me.Column29.HeaderText = "交易週期"
        Me.Column29.MinimumWidth = 80
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        '
        'Column30
        '
        Me.Column30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column30.DataPropertyName = "交易類型"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle84.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle84
        Me.Column30.HeaderText = "交易類型"
        Me.Column30.MinimumWidth = 80
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        '
        'Column35
        '
        Me.Column35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column35.DataPropertyName = "建議資金"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle85.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column35.DefaultCellStyle = DataGridViewCellStyle85
        Me.Column35.HeaderText = "建議金額(TWD)"
        Me.Column35.MinimumWidth = 76
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        Me.Column35.Visible = False
        '
        'Column31
        '
        Me.Column31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column31.DataPropertyName = "報價"
        Me.Column31.HeaderText = "報價"
        Me.Column31.MinimumWidth = 68
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        Me.Column31.Visible = False
        '
        'Column32
        '
        Me.Column32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column32.DataPropertyName = "勝率"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle86.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column32.DefaultCellStyle = DataGridViewCellStyle86
        Me.Column32.HeaderText = "勝率"
        Me.Column32.MinimumWidth = 68
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        '
        'Column33
        '
        Me.Column33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column33.DataPropertyName = "盈虧比"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle87.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle87
        Me.Column33.HeaderText = "盈虧比"
        Me.Column33.MinimumWidth = 68
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.ToolTipText = "盈虧比的計算公式就是總獲利金額除以總虧損金額，舉例來說：總獲利金額100，總虧損金額50，盈虧比=100/50就是盈虧比=2，表示每賺2塊錢就要付出1塊錢的虧損，這也反映出交易獲利時所承擔的風險。"
        '
        'Column53
        '
        Me.Column53.DataPropertyName = "淨利"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle88.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column53.DefaultCellStyle = DataGridViewCellStyle88
        Me.Column53.FillWeight = 110.0!
        Me.Column53.HeaderText = "策略淨利"
        Me.Column53.MinimumWidth = 100
        Me.Column53.Name = "Column53"
        Me.Column53.ReadOnly = True
        Me.Column53.ToolTipText = "策略平倉已實現損益，不包含滑價與手續費"
        Me.Column53.Visible = False
        '
        'Column34
        '
        Me.Column34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column34.DataPropertyName = "MDD"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle89.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column34.DefaultCellStyle = DataGridViewCellStyle89
        Me.Column34.FillWeight = 110.0!
        Me.Column34.HeaderText = "近期DD"
        Me.Column34.MinimumWidth = 100
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        Me.Column34.ToolTipText = "Drawdown(DD)就是指淨值從峰值滑落，當淨值創新高，DD會重新計算"
        '
        'Column36
        '
        Me.Column36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column36.DataPropertyName = "投入金額"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle90.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle90
        Me.Column36.HeaderText = "投入金額"
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        Me.Column36.Visible = False
        '
        'Column37
        '
        Me.Column37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column37.DataPropertyName = "槓桿倍數"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle91
        Me.Column37.HeaderText = "槓桿倍數"
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        Me.Column37.Visible = False
        '
        'Column38
        '
        Me.Column38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column38.DataPropertyName = "最大下單量"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column38.DefaultCellStyle = DataGridViewCellStyle92
        Me.Column38.HeaderText = "最大下單量"
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        Me.Column38.Visible = False
        '
        'Column39
        '
        Me.Column39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column39.DataPropertyName = "訊號"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle93.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column39.DefaultCellStyle = DataGridViewCellStyle93
        Me.Column39.FillWeight = 56.0!
        Me.Column39.HeaderText = "訊號"
        Me.Column39.MinimumWidth = 56
        Me.Column39.Name = "Column39"
        Me.Column39.ReadOnly = True
        Me.Column39.Width = 56
        '
        'Column40
        '
        Me.Column40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column40.DataPropertyName = "ViewImg"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle94.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle94.NullValue = CType(resources.GetObject("DataGridViewCellStyle71.NullValue"), Object)
        Me.Column40.DefaultCellStyle = DataGridViewCellStyle94
        Me.Column40.FillWeight = 56.0!
        Me.Column40.HeaderText = "走勢"
        Me.Column40.MinimumWidth = 56
        Me.Column40.Name = "Column40"
        Me.Column40.ReadOnly = True
        Me.Column40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column40.ToolTipText = "近30日已平倉績效走勢圖"
        Me.Column40.Width = 56
    End Sub

End Class
