Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    'Windows 窗體設計工具需要這個程序。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Me.Guna2Panel29.Size = New System.Drawing.Size(386, 40)
        Me.Guna2Panel29.TabIndex = 11399
        Me.Btn_JoinGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_JoinGroup.Animated = True
        Me.Btn_JoinGroup.AutoRoundedCorners = True
        Me.Btn_JoinGroup.BorderRadius = 16
        Me.Btn_JoinGroup.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_JoinGroup.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_JoinGroup.CheckedState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_JoinGroup.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_JoinGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_JoinGroup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_JoinGroup.FillColor = System.Drawing.Color.Transparent
        Me.Btn_JoinGroup.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_JoinGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_JoinGroup.Location = New System.Drawing.Point(194, 3)
        Me.Btn_JoinGroup.Name = "Btn_JoinGroup"
        Me.Btn_JoinGroup.Size = New System.Drawing.Size(188, 34)
        Me.Btn_JoinGroup.TabIndex = 3
        Me.Btn_JoinGroup.Text = "加入一個群組"
        Me.Btn_JoinGroup.UseTransparentBackground = True
        Me.Btn_CreatGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_CreatGroup.Animated = True
        Me.Btn_CreatGroup.AutoRoundedCorners = True
        Me.Btn_CreatGroup.BorderRadius = 16
        Me.Btn_CreatGroup.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_CreatGroup.Checked = True
        Me.Btn_CreatGroup.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_CreatGroup.CheckedState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CreatGroup.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_CreatGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_CreatGroup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_CreatGroup.FillColor = System.Drawing.Color.Transparent
        Me.Btn_CreatGroup.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_CreatGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_CreatGroup.Location = New System.Drawing.Point(3, 3)
        Me.Btn_CreatGroup.Name = "Btn_CreatGroup"
        Me.Btn_CreatGroup.Size = New System.Drawing.Size(188, 34)
        Me.Btn_CreatGroup.TabIndex = 1
        Me.Btn_CreatGroup.Text = "創建一個群組"
        Me.Btn_CreatGroup.UseTransparentBackground = True
        Me.TabControl_群組建立條件.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.Controls.Add(Me.群組建立)
        Me.TabControl_群組建立條件.Controls.Add(Me.群組加入)
        Me.Guna2Transition1.SetDecoration(Me.TabControl_群組建立條件, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControl_群組建立條件.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_群組建立條件.IsShowCloseBtn = False
        Me.TabControl_群組建立條件.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl_群組建立條件.Location = New System.Drawing.Point(243, 334)
        Me.TabControl_群組建立條件.Name = "TabControl_群組建立條件"
        Me.TabControl_群組建立條件.SelectedIndex = 0
        Me.TabControl_群組建立條件.Size = New System.Drawing.Size(466, 102)
        Me.TabControl_群組建立條件.TabIndex = 11397
        Me.TabControl_群組建立條件.UncloseTabIndexs = Nothing
        Me.群組建立.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.群組建立.Controls.Add(Me.TB_CreateSingleGroupName)
        Me.Guna2Transition1.SetDecoration(Me.群組建立, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組建立.Location = New System.Drawing.Point(4, 5)
        Me.群組建立.Name = "群組建立"
        Me.群組建立.Padding = New System.Windows.Forms.Padding(3)
        Me.群組建立.Size = New System.Drawing.Size(458, 93)
        Me.群組建立.TabIndex = 0
        Me.TB_CreateSingleGroupName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_CreateSingleGroupName, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_CreateSingleGroupName.DefaultText = ""
        Me.TB_CreateSingleGroupName.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_CreateSingleGroupName.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_CreateSingleGroupName.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_CreateSingleGroupName.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_CreateSingleGroupName.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TB_CreateSingleGroupName.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_CreateSingleGroupName.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_CreateSingleGroupName.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_CreateSingleGroupName.Location = New System.Drawing.Point(34, 24)
        Me.TB_CreateSingleGroupName.Name = "TB_CreateSingleGroupName"
        Me.TB_CreateSingleGroupName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_CreateSingleGroupName.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.TB_CreateSingleGroupName.PlaceholderText = "創建投資組合名稱，也稱為策略群組名稱"
        Me.TB_CreateSingleGroupName.SelectedText = ""
        Me.TB_CreateSingleGroupName.Size = New System.Drawing.Size(386, 40)
        Me.TB_CreateSingleGroupName.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.TB_CreateSingleGroupName.TabIndex = 11394
        Me.TB_CreateSingleGroupName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_CreateSingleGroupName.TextOffset = New System.Drawing.Point(2, 0)
        Me.群組加入.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.群組加入.Controls.Add(Me.Cmb_StrategyGroup)
        Me.群組加入.Controls.Add(Me.Guna2Separator9)
        Me.Guna2Transition1.SetDecoration(Me.群組加入, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.群組加入.Location = New System.Drawing.Point(4, 5)
        Me.群組加入.Name = "群組加入"
        Me.群組加入.Padding = New System.Windows.Forms.Padding(3)
        Me.群組加入.Size = New System.Drawing.Size(458, 93)
        Me.群組加入.TabIndex = 1
        Me.Cmb_StrategyGroup.Animated = True
        Me.Cmb_StrategyGroup.BackColor = System.Drawing.Color.Transparent
        Me.Cmb_StrategyGroup.BorderColor = System.Drawing.Color.Transparent
        Me.Cmb_StrategyGroup.BorderRadius = 6
        Me.Cmb_StrategyGroup.BorderThickness = 0
        Me.Cmb_StrategyGroup.CustomizableEdges.BottomLeft = False
        Me.Cmb_StrategyGroup.CustomizableEdges.TopLeft = False
        Me.Guna2Transition1.SetDecoration(Me.Cmb_StrategyGroup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Cmb_StrategyGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb_StrategyGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_StrategyGroup.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_StrategyGroup.FocusedColor = System.Drawing.Color.Empty
        Me.Cmb_StrategyGroup.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_StrategyGroup.FocusedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Cmb_StrategyGroup.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_StrategyGroup.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Cmb_StrategyGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_StrategyGroup.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Cmb_StrategyGroup.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Cmb_StrategyGroup.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_StrategyGroup.ItemHeight = 30
        Me.Cmb_StrategyGroup.Items.AddRange(New Object() {"22", "222"})
        Me.Cmb_StrategyGroup.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cmb_StrategyGroup.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_StrategyGroup.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_StrategyGroup.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Cmb_StrategyGroup.ItemsAppearance.SelectedFont = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Cmb_StrategyGroup.ItemsAppearance.SelectedForeColor = System.Drawing.Color.White
        Me.Cmb_StrategyGroup.Location = New System.Drawing.Point(34, 24)
        Me.Cmb_StrategyGroup.Name = "Cmb_StrategyGroup"
        Me.Cmb_StrategyGroup.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Cmb_StrategyGroup.Size = New System.Drawing.Size(386, 36)
        Me.Cmb_StrategyGroup.TabIndex = 11398
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator9.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2Separator9.Location = New System.Drawing.Point(34, 58)
        Me.Guna2Separator9.Name = "Guna2Separator9"
        Me.Guna2Separator9.Size = New System.Drawing.Size(386, 10)
        Me.Guna2Separator9.TabIndex = 11397
        Me.Btn_SignalSetup2_Back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SignalSetup2_Back.AutoRoundedCorners = True
        Me.Btn_SignalSetup2_Back.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SignalSetup2_Back.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup2_Back.BorderRadius = 17
        Me.Btn_SignalSetup2_Back.BorderThickness = 1
        Me.Btn_SignalSetup2_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SignalSetup2_Back, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SignalSetup2_Back.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SignalSetup2_Back.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SignalSetup2_Back.ForeColor = System.Drawing.Color.Black
        Me.Btn_SignalSetup2_Back.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup2_Back.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup2_Back.Location = New System.Drawing.Point(833, 570)
        Me.Btn_SignalSetup2_Back.Name = "Btn_SignalSetup2_Back"
        Me.Btn_SignalSetup2_Back.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup2_Back.ShadowDecoration.BorderRadius = 17
        Me.Btn_SignalSetup2_Back.ShadowDecoration.Enabled = True
        Me.Btn_SignalSetup2_Back.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SignalSetup2_Back.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SignalSetup2_Back.TabIndex = 11393
        Me.Btn_SignalSetup2_Back.Text = "回上一頁"
        Me.Btn_SignalSetup2_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SignalSetup2_OK.AutoRoundedCorners = True
        Me.Btn_SignalSetup2_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SignalSetup2_OK.BorderRadius = 17
        Me.Btn_SignalSetup2_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SignalSetup2_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SignalSetup2_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup2_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SignalSetup2_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_SignalSetup2_OK.Location = New System.Drawing.Point(696, 570)
        Me.Btn_SignalSetup2_OK.Name = "Btn_SignalSetup2_OK"
        Me.Btn_SignalSetup2_OK.ShadowDecoration.BorderRadius = 17
        Me.Btn_SignalSetup2_OK.ShadowDecoration.Enabled = True
        Me.Btn_SignalSetup2_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SignalSetup2_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SignalSetup2_OK.TabIndex = 11392
        Me.Btn_SignalSetup2_OK.Text = "確定"
        Me.Guna2ProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2ProgressBar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ProgressBar1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ProgressBar1.Location = New System.Drawing.Point(563, 66)
        Me.Guna2ProgressBar1.Name = "Guna2ProgressBar1"
        Me.Guna2ProgressBar1.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2ProgressBar1.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Guna2ProgressBar1.Size = New System.Drawing.Size(142, 6)
        Me.Guna2ProgressBar1.TabIndex = 11391
        Me.Guna2ProgressBar1.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.Guna2ProgressBar1.Value = 100
        Me.Guna2CircleButton4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton4.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton4.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton4.ImageSize = New System.Drawing.Size(16, 16)
        Me.Guna2CircleButton4.Location = New System.Drawing.Point(176, 13)
        Me.Guna2CircleButton4.Name = "Guna2CircleButton4"
        Me.Guna2CircleButton4.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton4.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton4.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton4.TabIndex = 11384
        Me.Guna2CircleButton4.Text = "1"
        Me.Guna2CircleButton4.UseTransparentBackground = True
        Me.Guna2ProgressBar4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2ProgressBar4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ProgressBar4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ProgressBar4.Location = New System.Drawing.Point(253, 66)
        Me.Guna2ProgressBar4.Name = "Guna2ProgressBar4"
        Me.Guna2ProgressBar4.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2ProgressBar4.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Guna2ProgressBar4.Size = New System.Drawing.Size(142, 6)
        Me.Guna2ProgressBar4.TabIndex = 11390
        Me.Guna2ProgressBar4.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.Guna2ProgressBar4.Value = 100
        Me.Guna2CircleButton5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton5.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton5.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton5.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton5.ImageSize = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton5.Location = New System.Drawing.Point(464, 13)
        Me.Guna2CircleButton5.Name = "Guna2CircleButton5"
        Me.Guna2CircleButton5.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton5.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton5.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton5.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton5.TabIndex = 11385
        Me.Guna2CircleButton5.Text = "2"
        Me.Guna2CircleButton5.UseTransparentBackground = True
        Me.Guna2CircleButton6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton6.FillColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2CircleButton6.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton6.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton6.ImageSize = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton6.Location = New System.Drawing.Point(757, 13)
        Me.Guna2CircleButton6.Name = "Guna2CircleButton6"
        Me.Guna2CircleButton6.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton6.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton6.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton6.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton6.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton6.TabIndex = 11386
        Me.Guna2CircleButton6.Text = "3"
        Me.Guna2CircleButton6.UseTransparentBackground = True
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(711, 57)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(124, 24)
        Me.Label22.TabIndex = 11389
        Me.Label22.Text = "建立下單群組"
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(148, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 24)
        Me.Label23.TabIndex = 11387
        Me.Label23.Text = "選擇策略"
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label24, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(400, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(162, 24)
        Me.Label24.TabIndex = 11388
        Me.Label24.Text = "建立策略群組名稱"
        Me.訊號設定3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.訊號設定3.Controls.Add(Me.Btn_Strategy_Module)
        Me.訊號設定3.Controls.Add(Me.TB_TradModule)
        Me.訊號設定3.Controls.Add(Me.Btn_SignalSetup3_Back)
        Me.訊號設定3.Controls.Add(Me.Btn_SignalSetup3_OK)
        Me.訊號設定3.Controls.Add(Me.Guna2ProgressBar5)
        Me.訊號設定3.Controls.Add(Me.Guna2CircleButton7)
        Me.訊號設定3.Controls.Add(Me.Guna2ProgressBar6)
        Me.訊號設定3.Controls.Add(Me.Guna2CircleButton8)
        Me.訊號設定3.Controls.Add(Me.Guna2CircleButton9)
        Me.訊號設定3.Controls.Add(Me.Label25)
        Me.訊號設定3.Controls.Add(Me.Label26)
        Me.訊號設定3.Controls.Add(Me.Label27)
        Me.Guna2Transition1.SetDecoration(Me.訊號設定3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.訊號設定3.Location = New System.Drawing.Point(4, 5)
        Me.訊號設定3.Name = "訊號設定3"
        Me.訊號設定3.Size = New System.Drawing.Size(976, 623)
        Me.訊號設定3.TabIndex = 2
        Me.Btn_Strategy_Module.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Strategy_Module.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_Module.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Strategy_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Strategy_Module.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Strategy_Module.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Strategy_Module.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_Module.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_Module.HoverState.Image = CType(resources.GetObject("resource.Image31"), System.Drawing.Image)
        Me.Btn_Strategy_Module.Image = CType(resources.GetObject("Btn_Strategy_Module.Image"), System.Drawing.Image)
        Me.Btn_Strategy_Module.Location = New System.Drawing.Point(759, 284)
        Me.Btn_Strategy_Module.Name = "Btn_Strategy_Module"
        Me.Btn_Strategy_Module.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Strategy_Module.Size = New System.Drawing.Size(26, 26)
        Me.Btn_Strategy_Module.TabIndex = 11405
        Me.TB_TradModule.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.TB_TradModule, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_TradModule.DefaultText = ""
        Me.TB_TradModule.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_TradModule.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_TradModule.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_TradModule.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_TradModule.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TB_TradModule.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_TradModule.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_TradModule.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_TradModule.IconRight = CType(resources.GetObject("TB_TradModule.IconRight"), System.Drawing.Image)
        Me.TB_TradModule.Location = New System.Drawing.Point(176, 275)
        Me.TB_TradModule.Name = "TB_TradModule"
        Me.TB_TradModule.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_TradModule.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.TB_TradModule.PlaceholderText = "請選擇交易模組名稱，交易模組涵蓋交易商品代碼、交易規則、換倉設定等參數"
        Me.TB_TradModule.SelectedText = ""
        Me.TB_TradModule.Size = New System.Drawing.Size(613, 40)
        Me.TB_TradModule.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.TB_TradModule.TabIndex = 11404
        Me.TB_TradModule.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_TradModule.TextOffset = New System.Drawing.Point(2, 0)
        Me.Btn_SignalSetup3_Back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SignalSetup3_Back.AutoRoundedCorners = True
        Me.Btn_SignalSetup3_Back.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SignalSetup3_Back.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup3_Back.BorderRadius = 17
        Me.Btn_SignalSetup3_Back.BorderThickness = 1
        Me.Btn_SignalSetup3_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SignalSetup3_Back, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SignalSetup3_Back.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SignalSetup3_Back.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SignalSetup3_Back.ForeColor = System.Drawing.Color.Black
        Me.Btn_SignalSetup3_Back.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup3_Back.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup3_Back.Location = New System.Drawing.Point(833, 572)
        Me.Btn_SignalSetup3_Back.Name = "Btn_SignalSetup3_Back"
        Me.Btn_SignalSetup3_Back.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup3_Back.ShadowDecoration.BorderRadius = 17
        Me.Btn_SignalSetup3_Back.ShadowDecoration.Enabled = True
        Me.Btn_SignalSetup3_Back.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SignalSetup3_Back.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SignalSetup3_Back.TabIndex = 11403
        Me.Btn_SignalSetup3_Back.Text = "回上一頁"
        Me.Btn_SignalSetup3_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SignalSetup3_OK.AutoRoundedCorners = True
        Me.Btn_SignalSetup3_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SignalSetup3_OK.BorderRadius = 17
        Me.Btn_SignalSetup3_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SignalSetup3_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SignalSetup3_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup3_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SignalSetup3_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_SignalSetup3_OK.Location = New System.Drawing.Point(696, 572)
        Me.Btn_SignalSetup3_OK.Name = "Btn_SignalSetup3_OK"
        Me.Btn_SignalSetup3_OK.ShadowDecoration.BorderRadius = 17
        Me.Btn_SignalSetup3_OK.ShadowDecoration.Enabled = True
        Me.Btn_SignalSetup3_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SignalSetup3_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SignalSetup3_OK.TabIndex = 11402
        Me.Btn_SignalSetup3_OK.Text = "確定"
        Me.Guna2ProgressBar5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2ProgressBar5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ProgressBar5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ProgressBar5.Location = New System.Drawing.Point(563, 66)
        Me.Guna2ProgressBar5.Name = "Guna2ProgressBar5"
        Me.Guna2ProgressBar5.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2ProgressBar5.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Guna2ProgressBar5.Size = New System.Drawing.Size(142, 6)
        Me.Guna2ProgressBar5.TabIndex = 11401
        Me.Guna2ProgressBar5.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.Guna2ProgressBar5.Value = 100
        Me.Guna2CircleButton7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton7.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton7.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton7.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton7.ImageSize = New System.Drawing.Size(16, 16)
        Me.Guna2CircleButton7.Location = New System.Drawing.Point(176, 13)
        Me.Guna2CircleButton7.Name = "Guna2CircleButton7"
        Me.Guna2CircleButton7.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton7.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton7.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton7.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton7.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton7.TabIndex = 11394
        Me.Guna2CircleButton7.Text = "1"
        Me.Guna2CircleButton7.UseTransparentBackground = True
        Me.Guna2ProgressBar6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2ProgressBar6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ProgressBar6.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ProgressBar6.Location = New System.Drawing.Point(253, 66)
        Me.Guna2ProgressBar6.Name = "Guna2ProgressBar6"
        Me.Guna2ProgressBar6.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2ProgressBar6.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Guna2ProgressBar6.Size = New System.Drawing.Size(142, 6)
        Me.Guna2ProgressBar6.TabIndex = 11400
        Me.Guna2ProgressBar6.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.Guna2ProgressBar6.Value = 100
        Me.Guna2CircleButton8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton8.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton8.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton8.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton8.ImageSize = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton8.Location = New System.Drawing.Point(464, 13)
        Me.Guna2CircleButton8.Name = "Guna2CircleButton8"
        Me.Guna2CircleButton8.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton8.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton8.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton8.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton8.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton8.TabIndex = 11395
        Me.Guna2CircleButton8.Text = "2"
        Me.Guna2CircleButton8.UseTransparentBackground = True
        Me.Guna2CircleButton9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton9.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2CircleButton9.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleButton9.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton9.ImageSize = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton9.Location = New System.Drawing.Point(757, 13)
        Me.Guna2CircleButton9.Name = "Guna2CircleButton9"
        Me.Guna2CircleButton9.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton9.ShadowDecoration.Enabled = True
        Me.Guna2CircleButton9.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton9.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Me.Guna2CircleButton9.Size = New System.Drawing.Size(32, 32)
        Me.Guna2CircleButton9.TabIndex = 11396
        Me.Guna2CircleButton9.Text = "3"
        Me.Guna2CircleButton9.UseTransparentBackground = True
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label25, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label25.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(711, 57)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(124, 24)
        Me.Label25.TabIndex = 11399
        Me.Label25.Text = "建立下單群組"
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label26, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(148, 57)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 24)
        Me.Label26.TabIndex = 11397
        Me.Label26.Text = "選擇策略"
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label27, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label27.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(400, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(162, 24)
        Me.Label27.TabIndex = 11398
        Me.Label27.Text = "建立策略群組名稱"
        Me.設定完畢.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.設定完畢.Controls.Add(Me.Btn_SignalSetup_Leave)
        Me.設定完畢.Controls.Add(Me.Lab_Strategy_CreateOK)
        Me.設定完畢.Controls.Add(Me.Guna2CirclePictureBox16)
        Me.Guna2Transition1.SetDecoration(Me.設定完畢, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.設定完畢.Location = New System.Drawing.Point(4, 5)
        Me.設定完畢.Name = "設定完畢"
        Me.設定完畢.Size = New System.Drawing.Size(976, 623)
        Me.設定完畢.TabIndex = 3
        Me.Btn_SignalSetup_Leave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SignalSetup_Leave.AutoRoundedCorners = True
        Me.Btn_SignalSetup_Leave.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SignalSetup_Leave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup_Leave.BorderRadius = 17
        Me.Btn_SignalSetup_Leave.BorderThickness = 1
        Me.Btn_SignalSetup_Leave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SignalSetup_Leave, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SignalSetup_Leave.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup_Leave.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SignalSetup_Leave.ForeColor = System.Drawing.Color.White
        Me.Btn_SignalSetup_Leave.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup_Leave.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SignalSetup_Leave.Location = New System.Drawing.Point(833, 572)
        Me.Btn_SignalSetup_Leave.Name = "Btn_SignalSetup_Leave"
        Me.Btn_SignalSetup_Leave.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SignalSetup_Leave.ShadowDecoration.BorderRadius = 17
        Me.Btn_SignalSetup_Leave.ShadowDecoration.Enabled = True
        Me.Btn_SignalSetup_Leave.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SignalSetup_Leave.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SignalSetup_Leave.TabIndex = 11408
        Me.Btn_SignalSetup_Leave.Text = "離開"
        Me.Lab_Strategy_CreateOK.AutoSize = False
        Me.Lab_Strategy_CreateOK.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Strategy_CreateOK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Strategy_CreateOK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Strategy_CreateOK.ForeColor = System.Drawing.Color.Black
        Me.Lab_Strategy_CreateOK.IsSelectionEnabled = False
        Me.Lab_Strategy_CreateOK.Location = New System.Drawing.Point(270, 380)
        Me.Lab_Strategy_CreateOK.Name = "Lab_Strategy_CreateOK"
        Me.Lab_Strategy_CreateOK.Size = New System.Drawing.Size(416, 17)
        Me.Lab_Strategy_CreateOK.TabIndex = 11407
        Me.Lab_Strategy_CreateOK.Text = "你已成功創建了一個投資組合訊號完畢 !"
        Me.Lab_Strategy_CreateOK.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Strategy_CreateOK.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox16.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox16.Image = CType(resources.GetObject("Guna2CirclePictureBox16.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox16.ImageRotate = 0!
        Me.Guna2CirclePictureBox16.Location = New System.Drawing.Point(380, 111)
        Me.Guna2CirclePictureBox16.Name = "Guna2CirclePictureBox16"
        Me.Guna2CirclePictureBox16.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox16.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox16.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox16.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox16.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox16.Size = New System.Drawing.Size(198, 198)
        Me.Guna2CirclePictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox16.TabIndex = 11406
        Me.Guna2CirclePictureBox16.TabStop = False
        Me.Guna2VScrollBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar1.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar1.HighlightOnWheel = True
        Me.Guna2VScrollBar1.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar1.InUpdate = False
        Me.Guna2VScrollBar1.LargeChange = 10
        Me.Guna2VScrollBar1.Location = New System.Drawing.Point(1028, 17)
        Me.Guna2VScrollBar1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar1.Name = "Guna2VScrollBar1"
        Me.Guna2VScrollBar1.ScrollbarSize = 21
        Me.Guna2VScrollBar1.Size = New System.Drawing.Size(21, 504)
        Me.Guna2VScrollBar1.TabIndex = 14
        Me.Guna2VScrollBar1.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar1.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Default
        Me.Guna2VScrollBar1.Value = 50
        Me.ProgressBar_Load.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar_Load.BorderRadius = 4
        Me.Guna2Transition1.SetDecoration(Me.ProgressBar_Load, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ProgressBar_Load.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ProgressBar_Load.Location = New System.Drawing.Point(24, 5)
        Me.ProgressBar_Load.Name = "ProgressBar_Load"
        Me.ProgressBar_Load.ProgressBrushMode = Guna.UI2.WinForms.Enums.BrushMode.Gradient
        Me.ProgressBar_Load.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(19, Byte), Integer))
        Me.ProgressBar_Load.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.ProgressBar_Load.Size = New System.Drawing.Size(968, 10)
        Me.ProgressBar_Load.TabIndex = 11377
        Me.ProgressBar_Load.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.ProgressBar_Load.Value = 100
        Me.ProgressBar_Load.Visible = False
        Me.pnMenu.BackColor = System.Drawing.Color.Transparent
        Me.pnMenu.BorderRadius = 22
        Me.pnMenu.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnMenu.Controls.Add(Me.Pan_CheckTrading)
        Me.pnMenu.Controls.Add(Me.Panel1)
        Me.pnMenu.Controls.Add(Me.Guna2HtmlLabel22)
        Me.pnMenu.Controls.Add(Me.Btn_Version)
        Me.pnMenu.Controls.Add(Me.pnLogo)
        Me.Guna2Transition1.SetDecoration(Me.pnMenu, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnMenu.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pnMenu.Location = New System.Drawing.Point(3, 3)
        Me.pnMenu.Name = "pnMenu"
        Me.pnMenu.Size = New System.Drawing.Size(233, 794)
        Me.pnMenu.TabIndex = 3
        Me.pnMenu.UseTransparentBackground = True
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_HomePage)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_StrategyPage)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_LogPage)
        Me.FlowLayoutPanel1.Controls.Add(Me.Btn_SetupPage)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 144)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(233, 207)
        Me.FlowLayoutPanel1.TabIndex = 11480
        Me.Btn_HomePage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_HomePage.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_HomePage.Checked = True
        Me.Btn_HomePage.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_HomePage.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_HomePage.CheckedState.Image = CType(resources.GetObject("resource.Image34"), System.Drawing.Image)
        Me.Guna2Transition1.SetDecoration(Me.Btn_HomePage, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_HomePage.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_HomePage.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_HomePage.ForeColor = System.Drawing.Color.White
        Me.Btn_HomePage.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_HomePage.Image = CType(resources.GetObject("Btn_HomePage.Image"), System.Drawing.Image)
        Me.Btn_HomePage.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_HomePage.ImageOffset = New System.Drawing.Point(6, 0)
    End Sub

End Class
