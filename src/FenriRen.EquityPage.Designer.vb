Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Column41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Column41.DataPropertyName = "狀態"
        Column41.FillWeight = 60.0!
        Column41.HeaderText = "狀態"
        Column41.MinimumWidth = 64
        Column41.Name = "Column41"
        Column41.ReadOnly = True
        Column41.Visible = False
        Column42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Column42.DataPropertyName = "訂閱Img"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle72.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle72.NullValue = CType(resources.GetObject("DataGridViewCellStyle72.NullValue"), Object)
        Column42.DefaultCellStyle = DataGridViewCellStyle72
        Column42.FillWeight = 56.0!
        Column42.HeaderText = "訂閱"
        Column42.MinimumWidth = 56
        Column42.Name = "Column42"
        Column42.ReadOnly = True
        Column42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Column42.Width = 56
        Column43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Column43.DataPropertyName = "詳情Img"
        Column43.FillWeight = 60.0!
        Column43.HeaderText = "檢視"
        Column43.MinimumWidth = 64
        Column43.Name = "Column43"
        Column43.ReadOnly = True
        Column43.Visible = False
        Column43.Width = 64
        Column52.DataPropertyName = "訂閱Check"
        Column52.HeaderText = "訂閱Check"
        Column52.Name = "Column52"
        Column52.ReadOnly = True
        Column52.Visible = False
        Column44.DataPropertyName = "團隊介紹"
        Column44.HeaderText = "團隊介紹"
        Column44.Name = "Column44"
        Column44.ReadOnly = True
        Column44.Visible = False
        Column45.DataPropertyName = "策略簡介"
        Column45.HeaderText = "策略簡介"
        Column45.Name = "Column45"
        Column45.ReadOnly = True
        Column45.Visible = False
        Column46.DataPropertyName = "限制Max"
        Column46.HeaderText = "限制Max"
        Column46.Name = "Column46"
        Column46.ReadOnly = True
        Column46.Visible = False
        Column47.DataPropertyName = "Max"
        Column47.HeaderText = "Max"
        Column47.Name = "Column47"
        Column47.ReadOnly = True
        Column47.Visible = False
        Column48.DataPropertyName = "Qty"
        Column48.HeaderText = "Qty"
        Column48.Name = "Column48"
        Column48.ReadOnly = True
        Column48.Visible = False
        Column49.DataPropertyName = "Ratio"
        Column49.HeaderText = "Ratio"
        Column49.Name = "Column49"
        Column49.ReadOnly = True
        Column49.Visible = False
        Column50.DataPropertyName = "ShortPF"
        Column50.HeaderText = "ShortPF"
        Column50.Name = "Column50"
        Column50.ReadOnly = True
        Column50.Visible = False
        Column51.DataPropertyName = "ShortPFStatus"
        Column51.HeaderText = "ShortPFStatus"
        Column51.Name = "Column51"
        Column51.ReadOnly = True
        Column51.Visible = False
        '
        'Guna2Transition1
        '
        Guna2Transition1.SetDecoration(ConMenuStrip_StrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        '
        'ConMenuStrip_StrategyList
        '
        ConMenuStrip_StrategyList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripMenuItem1, ToolStripSeparator2, ToolStripSeparator4, 批量刪除策略})
        ConMenuStrip_StrategyList.Name = "Guna2ContextMenuStrip1"
        ConMenuStrip_StrategyList.RenderStyle.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        ConMenuStrip_StrategyList.RenderStyle.BorderColor = System.Drawing.Color.Gainsboro
        ConMenuStrip_StrategyList.RenderStyle.ColorTable = Nothing
        ConMenuStrip_StrategyList.RenderStyle.RoundedEdges = True
        ConMenuStrip_StrategyList.RenderStyle.SelectionArrowColor = System.Drawing.Color.White
        ConMenuStrip_StrategyList.RenderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        ConMenuStrip_StrategyList.RenderStyle.SelectionForeColor = System.Drawing.Color.White
        ConMenuStrip_StrategyList.RenderStyle.SeparatorColor = System.Drawing.Color.Gainsboro
        ConMenuStrip_StrategyList.RenderStyle.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        ConMenuStrip_StrategyList.Size = New System.Drawing.Size(195, 60)
        '
        'ToolStripMenuItem1
        '
        ToolStripMenuItem1.Image = My.Resources.Resources.eye_line_y
        ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        ToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        ToolStripMenuItem1.Text = "【顯示】交易模組欄位"
        ToolStripMenuItem1.Visible = False
        '
        'ToolStripSeparator2
        '
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New System.Drawing.Size(191, 6)
        '
        'ToolStripSeparator4
        '
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New System.Drawing.Size(191, 6)
        '
        '批量刪除策略
        '
        批量刪除策略.Image = My.Resources.Resources.delete_bin_2_fill
        批量刪除策略.Name = "批量刪除策略"
        批量刪除策略.Size = New System.Drawing.Size(194, 22)
        批量刪除策略.Text = "【DEL】批量刪除策略"
        '
        '淨值
        '
        淨值.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        淨值.Controls.Add(Guna2Panel36)
        淨值.Controls.Add(Guna2Panel22)
        淨值.Controls.Add(Guna2Separator3)
        淨值.Controls.Add(Guna2HtmlLabel25)
        淨值.Controls.Add(Label15)
        Guna2Transition1.SetDecoration(淨值, Guna.UI2.AnimatorNS.DecorationType.None)
        淨值.Location = New System.Drawing.Point(4, 54)
        淨值.Name = "淨值"
        淨值.Size = New System.Drawing.Size(192, 42)
        淨值.TabIndex = 5
        '
        'Guna2Panel36
        '
        Guna2Panel36.BackColor = System.Drawing.Color.Transparent
        Guna2Panel36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Panel36.BorderRadius = 6
        Guna2Panel36.BorderThickness = 1
        Guna2Panel36.Controls.Add(Guna2HtmlLabel26)
        Guna2Panel36.Controls.Add(Btn_HomeBackPage)
        Guna2Panel36.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Panel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel36.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel36.Location = New System.Drawing.Point(903, 17)
        Guna2Panel36.Name = "Guna2Panel36"
        Guna2Panel36.ShadowDecoration.Enabled = True
        Guna2Panel36.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Guna2Panel36.Size = New System.Drawing.Size(103, 36)
        Guna2Panel36.TabIndex = 11480
        '
        'Guna2HtmlLabel26
        '
        Guna2HtmlLabel26.AutoSize = False
        Guna2HtmlLabel26.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlLabel26.IsSelectionEnabled = False
        Guna2HtmlLabel26.Location = New System.Drawing.Point(7, 11)
        Guna2HtmlLabel26.Name = "Guna2HtmlLabel26"
        Guna2HtmlLabel26.Size = New System.Drawing.Size(52, 18)
        Guna2HtmlLabel26.TabIndex = 11286
        Guna2HtmlLabel26.Text = "返回首頁"
        Guna2HtmlLabel26.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel26.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_HomeBackPage
        '
        Btn_HomeBackPage.BorderRadius = 6
        Btn_HomeBackPage.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_HomeBackPage.CustomizableEdges.BottomLeft = False
        Btn_HomeBackPage.CustomizableEdges.TopLeft = False
        Guna2Transition1.SetDecoration(Btn_HomeBackPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_HomeBackPage.Dock = System.Windows.Forms.DockStyle.Right
        Btn_HomeBackPage.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_HomeBackPage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_HomeBackPage.ForeColor = System.Drawing.Color.White
        Btn_HomeBackPage.Image = CType(resources.GetObject("Btn_HomeBackPage.Image"), System.Drawing.Image)
        Btn_HomeBackPage.Location = New System.Drawing.Point(65, 0)
        Btn_HomeBackPage.Name = "Btn_HomeBackPage"
        Btn_HomeBackPage.Size = New System.Drawing.Size(38, 36)
        Btn_HomeBackPage.TabIndex = 11283
        '
        'Guna2Panel22
        '
        Guna2Panel22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel22.BackColor = System.Drawing.Color.Transparent
        Guna2Panel22.BackgroundImage = CType(resources.GetObject("Guna2Panel22.BackgroundImage"), System.Drawing.Image)
        Guna2Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Guna2Panel22.BorderColor = System.Drawing.Color.Transparent
        Guna2Panel22.BorderRadius = 9
        Guna2Panel22.BorderThickness = 1
        Guna2Panel22.Controls.Add(prPanel)
        Guna2Panel22.Controls.Add(Guna2VScrollBar_AccProfit)
        Guna2Panel22.Controls.Add(DataGridView_AccReport)
        Guna2Transition1.SetDecoration(Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel22.FillColor = System.Drawing.Color.Transparent
        Guna2Panel22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2Panel22.Location = New System.Drawing.Point(1, 77)
        Guna2Panel22.MaximumSize = New System.Drawing.Size(1024, 681)
        Guna2Panel22.MinimumSize = New System.Drawing.Size(1024, 681)
        Guna2Panel22.Name = "Guna2Panel22"
        Guna2Panel22.ShadowDecoration.BorderRadius = 12
        Guna2Panel22.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel22.Size = New System.Drawing.Size(1024, 681)
        Guna2Panel22.TabIndex = 11283
        '
        'prPanel
        '
        prPanel.BorderRadius = 12
        prPanel.BorderThickness = 1
        prPanel.Controls.Add(Guna2Panel23)
        prPanel.Controls.Add(CartesianChart2)
        prPanel.Controls.Add(prPanel_1)
        Guna2Transition1.SetDecoration(prPanel, Guna.UI2.AnimatorNS.DecorationType.None)
        prPanel.Location = New System.Drawing.Point(11, 17)
        prPanel.Name = "prPanel"
        prPanel.Size = New System.Drawing.Size(999, 311)
        prPanel.TabIndex = 15
        '
        'Guna2Panel23
        '
        Guna2Panel23.Controls.Add(Panel_AccDataDay)
        Guna2Transition1.SetDecoration(Guna2Panel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Guna2Panel23.Location = New System.Drawing.Point(0, 280)
        Guna2Panel23.Name = "Guna2Panel23"
        Guna2Panel23.Size = New System.Drawing.Size(999, 31)
        Guna2Panel23.TabIndex = 2
        '
        'Panel_AccDataDay
        '
        Panel_AccDataDay.Controls.Add(Cmb_Datedays)
        Panel_AccDataDay.Controls.Add(Lab_MyACC_Data)
        Guna2Transition1.SetDecoration(Panel_AccDataDay, Guna.UI2.AnimatorNS.DecorationType.None)
        Panel_AccDataDay.Dock = System.Windows.Forms.DockStyle.Right
        Panel_AccDataDay.Location = New System.Drawing.Point(861, 0)
        Panel_AccDataDay.Name = "Panel_AccDataDay"
        Panel_AccDataDay.Size = New System.Drawing.Size(138, 31)
        Panel_AccDataDay.TabIndex = 11370
        '
        'Cmb_Datedays
        '
        Cmb_Datedays.BackColor = System.Drawing.Color.Transparent
        Cmb_Datedays.BorderColor = System.Drawing.Color.Transparent
        Cmb_Datedays.BorderThickness = 0
        Guna2Transition1.SetDecoration(Cmb_Datedays, Guna.UI2.AnimatorNS.DecorationType.None)
        Cmb_Datedays.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Cmb_Datedays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Cmb_Datedays.DropDownWidth = 108
        Cmb_Datedays.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Cmb_Datedays.FocusedColor = System.Drawing.Color.Empty
        Cmb_Datedays.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Cmb_Datedays.ForeColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(153, Byte), Integer))
        Cmb_Datedays.ItemHeight = 22
        Cmb_Datedays.Items.AddRange(New Object() {"7天", "30天", "90天", "180天", "360天", "Total"})
        Cmb_Datedays.Location = New System.Drawing.Point(50, 2)
        Cmb_Datedays.Name = "Cmb_Datedays"
        Cmb_Datedays.Size = New System.Drawing.Size(85, 28)
        Cmb_Datedays.StartIndex = 0
        Cmb_Datedays.TabIndex = 6
        '
        'Lab_MyACC_Data
        '
        Lab_MyACC_Data.AutoSize = False
        Lab_MyACC_Data.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_MyACC_Data, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_MyACC_Data.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_MyACC_Data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(153, Byte), Integer))
        Lab_MyACC_Data.IsContextMenuEnabled = False
        Lab_MyACC_Data.IsSelectionEnabled = False
        Lab_MyACC_Data.Location = New System.Drawing.Point(7, 6)
        Lab_MyACC_Data.Name = "Lab_MyACC_Data"
        Lab_MyACC_Data.Size = New System.Drawing.Size(39, 19)
        Lab_MyACC_Data.TabIndex = 5
        Lab_MyACC_Data.Text = "數據 : "
        Lab_MyACC_Data.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        '
        'CartesianChart2
        '
        Guna2Transition1.SetDecoration(CartesianChart2, Guna.UI2.AnimatorNS.DecorationType.None)
        CartesianChart2.Dock = System.Windows.Forms.DockStyle.Fill
        CartesianChart2.Location = New System.Drawing.Point(0, 28)
        CartesianChart2.Name = "CartesianChart2"
        CartesianChart2.Size = New System.Drawing.Size(999, 283)
        CartesianChart2.TabIndex = 1
        CartesianChart2.Text = "CartesianChart2"
        '
        'prPanel_1
        '
        prPanel_1.Controls.Add(Lab_AccSumMoney)
        prPanel_1.Controls.Add(Label_Spc)
        prPanel_1.Controls.Add(Lab_AccSumProfit)
        prPanel_1.Controls.Add(Guna2Panel25)
        prPanel_1.Controls.Add(Lab_MyACC_OpenProfit)
        prPanel_1.Controls.Add(Label16)
        prPanel_1.Controls.Add(Lab_MyACC_AccMoney)
        prPanel_1.Controls.Add(Guna2Panel24)
        Guna2Transition1.SetDecoration(prPanel_1, Guna.UI2.AnimatorNS.DecorationType.None)
        prPanel_1.Dock = System.Windows.Forms.DockStyle.Top
        prPanel_1.Location = New System.Drawing.Point(0, 0)
        prPanel_1.Name = "prPanel_1"
        prPanel_1.Size = New System.Drawing.Size(999, 28)
        prPanel_1.TabIndex = 0
        '
        'Lab_AccSumMoney
        '
        Lab_AccSumMoney.AutoSize = True
        Lab_AccSumMoney.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_AccSumMoney, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_AccSumMoney.Dock = System.Windows.Forms.DockStyle.Right
        Lab_AccSumMoney.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_AccSumMoney.Location = New System.Drawing.Point(810, 0)
        Lab_AccSumMoney.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Lab_AccSumMoney.Name = "Lab_AccSumMoney"
        Lab_AccSumMoney.Size = New System.Drawing.Size(77, 17)
        Lab_AccSumMoney.TabIndex = 31
        Lab_AccSumMoney.Text = "累計金額 : 0"
        Lab_AccSumMoney.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Spc
        '
        Label_Spc.AutoSize = True
        Guna2Transition1.SetDecoration(Label_Spc, Guna.UI2.AnimatorNS.DecorationType.None)
        Label_Spc.Dock = System.Windows.Forms.DockStyle.Right
        Label_Spc.Location = New System.Drawing.Point(887, 0)
        Label_Spc.Name = "Label_Spc"
        Label_Spc.Size = New System.Drawing.Size(11, 16)
        Label_Spc.TabIndex = 30
        Label_Spc.Text = "|"
        Label_Spc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_AccSumProfit
        '
        Lab_AccSumProfit.AutoSize = True
        Lab_AccSumProfit.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_AccSumProfit, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_AccSumProfit.Dock = System.Windows.Forms.DockStyle.Right
        Lab_AccSumProfit.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_AccSumProfit.Location = New System.Drawing.Point(898, 0)
        Lab_AccSumProfit.Name = "Lab_AccSumProfit"
        Lab_AccSumProfit.Size = New System.Drawing.Size(89, 17)
        Lab_AccSumProfit.TabIndex = 29
        Lab_AccSumProfit.Text = "累計損益 : 0%"
        '
        'Guna2Panel25
        '
        Guna2Transition1.SetDecoration(Guna2Panel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel25.Dock = System.Windows.Forms.DockStyle.Right
        Guna2Panel25.Location = New System.Drawing.Point(987, 0)
        Guna2Panel25.Name = "Guna2Panel25"
        Guna2Panel25.Size = New System.Drawing.Size(12, 28)
        Guna2Panel25.TabIndex = 28
        '
        'Lab_MyACC_OpenProfit
        '
        Lab_MyACC_OpenProfit.AutoSize = True
        Lab_MyACC_OpenProfit.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_MyACC_OpenProfit, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_MyACC_OpenProfit.Dock = System.Windows.Forms.DockStyle.Left
        Lab_MyACC_OpenProfit.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_MyACC_OpenProfit.Location = New System.Drawing.Point(100, 0)
        Lab_MyACC_OpenProfit.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Lab_MyACC_OpenProfit.Name = "Lab_MyACC_OpenProfit"
        Lab_MyACC_OpenProfit.Size = New System.Drawing.Size(77, 17)
        Lab_MyACC_OpenProfit.TabIndex = 27
        Lab_MyACC_OpenProfit.Text = "庫存損益 : 0"
        Lab_MyACC_OpenProfit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Label16.AutoSize = True
        Guna2Transition1.SetDecoration(Label16, Guna.UI2.AnimatorNS.DecorationType.None)
        Label16.Dock = System.Windows.Forms.DockStyle.Left
        Label16.Location = New System.Drawing.Point(89, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(11, 16)
        Label16.TabIndex = 26
        Label16.Text = "|"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_MyACC_AccMoney
        '
        Lab_MyACC_AccMoney.AutoSize = True
        Lab_MyACC_AccMoney.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_MyACC_AccMoney, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_MyACC_AccMoney.Dock = System.Windows.Forms.DockStyle.Left
        Lab_MyACC_AccMoney.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_MyACC_AccMoney.Location = New System.Drawing.Point(12, 0)
        Lab_MyACC_AccMoney.Margin = New System.Windows.Forms.Padding(3, 0, 6, 0)
        Lab_MyACC_AccMoney.Name = "Lab_MyACC_AccMoney"
        Lab_MyACC_AccMoney.Size = New System.Drawing.Size(77, 17)
        Lab_MyACC_AccMoney.TabIndex = 25
        Lab_MyACC_AccMoney.Text = "可用餘額 : 0"
        Lab_MyACC_AccMoney.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2Panel24
        '
        Guna2Transition1.SetDecoration(Guna2Panel24, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel24.Dock = System.Windows.Forms.DockStyle.Left
        Guna2Panel24.Location = New System.Drawing.Point(0, 0)
        Guna2Panel24.Name = "Guna2Panel24"
        Guna2Panel24.Size = New System.Drawing.Size(12, 28)
        Guna2Panel24.TabIndex = 24
        '
        'Guna2VScrollBar_AccProfit
        '
        Guna2VScrollBar_AccProfit.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2VScrollBar_AccProfit.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_AccProfit, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_AccProfit.FillColor = System.Drawing.Color.Transparent
        Guna2VScrollBar_AccProfit.HighlightOnWheel = True
        Guna2VScrollBar_AccProfit.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_AccProfit.InUpdate = False
        Guna2VScrollBar_AccProfit.LargeChange = 10
        Guna2VScrollBar_AccProfit.Location = New System.Drawing.Point(1028, 17)
        Guna2VScrollBar_AccProfit.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Guna2VScrollBar_AccProfit.Name = "Guna2VScrollBar_AccProfit"
        Guna2VScrollBar_AccProfit.ScrollbarSize = 21
        Guna2VScrollBar_AccProfit.Size = New System.Drawing.Size(21, 504)
        Guna2VScrollBar_AccProfit.TabIndex = 14
        Guna2VScrollBar_AccProfit.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2VScrollBar_AccProfit.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Guna2VScrollBar_AccProfit.Value = 50
        '
        'DataGridView_AccReport
        '
        DataGridView_AccReport.AllowUserToAddRows = False
        DataGridView_AccReport.AllowUserToDeleteRows = False
        DataGridView_AccReport.AllowUserToResizeRows = False
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle73.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_AccReport.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle73
        DataGridView_AccReport.AutoGenerateColumns = False
        DataGridView_AccReport.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle74.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle74.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle74.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_AccReport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle74
        DataGridView_AccReport.ColumnHeadersHeight = 40
        DataGridView_AccReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31, Column54, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33})
        DataGridView_AccReport.DataSource = BindingSource_AccReport
        Guna2Transition1.SetDecoration(DataGridView_AccReport, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle75.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView_AccReport.DefaultCellStyle = DataGridViewCellStyle75
        DataGridView_AccReport.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_AccReport.Location = New System.Drawing.Point(9, 334)
        DataGridView_AccReport.Name = "DataGridView_AccReport"
        DataGridView_AccReport.ReadOnly = True
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle76.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView_AccReport.RowHeadersDefaultCellStyle = DataGridViewCellStyle76
        DataGridView_AccReport.RowHeadersVisible = False
        DataGridView_AccReport.RowHeadersWidth = 26
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle77.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.Color.White
        DataGridView_AccReport.RowsDefaultCellStyle = DataGridViewCellStyle77
        DataGridView_AccReport.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_AccReport.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_AccReport.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridView_AccReport.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_AccReport.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        DataGridView_AccReport.RowTemplate.Height = 26
        DataGridView_AccReport.Size = New System.Drawing.Size(1000, 274)
        DataGridView_AccReport.TabIndex = 0
        DataGridView_AccReport.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        DataGridView_AccReport.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        DataGridView_AccReport.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        DataGridView_AccReport.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        DataGridView_AccReport.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        DataGridView_AccReport.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_AccReport.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        DataGridView_AccReport.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_AccReport.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridView_AccReport.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_AccReport.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.Black
        DataGridView_AccReport.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView_AccReport.ThemeStyle.HeaderStyle.Height = 40
        DataGridView_AccReport.ThemeStyle.ReadOnly = True
        DataGridView_AccReport.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_AccReport.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridView_AccReport.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_AccReport.ThemeStyle.RowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridView_AccReport.ThemeStyle.RowsStyle.Height = 26
        DataGridView_AccReport.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        DataGridView_AccReport.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn22.DataPropertyName = "NO."
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle78
        DataGridViewTextBoxColumn22.FillWeight = 35.0!
        DataGridViewTextBoxColumn22.HeaderText = "NO."
        DataGridViewTextBoxColumn22.MinimumWidth = 60
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn22.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn23.DataPropertyName = "紀錄日期"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle79.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle79
        DataGridViewTextBoxColumn23.HeaderText = "紀錄日期"
        DataGridViewTextBoxColumn23.MinimumWidth = 100
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn25.DataPropertyName = "日期"
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle80.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle80
        DataGridViewTextBoxColumn25.HeaderText = "日期"
        DataGridViewTextBoxColumn25.MinimumWidth = 100
        DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn26.DataPropertyName = "時間"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle81.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle81
        DataGridViewTextBoxColumn26.FillWeight = 80.0!
        DataGridViewTextBoxColumn26.HeaderText = "時間"
        DataGridViewTextBoxColumn26.MinimumWidth = 80
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.ReadOnly = True
        DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn27.DataPropertyName = "時間轉換"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle82.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle82
        DataGridViewTextBoxColumn27.HeaderText = "時間"
        DataGridViewTextBoxColumn27.MinimumWidth = 100
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn28.DataPropertyName = "起始餘額"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle83.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle83
        DataGridViewTextBoxColumn28.HeaderText = "起始餘額"
        DataGridViewTextBoxColumn28.MinimumWidth = 80
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn29.DataPropertyName = "當前餘額"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle84.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle84
        DataGridViewTextBoxColumn29.HeaderText = "當前餘額"
        DataGridViewTextBoxColumn29.MinimumWidth = 76
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn30.DataPropertyName = "當日損益"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle85
        DataGridViewTextBoxColumn30.HeaderText = "當日損益"
        DataGridViewTextBoxColumn30.MinimumWidth = 68
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn31.DataPropertyName = "累計損益"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle86.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle86
        DataGridViewTextBoxColumn31.HeaderText = "累計損益"
        DataGridViewTextBoxColumn31.MinimumWidth = 68
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.ReadOnly = True
        DataGridViewTextBoxColumn31.Visible = False
        '
        'Column54
        '
        Column54.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Column54.DataPropertyName = "損益"
        Column54.HeaderText = "損益(%)"
        Column54.MinimumWidth = 60
        Column54.Name = "Column54"
        Column54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn32.DataPropertyName = "勝負"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle87.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle87
        DataGridViewTextBoxColumn32.HeaderText = "勝負"
        DataGridViewTextBoxColumn32.MinimumWidth = 68
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        DataGridViewTextBoxColumn32.ReadOnly = True
        DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewTextBoxColumn33.DataPropertyName = "勝率"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle88.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle88
        DataGridViewTextBoxColumn33.FillWeight = 110.0!
        DataGridViewTextBoxColumn33.HeaderText = "勝率"
        DataGridViewTextBoxColumn33.MinimumWidth = 100
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        DataGridViewTextBoxColumn33.ReadOnly = True
        DataGridViewTextBoxColumn33.Visible = False
        '
        'Guna2Separator3
        '
        Guna2Transition1.SetDecoration(Guna2Separator3, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator3.Location = New System.Drawing.Point(13, 61)
        Guna2Separator3.Name = "Guna2Separator3"
        Guna2Separator3.Size = New System.Drawing.Size(1010, 10)
        Guna2Separator3.TabIndex = 11278
        '
        'Guna2HtmlLabel25
        '
        Guna2HtmlLabel25.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel25, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel25.IsSelectionEnabled = False
        Guna2HtmlLabel25.Location = New System.Drawing.Point(18, 35)
        Guna2HtmlLabel25.Name = "Guna2HtmlLabel25"
        Guna2HtmlLabel25.Size = New System.Drawing.Size(75, 18)
        Guna2HtmlLabel25.TabIndex = 11277
        Guna2HtmlLabel25.Text = "我的淨值統計"
        Guna2HtmlLabel25.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label15
        '
        Label15.AutoSize = True
        Guna2Transition1.SetDecoration(Label15, Guna.UI2.AnimatorNS.DecorationType.None)
        Label15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(9, 4)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(48, 24)
        Label15.TabIndex = 11276
        Label15.Text = "淨值"
        '
        '新增策略
        '
        新增策略.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        新增策略.Controls.Add(GroupBox_Msg)
        新增策略.Controls.Add(Guna2Separator8)
        新增策略.Controls.Add(Guna2HtmlLabel32)
        新增策略.Controls.Add(Label17)
        新增策略.Controls.Add(Guna2Panel27)
        Guna2Transition1.SetDecoration(新增策略, Guna.UI2.AnimatorNS.DecorationType.None)
        新增策略.Location = New System.Drawing.Point(4, 54)
        新增策略.Name = "新增策略"
        新增策略.Size = New System.Drawing.Size(192, 42)
        新增策略.TabIndex = 6
        '
        'GroupBox_Msg
        '
        GroupBox_Msg.BackColor = System.Drawing.Color.Transparent
        GroupBox_Msg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        GroupBox_Msg.BorderThickness = 0
        GroupBox_Msg.Controls.Add(Lab_AddStrategyMsg)
        GroupBox_Msg.Controls.Add(Lab_Msg)
        GroupBox_Msg.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Transition1.SetDecoration(GroupBox_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        GroupBox_Msg.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        GroupBox_Msg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        GroupBox_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        GroupBox_Msg.Location = New System.Drawing.Point(292, 23)
        GroupBox_Msg.Name = "GroupBox_Msg"
        GroupBox_Msg.ShadowDecoration.BorderRadius = 11
        GroupBox_Msg.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        GroupBox_Msg.Size = New System.Drawing.Size(429, 22)
        GroupBox_Msg.TabIndex = 11379
        GroupBox_Msg.Visible = False
        '
        'Lab_AddStrategyMsg
        '
        Lab_AddStrategyMsg.AutoSize = False
        Lab_AddStrategyMsg.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_AddStrategyMsg, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_AddStrategyMsg.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_AddStrategyMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(0, Byte), Integer))
        Lab_AddStrategyMsg.IsSelectionEnabled = False
        Lab_AddStrategyMsg.Location = New System.Drawing.Point(-1, 0)
        Lab_AddStrategyMsg.Name = "Lab_AddStrategyMsg"
        Lab_AddStrategyMsg.Size = New System.Drawing.Size(429, 22)
        Lab_AddStrategyMsg.TabIndex = 727
        Lab_AddStrategyMsg.Text = "未選取任何交易模組 !"
        Lab_AddStrategyMsg.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Lab_AddStrategyMsg.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_Msg
        '
        Lab_Msg.AutoSize = False
        Lab_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Transition1.SetDecoration(Lab_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Msg.Dock = System.Windows.Forms.DockStyle.Fill
        Lab_Msg.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_Msg.ForeColor = System.Drawing.Color.Red
        Lab_Msg.IsSelectionEnabled = False
        Lab_Msg.Location = New System.Drawing.Point(0, 40)
        Lab_Msg.Name = "Lab_Msg"
        Lab_Msg.Size = New System.Drawing.Size(429, 0)
        Lab_Msg.TabIndex = 1
        Lab_Msg.Text = "(你的資料已讀取完畢 !)"
        Lab_Msg.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Lab_Msg.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Separator8
        '
        Guna2Transition1.SetDecoration(Guna2Separator8, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator8.Location = New System.Drawing.Point(13, 61)
        Guna2Separator8.Name = "Guna2Separator8"
        Guna2Separator8.Size = New System.Drawing.Size(1010, 10)
        Guna2Separator8.TabIndex = 11377
        '
        'Guna2HtmlLabel32
        '
        Guna2HtmlLabel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2HtmlLabel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel32.IsSelectionEnabled = False
        Guna2HtmlLabel32.Location = New System.Drawing.Point(18, 35)
        Guna2HtmlLabel32.Name = "Guna2HtmlLabel32"
        Guna2HtmlLabel32.Size = New System.Drawing.Size(75, 18)
        Guna2HtmlLabel32.TabIndex = 11376
        Guna2HtmlLabel32.Text = "建立策略群組"
        Guna2HtmlLabel32.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label17
        '
        Label17.AutoSize = True
    End Sub

End Class
