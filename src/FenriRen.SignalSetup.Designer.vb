Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Guna2Transition1.SetDecoration(Label17, Guna.UI2.AnimatorNS.DecorationType.None)
        Label17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label17.ForeColor = System.Drawing.Color.Black
        Label17.Location = New System.Drawing.Point(9, 4)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(48, 24)
        Label17.TabIndex = 11375
        Label17.Text = "策略"
        Guna2Panel27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel27.BackColor = System.Drawing.Color.Transparent
        Guna2Panel27.BackgroundImage = CType(resources.GetObject("Guna2Panel27.BackgroundImage"), System.Drawing.Image)
        Guna2Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Guna2Panel27.BorderColor = System.Drawing.Color.Transparent
        Guna2Panel27.BorderRadius = 9
        Guna2Panel27.BorderThickness = 1
        Guna2Panel27.Controls.Add(Guna2PictureBox1)
        Guna2Panel27.Controls.Add(TabControl_SignalSetup)
        Guna2Panel27.Controls.Add(Guna2VScrollBar1)
        Guna2Panel27.Controls.Add(ProgressBar_Load)
        Guna2Transition1.SetDecoration(Guna2Panel27, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel27.FillColor = System.Drawing.Color.Transparent
        Guna2Panel27.Location = New System.Drawing.Point(5, 70)
        Guna2Panel27.MaximumSize = New System.Drawing.Size(1024, 681)
        Guna2Panel27.MinimumSize = New System.Drawing.Size(1024, 681)
        Guna2Panel27.Name = "Guna2Panel27"
        Guna2Panel27.ShadowDecoration.BorderRadius = 12
        Guna2Panel27.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel27.Size = New System.Drawing.Size(1024, 681)
        Guna2Panel27.TabIndex = 11378
        '
        'Guna2PictureBox1
        '
        Guna2PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Guna2PictureBox1.BorderRadius = 22
        Guna2PictureBox1.CustomizableEdges.BottomLeft = False
        Guna2PictureBox1.CustomizableEdges.BottomRight = False
        Guna2Transition1.SetDecoration(Guna2PictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2PictureBox1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2PictureBox1.ImageRotate = 0!
        Guna2PictureBox1.Location = New System.Drawing.Point(6, 7)
        Guna2PictureBox1.Name = "Guna2PictureBox1"
        Guna2PictureBox1.Size = New System.Drawing.Size(1001, 15)
        Guna2PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Guna2PictureBox1.TabIndex = 11375
        Guna2PictureBox1.TabStop = False
        '
        'TabControl_SignalSetup
        '
        TabControl_SignalSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.Controls.Add(訊號設定1)
        TabControl_SignalSetup.Controls.Add(訊號設定2)
        TabControl_SignalSetup.Controls.Add(訊號設定3)
        TabControl_SignalSetup.Controls.Add(設定完畢)
        Guna2Transition1.SetDecoration(TabControl_SignalSetup, Guna.UI2.AnimatorNS.DecorationType.None)
        TabControl_SignalSetup.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TabControl_SignalSetup.IsShowCloseBtn = False
        TabControl_SignalSetup.ItemSize = New System.Drawing.Size(0, 1)
        TabControl_SignalSetup.Location = New System.Drawing.Point(18, 11)
        TabControl_SignalSetup.Margin = New System.Windows.Forms.Padding(0)
        TabControl_SignalSetup.Name = "TabControl_SignalSetup"
        TabControl_SignalSetup.SelectedIndex = 0
        TabControl_SignalSetup.Size = New System.Drawing.Size(984, 632)
        TabControl_SignalSetup.TabIndex = 11374
        TabControl_SignalSetup.UncloseTabIndexs = Nothing
        '
        '訊號設定1
        '
        訊號設定1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        訊號設定1.Controls.Add(Btn_Strategy_Upload)
        訊號設定1.Controls.Add(Btn_Strategy_ReStart)
        訊號設定1.Controls.Add(Guna2Panel28)
        訊號設定1.Controls.Add(Lab_List_SelectQty)
        訊號設定1.Controls.Add(Guna2VSeparator2)
        訊號設定1.Controls.Add(Btn_SignalSetup1_Back)
        訊號設定1.Controls.Add(Btn_SignalSetup1_OK)
        訊號設定1.Controls.Add(TB_SignalPath)
        訊號設定1.Controls.Add(Guna2ProgressBar2)
        訊號設定1.Controls.Add(CircleBtn_Login)
        訊號設定1.Controls.Add(Guna2ProgressBar3)
        訊號設定1.Controls.Add(Guna2CircleButton2)
        訊號設定1.Controls.Add(Guna2CircleButton3)
        訊號設定1.Controls.Add(Label18)
        訊號設定1.Controls.Add(Label20)
        訊號設定1.Controls.Add(Label21)
        Guna2Transition1.SetDecoration(訊號設定1, Guna.UI2.AnimatorNS.DecorationType.None)
        訊號設定1.Location = New System.Drawing.Point(4, 5)
        訊號設定1.Name = "訊號設定1"
        訊號設定1.Padding = New System.Windows.Forms.Padding(3)
        訊號設定1.Size = New System.Drawing.Size(976, 623)
        訊號設定1.TabIndex = 0
        '
        'Btn_Strategy_Upload
        '
        Btn_Strategy_Upload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_Strategy_Upload.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_Upload.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Strategy_Upload, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Strategy_Upload.FillColor = System.Drawing.Color.Transparent
        Btn_Strategy_Upload.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Strategy_Upload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_Upload.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_Upload.HoverState.Image = CType(resources.GetObject("resource.Image29"), System.Drawing.Image)
        Btn_Strategy_Upload.Image = CType(resources.GetObject("Btn_Strategy_Upload.Image"), System.Drawing.Image)
        Btn_Strategy_Upload.Location = New System.Drawing.Point(779, 119)
        Btn_Strategy_Upload.Name = "Btn_Strategy_Upload"
        Btn_Strategy_Upload.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_Upload.Size = New System.Drawing.Size(26, 26)
        Btn_Strategy_Upload.TabIndex = 11384
        Guna2HtmlToolTip1.SetToolTip(Btn_Strategy_Upload, "選擇訊號來源資料夾位置")
        '
        'Btn_Strategy_ReStart
        '
        Btn_Strategy_ReStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_Strategy_ReStart.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_ReStart.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Strategy_ReStart, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Strategy_ReStart.FillColor = System.Drawing.Color.Transparent
        Btn_Strategy_ReStart.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_Strategy_ReStart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_ReStart.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_ReStart.HoverState.Image = CType(resources.GetObject("resource.Image30"), System.Drawing.Image)
        Btn_Strategy_ReStart.Image = CType(resources.GetObject("Btn_Strategy_ReStart.Image"), System.Drawing.Image)
        Btn_Strategy_ReStart.Location = New System.Drawing.Point(809, 119)
        Btn_Strategy_ReStart.Name = "Btn_Strategy_ReStart"
        Btn_Strategy_ReStart.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_Strategy_ReStart.Size = New System.Drawing.Size(26, 26)
        Btn_Strategy_ReStart.TabIndex = 11383
        Guna2HtmlToolTip1.SetToolTip(Btn_Strategy_ReStart, "刷新訊號來源資料夾")
        '
        'Guna2Panel28
        '
        Guna2Panel28.Controls.Add(Btn_List_SelectAll)
        Guna2Panel28.Controls.Add(Guna2VScrollBar_SignalSetup)
        Guna2Panel28.Controls.Add(DataGridView_SignalSetup)
        Guna2Transition1.SetDecoration(Guna2Panel28, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel28.Location = New System.Drawing.Point(24, 178)
        Guna2Panel28.Name = "Guna2Panel28"
        Guna2Panel28.Size = New System.Drawing.Size(937, 372)
        Guna2Panel28.TabIndex = 11375
        '
        'Btn_List_SelectAll
        '
        Btn_List_SelectAll.BackColor = System.Drawing.Color.Transparent
        Btn_List_SelectAll.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_List_SelectAll.CheckedState.FillColor = System.Drawing.Color.Transparent
        Btn_List_SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_List_SelectAll, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_List_SelectAll.FillColor = System.Drawing.Color.Transparent
        Btn_List_SelectAll.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_List_SelectAll.ForeColor = System.Drawing.Color.White
        Btn_List_SelectAll.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Btn_List_SelectAll.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_List_SelectAll.ImageSize = New System.Drawing.Size(24, 24)
        Btn_List_SelectAll.Location = New System.Drawing.Point(0, -1)
        Btn_List_SelectAll.Name = "Btn_List_SelectAll"
        Btn_List_SelectAll.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Btn_List_SelectAll.Size = New System.Drawing.Size(42, 42)
        Btn_List_SelectAll.TabIndex = 21
        '
        'Guna2VScrollBar_SignalSetup
        '
        Guna2VScrollBar_SignalSetup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2VScrollBar_SignalSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2VScrollBar_SignalSetup.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_SignalSetup, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_SignalSetup.FillColor = System.Drawing.Color.Transparent
        Guna2VScrollBar_SignalSetup.HighlightOnWheel = True
        Guna2VScrollBar_SignalSetup.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_SignalSetup.InUpdate = False
        Guna2VScrollBar_SignalSetup.LargeChange = 10
        Guna2VScrollBar_SignalSetup.Location = New System.Drawing.Point(943, 8)
        Guna2VScrollBar_SignalSetup.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Guna2VScrollBar_SignalSetup.Name = "Guna2VScrollBar_SignalSetup"
        Guna2VScrollBar_SignalSetup.ScrollbarSize = 21
        Guna2VScrollBar_SignalSetup.Size = New System.Drawing.Size(21, 194)
        Guna2VScrollBar_SignalSetup.TabIndex = 20
        Guna2VScrollBar_SignalSetup.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2VScrollBar_SignalSetup.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Theme
        Guna2VScrollBar_SignalSetup.Value = 50
        '
        'DataGridView_SignalSetup
        '
        DataGridView_SignalSetup.AllowUserToAddRows = False
        DataGridView_SignalSetup.AllowUserToDeleteRows = False
        DataGridView_SignalSetup.AllowUserToResizeRows = False
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle61.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        DataGridView_SignalSetup.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle61
        DataGridView_SignalSetup.AutoGenerateColumns = False
        DataGridView_SignalSetup.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle62.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_SignalSetup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle62
        DataGridView_SignalSetup.ColumnHeadersHeight = 40
        DataGridView_SignalSetup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewImageColumn3, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewImageColumn4})
        DataGridView_SignalSetup.ContextMenuStrip = ContextMenuStrip_SignalSetup
        DataGridView_SignalSetup.DataSource = BindingSource_SignalSetup
        Guna2Transition1.SetDecoration(DataGridView_SignalSetup, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle63.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView_SignalSetup.DefaultCellStyle = DataGridViewCellStyle63
        DataGridView_SignalSetup.Dock = System.Windows.Forms.DockStyle.Fill
        DataGridView_SignalSetup.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_SignalSetup.Location = New System.Drawing.Point(0, 0)
        DataGridView_SignalSetup.Name = "DataGridView_SignalSetup"
        DataGridView_SignalSetup.ReadOnly = True
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle64.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_SignalSetup.RowHeadersDefaultCellStyle = DataGridViewCellStyle64
        DataGridView_SignalSetup.RowHeadersVisible = False
        DataGridView_SignalSetup.RowHeadersWidth = 30
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.RowsDefaultCellStyle = DataGridViewCellStyle65
        DataGridView_SignalSetup.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_SignalSetup.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridView_SignalSetup.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_SignalSetup.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        DataGridView_SignalSetup.RowTemplate.Height = 30
        DataGridView_SignalSetup.Size = New System.Drawing.Size(937, 372)
        DataGridView_SignalSetup.TabIndex = 19
        DataGridView_SignalSetup.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.ThemeStyle.AlternatingRowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_SignalSetup.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Black
        DataGridView_SignalSetup.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        DataGridView_SignalSetup.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        DataGridView_SignalSetup.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.Black
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView_SignalSetup.ThemeStyle.HeaderStyle.Height = 40
        DataGridView_SignalSetup.ThemeStyle.ReadOnly = True
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.Height = 30
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        DataGridView_SignalSetup.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        '
        'DataGridViewImageColumn3
        '
        DataGridViewImageColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewImageColumn3.DataPropertyName = "選取Img"
        DataGridViewImageColumn3.FillWeight = 45.0!
        DataGridViewImageColumn3.HeaderText = ""
        DataGridViewImageColumn3.Image = My.Resources.Resources.checkbox_blank_line
        DataGridViewImageColumn3.MinimumWidth = 45
        DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        DataGridViewImageColumn3.ReadOnly = True
        DataGridViewImageColumn3.Width = 45
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn34.DataPropertyName = "No."
        DataGridViewTextBoxColumn34.FillWeight = 35.0!
        DataGridViewTextBoxColumn34.HeaderText = "No."
        DataGridViewTextBoxColumn34.MinimumWidth = 35
        DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        DataGridViewTextBoxColumn34.ReadOnly = True
        DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn34.Width = 35
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.DataPropertyName = "選取"
        DataGridViewTextBoxColumn35.HeaderText = "選取"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.ReadOnly = True
        DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn36.DataPropertyName = "商品"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle66.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle66
        DataGridViewTextBoxColumn36.HeaderText = "商品"
        DataGridViewTextBoxColumn36.MinimumWidth = 50
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn39.DataPropertyName = "策略"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle67.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle67
        DataGridViewTextBoxColumn39.FillWeight = 150.0!
        DataGridViewTextBoxColumn39.HeaderText = "策略"
        DataGridViewTextBoxColumn39.MinimumWidth = 150
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn40.DataPropertyName = "進場日期"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle68
        DataGridViewTextBoxColumn40.HeaderText = "進場日"
        DataGridViewTextBoxColumn40.MinimumWidth = 50
        DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn41.DataPropertyName = "進場均價"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle69
        DataGridViewTextBoxColumn41.HeaderText = "均價"
        DataGridViewTextBoxColumn41.MinimumWidth = 50
        DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn42.DataPropertyName = "當前部位"
        DataGridViewTextBoxColumn42.HeaderText = "部位"
        DataGridViewTextBoxColumn42.MinimumWidth = 50
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn43.DataPropertyName = "目前損益"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle70
        DataGridViewTextBoxColumn43.HeaderText = "損益"
        DataGridViewTextBoxColumn43.MinimumWidth = 50
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn44.DataPropertyName = "報價"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle71
        DataGridViewTextBoxColumn44.HeaderText = "報價"
        DataGridViewTextBoxColumn44.MinimumWidth = 50
        DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        DataGridViewTextBoxColumn44.ReadOnly = True
        DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn45.DataPropertyName = "績效值"
        DataGridViewTextBoxColumn45.HeaderText = "評分"
        DataGridViewTextBoxColumn45.MinimumWidth = 50
        DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        DataGridViewTextBoxColumn45.ReadOnly = True
        DataGridViewTextBoxColumn45.ToolTipText = "策略的凱利值"
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn46.DataPropertyName = "最大口數"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle72
        DataGridViewTextBoxColumn46.HeaderText = "上限"
        DataGridViewTextBoxColumn46.MinimumWidth = 50
        DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        DataGridViewTextBoxColumn46.ReadOnly = True
        DataGridViewTextBoxColumn46.ToolTipText = "部位上限"
        '
        'DataGridViewImageColumn4
        '
        DataGridViewImageColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewImageColumn4.DataPropertyName = "已使用"
        DataGridViewImageColumn4.FillWeight = 55.0!
        DataGridViewImageColumn4.HeaderText = "使用中"
        DataGridViewImageColumn4.Image = My.Resources.Resources.toggle_line_g
        DataGridViewImageColumn4.MinimumWidth = 72
        DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        DataGridViewImageColumn4.ReadOnly = True
        DataGridViewImageColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        DataGridViewImageColumn4.Width = 72
        '
        'ContextMenuStrip_SignalSetup
        '
        Guna2Transition1.SetDecoration(ContextMenuStrip_SignalSetup, Guna.UI2.AnimatorNS.DecorationType.None)
        ContextMenuStrip_SignalSetup.Items.AddRange(New System.Windows.Forms.ToolStripItem() {批量選取, ToolStripSeparator5, 批量取消})
        ContextMenuStrip_SignalSetup.Name = "Guna2ContextMenuStrip1"
        ContextMenuStrip_SignalSetup.RenderStyle.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        ContextMenuStrip_SignalSetup.RenderStyle.BorderColor = System.Drawing.Color.Gainsboro
        ContextMenuStrip_SignalSetup.RenderStyle.ColorTable = Nothing
        ContextMenuStrip_SignalSetup.RenderStyle.RoundedEdges = True
        ContextMenuStrip_SignalSetup.RenderStyle.SelectionArrowColor = System.Drawing.Color.White
        ContextMenuStrip_SignalSetup.RenderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        ContextMenuStrip_SignalSetup.RenderStyle.SelectionForeColor = System.Drawing.Color.White
        ContextMenuStrip_SignalSetup.RenderStyle.SeparatorColor = System.Drawing.Color.Gainsboro
        ContextMenuStrip_SignalSetup.RenderStyle.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        ContextMenuStrip_SignalSetup.Size = New System.Drawing.Size(171, 54)
        '
        '批量選取
        '
        批量選取.Image = CType(resources.GetObject("批量選取.Image"), System.Drawing.Image)
        批量選取.Name = "批量選取"
        批量選取.Size = New System.Drawing.Size(170, 22)
        批量選取.Text = "【選取】批量選取"
        '
        'ToolStripSeparator5
        '
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New System.Drawing.Size(167, 6)
        '
        '批量取消
        '
        批量取消.Name = "批量取消"
        批量取消.Size = New System.Drawing.Size(170, 22)
        批量取消.Text = "【取消】批量取消"
        '
        'Lab_List_SelectQty
        '
        Lab_List_SelectQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Lab_List_SelectQty.AutoSize = False
        Lab_List_SelectQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Lab_List_SelectQty, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_List_SelectQty.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_List_SelectQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Lab_List_SelectQty.IsSelectionEnabled = False
        Lab_List_SelectQty.Location = New System.Drawing.Point(36, 158)
        Lab_List_SelectQty.Name = "Lab_List_SelectQty"
        Lab_List_SelectQty.Size = New System.Drawing.Size(397, 17)
        Lab_List_SelectQty.TabIndex = 11378
        Lab_List_SelectQty.Text = "選取"
        Lab_List_SelectQty.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Lab_List_SelectQty.Visible = False
        '
        'Guna2VSeparator2
        '
        Guna2VSeparator2.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2VSeparator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VSeparator2.FillColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Guna2VSeparator2.Location = New System.Drawing.Point(152, 13)
        Guna2VSeparator2.Name = "Guna2VSeparator2"
        Guna2VSeparator2.Size = New System.Drawing.Size(10, 22)
        Guna2VSeparator2.TabIndex = 11376
        Guna2VSeparator2.Visible = False
        '
        'Btn_SignalSetup1_Back
        '
        Btn_SignalSetup1_Back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_SignalSetup1_Back.AutoRoundedCorners = True
        Btn_SignalSetup1_Back.BackColor = System.Drawing.Color.Transparent
        Btn_SignalSetup1_Back.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_SignalSetup1_Back.BorderRadius = 17
        Btn_SignalSetup1_Back.BorderThickness = 1
        Btn_SignalSetup1_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_SignalSetup1_Back, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_SignalSetup1_Back.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Btn_SignalSetup1_Back.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_SignalSetup1_Back.ForeColor = System.Drawing.Color.Black
        Btn_SignalSetup1_Back.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_SignalSetup1_Back.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_SignalSetup1_Back.Location = New System.Drawing.Point(833, 572)
        Btn_SignalSetup1_Back.Name = "Btn_SignalSetup1_Back"
        Btn_SignalSetup1_Back.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_SignalSetup1_Back.ShadowDecoration.BorderRadius = 17
        Btn_SignalSetup1_Back.ShadowDecoration.Enabled = True
        Btn_SignalSetup1_Back.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_SignalSetup1_Back.Size = New System.Drawing.Size(124, 36)
        Btn_SignalSetup1_Back.TabIndex = 11374
        Btn_SignalSetup1_Back.Text = "回上一頁"
        '
        'Btn_SignalSetup1_OK
        '
        Btn_SignalSetup1_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_SignalSetup1_OK.AutoRoundedCorners = True
        Btn_SignalSetup1_OK.BackColor = System.Drawing.Color.Transparent
        Btn_SignalSetup1_OK.BorderRadius = 17
        Btn_SignalSetup1_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_SignalSetup1_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_SignalSetup1_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_SignalSetup1_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_SignalSetup1_OK.ForeColor = System.Drawing.Color.White
        Btn_SignalSetup1_OK.Location = New System.Drawing.Point(696, 572)
        Btn_SignalSetup1_OK.Name = "Btn_SignalSetup1_OK"
        Btn_SignalSetup1_OK.ShadowDecoration.BorderRadius = 17
        Btn_SignalSetup1_OK.ShadowDecoration.Enabled = True
        Btn_SignalSetup1_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_SignalSetup1_OK.Size = New System.Drawing.Size(124, 36)
        Btn_SignalSetup1_OK.TabIndex = 11373
        Btn_SignalSetup1_OK.Text = "確定"
        '
        'TB_SignalPath
        '
        TB_SignalPath.BorderRadius = 9
        TB_SignalPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_SignalPath, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_SignalPath.DefaultText = ""
        TB_SignalPath.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        TB_SignalPath.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        TB_SignalPath.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_SignalPath.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_SignalPath.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TB_SignalPath.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_SignalPath.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TB_SignalPath.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_SignalPath.IconRight = CType(resources.GetObject("TB_SignalPath.IconRight"), System.Drawing.Image)
        TB_SignalPath.IconRightOffset = New System.Drawing.Point(36, 0)
        TB_SignalPath.Location = New System.Drawing.Point(152, 112)
        TB_SignalPath.Name = "TB_SignalPath"
        TB_SignalPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        TB_SignalPath.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer))
        TB_SignalPath.PlaceholderText = "點擊右方上傳Icon，選擇策略存放之資料夾位置"
        TB_SignalPath.SelectedText = ""
        TB_SignalPath.Size = New System.Drawing.Size(691, 40)
        TB_SignalPath.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        TB_SignalPath.TabIndex = 11372
        TB_SignalPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TB_SignalPath.TextOffset = New System.Drawing.Point(2, 0)
        '
        'Guna2ProgressBar2
        '
        Guna2ProgressBar2.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2ProgressBar2, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ProgressBar2.FillColor = System.Drawing.Color.Transparent
        Guna2ProgressBar2.Location = New System.Drawing.Point(563, 66)
        Guna2ProgressBar2.Name = "Guna2ProgressBar2"
        Guna2ProgressBar2.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2ProgressBar2.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Guna2ProgressBar2.Size = New System.Drawing.Size(142, 6)
        Guna2ProgressBar2.TabIndex = 11371
        Guna2ProgressBar2.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Guna2ProgressBar2.Value = 100
        '
        'CircleBtn_Login
        '
        CircleBtn_Login.BackColor = System.Drawing.Color.Transparent
        CircleBtn_Login.Cursor = System.Windows.Forms.Cursors.Default
        Guna2Transition1.SetDecoration(CircleBtn_Login, Guna.UI2.AnimatorNS.DecorationType.None)
        CircleBtn_Login.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        CircleBtn_Login.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CircleBtn_Login.ForeColor = System.Drawing.Color.White
        CircleBtn_Login.ImageSize = New System.Drawing.Size(16, 16)
        CircleBtn_Login.Location = New System.Drawing.Point(176, 13)
        CircleBtn_Login.Name = "CircleBtn_Login"
        CircleBtn_Login.ShadowDecoration.Depth = 10
        CircleBtn_Login.ShadowDecoration.Enabled = True
        CircleBtn_Login.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        CircleBtn_Login.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        CircleBtn_Login.Size = New System.Drawing.Size(32, 32)
        CircleBtn_Login.TabIndex = 11264
        CircleBtn_Login.Text = "1"
        CircleBtn_Login.UseTransparentBackground = True
        '
        'Guna2ProgressBar3
        '
        Guna2ProgressBar3.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2ProgressBar3, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ProgressBar3.FillColor = System.Drawing.Color.Transparent
        Guna2ProgressBar3.Location = New System.Drawing.Point(253, 66)
        Guna2ProgressBar3.Name = "Guna2ProgressBar3"
        Guna2ProgressBar3.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2ProgressBar3.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(234, Byte), Integer))
        Guna2ProgressBar3.Size = New System.Drawing.Size(142, 6)
        Guna2ProgressBar3.TabIndex = 11370
        Guna2ProgressBar3.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Guna2ProgressBar3.Value = 100
        '
        'Guna2CircleButton2
        '
        Guna2CircleButton2.BackColor = System.Drawing.Color.Transparent
        Guna2CircleButton2.Cursor = System.Windows.Forms.Cursors.Default
        Guna2Transition1.SetDecoration(Guna2CircleButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2CircleButton2.FillColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2CircleButton2.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Guna2CircleButton2.ForeColor = System.Drawing.Color.White
        Guna2CircleButton2.ImageSize = New System.Drawing.Size(28, 28)
        Guna2CircleButton2.Location = New System.Drawing.Point(464, 13)
        Guna2CircleButton2.Name = "Guna2CircleButton2"
        Guna2CircleButton2.ShadowDecoration.Depth = 10
        Guna2CircleButton2.ShadowDecoration.Enabled = True
        Guna2CircleButton2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Guna2CircleButton2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Guna2CircleButton2.Size = New System.Drawing.Size(32, 32)
        Guna2CircleButton2.TabIndex = 11265
        Guna2CircleButton2.Text = "2"
        Guna2CircleButton2.UseTransparentBackground = True
        '
        'Guna2CircleButton3
        '
        Guna2CircleButton3.BackColor = System.Drawing.Color.Transparent
        Guna2CircleButton3.Cursor = System.Windows.Forms.Cursors.Default
        Guna2Transition1.SetDecoration(Guna2CircleButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2CircleButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Guna2CircleButton3.Font = New System.Drawing.Font("Segoe UI Black", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Guna2CircleButton3.ForeColor = System.Drawing.Color.White
        Guna2CircleButton3.ImageSize = New System.Drawing.Size(28, 28)
        Guna2CircleButton3.Location = New System.Drawing.Point(757, 13)
        Guna2CircleButton3.Name = "Guna2CircleButton3"
        Guna2CircleButton3.ShadowDecoration.Depth = 10
        Guna2CircleButton3.ShadowDecoration.Enabled = True
        Guna2CircleButton3.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Guna2CircleButton3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 0, 5)
        Guna2CircleButton3.Size = New System.Drawing.Size(32, 32)
        Guna2CircleButton3.TabIndex = 11266
        Guna2CircleButton3.Text = "3"
        Guna2CircleButton3.UseTransparentBackground = True
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Label18, Guna.UI2.AnimatorNS.DecorationType.None)
        Label18.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label18.Location = New System.Drawing.Point(711, 57)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(124, 24)
        Label18.TabIndex = 11269
        Label18.Text = "建立下單群組"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Label20, Guna.UI2.AnimatorNS.DecorationType.None)
        Label20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label20.Location = New System.Drawing.Point(148, 57)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(86, 24)
        Label20.TabIndex = 11267
        Label20.Text = "選擇策略"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Transition1.SetDecoration(Label21, Guna.UI2.AnimatorNS.DecorationType.None)
        Label21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label21.Location = New System.Drawing.Point(400, 57)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(162, 24)
        Label21.TabIndex = 11268
        Label21.Text = "建立策略群組名稱"
        '
        '訊號設定2
        '
        訊號設定2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        訊號設定2.Controls.Add(Guna2Panel29)
        訊號設定2.Controls.Add(TabControl_群組建立條件)
        訊號設定2.Controls.Add(Btn_SignalSetup2_Back)
        訊號設定2.Controls.Add(Btn_SignalSetup2_OK)
        訊號設定2.Controls.Add(Guna2ProgressBar1)
        訊號設定2.Controls.Add(Guna2CircleButton4)
        訊號設定2.Controls.Add(Guna2ProgressBar4)
        訊號設定2.Controls.Add(Guna2CircleButton5)
        訊號設定2.Controls.Add(Guna2CircleButton6)
        訊號設定2.Controls.Add(Label22)
        訊號設定2.Controls.Add(Label23)
        訊號設定2.Controls.Add(Label24)
        Guna2Transition1.SetDecoration(訊號設定2, Guna.UI2.AnimatorNS.DecorationType.None)
        訊號設定2.Location = New System.Drawing.Point(4, 5)
        訊號設定2.Name = "訊號設定2"
        訊號設定2.Padding = New System.Windows.Forms.Padding(3)
        訊號設定2.Size = New System.Drawing.Size(976, 623)
        訊號設定2.TabIndex = 1
        '
        'Guna2Panel29
        '
        Guna2Panel29.AutoRoundedCorners = True
        Guna2Panel29.BackColor = System.Drawing.Color.Transparent
        Guna2Panel29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer))
        Guna2Panel29.BorderRadius = 19
        Guna2Panel29.BorderThickness = 1
        Guna2Panel29.Controls.Add(Btn_JoinGroup)
        Guna2Panel29.Controls.Add(Btn_CreatGroup)
        Guna2Transition1.SetDecoration(Guna2Panel29, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel29.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel29.Location = New System.Drawing.Point(281, 223)
        Guna2Panel29.Name = "Guna2Panel29"
        Guna2Panel29.ShadowDecoration.BorderRadius = 17
        Guna2Panel29.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
    End Sub

End Class
