Partial Public Class FenriRenModule

    'NOTE: The following procedures are required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'RaBtn_Settlement_NoDay (continued from InitializeComponentPart5)
        '
        RaBtn_Settlement_NoDay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        RaBtn_Settlement_NoDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RaBtn_Settlement_NoDay.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        RaBtn_Settlement_NoDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        RaBtn_Settlement_NoDay.Location = New System.Drawing.Point(30, 194)
        RaBtn_Settlement_NoDay.Name = "RaBtn_Settlement_NoDay"
        RaBtn_Settlement_NoDay.Size = New System.Drawing.Size(78, 30)
        RaBtn_Settlement_NoDay.TabIndex = 11311
        RaBtn_Settlement_NoDay.Text = "結算日前"
        RaBtn_Settlement_NoDay.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        RaBtn_Settlement_NoDay.UncheckedState.BorderThickness = 2
        RaBtn_Settlement_NoDay.UncheckedState.FillColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_NoDay.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        RaBtn_Settlement_NoDay.UseVisualStyleBackColor = False
        '
        'Guna2HtmlLabel22
        '
        Guna2HtmlLabel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel22.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel22.IsSelectionEnabled = False
        Guna2HtmlLabel22.Location = New System.Drawing.Point(172, 122)
        Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Guna2HtmlLabel22.Size = New System.Drawing.Size(45, 19)
        Guna2HtmlLabel22.TabIndex = 11315
        Guna2HtmlLabel22.Text = "週 星期"
        Guna2HtmlLabel22.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2HtmlLabel18
        '
        Guna2HtmlLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel18.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel18.IsSelectionEnabled = False
        Guna2HtmlLabel18.Location = New System.Drawing.Point(172, 160)
        Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Guna2HtmlLabel18.Size = New System.Drawing.Size(42, 19)
        Guna2HtmlLabel18.TabIndex = 11310
        Guna2HtmlLabel18.Text = "交易日"
        Guna2HtmlLabel18.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_Settlement_HH
        '
        TB_Settlement_HH.BackColor = System.Drawing.Color.Transparent
        TB_Settlement_HH.BorderRadius = 6
        TB_Settlement_HH.Cursor = System.Windows.Forms.Cursors.IBeam
        TB_Settlement_HH.DefaultText = "13"
        TB_Settlement_HH.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TB_Settlement_HH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Settlement_HH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Settlement_HH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Settlement_HH.ImeMode = System.Windows.Forms.ImeMode.Disable
        TB_Settlement_HH.Location = New System.Drawing.Point(86, 282)
        TB_Settlement_HH.MaxLength = 2
        TB_Settlement_HH.Name = "TB_Settlement_HH"
        TB_Settlement_HH.PlaceholderText = ""
        TB_Settlement_HH.Size = New System.Drawing.Size(38, 30)
        TB_Settlement_HH.TabIndex = 11319
        TB_Settlement_HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown_NoDay
        '
        NumericUpDown_NoDay.BackColor = System.Drawing.Color.Transparent
        NumericUpDown_NoDay.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_NoDay.BorderRadius = 6
        NumericUpDown_NoDay.Cursor = System.Windows.Forms.Cursors.IBeam
        NumericUpDown_NoDay.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        NumericUpDown_NoDay.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        NumericUpDown_NoDay.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        NumericUpDown_NoDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_NoDay.ImeMode = System.Windows.Forms.ImeMode.Disable
        NumericUpDown_NoDay.Location = New System.Drawing.Point(108, 193)
        NumericUpDown_NoDay.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        NumericUpDown_NoDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown_NoDay.Name = "NumericUpDown_NoDay"
        NumericUpDown_NoDay.Size = New System.Drawing.Size(58, 30)
        NumericUpDown_NoDay.TabIndex = 11312
        NumericUpDown_NoDay.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        NumericUpDown_NoDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Guna2HtmlLabel19
        '
        Guna2HtmlLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel19.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel19.IsSelectionEnabled = False
        Guna2HtmlLabel19.Location = New System.Drawing.Point(29, 287)
        Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Guna2HtmlLabel19.Size = New System.Drawing.Size(56, 19)
        Guna2HtmlLabel19.TabIndex = 11317
        Guna2HtmlLabel19.Text = "換倉時間"
        Guna2HtmlLabel19.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2HtmlLabel21
        '
        Guna2HtmlLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel21.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel21.IsSelectionEnabled = False
        Guna2HtmlLabel21.Location = New System.Drawing.Point(125, 287)
        Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Guna2HtmlLabel21.Size = New System.Drawing.Size(5, 19)
        Guna2HtmlLabel21.TabIndex = 11318
        Guna2HtmlLabel21.Text = ":"
        Guna2HtmlLabel21.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2Panel2
        '
        Guna2Panel2.BackColor = System.Drawing.Color.Transparent
        Guna2Panel2.BorderRadius = 22
        Guna2Panel2.Controls.Add(DateTimePicker_Settltment2)
        Guna2Panel2.Controls.Add(Guna2VScrollBar_Settlement)
        Guna2Panel2.Controls.Add(Guna2Panel21)
        Guna2Panel2.Controls.Add(DataGridView_Settlement)
        Guna2Panel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel2.Location = New System.Drawing.Point(332, 838)
        Guna2Panel2.Margin = New System.Windows.Forms.Padding(0)
        Guna2Panel2.Name = "Guna2Panel2"
        Guna2Panel2.Size = New System.Drawing.Size(332, 419)
        Guna2Panel2.TabIndex = 11332
        '
        'DataGridView_Settlement
        '
        DataGridView_Settlement.AllowUserToAddRows = False
        DataGridView_Settlement.AllowUserToDeleteRows = False
        DataGridView_Settlement.AllowUserToResizeRows = False
        DataGridView_Settlement.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridView_Settlement.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridView_Settlement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column2, DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, Column1, 狀態, Column3, Column4, Column5})
        DataGridView_Settlement.DataSource = BindingSource_Settlement
        DataGridView_Settlement.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridView_Settlement.GridColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridView_Settlement.Location = New System.Drawing.Point(16, 16)
        DataGridView_Settlement.Name = "DataGridView_Settlement"
        DataGridView_Settlement.RowHeadersVisible = False
        DataGridView_Settlement.Size = New System.Drawing.Size(282, 387)
        DataGridView_Settlement.TabIndex = 11300
        '
        'Column2
        '
        Column2.DataPropertyName = "商品"
        Column2.HeaderText = "商品"
        Column2.Name = "Column2"
        Column2.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.DataPropertyName = "日期"
        DataGridViewTextBoxColumn1.HeaderText = "日期"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewTextBoxColumn2.DataPropertyName = "時間"
        DataGridViewTextBoxColumn2.HeaderText = "時間"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.DataPropertyName = "舊月份"
        DataGridViewTextBoxColumn3.HeaderText = "舊月份"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.DataPropertyName = "新月份"
        DataGridViewTextBoxColumn4.HeaderText = "新月份"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.Width = 60
        '
        'Column1
        '
        Column1.DataPropertyName = "啟用"
        Column1.HeaderText = "啟用"
        Column1.Name = "Column1"
        Column1.Width = 40
        '
        '狀態
        '
        狀態.DataPropertyName = "狀態"
        狀態.HeaderText = "狀態"
        狀態.Name = "狀態"
        狀態.Width = 40
        '
        'Column3
        '
        Column3.HeaderText = ""
        Column3.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Column3.Name = "Column3"
        Column3.Width = 30
        '
        'Column4
        '
        Column4.HeaderText = ""
        Column4.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Column4.Name = "Column4"
        Column4.Width = 30
        '
        'Column5
        '
        Column5.HeaderText = ""
        Column5.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Column5.Name = "Column5"
        Column5.Width = 30
        '
        'DateTimePicker_Settltment2
        '
        DateTimePicker_Settltment2.BackColor = System.Drawing.Color.Transparent
        DateTimePicker_Settltment2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        DateTimePicker_Settltment2.BorderRadius = 6
        DateTimePicker_Settltment2.BorderThickness = 1
        DateTimePicker_Settltment2.Checked = True
        DateTimePicker_Settltment2.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DateTimePicker_Settltment2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        DateTimePicker_Settltment2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        DateTimePicker_Settltment2.Format = System.Windows.Forms.DateTimePickerFormat.Long
        DateTimePicker_Settltment2.Location = New System.Drawing.Point(16, 16)
        DateTimePicker_Settltment2.Name = "DateTimePicker_Settltment2"
        DateTimePicker_Settltment2.Size = New System.Drawing.Size(153, 30)
        DateTimePicker_Settltment2.TabIndex = 11303
        DateTimePicker_Settltment2.Visible = False
        '
        'Guna2VScrollBar_Settlement
        '
        Guna2VScrollBar_Settlement.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2VScrollBar_Settlement.BorderRadius = 6
        Guna2VScrollBar_Settlement.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Settlement.Location = New System.Drawing.Point(300, 16)
        Guna2VScrollBar_Settlement.Name = "Guna2VScrollBar_Settlement"
        Guna2VScrollBar_Settlement.ScrollbarSize = 16
        Guna2VScrollBar_Settlement.Size = New System.Drawing.Size(16, 387)
        Guna2VScrollBar_Settlement.TabIndex = 11301
        Guna2VScrollBar_Settlement.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        '
        'Guna2Panel21
        '
        Guna2Panel21.BackColor = System.Drawing.Color.Transparent
        Guna2Panel21.BorderRadius = 6
        Guna2Panel21.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Panel21.Location = New System.Drawing.Point(300, 16)
        Guna2Panel21.Name = "Guna2Panel21"
        Guna2Panel21.Size = New System.Drawing.Size(16, 387)
        Guna2Panel21.TabIndex = 11302
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'PnBuyRation
        '
        PnBuyRation.BackColor = System.Drawing.Color.Transparent
        PnBuyRation.BorderRadius = 22
        PnBuyRation.Controls.Add(Lab_TrackValue_B2)
        PnBuyRation.Controls.Add(Lab_TrackValue_B1)
        PnBuyRation.Controls.Add(Guna2Separator5)
        PnBuyRation.Controls.Add(Lab_B_Msg)
        PnBuyRation.Controls.Add(Guna2HtmlLabel3)
        PnBuyRation.Controls.Add(Guna2HtmlLabel2)
        PnBuyRation.Controls.Add(TrackBar_B2)
        PnBuyRation.Controls.Add(TrackBar_B1)
        PnBuyRation.Controls.Add(Chart1)
        PnBuyRation.Controls.Add(Guna2Separator3)
        PnBuyRation.Controls.Add(Btn_B_TypeE)
        PnBuyRation.Controls.Add(Btn_B_TypeD)
        PnBuyRation.Controls.Add(Btn_B_TypeC)
        PnBuyRation.Controls.Add(Btn_B_TypeB)
        PnBuyRation.Controls.Add(Btn_B_TypeA)
        PnBuyRation.Controls.Add(Guna2CircleButton1)
        PnBuyRation.Controls.Add(Label3)
        PnBuyRation.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        PnBuyRation.Location = New System.Drawing.Point(664, 838)
        PnBuyRation.Margin = New System.Windows.Forms.Padding(0)
        PnBuyRation.Name = "PnBuyRation"
        PnBuyRation.Size = New System.Drawing.Size(332, 419)
        PnBuyRation.TabIndex = 11333
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Label3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(23, 19)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(240, 26)
        Label3.TabIndex = 11303
        Label3.Text = "買進比例"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2CircleButton1
        '
        Guna2CircleButton1.BackColor = System.Drawing.Color.Transparent
        Guna2CircleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2CircleButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2CircleButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Guna2CircleButton1.ForeColor = System.Drawing.Color.White
        Guna2CircleButton1.Location = New System.Drawing.Point(281, 18)
        Guna2CircleButton1.Name = "Guna2CircleButton1"
        Guna2CircleButton1.Size = New System.Drawing.Size(26, 26)
        Guna2CircleButton1.TabIndex = 11304
        Guna2CircleButton1.Text = "?"
        '
        'Btn_B_TypeA
        '
        Btn_B_TypeA.BorderRadius = 6
        Btn_B_TypeA.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_B_TypeA.Checked = True
        Btn_B_TypeA.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_B_TypeA.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_B_TypeA.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_B_TypeA.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_B_TypeA.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_B_TypeA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_B_TypeA.Location = New System.Drawing.Point(23, 55)
        Btn_B_TypeA.Name = "Btn_B_TypeA"
        Btn_B_TypeA.Size = New System.Drawing.Size(52, 28)
        Btn_B_TypeA.TabIndex = 11305
        Btn_B_TypeA.Text = "A"
        '
        'Btn_B_TypeB
        '
        Btn_B_TypeB.BorderRadius = 6
        Btn_B_TypeB.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_B_TypeB.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_B_TypeB.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_B_TypeB.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_B_TypeB.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_B_TypeB.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_B_TypeB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_B_TypeB.Location = New System.Drawing.Point(81, 55)
        Btn_B_TypeB.Name = "Btn_B_TypeB"
        Btn_B_TypeB.Size = New System.Drawing.Size(52, 28)
        Btn_B_TypeB.TabIndex = 11306
        Btn_B_TypeB.Text = "B"
        '
        'Btn_B_TypeC
        '
        Btn_B_TypeC.BorderRadius = 6
        Btn_B_TypeC.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_B_TypeC.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_B_TypeC.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_B_TypeC.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_B_TypeC.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_B_TypeC.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_B_TypeC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_B_TypeC.Location = New System.Drawing.Point(139, 55)
        Btn_B_TypeC.Name = "Btn_B_TypeC"
        Btn_B_TypeC.Size = New System.Drawing.Size(52, 28)
        Btn_B_TypeC.TabIndex = 11307
        Btn_B_TypeC.Text = "C"
        '
        'Btn_B_TypeD
        '
        Btn_B_TypeD.BorderRadius = 6
        Btn_B_TypeD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_B_TypeD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_B_TypeD.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_B_TypeD.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_B_TypeD.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_B_TypeD.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_B_TypeD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_B_TypeD.Location = New System.Drawing.Point(197, 55)
        Btn_B_TypeD.Name = "Btn_B_TypeD"
        Btn_B_TypeD.Size = New System.Drawing.Size(52, 28)
        Btn_B_TypeD.TabIndex = 11308
        Btn_B_TypeD.Text = "D"
        '
        'Btn_B_TypeE
        '
        Btn_B_TypeE.BorderRadius = 6
        Btn_B_TypeE.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_B_TypeE.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_B_TypeE.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_B_TypeE.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_B_TypeE.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_B_TypeE.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_B_TypeE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_B_TypeE.Location = New System.Drawing.Point(255, 55)
        Btn_B_TypeE.Name = "Btn_B_TypeE"
        Btn_B_TypeE.Size = New System.Drawing.Size(52, 28)
        Btn_B_TypeE.TabIndex = 11309
        Btn_B_TypeE.Text = "E"
        '
        'Guna2Separator3
        '
        Guna2Separator3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Separator3.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Separator3.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator3.Location = New System.Drawing.Point(9, 90)
        Guna2Separator3.Name = "Guna2Separator3"
        Guna2Separator3.Size = New System.Drawing.Size(310, 10)
        Guna2Separator3.TabIndex = 11310
        '
        'Chart1
        '
        Chart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Chart1.Location = New System.Drawing.Point(23, 104)
        Chart1.Name = "Chart1"
        Chart1.Size = New System.Drawing.Size(285, 156)
        Chart1.TabIndex = 11311
        '
        'Guna2Separator5
        '
        Guna2Separator5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Separator5.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Separator5.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator5.Location = New System.Drawing.Point(9, 266)
        Guna2Separator5.Name = "Guna2Separator5"
        Guna2Separator5.Size = New System.Drawing.Size(310, 10)
        Guna2Separator5.TabIndex = 11312
        '
        'Guna2HtmlLabel2
        '
        Guna2HtmlLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel2.IsSelectionEnabled = False
        Guna2HtmlLabel2.Location = New System.Drawing.Point(29, 288)
        Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Guna2HtmlLabel2.Size = New System.Drawing.Size(40, 19)
        Guna2HtmlLabel2.TabIndex = 11313
        Guna2HtmlLabel2.Text = "比例1"
        '
        'TrackBar_B1
        '
        TrackBar_B1.Location = New System.Drawing.Point(80, 286)
        TrackBar_B1.Name = "TrackBar_B1"
        TrackBar_B1.Size = New System.Drawing.Size(180, 23)
        TrackBar_B1.TabIndex = 11314
        '
        'Lab_TrackValue_B1
        '
        Lab_TrackValue_B1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_TrackValue_B1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Lab_TrackValue_B1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Lab_TrackValue_B1.IsSelectionEnabled = False
        Lab_TrackValue_B1.Location = New System.Drawing.Point(270, 288)
        Lab_TrackValue_B1.Name = "Lab_TrackValue_B1"
        Lab_TrackValue_B1.Size = New System.Drawing.Size(40, 19)
        Lab_TrackValue_B1.TabIndex = 11315
        Lab_TrackValue_B1.Text = "0"
        '
        'Guna2HtmlLabel3
        '
        Guna2HtmlLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel3.IsSelectionEnabled = False
        Guna2HtmlLabel3.Location = New System.Drawing.Point(29, 322)
        Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Guna2HtmlLabel3.Size = New System.Drawing.Size(40, 19)
        Guna2HtmlLabel3.TabIndex = 11316
        Guna2HtmlLabel3.Text = "比例2"
        '
        'TrackBar_B2
        '
        TrackBar_B2.Location = New System.Drawing.Point(80, 320)
        TrackBar_B2.Name = "TrackBar_B2"
        TrackBar_B2.Size = New System.Drawing.Size(180, 23)
        TrackBar_B2.TabIndex = 11317
        '
        'Lab_TrackValue_B2
        '
        Lab_TrackValue_B2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_TrackValue_B2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Lab_TrackValue_B2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Lab_TrackValue_B2.IsSelectionEnabled = False
        Lab_TrackValue_B2.Location = New System.Drawing.Point(270, 322)
        Lab_TrackValue_B2.Name = "Lab_TrackValue_B2"
        Lab_TrackValue_B2.Size = New System.Drawing.Size(40, 19)
        Lab_TrackValue_B2.TabIndex = 11318
        Lab_TrackValue_B2.Text = "0"
        '
        'Lab_B_Msg
        '
        Lab_B_Msg.AutoSize = False
        Lab_B_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_B_Msg.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_B_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Lab_B_Msg.IsSelectionEnabled = False
        Lab_B_Msg.Location = New System.Drawing.Point(29, 356)
        Lab_B_Msg.Name = "Lab_B_Msg"
        Lab_B_Msg.Size = New System.Drawing.Size(280, 40)
        Lab_B_Msg.TabIndex = 11319
        Lab_B_Msg.Text = ""
        '
        'PnSellRatio
        '
        PnSellRatio.BackColor = System.Drawing.Color.Transparent
        PnSellRatio.BorderRadius = 22
        PnSellRatio.Controls.Add(Lab_TrackValue_S2)
        PnSellRatio.Controls.Add(Guna2Separator7)
        PnSellRatio.Controls.Add(Lab_TrackValue_S1)
        PnSellRatio.Controls.Add(Lab_S_Msg)
        PnSellRatio.Controls.Add(Guna2HtmlLabel5)
        PnSellRatio.Controls.Add(Guna2HtmlLabel6)
        PnSellRatio.Controls.Add(TrackBar_S2)
        PnSellRatio.Controls.Add(TrackBar_S1)
        PnSellRatio.Controls.Add(Chart2)
        PnSellRatio.Controls.Add(Guna2Separator4)
        PnSellRatio.Controls.Add(Btn_S_TypeE)
        PnSellRatio.Controls.Add(Btn_S_TypeD)
        PnSellRatio.Controls.Add(Btn_S_TypeC)
        PnSellRatio.Controls.Add(Btn_S_TypeB)
        PnSellRatio.Controls.Add(Btn_S_TypeA)
        PnSellRatio.Controls.Add(Guna2CircleButton2)
        PnSellRatio.Controls.Add(Label4)
        PnSellRatio.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        PnSellRatio.Location = New System.Drawing.Point(0, 1257)
        PnSellRatio.Margin = New System.Windows.Forms.Padding(0)
        PnSellRatio.Name = "PnSellRatio"
        PnSellRatio.Size = New System.Drawing.Size(332, 419)
        PnSellRatio.TabIndex = 11334
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Label4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(23, 19)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(240, 26)
        Label4.TabIndex = 11303
        Label4.Text = "賣出比例"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2CircleButton2
        '
        Guna2CircleButton2.BackColor = System.Drawing.Color.Transparent
        Guna2CircleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2CircleButton2.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2CircleButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Guna2CircleButton2.ForeColor = System.Drawing.Color.White
        Guna2CircleButton2.Location = New System.Drawing.Point(281, 18)
        Guna2CircleButton2.Name = "Guna2CircleButton2"
        Guna2CircleButton2.Size = New System.Drawing.Size(26, 26)
        Guna2CircleButton2.TabIndex = 11304
        Guna2CircleButton2.Text = "?"
        '
        'Btn_S_TypeA
        '
        Btn_S_TypeA.BorderRadius = 6
        Btn_S_TypeA.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_S_TypeA.Checked = True
        Btn_S_TypeA.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_S_TypeA.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_S_TypeA.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_S_TypeA.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_S_TypeA.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_S_TypeA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_S_TypeA.Location = New System.Drawing.Point(23, 55)
        Btn_S_TypeA.Name = "Btn_S_TypeA"
        Btn_S_TypeA.Size = New System.Drawing.Size(52, 28)
        Btn_S_TypeA.TabIndex = 11305
        Btn_S_TypeA.Text = "A"
        '
        'Btn_S_TypeB
        '
        Btn_S_TypeB.BorderRadius = 6
        Btn_S_TypeB.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_S_TypeB.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_S_TypeB.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_S_TypeB.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_S_TypeB.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_S_TypeB.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_S_TypeB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_S_TypeB.Location = New System.Drawing.Point(81, 55)
        Btn_S_TypeB.Name = "Btn_S_TypeB"
        Btn_S_TypeB.Size = New System.Drawing.Size(52, 28)
        Btn_S_TypeB.TabIndex = 11306
        Btn_S_TypeB.Text = "B"
        '
        'Btn_S_TypeC
        '
        Btn_S_TypeC.BorderRadius = 6
        Btn_S_TypeC.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_S_TypeC.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_S_TypeC.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_S_TypeC.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_S_TypeC.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_S_TypeC.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_S_TypeC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_S_TypeC.Location = New System.Drawing.Point(139, 55)
        Btn_S_TypeC.Name = "Btn_S_TypeC"
        Btn_S_TypeC.Size = New System.Drawing.Size(52, 28)
        Btn_S_TypeC.TabIndex = 11307
        Btn_S_TypeC.Text = "C"
        '
        'Btn_S_TypeD
        '
        Btn_S_TypeD.BorderRadius = 6
        Btn_S_TypeD.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_S_TypeD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_S_TypeD.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_S_TypeD.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_S_TypeD.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_S_TypeD.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_S_TypeD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_S_TypeD.Location = New System.Drawing.Point(197, 55)
        Btn_S_TypeD.Name = "Btn_S_TypeD"
        Btn_S_TypeD.Size = New System.Drawing.Size(52, 28)
        Btn_S_TypeD.TabIndex = 11308
        Btn_S_TypeD.Text = "D"
        '
        'Btn_S_TypeE
        '
        Btn_S_TypeE.BorderRadius = 6
        Btn_S_TypeE.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Btn_S_TypeE.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_S_TypeE.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_S_TypeE.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_S_TypeE.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Btn_S_TypeE.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_S_TypeE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_S_TypeE.Location = New System.Drawing.Point(255, 55)
        Btn_S_TypeE.Name = "Btn_S_TypeE"
        Btn_S_TypeE.Size = New System.Drawing.Size(52, 28)
        Btn_S_TypeE.TabIndex = 11309
        Btn_S_TypeE.Text = "E"
        '
        'Guna2Separator4
        '
        Guna2Separator4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Separator4.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Separator4.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator4.Location = New System.Drawing.Point(9, 90)
        Guna2Separator4.Name = "Guna2Separator4"
        Guna2Separator4.Size = New System.Drawing.Size(310, 10)
        Guna2Separator4.TabIndex = 11310
        '
        'Chart2
        '
        Chart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Chart2.Location = New System.Drawing.Point(23, 104)
        Chart2.Name = "Chart2"
        Chart2.Size = New System.Drawing.Size(285, 156)
        Chart2.TabIndex = 11311
        '
        'Guna2Separator7
        '
        Guna2Separator7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Separator7.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2Separator7.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Guna2Separator7.Location = New System.Drawing.Point(9, 266)
        Guna2Separator7.Name = "Guna2Separator7"
        Guna2Separator7.Size = New System.Drawing.Size(310, 10)
        Guna2Separator7.TabIndex = 11312
        '
        'Guna2HtmlLabel6
        '
        Guna2HtmlLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel6.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel6.IsSelectionEnabled = False
        Guna2HtmlLabel6.Location = New System.Drawing.Point(29, 288)
        Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Guna2HtmlLabel6.Size = New System.Drawing.Size(40, 19)
        Guna2HtmlLabel6.TabIndex = 11313
        Guna2HtmlLabel6.Text = "比例1"
        '
        'TrackBar_S1
        '
        TrackBar_S1.Location = New System.Drawing.Point(80, 286)
        TrackBar_S1.Name = "TrackBar_S1"
        TrackBar_S1.Size = New System.Drawing.Size(180, 23)
        TrackBar_S1.TabIndex = 11314
        '
        'Lab_TrackValue_S1
        '
        Lab_TrackValue_S1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_TrackValue_S1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Lab_TrackValue_S1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Lab_TrackValue_S1.IsSelectionEnabled = False
        Lab_TrackValue_S1.Location = New System.Drawing.Point(270, 288)
        Lab_TrackValue_S1.Name = "Lab_TrackValue_S1"
        Lab_TrackValue_S1.Size = New System.Drawing.Size(40, 19)
        Lab_TrackValue_S1.TabIndex = 11315
        Lab_TrackValue_S1.Text = "0"
        '
        'Guna2HtmlLabel5
        '
        Guna2HtmlLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Guna2HtmlLabel5.IsSelectionEnabled = False
        Guna2HtmlLabel5.Location = New System.Drawing.Point(29, 322)
        Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Guna2HtmlLabel5.Size = New System.Drawing.Size(40, 19)
        Guna2HtmlLabel5.TabIndex = 11316
        Guna2HtmlLabel5.Text = "比例2"
        '
        'TrackBar_S2
        '
        TrackBar_S2.Location = New System.Drawing.Point(80, 320)
        TrackBar_S2.Name = "TrackBar_S2"
        TrackBar_S2.Size = New System.Drawing.Size(180, 23)
        TrackBar_S2.TabIndex = 11317
        '
        'Lab_TrackValue_S2
        '
        Lab_TrackValue_S2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_TrackValue_S2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Lab_TrackValue_S2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Lab_TrackValue_S2.IsSelectionEnabled = False
        Lab_TrackValue_S2.Location = New System.Drawing.Point(270, 322)
        Lab_TrackValue_S2.Name = "Lab_TrackValue_S2"
        Lab_TrackValue_S2.Size = New System.Drawing.Size(40, 19)
        Lab_TrackValue_S2.TabIndex = 11318
        Lab_TrackValue_S2.Text = "0"
        '
        'Lab_S_Msg
        '
        Lab_S_Msg.AutoSize = False
        Lab_S_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Lab_S_Msg.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Lab_S_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Lab_S_Msg.IsSelectionEnabled = False
        Lab_S_Msg.Location = New System.Drawing.Point(29, 356)
        Lab_S_Msg.Name = "Lab_S_Msg"
        Lab_S_Msg.Size = New System.Drawing.Size(280, 40)
        Lab_S_Msg.TabIndex = 11319
        Lab_S_Msg.Text = ""
        '
        'Guna2Panel8 (empty spacer at the end of FlowLayoutPanel_Module)
        '
        Guna2Panel8.BackColor = System.Drawing.Color.Transparent
        Guna2Panel8.Location = New System.Drawing.Point(332, 1257)
        Guna2Panel8.Margin = New System.Windows.Forms.Padding(0)
        Guna2Panel8.Name = "Guna2Panel8"
        Guna2Panel8.Size = New System.Drawing.Size(332, 20)
        Guna2Panel8.TabIndex = 11335
        '
        'Guna2VScrollBar_Module
        '
        Guna2VScrollBar_Module.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2VScrollBar_Module.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Module.BorderRadius = 6
        Guna2VScrollBar_Module.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Module.Location = New System.Drawing.Point(1020, 150)
        Guna2VScrollBar_Module.Name = "Guna2VScrollBar_Module"
        Guna2VScrollBar_Module.ScrollbarSize = 12
        Guna2VScrollBar_Module.Size = New System.Drawing.Size(12, 580)
        Guna2VScrollBar_Module.TabIndex = 11299
        Guna2VScrollBar_Module.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        '
        'TabControlExt_ModuleName
        '
        TabControlExt_ModuleName.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TabControlExt_ModuleName.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TabControlExt_ModuleName.Controls.Add(建立模組)
        TabControlExt_ModuleName.Controls.Add(編輯模組)
        TabControlExt_ModuleName.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TabControlExt_ModuleName.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TabControlExt_ModuleName.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TabControlExt_ModuleName.IsShowCloseBtn = False
        TabControlExt_ModuleName.ItemSize = New System.Drawing.Size(0, 1)
        TabControlExt_ModuleName.Location = New System.Drawing.Point(23, 68)
        TabControlExt_ModuleName.Name = "TabControlExt_ModuleName"
        TabControlExt_ModuleName.SelectedIndex = 0
        TabControlExt_ModuleName.Size = New System.Drawing.Size(1000, 60)
        TabControlExt_ModuleName.TabIndex = 11323
        '
        '建立模組
        '
        建立模組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        建立模組.Controls.Add(Guna2Panel20)
        建立模組.Controls.Add(Guna2Panel18)
        建立模組.Location = New System.Drawing.Point(4, 5)
        建立模組.Name = "建立模組"
        建立模組.Padding = New System.Windows.Forms.Padding(3)
        建立模組.Size = New System.Drawing.Size(992, 51)
        建立模組.TabIndex = 0
        建立模組.Text = "建立模組"
        '
        'Guna2Panel20
        '
        Guna2Panel20.BackColor = System.Drawing.Color.Transparent
        Guna2Panel20.BorderRadius = 6
        Guna2Panel20.Controls.Add(TB_Create_ModuleName)
        Guna2Panel20.Controls.Add(Btn_Create_Next)
        Guna2Panel20.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel20.Location = New System.Drawing.Point(6, 9)
        Guna2Panel20.Name = "Guna2Panel20"
        Guna2Panel20.Size = New System.Drawing.Size(313, 36)
        Guna2Panel20.TabIndex = 11322
        '
        'Btn_Create_Next
        '
        Btn_Create_Next.BorderRadius = 6
        Btn_Create_Next.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_Create_Next.Dock = System.Windows.Forms.DockStyle.Left
        Btn_Create_Next.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Create_Next.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Btn_Create_Next.ForeColor = System.Drawing.Color.White
        Btn_Create_Next.Location = New System.Drawing.Point(0, 0)
        Btn_Create_Next.Name = "Btn_Create_Next"
        Btn_Create_Next.Size = New System.Drawing.Size(38, 36)
        Btn_Create_Next.TabIndex = 11286
        Btn_Create_Next.Text = "→"
        Guna2HtmlToolTip1.SetToolTip(Btn_Create_Next, "建立交易模組")
        '
        'TB_Create_ModuleName
        '
        TB_Create_ModuleName.BorderThickness = 0
        TB_Create_ModuleName.Cursor = System.Windows.Forms.Cursors.IBeam
        TB_Create_ModuleName.DefaultText = ""
        TB_Create_ModuleName.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        TB_Create_ModuleName.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        TB_Create_ModuleName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        TB_Create_ModuleName.Location = New System.Drawing.Point(40, 0)
        TB_Create_ModuleName.Name = "TB_Create_ModuleName"
        TB_Create_ModuleName.PlaceholderText = "請輸入模組名稱"
        TB_Create_ModuleName.Size = New System.Drawing.Size(273, 36)
        TB_Create_ModuleName.TabIndex = 11287
        '
        'Guna2Panel18
        '
        Guna2Panel18.BackColor = System.Drawing.Color.Transparent
        Guna2Panel18.BorderRadius = 6
        Guna2Panel18.Controls.Add(Guna2HtmlLabel17)
        Guna2Panel18.Controls.Add(Btn_Save)
        Guna2Panel18.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel18.Location = New System.Drawing.Point(864, 9)
        Guna2Panel18.Name = "Guna2Panel18"
        Guna2Panel18.Size = New System.Drawing.Size(119, 36)
        Guna2Panel18.TabIndex = 11327
        '
        'Guna2HtmlLabel17
        '
        Guna2HtmlLabel17.AutoSize = False
        Guna2HtmlLabel17.BackColor = System.Drawing.Color.Transparent
        Guna2HtmlLabel17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlLabel17.IsSelectionEnabled = False
        Guna2HtmlLabel17.Location = New System.Drawing.Point(7, 11)
        Guna2HtmlLabel17.Name = "Guna2HtmlLabel17"
        Guna2HtmlLabel17.Size = New System.Drawing.Size(68, 18)
        Guna2HtmlLabel17.TabIndex = 11286
        Guna2HtmlLabel17.Text = "儲存"
        Guna2HtmlLabel17.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Btn_Save
        '
        Btn_Save.BorderRadius = 6
        Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_Save.Dock = System.Windows.Forms.DockStyle.Right
        Btn_Save.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Btn_Save.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Btn_Save.ForeColor = System.Drawing.Color.White
        Btn_Save.Location = New System.Drawing.Point(81, 0)
        Btn_Save.Name = "Btn_Save"
        Btn_Save.Size = New System.Drawing.Size(38, 36)
        Btn_Save.TabIndex = 11283
        Btn_Save.Text = "✓"
        '
        '編輯模組
        '
        編輯模組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        編輯模組.Controls.Add(pnEditCombox)
        編輯模組.Controls.Add(pnDelBtn)
        編輯模組.Controls.Add(Guna2Panel11)
        編輯模組.Location = New System.Drawing.Point(4, 5)
        編輯模組.Name = "編輯模組"
        編輯模組.Padding = New System.Windows.Forms.Padding(3)
        編輯模組.Size = New System.Drawing.Size(992, 51)
        編輯模組.TabIndex = 1
        編輯模組.Text = "編輯模組"
    End Sub

End Class
