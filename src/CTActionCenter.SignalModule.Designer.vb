Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.Error_Add_Signal.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Error_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Error_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Error_Add_Signal.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Error_Add_Signal.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Error_Add_Signal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Error_Add_Signal.Location = New System.Drawing.Point(86, 5)
        Me.Error_Add_Signal.Name = "Error_Add_Signal"
        Me.Error_Add_Signal.ShadowDecoration.BorderRadius = 11
        Me.Error_Add_Signal.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Error_Add_Signal.Size = New System.Drawing.Size(166, 28)
        Me.Error_Add_Signal.TabIndex = 11294
        Me.Error_Add_Signal.UseTransparentBackground = True
        Me.Error_Add_Signal.Visible = False
        '
        'Guna2ImageButton2
        '
        Me.Guna2ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ImageButton2.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton2.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.Guna2ImageButton2.HoverState.ImageRotate = 4.0!
        Me.Guna2ImageButton2.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        Me.Guna2ImageButton2.Image = CType(resources.GetObject("Guna2ImageButton2.Image"), System.Drawing.Image)
        Me.Guna2ImageButton2.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton2.ImageRotate = 0!
        Me.Guna2ImageButton2.ImageSize = New System.Drawing.Size(18, 18)
        Me.Guna2ImageButton2.Location = New System.Drawing.Point(3, 1)
        Me.Guna2ImageButton2.Name = "Guna2ImageButton2"
        Me.Guna2ImageButton2.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.Guna2ImageButton2.PressedState.ImageRotate = 22.0!
        Me.Guna2ImageButton2.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        Me.Guna2ImageButton2.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton2.TabIndex = 726
        '
        'Lab_Error
        '
        Me.Lab_Error.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Error.AutoSize = False
        Me.Lab_Error.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Error, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Error, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Error.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Error.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Lab_Error.IsSelectionEnabled = False
        Me.Lab_Error.Location = New System.Drawing.Point(29, 6)
        Me.Lab_Error.Name = "Lab_Error"
        Me.Lab_Error.Size = New System.Drawing.Size(128, 16)
        Me.Lab_Error.TabIndex = 1
        Me.Lab_Error.Text = "未選取任何訊號 !"
        Me.Lab_Error.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Add_Signal_SelectAll
        '
        Me.Btn_Add_Signal_SelectAll.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Signal_SelectAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_Add_Signal_SelectAll.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_SelectAll.CheckedState.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        Me.Btn_Add_Signal_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Signal_SelectAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Signal_SelectAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Signal_SelectAll.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_SelectAll.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Signal_SelectAll.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Signal_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_SelectAll.Image = CType(resources.GetObject("Btn_Add_Signal_SelectAll.Image"), System.Drawing.Image)
        Me.Btn_Add_Signal_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Add_Signal_SelectAll.Location = New System.Drawing.Point(12, 5)
        Me.Btn_Add_Signal_SelectAll.Name = "Btn_Add_Signal_SelectAll"
        Me.Btn_Add_Signal_SelectAll.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_SelectAll.ShadowDecoration.Depth = 10
        Me.Btn_Add_Signal_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Add_Signal_SelectAll.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Btn_Add_Signal_SelectAll.Size = New System.Drawing.Size(28, 28)
        Me.Btn_Add_Signal_SelectAll.TabIndex = 11295
        Me.Btn_Add_Signal_SelectAll.UseTransparentBackground = True
        '
        'FlowLayoutPanel_Add_Signal
        '
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Add_Signal.Location = New System.Drawing.Point(0, 36)
        Me.FlowLayoutPanel_Add_Signal.Name = "FlowLayoutPanel_Add_Signal"
        Me.FlowLayoutPanel_Add_Signal.Size = New System.Drawing.Size(337, 202)
        Me.FlowLayoutPanel_Add_Signal.TabIndex = 11294
        '
        'Guna2Button12
        '
        Me.Guna2Button12.BorderRadius = 9
        Me.Guna2Button12.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button12.CustomizableEdges.BottomLeft = False
        Me.Guna2Button12.CustomizableEdges.BottomRight = False
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Button12.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button12.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2Button12.ForeColor = System.Drawing.Color.White
        Me.Guna2Button12.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button12.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Button12.Name = "Guna2Button12"
        Me.Guna2Button12.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button12.Size = New System.Drawing.Size(339, 36)
        Me.Guna2Button12.TabIndex = 0
        Me.Guna2Button12.Text = "加入訊號"
        '
        'Guna2VScrollBar_Add_Signal
        '
        Me.Guna2VScrollBar_Add_Signal.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Add_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Add_Signal.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Add_Signal.HighlightOnWheel = True
        Me.Guna2VScrollBar_Add_Signal.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2VScrollBar_Add_Signal.InUpdate = False
        Me.Guna2VScrollBar_Add_Signal.LargeChange = 10
        Me.Guna2VScrollBar_Add_Signal.Location = New System.Drawing.Point(339, 90)
        Me.Guna2VScrollBar_Add_Signal.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Add_Signal.Name = "Guna2VScrollBar_Add_Signal"
        Me.Guna2VScrollBar_Add_Signal.ScrollbarSize = 21
        Me.Guna2VScrollBar_Add_Signal.Size = New System.Drawing.Size(21, 85)
        Me.Guna2VScrollBar_Add_Signal.TabIndex = 11292
        Me.Guna2VScrollBar_Add_Signal.ThumbColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Add_Signal.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Add_Signal.Value = 50
        '
        'Btn_Add_Signal_Cancel
        '
        Me.Btn_Add_Signal_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Signal_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Signal_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_Cancel.BorderRadius = 6
        Me.Btn_Add_Signal_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Add_Signal_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Signal_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Signal_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Signal_Cancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Add_Signal_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Signal_Cancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_Cancel.Location = New System.Drawing.Point(189, 376)
        Me.Btn_Add_Signal_Cancel.Name = "Btn_Add_Signal_Cancel"
        Me.Btn_Add_Signal_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Add_Signal_Cancel.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Add_Signal_Cancel.TabIndex = 11287
        Me.Btn_Add_Signal_Cancel.Text = "取消"
        '
        'Btn_Add_Signal_OK
        '
        Me.Btn_Add_Signal_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Signal_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Signal_OK.BorderRadius = 6
        Me.Btn_Add_Signal_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Signal_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Signal_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Signal_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Signal_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Signal_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Signal_OK.Location = New System.Drawing.Point(28, 376)
        Me.Btn_Add_Signal_OK.Name = "Btn_Add_Signal_OK"
        Me.Btn_Add_Signal_OK.ShadowDecoration.Enabled = True
        Me.Btn_Add_Signal_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Add_Signal_OK.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Add_Signal_OK.TabIndex = 11286
        Me.Btn_Add_Signal_OK.Text = "確定"
        '
        'Guna2CirclePictureBox3
        '
        Me.Guna2CirclePictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox3.Image = CType(resources.GetObject("Guna2CirclePictureBox3.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox3.ImageRotate = 0!
        Me.Guna2CirclePictureBox3.Location = New System.Drawing.Point(134, 10)
        Me.Guna2CirclePictureBox3.Name = "Guna2CirclePictureBox3"
        Me.Guna2CirclePictureBox3.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox3.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox3.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox3.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox3.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox3.TabIndex = 6
        Me.Guna2CirclePictureBox3.TabStop = False
        '
        'Lab_UsedCount
        '
        Me.Lab_UsedCount.AutoSize = False
        Me.Lab_UsedCount.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_UsedCount, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_UsedCount, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_UsedCount.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_UsedCount.Location = New System.Drawing.Point(209, 93)
        Me.Lab_UsedCount.Name = "Lab_UsedCount"
        Me.Lab_UsedCount.Size = New System.Drawing.Size(126, 19)
        Me.Lab_UsedCount.TabIndex = 11291
        Me.Lab_UsedCount.Text = "已使用 : 0"
        Me.Lab_UsedCount.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Lab_UsedCount.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_SelectCount
        '
        Me.Lab_SelectCount.AutoSize = False
        Me.Lab_SelectCount.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_SelectCount, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_SelectCount, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_SelectCount.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_SelectCount.Location = New System.Drawing.Point(32, 93)
        Me.Lab_SelectCount.Name = "Lab_SelectCount"
        Me.Lab_SelectCount.Size = New System.Drawing.Size(126, 19)
        Me.Lab_SelectCount.TabIndex = 11290
        Me.Lab_SelectCount.Text = "已選取 : 0"
        Me.Lab_SelectCount.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        '選擇模組
        '
        Me.選擇模組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.選擇模組.Controls.Add(Me.Guna2Panel12)
        Me.Guna2Transition2.SetDecoration(Me.選擇模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.選擇模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.選擇模組.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.選擇模組.Location = New System.Drawing.Point(4, 5)
        Me.選擇模組.Name = "選擇模組"
        Me.選擇模組.Size = New System.Drawing.Size(367, 425)
        Me.選擇模組.TabIndex = 7
        '
        'Guna2Panel12
        '
        Me.Guna2Panel12.BorderRadius = 12
        Me.Guna2Panel12.Controls.Add(Me.TB_SerachSymb)
        Me.Guna2Panel12.Controls.Add(Me.Btn_AddStrategyName)
        Me.Guna2Panel12.Controls.Add(Me.Chk_SyncAllSymbStrategy)
        Me.Guna2Panel12.Controls.Add(Me.Guna2Panel13)
        Me.Guna2Panel12.Controls.Add(Me.Btn_Add_Module_Cancel)
        Me.Guna2Panel12.Controls.Add(Me.Btn_Add_Module_OK)
        Me.Guna2Panel12.Controls.Add(Me.Guna2CirclePictureBox7)
        Me.Guna2Panel12.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel12.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel12.Name = "Guna2Panel12"
        Me.Guna2Panel12.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel12.TabIndex = 11223
        '
        'TB_SerachSymb
        '
        Me.TB_SerachSymb.BackColor = System.Drawing.Color.Transparent
        Me.TB_SerachSymb.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.TB_SerachSymb.BorderRadius = 3
        Me.TB_SerachSymb.BorderThickness = 0
        Me.TB_SerachSymb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition2.SetDecoration(Me.TB_SerachSymb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TB_SerachSymb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TB_SerachSymb.DefaultText = ""
        Me.TB_SerachSymb.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_SerachSymb.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_SerachSymb.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SerachSymb.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SerachSymb.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TB_SerachSymb.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_SerachSymb.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.TB_SerachSymb.ForeColor = System.Drawing.Color.Black
        Me.TB_SerachSymb.HideSelection = False
        Me.TB_SerachSymb.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_SerachSymb.IconLeft = CType(resources.GetObject("TB_SerachSymb.IconLeft"), System.Drawing.Image)
        Me.TB_SerachSymb.IconLeftCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachSymb.IconRightCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachSymb.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TB_SerachSymb.Location = New System.Drawing.Point(30, 27)
        Me.TB_SerachSymb.Name = "TB_SerachSymb"
        Me.TB_SerachSymb.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SerachSymb.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.TB_SerachSymb.PlaceholderText = "搜索關鍵字"
        Me.TB_SerachSymb.SelectedText = ""
        Me.TB_SerachSymb.ShadowDecoration.Depth = 25
        Me.TB_SerachSymb.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 2, 4, 4)
        Me.TB_SerachSymb.Size = New System.Drawing.Size(309, 36)
        Me.TB_SerachSymb.TabIndex = 11334
        '
        'Btn_AddStrategyName
        '
        Me.Btn_AddStrategyName.AutoRoundedCorners = True
        Me.Btn_AddStrategyName.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AddStrategyName.BorderRadius = 13
        Me.Btn_AddStrategyName.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddStrategyName.CustomizableEdges.BottomLeft = False
        Me.Btn_AddStrategyName.CustomizableEdges.TopRight = False
        Me.Guna2Transition2.SetDecoration(Me.Btn_AddStrategyName, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_AddStrategyName, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_AddStrategyName.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Btn_AddStrategyName.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Btn_AddStrategyName.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Btn_AddStrategyName.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Btn_AddStrategyName.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddStrategyName.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AddStrategyName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_AddStrategyName.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddStrategyName.Location = New System.Drawing.Point(28, 1)
        Me.Btn_AddStrategyName.Name = "Btn_AddStrategyName"
        Me.Btn_AddStrategyName.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AddStrategyName.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Btn_AddStrategyName.Size = New System.Drawing.Size(313, 28)
        Me.Btn_AddStrategyName.TabIndex = 11295
        '
        'Chk_SyncAllSymbStrategy
        '
        Me.Chk_SyncAllSymbStrategy.Animated = True
        Me.Chk_SyncAllSymbStrategy.AutoSize = True
        Me.Chk_SyncAllSymbStrategy.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Chk_SyncAllSymbStrategy.CheckedState.BorderRadius = 0
        Me.Chk_SyncAllSymbStrategy.CheckedState.BorderThickness = 0
        Me.Chk_SyncAllSymbStrategy.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Chk_SyncAllSymbStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Chk_SyncAllSymbStrategy, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Chk_SyncAllSymbStrategy.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Chk_SyncAllSymbStrategy.Location = New System.Drawing.Point(-13, 409)
        Me.Chk_SyncAllSymbStrategy.Name = "Chk_SyncAllSymbStrategy"
        Me.Chk_SyncAllSymbStrategy.Size = New System.Drawing.Size(207, 20)
        Me.Chk_SyncAllSymbStrategy.TabIndex = 11294
        Me.Chk_SyncAllSymbStrategy.Text = "此交易模組套用到所有相同商品上"
        Me.Chk_SyncAllSymbStrategy.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Chk_SyncAllSymbStrategy.UncheckedState.BorderRadius = 0
        Me.Chk_SyncAllSymbStrategy.UncheckedState.BorderThickness = 0
        Me.Chk_SyncAllSymbStrategy.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Chk_SyncAllSymbStrategy.Visible = False
        '
        'Guna2Panel13
        '
        Me.Guna2Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel13.BorderRadius = 9
        Me.Guna2Panel13.BorderThickness = 2
        Me.Guna2Panel13.Controls.Add(Me.Btn_SelectModel)
        Me.Guna2Panel13.Controls.Add(Me.Error_Add_Module)
        Me.Guna2Panel13.Controls.Add(Me.FlowLayoutPanel_Add_Module)
        Me.Guna2Panel13.Controls.Add(Me.Guna2Button3)
        Me.Guna2Panel13.Controls.Add(Me.Guna2VScrollBar_Add_Module)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel13.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel13.Location = New System.Drawing.Point(27, 65)
        Me.Guna2Panel13.Name = "Guna2Panel13"
        Me.Guna2Panel13.ShadowDecoration.BorderRadius = 22
        Me.Guna2Panel13.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Guna2Panel13.Size = New System.Drawing.Size(315, 302)
        Me.Guna2Panel13.TabIndex = 11292
        '
        'Btn_SelectModel
        '
        Me.Btn_SelectModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SelectModel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SelectModel.BorderRadius = 6
        Me.Btn_SelectModel.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_SelectModel.CheckedState.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        Me.Btn_SelectModel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_SelectModel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_SelectModel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SelectModel.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SelectModel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SelectModel.ForeColor = System.Drawing.Color.White
        Me.Btn_SelectModel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SelectModel.Image = CType(resources.GetObject("Btn_SelectModel.Image"), System.Drawing.Image)
        Me.Btn_SelectModel.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_SelectModel.Location = New System.Drawing.Point(292, 5)
        Me.Btn_SelectModel.Name = "Btn_SelectModel"
        Me.Btn_SelectModel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SelectModel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SelectModel.Size = New System.Drawing.Size(20, 28)
        Me.Btn_SelectModel.TabIndex = 11298
        Me.Btn_SelectModel.UseTransparentBackground = True
        '
        'Error_Add_Module
        '
        Me.Error_Add_Module.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Error_Add_Module.BackColor = System.Drawing.Color.Transparent
        Me.Error_Add_Module.BorderColor = System.Drawing.Color.Transparent
        Me.Error_Add_Module.BorderRadius = 4
        Me.Error_Add_Module.Controls.Add(Me.Guna2ImageButton1)
        Me.Error_Add_Module.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Error_Add_Module.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Error_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Error_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Error_Add_Module.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Error_Add_Module.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Error_Add_Module.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Error_Add_Module.Location = New System.Drawing.Point(73, 5)
        Me.Error_Add_Module.Name = "Error_Add_Module"
        Me.Error_Add_Module.ShadowDecoration.BorderRadius = 11
        Me.Error_Add_Module.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Error_Add_Module.Size = New System.Drawing.Size(166, 28)
        Me.Error_Add_Module.TabIndex = 11295
        Me.Error_Add_Module.UseTransparentBackground = True
        Me.Error_Add_Module.Visible = False
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ImageButton1.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2ImageButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton1.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.Guna2ImageButton1.HoverState.ImageRotate = 4.0!
        Me.Guna2ImageButton1.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        Me.Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), System.Drawing.Image)
        Me.Guna2ImageButton1.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton1.ImageRotate = 0!
        Me.Guna2ImageButton1.ImageSize = New System.Drawing.Size(18, 18)
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(3, 1)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.Guna2ImageButton1.PressedState.ImageRotate = 22.0!
        Me.Guna2ImageButton1.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton1.TabIndex = 726
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel9.AutoSize = False
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Guna2HtmlLabel9.IsSelectionEnabled = False
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(29, 6)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(128, 16)
        Me.Guna2HtmlLabel9.TabIndex = 1
        Me.Guna2HtmlLabel9.Text = "未選取任何交易模組 !"
        Me.Guna2HtmlLabel9.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'FlowLayoutPanel_Add_Module
        '
        Me.FlowLayoutPanel_Add_Module.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel_Add_Module.Controls.Add(Me.Guna2Button4)
        Me.FlowLayoutPanel_Add_Module.Controls.Add(Me.Guna2Button5)
        Me.FlowLayoutPanel_Add_Module.Controls.Add(Me.Guna2Button6)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Add_Module.Location = New System.Drawing.Point(0, 34)
        Me.FlowLayoutPanel_Add_Module.Name = "FlowLayoutPanel_Add_Module"
        Me.FlowLayoutPanel_Add_Module.Size = New System.Drawing.Size(333, 261)
        Me.FlowLayoutPanel_Add_Module.TabIndex = 11294
        '
        'Guna2Button4
        '
        Me.Guna2Button4.AnimatedGIF = True
        Me.Guna2Button4.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Guna2Button4.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_b
        Me.Guna2Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button4.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Button4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button4.Image = My.Resources.Resources.checkbox_blank_circle_line_g
        Me.Guna2Button4.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button4.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2Button4.Location = New System.Drawing.Point(3, 0)
        Me.Guna2Button4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Guna2Button4.Name = "Guna2Button4"
        Me.Guna2Button4.Size = New System.Drawing.Size(309, 32)
        Me.Guna2Button4.TabIndex = 0
        Me.Guna2Button4.Text = "Guna2Button4"
        '
        'Guna2Button5
        '
        Me.Guna2Button5.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Guna2Button5.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_b
        Me.Guna2Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button5.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Button5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button5.Image = My.Resources.Resources.checkbox_blank_circle_line_g
        Me.Guna2Button5.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button5.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2Button5.Location = New System.Drawing.Point(3, 32)
        Me.Guna2Button5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.Size = New System.Drawing.Size(309, 32)
        Me.Guna2Button5.TabIndex = 1
        Me.Guna2Button5.Text = "Guna2Button5"
        '
        'Guna2Button6
        '
        Me.Guna2Button6.AnimatedGIF = True
        Me.Guna2Button6.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Guna2Button6.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_b
        Me.Guna2Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button6.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Button6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button6.Image = My.Resources.Resources.checkbox_blank_circle_line_g
        Me.Guna2Button6.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button6.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2Button6.Location = New System.Drawing.Point(3, 64)
        Me.Guna2Button6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Guna2Button6.Name = "Guna2Button6"
        Me.Guna2Button6.Size = New System.Drawing.Size(309, 32)
        Me.Guna2Button6.TabIndex = 2
        Me.Guna2Button6.Text = "Guna2Button6"
        '
        'Guna2Button3
        '
        Me.Guna2Button3.BorderRadius = 9
        Me.Guna2Button3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button3.CustomizableEdges.BottomLeft = False
        Me.Guna2Button3.CustomizableEdges.BottomRight = False
        Me.Guna2Transition2.SetDecoration(Me.Guna2Button3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Button3.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2Button3.ForeColor = System.Drawing.Color.White
        Me.Guna2Button3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button3.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Button3.Name = "Guna2Button3"
        Me.Guna2Button3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button3.Size = New System.Drawing.Size(315, 36)
        Me.Guna2Button3.TabIndex = 0
        Me.Guna2Button3.Text = "選擇交易模組"
        '
        'Guna2VScrollBar_Add_Module
        '
        Me.Guna2VScrollBar_Add_Module.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Add_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Add_Module.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Add_Module.HighlightOnWheel = True
        Me.Guna2VScrollBar_Add_Module.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2VScrollBar_Add_Module.InUpdate = False
        Me.Guna2VScrollBar_Add_Module.LargeChange = 10
        Me.Guna2VScrollBar_Add_Module.Location = New System.Drawing.Point(339, 90)
        Me.Guna2VScrollBar_Add_Module.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Add_Module.Name = "Guna2VScrollBar_Add_Module"
        Me.Guna2VScrollBar_Add_Module.ScrollbarSize = 21
        Me.Guna2VScrollBar_Add_Module.Size = New System.Drawing.Size(21, 85)
        Me.Guna2VScrollBar_Add_Module.TabIndex = 11292
        Me.Guna2VScrollBar_Add_Module.ThumbColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Add_Module.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Add_Module.Value = 50
        '
        'Btn_Add_Module_Cancel
        '
        Me.Btn_Add_Module_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Module_Cancel.AutoRoundedCorners = True
        Me.Btn_Add_Module_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Module_Cancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Module_Cancel.BorderRadius = 18
        Me.Btn_Add_Module_Cancel.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Add_Module_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Module_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Module_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Module_Cancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Add_Module_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Module_Cancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Module_Cancel.Location = New System.Drawing.Point(189, 378)
        Me.Btn_Add_Module_Cancel.Name = "Btn_Add_Module_Cancel"
        Me.Btn_Add_Module_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Add_Module_Cancel.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Add_Module_Cancel.TabIndex = 11287
        Me.Btn_Add_Module_Cancel.Text = "取消"
        '
        'Btn_Add_Module_OK
        '
        Me.Btn_Add_Module_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Add_Module_OK.AutoRoundedCorners = True
        Me.Btn_Add_Module_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Add_Module_OK.BorderRadius = 18
        Me.Btn_Add_Module_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Add_Module_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Add_Module_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Add_Module_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Add_Module_OK.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Add_Module_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Add_Module_OK.Location = New System.Drawing.Point(28, 378)
        Me.Btn_Add_Module_OK.Name = "Btn_Add_Module_OK"
        Me.Btn_Add_Module_OK.ShadowDecoration.BorderRadius = 20
        Me.Btn_Add_Module_OK.ShadowDecoration.Enabled = True
        Me.Btn_Add_Module_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Add_Module_OK.Size = New System.Drawing.Size(152, 38)
        Me.Btn_Add_Module_OK.TabIndex = 11286
        Me.Btn_Add_Module_OK.Text = "確定"
        '
        'Guna2CirclePictureBox7
        '
        Me.Guna2CirclePictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox7.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox7.Image = CType(resources.GetObject("Guna2CirclePictureBox7.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox7.ImageRotate = 0!
        Me.Guna2CirclePictureBox7.Location = New System.Drawing.Point(3, 2)
        Me.Guna2CirclePictureBox7.Name = "Guna2CirclePictureBox7"
        Me.Guna2CirclePictureBox7.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox7.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox7.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox7.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox7.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox7.Size = New System.Drawing.Size(30, 31)
        Me.Guna2CirclePictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox7.TabIndex = 6
        Me.Guna2CirclePictureBox7.TabStop = False
        Me.Guna2CirclePictureBox7.Visible = False
        '
        '刪除訊號
        '
        Me.刪除訊號.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.刪除訊號.Controls.Add(Me.Guna2Panel11)
        Me.Guna2Transition2.SetDecoration(Me.刪除訊號, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.刪除訊號, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.刪除訊號.Location = New System.Drawing.Point(4, 5)
        Me.刪除訊號.Name = "刪除訊號"
        Me.刪除訊號.Size = New System.Drawing.Size(367, 425)
        Me.刪除訊號.TabIndex = 8
        '
        'Guna2Panel11
        '
        Me.Guna2Panel11.BorderRadius = 12
        Me.Guna2Panel11.Controls.Add(Me.Guna2CirclePictureBox9)
        Me.Guna2Panel11.Controls.Add(Me.Lab_DelectList)
        Me.Guna2Panel11.Controls.Add(Me.Btn_Del_Signal_Cancel)
        Me.Guna2Panel11.Controls.Add(Me.Btn_Del_Signal_OK)
        Me.Guna2Panel11.Controls.Add(Me.Lab_Del_Signal)
        Me.Guna2Panel11.Controls.Add(Me.Guna2CirclePictureBox8)
        Me.Guna2Panel11.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
    End Sub

End Class
