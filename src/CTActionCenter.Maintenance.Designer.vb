Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.Guna2CircleButton3.UseTransparentBackground = True
        Me.Bnt_Add_Group_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bnt_Add_Group_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Bnt_Add_Group_Cancel.BorderRadius = 6
        Me.Bnt_Add_Group_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Bnt_Add_Group_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Bnt_Add_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Bnt_Add_Group_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Bnt_Add_Group_Cancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Bnt_Add_Group_Cancel.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Add_Group_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Bnt_Add_Group_Cancel.Location = New System.Drawing.Point(-161, 370)
        Me.Bnt_Add_Group_Cancel.Name = "Bnt_Add_Group_Cancel"
        Me.Bnt_Add_Group_Cancel.ShadowDecoration.Enabled = True
        Me.Bnt_Add_Group_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Bnt_Add_Group_Cancel.Size = New System.Drawing.Size(113, 36)
        Me.Bnt_Add_Group_Cancel.TabIndex = 11285
        Me.Bnt_Add_Group_Cancel.Text = "取消"
        Me.Bnt_Add_Group_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bnt_Add_Group_OK.BackColor = System.Drawing.Color.Transparent
        Me.Bnt_Add_Group_OK.BorderRadius = 6
        Me.Bnt_Add_Group_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Bnt_Add_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Bnt_Add_Group_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Bnt_Add_Group_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Bnt_Add_Group_OK.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Bnt_Add_Group_OK.ForeColor = System.Drawing.Color.Black
        Me.Bnt_Add_Group_OK.Location = New System.Drawing.Point(-288, 370)
        Me.Bnt_Add_Group_OK.Name = "Bnt_Add_Group_OK"
        Me.Bnt_Add_Group_OK.ShadowDecoration.Enabled = True
        Me.Bnt_Add_Group_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Bnt_Add_Group_OK.Size = New System.Drawing.Size(113, 36)
        Me.Bnt_Add_Group_OK.TabIndex = 11284
        Me.Bnt_Add_Group_OK.Text = "確定"
        Me.Guna2CirclePictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox20.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox20.Image = CType(resources.GetObject("Guna2CirclePictureBox20.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox20.ImageRotate = 0!
        Me.Guna2CirclePictureBox20.Location = New System.Drawing.Point(134, 28)
        Me.Guna2CirclePictureBox20.Name = "Guna2CirclePictureBox20"
        Me.Guna2CirclePictureBox20.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox20.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox20.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox20.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox20.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox20.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox20.TabIndex = 7
        Me.Guna2CirclePictureBox20.TabStop = False
        Me.問題回報.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.問題回報.Controls.Add(Me.Guna2Panel6)
        Me.Guna2Transition2.SetDecoration(Me.問題回報, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.問題回報, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.問題回報.Location = New System.Drawing.Point(4, 5)
        Me.問題回報.Name = "問題回報"
        Me.問題回報.Size = New System.Drawing.Size(367, 425)
        Me.問題回報.TabIndex = 2
        Me.Guna2Panel6.BorderRadius = 12
        Me.Guna2Panel6.Controls.Add(Me.TB_ProblemMsg)
        Me.Guna2Panel6.Controls.Add(Me.Btn_Log_ProblemUpload_Cancel)
        Me.Guna2Panel6.Controls.Add(Me.Btn_Log_ProblemUpload_OK)
        Me.Guna2Panel6.Controls.Add(Me.Guna2CirclePictureBox5)
        Me.Guna2Panel6.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel6.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel6.Name = "Guna2Panel6"
        Me.Guna2Panel6.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel6.TabIndex = 11221
        Me.TB_ProblemMsg.BackColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TB_ProblemMsg.BorderRadius = 9
        Me.TB_ProblemMsg.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TB_ProblemMsg.BorderThickness = 2
        Me.TB_ProblemMsg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_ProblemMsg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_ProblemMsg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_ProblemMsg.DefaultText = ""
        Me.TB_ProblemMsg.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ProblemMsg.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_ProblemMsg.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TB_ProblemMsg.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_ProblemMsg.ForeColor = System.Drawing.Color.Black
        Me.TB_ProblemMsg.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_ProblemMsg.Location = New System.Drawing.Point(27, 164)
        Me.TB_ProblemMsg.Multiline = True
        Me.TB_ProblemMsg.Name = "TB_ProblemMsg"
        Me.TB_ProblemMsg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ProblemMsg.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.TB_ProblemMsg.PlaceholderText = "請填寫您的問題或意見!"
        Me.TB_ProblemMsg.SelectedText = ""
        Me.TB_ProblemMsg.Size = New System.Drawing.Size(315, 172)
        Me.TB_ProblemMsg.TabIndex = 818
        Me.Btn_Log_ProblemUpload_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_ProblemUpload_Cancel.Animated = True
        Me.Btn_Log_ProblemUpload_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.BorderRadius = 6
        Me.Btn_Log_ProblemUpload_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_ProblemUpload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ProblemUpload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ProblemUpload_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_ProblemUpload_Cancel.Location = New System.Drawing.Point(189, 354)
        Me.Btn_Log_ProblemUpload_Cancel.Name = "Btn_Log_ProblemUpload_Cancel"
        Me.Btn_Log_ProblemUpload_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_ProblemUpload_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Log_ProblemUpload_Cancel.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Log_ProblemUpload_Cancel.TabIndex = 817
        Me.Btn_Log_ProblemUpload_Cancel.Text = "取消"
        Me.Btn_Log_ProblemUpload_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_ProblemUpload_OK.Animated = True
        Me.Btn_Log_ProblemUpload_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_ProblemUpload_OK.BorderRadius = 6
        Me.Btn_Log_ProblemUpload_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_ProblemUpload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_ProblemUpload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_ProblemUpload_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_ProblemUpload_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_ProblemUpload_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_ProblemUpload_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Log_ProblemUpload_OK.Location = New System.Drawing.Point(27, 354)
        Me.Btn_Log_ProblemUpload_OK.Name = "Btn_Log_ProblemUpload_OK"
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.Enabled = True
        Me.Btn_Log_ProblemUpload_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Log_ProblemUpload_OK.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Log_ProblemUpload_OK.TabIndex = 816
        Me.Btn_Log_ProblemUpload_OK.Text = "確定"
        Me.Guna2CirclePictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox5.Image = CType(resources.GetObject("Guna2CirclePictureBox5.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox5.ImageRotate = 0!
        Me.Guna2CirclePictureBox5.Location = New System.Drawing.Point(134, 56)
        Me.Guna2CirclePictureBox5.Name = "Guna2CirclePictureBox5"
        Me.Guna2CirclePictureBox5.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox5.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox5.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox5.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox5.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox5.TabIndex = 6
        Me.Guna2CirclePictureBox5.TabStop = False
        Me.軟體更新.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.軟體更新.Controls.Add(Me.Guna2Panel7)
        Me.Guna2Transition2.SetDecoration(Me.軟體更新, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.軟體更新, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.軟體更新.Location = New System.Drawing.Point(4, 5)
        Me.軟體更新.Name = "軟體更新"
        Me.軟體更新.Size = New System.Drawing.Size(367, 425)
        Me.軟體更新.TabIndex = 3
        Me.Guna2Panel7.BorderRadius = 12
        Me.Guna2Panel7.Controls.Add(Me.Btn_OnlineUpdate_Cancel)
        Me.Guna2Panel7.Controls.Add(Me.Btn_OnlineUpdate_OK)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2Panel7.Controls.Add(Me.Guna2CirclePictureBox6)
        Me.Guna2Panel7.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel7.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel7.Name = "Guna2Panel7"
        Me.Guna2Panel7.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel7.TabIndex = 11220
        Me.Btn_OnlineUpdate_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate_Cancel.Animated = True
        Me.Btn_OnlineUpdate_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.BorderRadius = 6
        Me.Btn_OnlineUpdate_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_OnlineUpdate_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_OnlineUpdate_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_OnlineUpdate_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_OnlineUpdate_Cancel.Name = "Btn_OnlineUpdate_Cancel"
        Me.Btn_OnlineUpdate_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OnlineUpdate_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OnlineUpdate_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OnlineUpdate_Cancel.TabIndex = 817
        Me.Btn_OnlineUpdate_Cancel.Text = "取消"
        Me.Btn_OnlineUpdate_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_OnlineUpdate_OK.Animated = True
        Me.Btn_OnlineUpdate_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OnlineUpdate_OK.BorderRadius = 6
        Me.Btn_OnlineUpdate_OK.CheckedState.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        Me.Btn_OnlineUpdate_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_OnlineUpdate_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_OnlineUpdate_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OnlineUpdate_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OnlineUpdate_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OnlineUpdate_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OnlineUpdate_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_OnlineUpdate_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_OnlineUpdate_OK.Name = "Btn_OnlineUpdate_OK"
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.Enabled = True
        Me.Btn_OnlineUpdate_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OnlineUpdate_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OnlineUpdate_OK.TabIndex = 816
        Me.Btn_OnlineUpdate_OK.Text = "確定"
        Me.Guna2HtmlLabel7.AutoSize = False
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel7.IsSelectionEnabled = False
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel7.TabIndex = 7
        Me.Guna2HtmlLabel7.Text = "軟體更新<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "系統將自動關閉並執行線上更新<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定更新?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel7.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel7.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox6.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox6.Image = CType(resources.GetObject("Guna2CirclePictureBox6.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox6.ImageRotate = 0!
        Me.Guna2CirclePictureBox6.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox6.Name = "Guna2CirclePictureBox6"
        Me.Guna2CirclePictureBox6.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox6.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox6.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox6.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox6.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox6.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox6.TabIndex = 6
        Me.Guna2CirclePictureBox6.TabStop = False
        Me.還原備份.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.還原備份.Controls.Add(Me.Guna2Panel8)
        Me.Guna2Transition2.SetDecoration(Me.還原備份, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.還原備份, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.還原備份.Location = New System.Drawing.Point(4, 5)
        Me.還原備份.Name = "還原備份"
        Me.還原備份.Size = New System.Drawing.Size(367, 425)
        Me.還原備份.TabIndex = 4
        Me.Guna2Panel8.BorderRadius = 12
        Me.Guna2Panel8.Controls.Add(Me.Btn_ReBackup_Cancel)
        Me.Guna2Panel8.Controls.Add(Me.Btn_ReBackup_OK)
        Me.Guna2Panel8.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Guna2Panel8.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel8.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel8.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel8.Name = "Guna2Panel8"
        Me.Guna2Panel8.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel8.TabIndex = 11220
        Me.Btn_ReBackup_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_ReBackup_Cancel.Animated = True
        Me.Btn_ReBackup_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_ReBackup_Cancel.BorderRadius = 6
        Me.Btn_ReBackup_Cancel.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_ReBackup_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ReBackup_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ReBackup_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_ReBackup_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_ReBackup_Cancel.HoverState.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_ReBackup_Cancel.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_ReBackup_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_ReBackup_Cancel.Name = "Btn_ReBackup_Cancel"
        Me.Btn_ReBackup_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_ReBackup_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_ReBackup_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_ReBackup_Cancel.TabIndex = 817
        Me.Btn_ReBackup_Cancel.Text = "取消"
        Me.Btn_ReBackup_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_ReBackup_OK.Animated = True
        Me.Btn_ReBackup_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ReBackup_OK.BorderRadius = 6
        Me.Btn_ReBackup_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_ReBackup_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_ReBackup_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ReBackup_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_ReBackup_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_ReBackup_OK.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_ReBackup_OK.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_ReBackup_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_ReBackup_OK.Name = "Btn_ReBackup_OK"
        Me.Btn_ReBackup_OK.ShadowDecoration.Enabled = True
        Me.Btn_ReBackup_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_ReBackup_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_ReBackup_OK.TabIndex = 816
        Me.Btn_ReBackup_OK.Text = "確定"
        Me.Guna2HtmlLabel8.AutoSize = False
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel8.IsSelectionEnabled = False
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(0, 185)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel8.TabIndex = 7
        Me.Guna2HtmlLabel8.Text = "還原備份成功<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請重新啟動主程式<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定關閉?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel8.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel8.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = CType(resources.GetObject("Guna2CirclePictureBox1.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox1.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox1.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox1.TabIndex = 6
        Me.Guna2CirclePictureBox1.TabStop = False
        Me.刪除模組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.刪除模組.Controls.Add(Me.Guna2Panel9)
        Me.Guna2Transition2.SetDecoration(Me.刪除模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.刪除模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.刪除模組.Location = New System.Drawing.Point(4, 5)
        Me.刪除模組.Name = "刪除模組"
        Me.刪除模組.Size = New System.Drawing.Size(367, 425)
        Me.刪除模組.TabIndex = 5
        Me.刪除模組.Text = "TabPage1"
        Me.Guna2Panel9.BorderRadius = 12
        Me.Guna2Panel9.Controls.Add(Me.Guna2CirclePictureBox10)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2Panel9.Controls.Add(Me.Btn_Del_Module_Cancel)
        Me.Guna2Panel9.Controls.Add(Me.Btn_Del_Module_OK)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Del_Module)
        Me.Guna2Panel9.Controls.Add(Me.Guna2CirclePictureBox2)
        Me.Guna2Panel9.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel9.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel9.Name = "Guna2Panel9"
        Me.Guna2Panel9.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel9.TabIndex = 11221
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox10.Image = CType(resources.GetObject("Guna2CirclePictureBox10.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox10.ImageRotate = 0!
        Me.Guna2CirclePictureBox10.InitialImage = CType(resources.GetObject("Guna2CirclePictureBox10.InitialImage"), System.Drawing.Image)
        Me.Guna2CirclePictureBox10.Location = New System.Drawing.Point(64, 301)
        Me.Guna2CirclePictureBox10.Name = "Guna2CirclePictureBox10"
        Me.Guna2CirclePictureBox10.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.Guna2CirclePictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox10.TabIndex = 11291
        Me.Guna2CirclePictureBox10.TabStop = False
        Me.Guna2HtmlLabel10.AutoSize = False
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel10.IsSelectionEnabled = False
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(83, 301)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(255, 20)
        Me.Guna2HtmlLabel10.TabIndex = 11290
        Me.Guna2HtmlLabel10.Text = "刪除模組後，原綁定該模組訊號都將被移除"
        Me.Guna2HtmlLabel10.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Btn_Del_Module_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Module_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Module_Cancel.BorderRadius = 6
        Me.Btn_Del_Module_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Del_Module_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Module_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Module_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Module_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Module_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Del_Module_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_Module_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_Module_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Del_Module_Cancel.Name = "Btn_Del_Module_Cancel"
        Me.Btn_Del_Module_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_Module_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_Module_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_Module_Cancel.TabIndex = 11287
        Me.Btn_Del_Module_Cancel.Text = "取消"
        Me.Btn_Del_Module_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Module_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Module_OK.BorderRadius = 6
        Me.Btn_Del_Module_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Del_Module_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_Module_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Module_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_Module_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Module_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Module_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_Del_Module_OK.Name = "Btn_Del_Module_OK"
        Me.Btn_Del_Module_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_Module_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_Module_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_Module_OK.TabIndex = 11286
        Me.Btn_Del_Module_OK.Text = "確定"
        Me.Lab_Del_Module.AutoSize = False
        Me.Lab_Del_Module.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Del_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Module.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Module.ForeColor = System.Drawing.Color.Black
        Me.Lab_Del_Module.IsSelectionEnabled = False
        Me.Lab_Del_Module.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Module.Name = "Lab_Del_Module"
        Me.Lab_Del_Module.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Module.TabIndex = 7
        Me.Lab_Del_Module.Text = "選取XXX交易模組<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從系統中移除該模組參數<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_Module.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Del_Module.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox2.Image = CType(resources.GetObject("Guna2CirclePictureBox2.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox2.ImageRotate = 0!
        Me.Guna2CirclePictureBox2.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox2.Name = "Guna2CirclePictureBox2"
        Me.Guna2CirclePictureBox2.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox2.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox2.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox2.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox2.TabIndex = 6
        Me.Guna2CirclePictureBox2.TabStop = False
        Me.新增訊號.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.新增訊號.Controls.Add(Me.Guna2Panel10)
        Me.Guna2Transition2.SetDecoration(Me.新增訊號, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.新增訊號, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.新增訊號.Location = New System.Drawing.Point(4, 5)
        Me.新增訊號.Name = "新增訊號"
        Me.新增訊號.Size = New System.Drawing.Size(367, 425)
        Me.新增訊號.TabIndex = 6
        Me.Guna2Panel10.BorderRadius = 12
        Me.Guna2Panel10.Controls.Add(Me.Btn_AddSignal)
        Me.Guna2Panel10.Controls.Add(Me.Guna2Panel14)
        Me.Guna2Panel10.Controls.Add(Me.Btn_Add_Signal_Cancel)
        Me.Guna2Panel10.Controls.Add(Me.Btn_Add_Signal_OK)
        Me.Guna2Panel10.Controls.Add(Me.Guna2CirclePictureBox3)
        Me.Guna2Panel10.Controls.Add(Me.Lab_UsedCount)
        Me.Guna2Panel10.Controls.Add(Me.Lab_SelectCount)
        Me.Guna2Panel10.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel10.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel10.Name = "Guna2Panel10"
        Me.Guna2Panel10.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel10.TabIndex = 11222
        Me.Btn_AddSignal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AddSignal.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AddSignal.BorderRadius = 6
        Me.Btn_AddSignal.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_AddSignal.CheckedState.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        Me.Btn_AddSignal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_AddSignal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_AddSignal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_AddSignal.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_AddSignal.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_AddSignal.ForeColor = System.Drawing.Color.White
        Me.Btn_AddSignal.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_AddSignal.Image = CType(resources.GetObject("Btn_AddSignal.Image"), System.Drawing.Image)
        Me.Btn_AddSignal.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_AddSignal.Location = New System.Drawing.Point(321, 123)
        Me.Btn_AddSignal.Name = "Btn_AddSignal"
        Me.Btn_AddSignal.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_AddSignal.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_AddSignal.Size = New System.Drawing.Size(20, 28)
        Me.Btn_AddSignal.TabIndex = 11297
        Me.Btn_AddSignal.UseTransparentBackground = True
        Me.Guna2Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel14.BorderRadius = 9
        Me.Guna2Panel14.BorderThickness = 2
        Me.Guna2Panel14.Controls.Add(Me.Error_Add_Signal)
        Me.Guna2Panel14.Controls.Add(Me.Btn_Add_Signal_SelectAll)
        Me.Guna2Panel14.Controls.Add(Me.FlowLayoutPanel_Add_Signal)
        Me.Guna2Panel14.Controls.Add(Me.Guna2Button12)
        Me.Guna2Panel14.Controls.Add(Me.Guna2VScrollBar_Add_Signal)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel14.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel14.Location = New System.Drawing.Point(13, 118)
        Me.Guna2Panel14.Name = "Guna2Panel14"
        Me.Guna2Panel14.ShadowDecoration.BorderRadius = 22
        Me.Guna2Panel14.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Guna2Panel14.Size = New System.Drawing.Size(339, 246)
        Me.Guna2Panel14.TabIndex = 11293
        Me.Error_Add_Signal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Error_Add_Signal.BackColor = System.Drawing.Color.Transparent
        Me.Error_Add_Signal.BorderColor = System.Drawing.Color.Transparent
        Me.Error_Add_Signal.BorderRadius = 4
        Me.Error_Add_Signal.Controls.Add(Me.Guna2ImageButton2)
        Me.Error_Add_Signal.Controls.Add(Me.Lab_Error)
    End Sub
End Class
