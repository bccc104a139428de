Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Animation1 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        pnEditCombox.BackColor = System.Drawing.Color.Transparent
        pnEditCombox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pnEditCombox.BorderRadius = 6
        pnEditCombox.Controls.Add(Btn_Choose_Next)
        pnEditCombox.Controls.Add(Cmb_Module)
        Guna2Transition1.SetDecoration(pnEditCombox, Guna.UI2.AnimatorNS.DecorationType.None)
        pnEditCombox.Location = New System.Drawing.Point(6, 9)
        pnEditCombox.Name = "pnEditCombox"
        pnEditCombox.ShadowDecoration.Enabled = True
        pnEditCombox.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        pnEditCombox.Size = New System.Drawing.Size(313, 36)
        pnEditCombox.TabIndex = 11322
        '
        'Btn_Choose_Next
        '
        Btn_Choose_Next.Animated = True
        Btn_Choose_Next.BackColor = System.Drawing.Color.Transparent
        Btn_Choose_Next.BorderRadius = 6
        Btn_Choose_Next.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_Choose_Next.CustomizableEdges.BottomRight = False
        Btn_Choose_Next.CustomizableEdges.TopRight = False
        Guna2Transition1.SetDecoration(Btn_Choose_Next, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Choose_Next.Dock = System.Windows.Forms.DockStyle.Left
        Btn_Choose_Next.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Choose_Next.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Choose_Next.ForeColor = System.Drawing.Color.White
        Btn_Choose_Next.Image = CType(resources.GetObject("Btn_Choose_Next.Image"), System.Drawing.Image)
        Btn_Choose_Next.Location = New System.Drawing.Point(0, 0)
        Btn_Choose_Next.Name = "Btn_Choose_Next"
        Btn_Choose_Next.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_Choose_Next.Size = New System.Drawing.Size(38, 36)
        Btn_Choose_Next.TabIndex = 11286
        Guna2HtmlToolTip1.SetToolTip(Btn_Choose_Next, "新增交易模組")
        '
        'Cmb_Module
        '
        Cmb_Module.BackColor = System.Drawing.Color.Transparent
        Cmb_Module.BorderColor = System.Drawing.Color.Transparent
        Cmb_Module.BorderRadius = 6
        Cmb_Module.BorderThickness = 0
        Cmb_Module.CustomizableEdges.BottomLeft = False
        Cmb_Module.CustomizableEdges.TopLeft = False
        Guna2Transition1.SetDecoration(Cmb_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Cmb_Module.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Cmb_Module.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Cmb_Module.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Cmb_Module.FocusedColor = System.Drawing.Color.Empty
        Cmb_Module.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Cmb_Module.FocusedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Cmb_Module.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Cmb_Module.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Cmb_Module.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Cmb_Module.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Cmb_Module.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Cmb_Module.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Cmb_Module.ItemHeight = 30
        Cmb_Module.Items.AddRange(New Object() {"22", "222"})
        Cmb_Module.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Cmb_Module.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Cmb_Module.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Cmb_Module.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Cmb_Module.ItemsAppearance.SelectedFont = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Cmb_Module.ItemsAppearance.SelectedForeColor = System.Drawing.Color.White
        Cmb_Module.Location = New System.Drawing.Point(33, 0)
        Cmb_Module.Name = "Cmb_Module"
        Cmb_Module.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Cmb_Module.Size = New System.Drawing.Size(280, 36)
        Cmb_Module.TabIndex = 11287
        '
        'pnDelBtn
        '
        pnDelBtn.BackColor = System.Drawing.Color.Transparent
        pnDelBtn.BorderRadius = 6
        pnDelBtn.Controls.Add(Guna2HtmlLabel10)
        pnDelBtn.Controls.Add(Btn_Edit_Del)
        Guna2Transition1.SetDecoration(pnDelBtn, Guna.UI2.AnimatorNS.DecorationType.None)
        pnDelBtn.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        pnDelBtn.Location = New System.Drawing.Point(739, 9)
        pnDelBtn.Name = "pnDelBtn"
        pnDelBtn.ShadowDecoration.Enabled = True
        pnDelBtn.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        pnDelBtn.Size = New System.Drawing.Size(119, 36)
        pnDelBtn.TabIndex = 11328
        '
        'Guna2HtmlLabel10
        '
        Guna2HtmlLabel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2HtmlLabel10.AutoSize = False
        Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlLabel10.IsSelectionEnabled = False
        Guna2HtmlLabel10.Location = New System.Drawing.Point(7, 11)
        Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Guna2HtmlLabel10.Size = New System.Drawing.Size(68, 18)
        Guna2HtmlLabel10.TabIndex = 11286
        Guna2HtmlLabel10.Text = "刪除"
        Guna2HtmlLabel10.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel10.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Edit_Del
        '
        Btn_Edit_Del.BorderRadius = 6
        Btn_Edit_Del.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_Edit_Del.CustomizableEdges.BottomLeft = False
        Btn_Edit_Del.CustomizableEdges.TopLeft = False
        Guna2Transition1.SetDecoration(Btn_Edit_Del, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Edit_Del.Dock = System.Windows.Forms.DockStyle.Right
        Btn_Edit_Del.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Edit_Del.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Edit_Del.ForeColor = System.Drawing.Color.White
        Btn_Edit_Del.Image = CType(resources.GetObject("Btn_Edit_Del.Image"), System.Drawing.Image)
        Btn_Edit_Del.Location = New System.Drawing.Point(81, 0)
        Btn_Edit_Del.Name = "Btn_Edit_Del"
        Btn_Edit_Del.Size = New System.Drawing.Size(38, 36)
        Btn_Edit_Del.TabIndex = 11283
        '
        'Guna2Panel11
        '
        Guna2Panel11.BackColor = System.Drawing.Color.Transparent
        Guna2Panel11.BorderRadius = 6
        Guna2Panel11.Controls.Add(Guna2HtmlLabel9)
        Guna2Panel11.Controls.Add(Btn_Edit_Save)
        Guna2Transition1.SetDecoration(Guna2Panel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel11.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel11.Location = New System.Drawing.Point(864, 9)
        Guna2Panel11.Name = "Guna2Panel11"
        Guna2Panel11.ShadowDecoration.Enabled = True
        Guna2Panel11.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Guna2Panel11.Size = New System.Drawing.Size(119, 36)
        Guna2Panel11.TabIndex = 11327
        '
        'Guna2HtmlLabel9
        '
        Guna2HtmlLabel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2HtmlLabel9.AutoSize = False
        Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlLabel9.IsSelectionEnabled = False
        Guna2HtmlLabel9.Location = New System.Drawing.Point(7, 11)
        Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Guna2HtmlLabel9.Size = New System.Drawing.Size(68, 18)
        Guna2HtmlLabel9.TabIndex = 11286
        Guna2HtmlLabel9.Text = "儲存"
        Guna2HtmlLabel9.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel9.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Edit_Save
        '
        Btn_Edit_Save.BorderRadius = 6
        Btn_Edit_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_Edit_Save.CustomizableEdges.BottomLeft = False
        Btn_Edit_Save.CustomizableEdges.TopLeft = False
        Guna2Transition1.SetDecoration(Btn_Edit_Save, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Edit_Save.Dock = System.Windows.Forms.DockStyle.Right
        Btn_Edit_Save.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Edit_Save.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Edit_Save.ForeColor = System.Drawing.Color.White
        Btn_Edit_Save.Image = CType(resources.GetObject("Btn_Edit_Save.Image"), System.Drawing.Image)
        Btn_Edit_Save.Location = New System.Drawing.Point(81, 0)
        Btn_Edit_Save.Name = "Btn_Edit_Save"
        Btn_Edit_Save.Size = New System.Drawing.Size(38, 36)
        Btn_Edit_Save.TabIndex = 11283
        '
        'Guna2Separator8
        '
        Guna2Separator8.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Separator8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator8.FillColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2Separator8.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator8.Location = New System.Drawing.Point(29, 132)
        Guna2Separator8.Name = "Guna2Separator8"
        Guna2Separator8.Size = New System.Drawing.Size(1023, 10)
        Guna2Separator8.TabIndex = 11320
        '
        'pn_Msg
        '
        pn_Msg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        pn_Msg.BackColor = System.Drawing.Color.Transparent
        pn_Msg.BorderColor = System.Drawing.Color.Transparent
        pn_Msg.BorderRadius = 6
        pn_Msg.Controls.Add(ImgBtn_Add)
        pn_Msg.Controls.Add(Lab_Msg)
        pn_Msg.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition1.SetDecoration(pn_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        pn_Msg.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        pn_Msg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        pn_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        pn_Msg.Location = New System.Drawing.Point(29, 121)
        pn_Msg.Name = "pn_Msg"
        pn_Msg.ShadowDecoration.Enabled = True
        pn_Msg.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        pn_Msg.Size = New System.Drawing.Size(978, 30)
        pn_Msg.TabIndex = 11321
        pn_Msg.Visible = False
        '
        'ImgBtn_Add
        '
        ImgBtn_Add.BackColor = System.Drawing.Color.Transparent
        ImgBtn_Add.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        ImgBtn_Add.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(ImgBtn_Add, Guna.UI2.AnimatorNS.DecorationType.None)
        ImgBtn_Add.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        ImgBtn_Add.HoverState.ImageRotate = 4!
        ImgBtn_Add.HoverState.ImageSize = New System.Drawing.Size(22, 22)
        ImgBtn_Add.Image = My.Resources.Resources.error_warning_line_p
        ImgBtn_Add.ImageOffset = New System.Drawing.Point(0, 0)
        ImgBtn_Add.ImageRotate = 0!
        ImgBtn_Add.ImageSize = New System.Drawing.Size(18, 18)
        ImgBtn_Add.Location = New System.Drawing.Point(3, 2)
        ImgBtn_Add.Name = "ImgBtn_Add"
        ImgBtn_Add.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        ImgBtn_Add.PressedState.ImageRotate = 22!
        ImgBtn_Add.PressedState.ImageSize = New System.Drawing.Size(22, 22)
        ImgBtn_Add.Size = New System.Drawing.Size(26, 26)
        ImgBtn_Add.TabIndex = 726
        '
        'Lab_Msg
        '
        Lab_Msg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lab_Msg.AutoSize = False
        Lab_Msg.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Msg.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(163, Byte), Integer))
        Lab_Msg.IsSelectionEnabled = False
        Lab_Msg.Location = New System.Drawing.Point(29, 7)
        Lab_Msg.Name = "Lab_Msg"
        Lab_Msg.Size = New System.Drawing.Size(940, 16)
        Lab_Msg.TabIndex = 1
        Lab_Msg.Text = "你的資料已讀取完畢 !"
        Lab_Msg.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Transition1
        '
        Guna2Transition1.AnimationType = Guna.UI2.AnimatorNS.AnimationType.VertSlide
        Guna2Transition1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Guna2Transition1.DefaultAnimation = Animation1
        '
        'RaBtn_Advanced
        '
        RaBtn_Advanced.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Advanced.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.CheckedState.BorderThickness = 2
        RaBtn_Advanced.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Advanced.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.CheckedState.InnerOffset = -4
        RaBtn_Advanced.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Advanced, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Advanced.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.FlatAppearance.BorderSize = 8
        RaBtn_Advanced.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Advanced.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Advanced.Font = New System.Drawing.Font("微軟正黑體", 9.75!)
        RaBtn_Advanced.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Advanced.Location = New System.Drawing.Point(891, 35)
        RaBtn_Advanced.Name = "RaBtn_Advanced"
        RaBtn_Advanced.Size = New System.Drawing.Size(54, 30)
        RaBtn_Advanced.TabIndex = 11325
        RaBtn_Advanced.Text = "進階"
        RaBtn_Advanced.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Advanced.UncheckedState.BorderThickness = 2
        RaBtn_Advanced.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Advanced.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Advanced.UseVisualStyleBackColor = False
        RaBtn_Advanced.Visible = False
        '
        'RaBtn_Easy
        '
        RaBtn_Easy.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Easy.Checked = True
        RaBtn_Easy.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.CheckedState.BorderThickness = 2
        RaBtn_Easy.CheckedState.FillColor = System.Drawing.Color.White
        RaBtn_Easy.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.CheckedState.InnerOffset = -4
        RaBtn_Easy.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(RaBtn_Easy, Guna.UI2.AnimatorNS.DecorationType.None)
        RaBtn_Easy.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.FlatAppearance.BorderSize = 8
        RaBtn_Easy.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        RaBtn_Easy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Easy.Font = New System.Drawing.Font("微軟正黑體", 9.75!)
        RaBtn_Easy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Easy.Location = New System.Drawing.Point(951, 35)
        RaBtn_Easy.Name = "RaBtn_Easy"
        RaBtn_Easy.Size = New System.Drawing.Size(54, 30)
        RaBtn_Easy.TabIndex = 11324
        RaBtn_Easy.TabStop = True
        RaBtn_Easy.Text = "簡易"
        RaBtn_Easy.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Easy.UncheckedState.BorderThickness = 2
        RaBtn_Easy.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Easy.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Easy.UseVisualStyleBackColor = False
        '
        'Btn_BackPage
        '
        Guna2Transition1.SetDecoration(Btn_BackPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_BackPage.FillColor = System.Drawing.Color.Transparent
        Btn_BackPage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_BackPage.ForeColor = System.Drawing.Color.White
        Btn_BackPage.Image = CType(resources.GetObject("Btn_BackPage.Image"), System.Drawing.Image)
        Btn_BackPage.Location = New System.Drawing.Point(12, 2)
        Btn_BackPage.Name = "Btn_BackPage"
        Btn_BackPage.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_BackPage.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0)
        Btn_BackPage.Size = New System.Drawing.Size(42, 42)
        Btn_BackPage.TabIndex = 846
        '
        'Timer1
        '
        Timer1.Interval = 2000
        '
        'Guna2HtmlToolTip1
        '
        Guna2HtmlToolTip1.AllowLinksHandling = True
        Guna2HtmlToolTip1.AutoPopDelay = 12000
        Guna2HtmlToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlToolTip1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlToolTip1.ForeColor = System.Drawing.Color.White
        Guna2HtmlToolTip1.InitialDelay = 200
        Guna2HtmlToolTip1.MaximumSize = New System.Drawing.Size(0, 0)
        Guna2HtmlToolTip1.ReshowDelay = 100
        Guna2HtmlToolTip1.ShowAlways = True
        '
        'Guna2DragControl1
        '
        Guna2DragControl1.ContainerControl = Me
        Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Guna2DragControl1.TargetControl = Me
        Guna2DragControl1.TransparentWhileDrag = False
        '
        'FenriRenModule
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1036, 740)
        Me.Controls.Add(RaBtn_Advanced)
        Me.Controls.Add(RaBtn_Easy)
        Me.Controls.Add(pn_Msg)
        Me.Controls.Add(Guna2Separator8)
        Me.Controls.Add(TabControlExt_ModuleName)
        Me.Controls.Add(Guna2VScrollBar_Module)
        Me.Controls.Add(FlowLayoutPanel_Module)
        Me.Controls.Add(Btn_BackPage)
        Me.Controls.Add(Label8)
        Guna2Transition1.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1036, 740)
        Me.MinimumSize = New System.Drawing.Size(1036, 740)
        Me.Name = "FenriRenModule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "交易模組"
        Me.TopMost = True
        FlowLayoutPanel_Module.ResumeLayout(False)
        pnSymb.ResumeLayout(False)
        Guna2Panel3.ResumeLayout(False)
        Guna2Panel3.PerformLayout()
        Guna2Panel12.ResumeLayout(False)
        Guna2Panel15.ResumeLayout(False)
        pn_dontUse.ResumeLayout(False)
        pn_dontUse.PerformLayout()
        CType(Btn_DontUse, System.ComponentModel.ISupportInitialize).EndInit()
        pnOrderType.ResumeLayout(False)
        Guna2Panel19.ResumeLayout(False)
        Guna2Panel13.ResumeLayout(False)
        pnLimitOrder.ResumeLayout(False)
        pnLimitOrder.PerformLayout()
        CType(NumericUpDown_ROD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_ROD3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_Limit, System.ComponentModel.ISupportInitialize).EndInit()
        Guna2Panel17.ResumeLayout(False)
        Guna2Panel17.PerformLayout()
        Guna2Panel1.ResumeLayout(False)
        pnQtyType.ResumeLayout(False)
        Guna2Panel22.ResumeLayout(False)
        PnWeightsSync.ResumeLayout(False)
        pnLimitUpOrder.ResumeLayout(False)
        CType(NumericUpDown_CustomQty, System.ComponentModel.ISupportInitialize).EndInit()
        Guna2Panel4.ResumeLayout(False)
        Guna2Panel4.PerformLayout()
        Guna2Panel5.ResumeLayout(False)
        Guna2Panel35.ResumeLayout(False)
        Guna2Panel35.PerformLayout()
        PnDecimalPlace.ResumeLayout(False)
        Guna2Panel16.ResumeLayout(False)
        Guna2Panel16.PerformLayout()
        CType(NumericUpDown_earlyDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_Week, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_Weekday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_Last, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumericUpDown_NoDay, System.ComponentModel.ISupportInitialize).EndInit()
        Guna2Panel2.ResumeLayout(False)
        CType(DataGridView_Settlement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BindingSource_Settlement, System.ComponentModel.ISupportInitialize).EndInit()
        PnBuyRation.ResumeLayout(False)
        PnBuyRation.PerformLayout()
        CType(Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        PnSellRatio.ResumeLayout(False)
        PnSellRatio.PerformLayout()
        CType(Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        TabControlExt_ModuleName.ResumeLayout(False)
        建立模組.ResumeLayout(False)
        Guna2Panel20.ResumeLayout(False)
        Guna2Panel18.ResumeLayout(False)
        編輯模組.ResumeLayout(False)
        pnEditCombox.ResumeLayout(False)
        pnDelBtn.ResumeLayout(False)
        Guna2Panel11.ResumeLayout(False)
        pn_Msg.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
