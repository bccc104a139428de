Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "代碼"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "狀態s"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "商品名稱"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "商品名稱"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 86
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.Column22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column22.DataPropertyName = "商品代碼"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column22.FillWeight = 60.0!
        Me.Column22.HeaderText = "商品代碼"
        Me.Column22.MinimumWidth = 86
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "下單種類"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn4.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "下單類別"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 66
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.DataPropertyName = "買賣別"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.FillWeight = 60.0!
        Me.Column1.HeaderText = "買賣"
        Me.Column1.MinimumWidth = 55
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.DataPropertyName = "委託書號"
        Me.Column3.HeaderText = "委託書號"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        Me.Column17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column17.DataPropertyName = "委託價格"
        Me.Column17.FillWeight = 60.0!
        Me.Column17.HeaderText = "委託價"
        Me.Column17.MinimumWidth = 60
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column18.DataPropertyName = "委託數量"
        Me.Column18.FillWeight = 60.0!
        Me.Column18.HeaderText = "委託數"
        Me.Column18.MinimumWidth = 60
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.DataPropertyName = "成交價格"
        Me.Column4.FillWeight = 60.0!
        Me.Column4.HeaderText = "成交價"
        Me.Column4.MinimumWidth = 60
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column21.DataPropertyName = "成交數量"
        Me.Column21.FillWeight = 60.0!
        Me.Column21.HeaderText = "成交數"
        Me.Column21.MinimumWidth = 60
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column19.DataPropertyName = "交易模組"
        Me.Column19.FillWeight = 60.0!
        Me.Column19.HeaderText = "交易模組"
        Me.Column19.MinimumWidth = 90
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.DataPropertyName = "更新時間"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.FillWeight = 60.0!
        Me.Column2.HeaderText = "更新時間"
        Me.Column2.MinimumWidth = 75
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 75
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "狀態Img"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.NullValue = CType(resources.GetObject("DataGridViewCellStyle30.NullValue"), Object)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "狀態"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        '帳戶選擇權
        '
        Me.帳戶選擇權.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.帳戶選擇權.Controls.Add(Me.Guna2VScrollBar_Account_OP)
        Me.帳戶選擇權.Controls.Add(Me.Guna2HScrollBar_Account_OP)
        Me.帳戶選擇權.Controls.Add(Me.DataGridView_Account_OP)
        Me.Guna2Transition1.SetDecoration(Me.帳戶選擇權, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.帳戶選擇權.Location = New System.Drawing.Point(4, 5)
        Me.帳戶選擇權.Name = "帳戶選擇權"
        Me.帳戶選擇權.Size = New System.Drawing.Size(732, 219)
        Me.帳戶選擇權.TabIndex = 3
        '
        'Guna2VScrollBar_Account_OP
        '
        Me.Guna2VScrollBar_Account_OP.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_OP.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Account_OP, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Account_OP.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Account_OP.HighlightOnWheel = True
        Me.Guna2VScrollBar_Account_OP.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Account_OP.InUpdate = False
        Me.Guna2VScrollBar_Account_OP.LargeChange = 10
        Me.Guna2VScrollBar_Account_OP.Location = New System.Drawing.Point(740, 13)
        Me.Guna2VScrollBar_Account_OP.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Account_OP.Name = "Guna2VScrollBar_Account_OP"
        Me.Guna2VScrollBar_Account_OP.ScrollbarSize = 21
        Me.Guna2VScrollBar_Account_OP.Size = New System.Drawing.Size(21, 194)
        Me.Guna2VScrollBar_Account_OP.TabIndex = 22
        Me.Guna2VScrollBar_Account_OP.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_OP.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Account_OP.Value = 50
        '
        'Guna2HScrollBar_Account_OP
        '
        Me.Guna2HScrollBar_Account_OP.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2HScrollBar_Account_OP, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HScrollBar_Account_OP.FillColor = System.Drawing.Color.Transparent
        Me.Guna2HScrollBar_Account_OP.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2HScrollBar_Account_OP.InUpdate = False
        Me.Guna2HScrollBar_Account_OP.LargeChange = 10
        Me.Guna2HScrollBar_Account_OP.Location = New System.Drawing.Point(460, 223)
        Me.Guna2HScrollBar_Account_OP.Name = "Guna2HScrollBar_Account_OP"
        Me.Guna2HScrollBar_Account_OP.ScrollbarSize = 28
        Me.Guna2HScrollBar_Account_OP.Size = New System.Drawing.Size(255, 28)
        Me.Guna2HScrollBar_Account_OP.TabIndex = 21
        Me.Guna2HScrollBar_Account_OP.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2HScrollBar_Account_OP.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2HScrollBar_Account_OP.Value = 50
        '
        'DataGridView_Account_OP
        '
        Me.DataGridView_Account_OP.AllowUserToAddRows = False
        Me.DataGridView_Account_OP.AllowUserToDeleteRows = False
        Me.DataGridView_Account_OP.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_OP.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView_Account_OP.AutoGenerateColumns = False
        Me.DataGridView_Account_OP.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Account_OP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView_Account_OP.ColumnHeadersHeight = 40
        Me.DataGridView_Account_OP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column27, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn24, Me.狀態, Me.DataGridViewImageColumn2, Me.Column24, Me.Column25, Me.Column26, Me.Column28})
        Me.DataGridView_Account_OP.DataSource = Me.BindingSource_Account_OP
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Account_OP, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Account_OP.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView_Account_OP.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_OP.Location = New System.Drawing.Point(3, 2)
        Me.DataGridView_Account_OP.Name = "DataGridView_Account_OP"
        Me.DataGridView_Account_OP.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Account_OP.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView_Account_OP.RowHeadersVisible = False
        Me.DataGridView_Account_OP.RowHeadersWidth = 26
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_OP.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_OP.RowTemplate.Height = 26
        Me.DataGridView_Account_OP.Size = New System.Drawing.Size(726, 215)
        Me.DataGridView_Account_OP.TabIndex = 3
        Me.DataGridView_Account_OP.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.ThemeStyle.AlternatingRowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_OP.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_OP.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_OP.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_OP.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Account_OP.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Account_OP.ThemeStyle.ReadOnly = True
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.Height = 26
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_OP.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        '
        'Column27
        '
        Me.Column27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column27.DataPropertyName = "No."
        Me.Column27.FillWeight = 35.0!
        Me.Column27.HeaderText = "No."
        Me.Column27.MinimumWidth = 35
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        Me.Column27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column27.Width = 35
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "商品"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn13.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "商品"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "代碼"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn15.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn15.HeaderText = "商品代碼"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 86
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "均價"
        Me.DataGridViewTextBoxColumn21.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "成交均價"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "訊號"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn16.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "訊號口數"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 66
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "庫存"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn17.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn17.HeaderText = "帳戶庫存"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 60
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "更新時間"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn24.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "更新時間"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 90
        '
        '狀態
        '
        Me.狀態.DataPropertyName = "狀態"
        Me.狀態.HeaderText = "狀態s"
        Me.狀態.Name = "狀態"
        Me.狀態.ReadOnly = True
        Me.狀態.Visible = False
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn2.DataPropertyName = "狀態Img"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.NullValue = CType(resources.GetObject("DataGridViewCellStyle41.NullValue"), Object)
        Me.DataGridViewImageColumn2.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewImageColumn2.FillWeight = 60.0!
        Me.DataGridViewImageColumn2.HeaderText = "狀態"
        Me.DataGridViewImageColumn2.MinimumWidth = 60
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn2.Width = 60
        '
        'Column24
        '
        Me.Column24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column24.DataPropertyName = "補單Img"
        Me.Column24.FillWeight = 55.0!
        Me.Column24.HeaderText = "補單"
        Me.Column24.MinimumWidth = 55
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column24.Width = 55
        '
        'Column25
        '
        Me.Column25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column25.DataPropertyName = "清倉Img"
        Me.Column25.FillWeight = 55.0!
        Me.Column25.HeaderText = "清倉"
        Me.Column25.MinimumWidth = 55
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column25.Width = 55
        '
        'Column26
        '
        Me.Column26.DataPropertyName = "序號"
        Me.Column26.HeaderText = "序號"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        Me.Column26.Visible = False
        '
        'Column28
        '
        Me.Column28.DataPropertyName = "部位狀態"
        Me.Column28.HeaderText = "部位狀態"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.Visible = False
        '
        'Dot_Account
        '
        Me.Dot_Account.BackColor = System.Drawing.Color.Transparent
        Me.Dot_Account.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Dot_Account, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Dot_Account.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Dot_Account.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Dot_Account.ForeColor = System.Drawing.Color.White
        Me.Dot_Account.ImageSize = New System.Drawing.Size(28, 28)
        Me.Dot_Account.Location = New System.Drawing.Point(185, 41)
        Me.Dot_Account.Name = "Dot_Account"
        Me.Dot_Account.ShadowDecoration.Depth = 16
        Me.Dot_Account.ShadowDecoration.Enabled = True
        Me.Dot_Account.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Dot_Account.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 5, 6)
        Me.Dot_Account.Size = New System.Drawing.Size(8, 8)
        Me.Dot_Account.TabIndex = 11282
        Me.Dot_Account.UseTransparentBackground = True
        '
        'PnAccountTable
        '
        Me.PnAccountTable.Controls.Add(Me.Guna2HtmlLabel6)
        Me.PnAccountTable.Controls.Add(Me.Btn_Account_Chart)
        Me.PnAccountTable.Controls.Add(Me.Btn_Account_List)
        Me.PnAccountTable.Controls.Add(Me.Btn_Account_OP)
        Me.PnAccountTable.Controls.Add(Me.Btn_Account_API)
        Me.Guna2Transition1.SetDecoration(Me.PnAccountTable, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.PnAccountTable.Location = New System.Drawing.Point(16, 15)
        Me.PnAccountTable.Name = "PnAccountTable"
        Me.PnAccountTable.Size = New System.Drawing.Size(391, 26)
        Me.PnAccountTable.TabIndex = 11359
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.AutoSize = False
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel6.IsSelectionEnabled = False
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(3, 3)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(48, 23)
        Me.Guna2HtmlLabel6.TabIndex = 11266
        Me.Guna2HtmlLabel6.Text = "帳戶"
        Me.Guna2HtmlLabel6.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Account_Chart
        '
        Me.Btn_Account_Chart.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Account_Chart.Checked = True
        Me.Btn_Account_Chart.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Account_Chart.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Account_Chart.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_Chart.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Account_Chart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Account_Chart, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Account_Chart.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_Chart.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_Chart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Account_Chart.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_Chart.Location = New System.Drawing.Point(57, 3)
        Me.Btn_Account_Chart.Name = "Btn_Account_Chart"
        Me.Btn_Account_Chart.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Account_Chart.Size = New System.Drawing.Size(74, 23)
        Me.Btn_Account_Chart.TabIndex = 11268
        Me.Btn_Account_Chart.Text = "圖表"
        Me.Btn_Account_Chart.UseTransparentBackground = True
        '
        'Btn_Account_List
        '
        Me.Btn_Account_List.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Account_List.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Account_List.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Account_List.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_List.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Account_List.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Account_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Account_List.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_List.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_List.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Account_List.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_List.Location = New System.Drawing.Point(137, 3)
        Me.Btn_Account_List.Name = "Btn_Account_List"
        Me.Btn_Account_List.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Account_List.Size = New System.Drawing.Size(74, 23)
        Me.Btn_Account_List.TabIndex = 11273
        Me.Btn_Account_List.Text = "庫存"
        Me.Btn_Account_List.UseTransparentBackground = True
        '
        'Btn_Account_OP
        '
        Me.Btn_Account_OP.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Account_OP.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Account_OP.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Account_OP.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_OP.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Account_OP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Account_OP, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Account_OP.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_OP.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_OP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Account_OP.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_OP.Location = New System.Drawing.Point(217, 3)
        Me.Btn_Account_OP.Name = "Btn_Account_OP"
        Me.Btn_Account_OP.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Account_OP.Size = New System.Drawing.Size(74, 23)
        Me.Btn_Account_OP.TabIndex = 11358
        Me.Btn_Account_OP.Text = "選擇權"
        Me.Btn_Account_OP.UseTransparentBackground = True
        '
        'Btn_Account_API
        '
        Me.Btn_Account_API.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Account_API.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Account_API.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_Account_API.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_API.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Account_API.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Account_API, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Account_API.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_API.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Account_API.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Account_API.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Account_API.Location = New System.Drawing.Point(297, 3)
        Me.Btn_Account_API.Name = "Btn_Account_API"
        Me.Btn_Account_API.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Account_API.Size = New System.Drawing.Size(74, 23)
        Me.Btn_Account_API.TabIndex = 11270
        Me.Btn_Account_API.Text = "委託"
        Me.Btn_Account_API.UseTransparentBackground = True
        '
        'Guna2Separator2
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator2.Location = New System.Drawing.Point(13, 61)
        Me.Guna2Separator2.Name = "Guna2Separator2"
        Me.Guna2Separator2.Size = New System.Drawing.Size(1010, 10)
        Me.Guna2Separator2.TabIndex = 11276
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel8.IsSelectionEnabled = False
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(18, 35)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(51, 18)
        Me.Guna2HtmlLabel8.TabIndex = 11275
        Me.Guna2HtmlLabel8.Text = "監控總表"
        Me.Guna2HtmlLabel8.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 24)
        Me.Label3.TabIndex = 11274
        Me.Label3.Text = "首頁"
        '
        '日誌
        '
        Me.日誌.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.日誌.Controls.Add(Me.Btn_Log_API)
        Me.日誌.Controls.Add(Me.CircleBtn_Log)
        Me.日誌.Controls.Add(Me.Btn_Log_Deal)
        Me.日誌.Controls.Add(Me.Btn_Log_Error)
        Me.日誌.Controls.Add(Me.Btn_Log_Trust)
        Me.日誌.Controls.Add(Me.Btn_Log_System)
        Me.日誌.Controls.Add(Me.Btn_Log_Signal)
        Me.日誌.Controls.Add(Me.Btn_Log_ALL)
        Me.日誌.Controls.Add(Me.Guna2Separator1)
        Me.日誌.Controls.Add(Me.Guna2HtmlLabel12)
        Me.日誌.Controls.Add(Me.Label2)
        Me.日誌.Controls.Add(Me.DateTimePicker_Log)
        Me.日誌.Controls.Add(Me.Guna2Panel10)
        Me.日誌.Controls.Add(Me.Btn_LogUpload)
        Me.日誌.Controls.Add(Me.Guna2Separator7)
        Me.Guna2Transition1.SetDecoration(Me.日誌, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.日誌.Location = New System.Drawing.Point(4, 54)
        Me.日誌.Name = "日誌"
        Me.日誌.Padding = New System.Windows.Forms.Padding(3)
        Me.日誌.Size = New System.Drawing.Size(192, 42)
        Me.日誌.TabIndex = 1
        '
        'Btn_Log_API
        '
        Me.Btn_Log_API.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_API.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_API.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_API.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_API.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_API.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_API.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_API, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_API.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_API.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_API.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_API.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_API.Location = New System.Drawing.Point(462, 75)
        Me.Btn_Log_API.Name = "Btn_Log_API"
        Me.Btn_Log_API.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_API.Size = New System.Drawing.Size(74, 30)
        Me.Btn_Log_API.TabIndex = 11283
        Me.Btn_Log_API.Text = "API"
        Me.Btn_Log_API.UseTransparentBackground = True
        '
        'CircleBtn_Log
        '
        Me.CircleBtn_Log.BackColor = System.Drawing.Color.Transparent
        Me.CircleBtn_Log.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.CircleBtn_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CircleBtn_Log.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.CircleBtn_Log.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CircleBtn_Log.ForeColor = System.Drawing.Color.White
        Me.CircleBtn_Log.ImageSize = New System.Drawing.Size(28, 28)
        Me.CircleBtn_Log.Location = New System.Drawing.Point(51, 103)
        Me.CircleBtn_Log.Name = "CircleBtn_Log"
        Me.CircleBtn_Log.ShadowDecoration.Depth = 16
        Me.CircleBtn_Log.ShadowDecoration.Enabled = True
        Me.CircleBtn_Log.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.CircleBtn_Log.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(5, 0, 5, 6)
        Me.CircleBtn_Log.Size = New System.Drawing.Size(8, 8)
        Me.CircleBtn_Log.TabIndex = 11281
        Me.CircleBtn_Log.UseTransparentBackground = True
        '
        'Btn_Log_Deal
        '
        Me.Btn_Log_Deal.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Deal.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Deal.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Deal.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Deal.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Deal.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_Deal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Deal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Deal.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Deal.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Deal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Deal.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Deal.Location = New System.Drawing.Point(240, 75)
        Me.Btn_Log_Deal.Name = "Btn_Log_Deal"
        Me.Btn_Log_Deal.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Deal.Size = New System.Drawing.Size(74, 30)
        Me.Btn_Log_Deal.TabIndex = 11280
        Me.Btn_Log_Deal.Text = "成交"
        Me.Btn_Log_Deal.UseTransparentBackground = True
        '
        'Btn_Log_Error
        '
        Me.Btn_Log_Error.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Error.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Error.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Error.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Error.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_Error.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Error, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Error.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Error.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Error.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.Location = New System.Drawing.Point(388, 75)
        Me.Btn_Log_Error.Name = "Btn_Log_Error"
        Me.Btn_Log_Error.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Error.Size = New System.Drawing.Size(74, 30)
        Me.Btn_Log_Error.TabIndex = 11279
        Me.Btn_Log_Error.Text = "異常"
        Me.Btn_Log_Error.UseTransparentBackground = True
        '
        'Btn_Log_Trust
        '
        Me.Btn_Log_Trust.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Trust.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Trust.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Trust.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Trust.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Trust.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_Trust.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Trust, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Trust.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Trust.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Trust.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Trust.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Trust.Location = New System.Drawing.Point(314, 75)
        Me.Btn_Log_Trust.Name = "Btn_Log_Trust"
        Me.Btn_Log_Trust.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Trust.Size = New System.Drawing.Size(74, 30)
        Me.Btn_Log_Trust.TabIndex = 11278
        Me.Btn_Log_Trust.Text = "委託"
        Me.Btn_Log_Trust.UseTransparentBackground = True
        '
        'Btn_Log_System
        '
        Me.Btn_Log_System.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_System.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_System.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_System.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_System.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_System.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_System, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_System.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_System.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_System.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.Location = New System.Drawing.Point(92, 75)
        Me.Btn_Log_System.Name = "Btn_Log_System"
        Me.Btn_Log_System.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Log_System.Size = New System.Drawing.Size(74, 30)
        Me.Btn_Log_System.TabIndex = 11277
        Me.Btn_Log_System.Text = "系統"
        Me.Btn_Log_System.UseTransparentBackground = True
        '
        'Btn_Log_Signal
        '
        Me.Btn_Log_Signal.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Signal.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Log_Signal.CheckedState.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Signal.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Signal.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Signal.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_Signal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Signal, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Signal.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Signal.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Log_Signal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Btn_Log_Signal.HoverState.FillColor = System.Drawing.Color.Transparent
    End Sub

End Class
