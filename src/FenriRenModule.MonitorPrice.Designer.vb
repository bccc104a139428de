Imports Guna.UI2.WinForms
Imports LiveCharts
Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具所需的方法
    '請勿使用程式碼編輯器進行修改
    '您可以使用 Windows Form 設計工具進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        Me.Time_Stop_Hour1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Stop_Hour1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Stop_Hour1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Stop_Hour1.Location = New System.Drawing.Point(208, 92)
        Me.Time_Stop_Hour1.Name = "Time_Stop_Hour1"
        Me.Time_Stop_Hour1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Stop_Hour1.PlaceholderText = ""
        Me.Time_Stop_Hour1.SelectedText = ""
        Me.Time_Stop_Hour1.SelectionStart = 1
        Me.Time_Stop_Hour1.Size = New System.Drawing.Size(39, 30)
        Me.Time_Stop_Hour1.TabIndex = 11387
        Me.Time_Stop_Hour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2HtmlLabel64
        '
        Me.Guna2HtmlLabel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel64, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel64.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel64.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel64.IsSelectionEnabled = False
        Me.Guna2HtmlLabel64.Location = New System.Drawing.Point(251, 98)
        Me.Guna2HtmlLabel64.Name = "Guna2HtmlLabel64"
        Me.Guna2HtmlLabel64.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel64.TabIndex = 11389
        Me.Guna2HtmlLabel64.TabStop = False
        Me.Guna2HtmlLabel64.Text = ":"
        Me.Guna2HtmlLabel64.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2HtmlLabel63
        '
        Me.Guna2HtmlLabel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel63, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel63.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel63.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel63.IsSelectionEnabled = False
        Me.Guna2HtmlLabel63.Location = New System.Drawing.Point(194, 98)
        Me.Guna2HtmlLabel63.Name = "Guna2HtmlLabel63"
        Me.Guna2HtmlLabel63.Size = New System.Drawing.Size(13, 19)
        Me.Guna2HtmlLabel63.TabIndex = 11386
        Me.Guna2HtmlLabel63.TabStop = False
        Me.Guna2HtmlLabel63.Text = "~"
        Me.Guna2HtmlLabel63.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2HtmlLabel62
        '
        Me.Guna2HtmlLabel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel62, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel62.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel62.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel62.IsSelectionEnabled = False
        Me.Guna2HtmlLabel62.Location = New System.Drawing.Point(163, 218)
        Me.Guna2HtmlLabel62.Name = "Guna2HtmlLabel62"
        Me.Guna2HtmlLabel62.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel62.TabIndex = 11385
        Me.Guna2HtmlLabel62.TabStop = False
        Me.Guna2HtmlLabel62.Text = ":"
        Me.Guna2HtmlLabel62.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Time_Start_Minute1
        '
        Me.Time_Start_Minute1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Time_Start_Minute1.BorderRadius = 6
        Me.Time_Start_Minute1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Minute1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Minute1.DefaultText = "30"
        Me.Time_Start_Minute1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Minute1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Minute1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Minute1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Minute1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Minute1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Minute1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Minute1.Location = New System.Drawing.Point(152, 92)
        Me.Time_Start_Minute1.Name = "Time_Start_Minute1"
        Me.Time_Start_Minute1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Minute1.PlaceholderText = ""
        Me.Time_Start_Minute1.SelectedText = ""
        Me.Time_Start_Minute1.SelectionStart = 2
        Me.Time_Start_Minute1.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Minute1.TabIndex = 11364
        Me.Time_Start_Minute1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Time_Start_Hour1
        '
        Me.Time_Start_Hour1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Time_Start_Hour1.BorderRadius = 6
        Me.Time_Start_Hour1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2Transition1.SetDecoration(Me.Time_Start_Hour1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Time_Start_Hour1.DefaultText = "8"
        Me.Time_Start_Hour1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Time_Start_Hour1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Time_Start_Hour1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Time_Start_Hour1.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Time_Start_Hour1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Start_Hour1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Time_Start_Hour1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Time_Start_Hour1.Location = New System.Drawing.Point(100, 92)
        Me.Time_Start_Hour1.Name = "Time_Start_Hour1"
        Me.Time_Start_Hour1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Time_Start_Hour1.PlaceholderText = ""
        Me.Time_Start_Hour1.SelectedText = ""
        Me.Time_Start_Hour1.SelectionStart = 1
        Me.Time_Start_Hour1.Size = New System.Drawing.Size(39, 30)
        Me.Time_Start_Hour1.TabIndex = 11363
        Me.Time_Start_Hour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2HtmlLabel61
        '
        Me.Guna2HtmlLabel61.AutoSize = False
        Me.Guna2HtmlLabel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel61, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel61.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel61.IsSelectionEnabled = False
        Me.Guna2HtmlLabel61.Location = New System.Drawing.Point(29, 271)
        Me.Guna2HtmlLabel61.Name = "Guna2HtmlLabel61"
        Me.Guna2HtmlLabel61.Size = New System.Drawing.Size(273, 84)
        Me.Guna2HtmlLabel61.TabIndex = 11362
        Me.Guna2HtmlLabel61.Text = "◆ 24小時設定，勾選時段1，設定08:30~8:30，其餘不勾選 <br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆ 台指期設定，勾選時段1，設定08:45~13:45、勾選跨日，設定15:00~05:00<Br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "◆ 交易時段若跨" &
    "日請勾選跨日選項"
        Me.Guna2HtmlLabel61.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Separator15
        '
        Me.Guna2Separator15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator15.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator15.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator15.Location = New System.Drawing.Point(11, 255)
        Me.Guna2Separator15.Name = "Guna2Separator15"
        Me.Guna2Separator15.Size = New System.Drawing.Size(306, 10)
        Me.Guna2Separator15.TabIndex = 11361
        '
        'Checkbox_Time1
        '
        Me.Checkbox_Time1.Animated = True
        Me.Checkbox_Time1.AutoSize = True
        Me.Checkbox_Time1.Checked = True
        Me.Checkbox_Time1.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time1.CheckedState.BorderRadius = 0
        Me.Checkbox_Time1.CheckedState.BorderThickness = 0
        Me.Checkbox_Time1.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Checkbox_Time1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Checkbox_Time1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Checkbox_Time1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Checkbox_Time1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Checkbox_Time1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Checkbox_Time1.Location = New System.Drawing.Point(35, 97)
        Me.Checkbox_Time1.Name = "Checkbox_Time1"
        Me.Checkbox_Time1.Size = New System.Drawing.Size(61, 21)
        Me.Checkbox_Time1.TabIndex = 11310
        Me.Checkbox_Time1.Text = "時段1"
        Me.Checkbox_Time1.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.Checkbox_Time1.UncheckedState.BorderRadius = 0
        Me.Checkbox_Time1.UncheckedState.BorderThickness = 0
        Me.Checkbox_Time1.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(207, Byte), Integer))
        '
        'Guna2HtmlLabel58
        '
        Me.Guna2HtmlLabel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel58, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel58.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Guna2HtmlLabel58.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Guna2HtmlLabel58.IsSelectionEnabled = False
        Me.Guna2HtmlLabel58.Location = New System.Drawing.Point(142, 98)
        Me.Guna2HtmlLabel58.Name = "Guna2HtmlLabel58"
        Me.Guna2HtmlLabel58.Size = New System.Drawing.Size(6, 19)
        Me.Guna2HtmlLabel58.TabIndex = 11384
        Me.Guna2HtmlLabel58.TabStop = False
        Me.Guna2HtmlLabel58.Text = ":"
        Me.Guna2HtmlLabel58.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label9
        '
        Me.Guna2Transition1.SetDecoration(Me.Label9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(23, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(287, 26)
        Me.Label9.TabIndex = 11303
        Me.Label9.Text = "交易時段"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2Panel5
        '
        Me.Guna2Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel5.BackgroundImage = CType(resources.GetObject("Guna2Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel5.BorderRadius = 22
        Me.Guna2Panel5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel5.Controls.Add(Me.Label40)
        Me.Guna2Panel5.Controls.Add(Me.Guna2Panel35)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel72)
        Me.Guna2Panel5.Controls.Add(Me.Btn_09)
        Me.Guna2Panel5.Controls.Add(Me.Btn_06)
        Me.Guna2Panel5.Controls.Add(Me.Btn_07)
        Me.Guna2Panel5.Controls.Add(Me.Btn_08)
        Me.Guna2Panel5.Controls.Add(Me.Btn_05)
        Me.Guna2Panel5.Controls.Add(Me.Btn_04)
        Me.Guna2Panel5.Controls.Add(Me.Btn_01)
        Me.Guna2Panel5.Controls.Add(Me.Btn_02)
        Me.Guna2Panel5.Controls.Add(Me.Btn_03)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel59)
        Me.Guna2Panel5.Controls.Add(Me.Guna2HtmlLabel60)
        Me.Guna2Panel5.Controls.Add(Me.Guna2Separator14)
        Me.Guna2Panel5.Controls.Add(Me.Label15)
        Me.Guna2Panel5.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel5.Location = New System.Drawing.Point(332, 419)
        Me.Guna2Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel5.Name = "Guna2Panel5"
        Me.Guna2Panel5.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel5.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel5.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel5.TabIndex = 11392
        '
        'Label40
        '
        Me.Guna2Transition1.SetDecoration(Me.Label40, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label40.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(75, 220)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(74, 21)
        Me.Label40.TabIndex = 11413
        Me.Label40.Text = "是否開啟"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2Panel35
        '
        Me.Guna2Panel35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel35.BorderRadius = 6
        Me.Guna2Panel35.Controls.Add(Me.Lab_AutoSwitch)
        Me.Guna2Panel35.Controls.Add(Me.Switch_MonitorPrice)
        Me.Guna2Panel35.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel35.CustomBorderThickness = New System.Windows.Forms.Padding(1)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel35.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel35.Location = New System.Drawing.Point(153, 212)
        Me.Guna2Panel35.Name = "Guna2Panel35"
        Me.Guna2Panel35.Size = New System.Drawing.Size(91, 38)
        Me.Guna2Panel35.TabIndex = 11412
        '
        'Lab_AutoSwitch
        '
        Me.Lab_AutoSwitch.AutoSize = False
        Me.Lab_AutoSwitch.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_AutoSwitch, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AutoSwitch.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_AutoSwitch.ForeColor = System.Drawing.Color.Black
        Me.Lab_AutoSwitch.Location = New System.Drawing.Point(53, 9)
        Me.Lab_AutoSwitch.Name = "Lab_AutoSwitch"
        Me.Lab_AutoSwitch.Size = New System.Drawing.Size(55, 26)
        Me.Lab_AutoSwitch.TabIndex = 11276
        Me.Lab_AutoSwitch.Text = "OFF"
        '
        'Switch_MonitorPrice
        '
        Me.Switch_MonitorPrice.AutoSize = True
        Me.Switch_MonitorPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Switch_MonitorPrice, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Switch_MonitorPrice.Depth = 0
        Me.Switch_MonitorPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Switch_MonitorPrice.Location = New System.Drawing.Point(0, 0)
        Me.Switch_MonitorPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.Switch_MonitorPrice.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_MonitorPrice.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_MonitorPrice.Name = "Switch_MonitorPrice"
        Me.Switch_MonitorPrice.Ripple = True
        Me.Switch_MonitorPrice.Size = New System.Drawing.Size(91, 38)
        Me.Switch_MonitorPrice.TabIndex = 7
        Me.Switch_MonitorPrice.UseVisualStyleBackColor = False
        '
        'Guna2HtmlLabel72
        '
        Me.Guna2HtmlLabel72.AutoSize = False
        Me.Guna2HtmlLabel72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel72, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel72.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel72.IsSelectionEnabled = False
        Me.Guna2HtmlLabel72.Location = New System.Drawing.Point(27, 327)
        Me.Guna2HtmlLabel72.Name = "Guna2HtmlLabel72"
        Me.Guna2HtmlLabel72.Size = New System.Drawing.Size(282, 18)
        Me.Guna2HtmlLabel72.TabIndex = 11411
        Me.Guna2HtmlLabel72.Text = "◆當來源報價停滯超過時間，系統將發出簡訊通知"
        Me.Guna2HtmlLabel72.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_09
        '
        Me.Btn_09.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_09.BackColor = System.Drawing.Color.Transparent
        Me.Btn_09.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_09.BorderRadius = 6
        Me.Btn_09.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_09.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_09.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_09.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_09.CheckedState.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        Me.Btn_09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_09.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_09, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_09.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_09.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_09.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_09.ForeColor = System.Drawing.Color.White
        Me.Btn_09.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_09.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_09.Image = CType(resources.GetObject("Btn_09.Image"), System.Drawing.Image)
        Me.Btn_09.Location = New System.Drawing.Point(221, 152)
        Me.Btn_09.Name = "Btn_09"
        Me.Btn_09.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_09.Size = New System.Drawing.Size(30, 30)
        Me.Btn_09.TabIndex = 11410
        Me.Btn_09.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_06
        '
        Me.Btn_06.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_06.BackColor = System.Drawing.Color.Transparent
        Me.Btn_06.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_06.BorderRadius = 6
        Me.Btn_06.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_06.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_06.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_06.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_06.CheckedState.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        Me.Btn_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_06.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_06, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_06.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_06.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_06.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_06.ForeColor = System.Drawing.Color.White
        Me.Btn_06.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_06.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_06.Image = CType(resources.GetObject("Btn_06.Image"), System.Drawing.Image)
        Me.Btn_06.Location = New System.Drawing.Point(68, 152)
        Me.Btn_06.Name = "Btn_06"
        Me.Btn_06.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_06.Size = New System.Drawing.Size(30, 30)
        Me.Btn_06.TabIndex = 11409
        Me.Btn_06.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_07
        '
        Me.Btn_07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_07.BackColor = System.Drawing.Color.Transparent
        Me.Btn_07.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_07.BorderRadius = 6
        Me.Btn_07.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_07.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_07.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_07.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_07.CheckedState.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        Me.Btn_07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_07.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_07, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_07.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_07.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_07.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_07.ForeColor = System.Drawing.Color.White
        Me.Btn_07.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_07.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_07.Image = CType(resources.GetObject("Btn_07.Image"), System.Drawing.Image)
        Me.Btn_07.Location = New System.Drawing.Point(119, 152)
        Me.Btn_07.Name = "Btn_07"
        Me.Btn_07.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_07.Size = New System.Drawing.Size(30, 30)
        Me.Btn_07.TabIndex = 11408
        Me.Btn_07.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_08
        '
        Me.Btn_08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_08.BackColor = System.Drawing.Color.Transparent
        Me.Btn_08.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_08.BorderRadius = 6
        Me.Btn_08.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_08.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_08.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_08.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_08.CheckedState.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        Me.Btn_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_08.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_08, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_08.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_08.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_08.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_08.ForeColor = System.Drawing.Color.White
        Me.Btn_08.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_08.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_08.Image = CType(resources.GetObject("Btn_08.Image"), System.Drawing.Image)
        Me.Btn_08.Location = New System.Drawing.Point(170, 152)
        Me.Btn_08.Name = "Btn_08"
        Me.Btn_08.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_08.Size = New System.Drawing.Size(30, 30)
        Me.Btn_08.TabIndex = 11407
        Me.Btn_08.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_05
        '
        Me.Btn_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_05.BackColor = System.Drawing.Color.Transparent
        Me.Btn_05.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_05.BorderRadius = 6
        Me.Btn_05.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_05.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_05.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_05.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_05.CheckedState.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        Me.Btn_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_05.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_05, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_05.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_05.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_05.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_05.ForeColor = System.Drawing.Color.White
        Me.Btn_05.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_05.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_05.Image = CType(resources.GetObject("Btn_05.Image"), System.Drawing.Image)
        Me.Btn_05.Location = New System.Drawing.Point(248, 93)
        Me.Btn_05.Name = "Btn_05"
        Me.Btn_05.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_05.Size = New System.Drawing.Size(30, 30)
        Me.Btn_05.TabIndex = 11406
        Me.Btn_05.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_04
        '
        Me.Btn_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_04.BackColor = System.Drawing.Color.Transparent
        Me.Btn_04.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_04.BorderRadius = 6
        Me.Btn_04.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_04.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_04.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_04.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_04.CheckedState.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        Me.Btn_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_04.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_04, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_04.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_04.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_04.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_04.ForeColor = System.Drawing.Color.White
        Me.Btn_04.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_04.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_04.Image = CType(resources.GetObject("Btn_04.Image"), System.Drawing.Image)
        Me.Btn_04.Location = New System.Drawing.Point(197, 93)
        Me.Btn_04.Name = "Btn_04"
        Me.Btn_04.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_04.Size = New System.Drawing.Size(30, 30)
        Me.Btn_04.TabIndex = 11405
        Me.Btn_04.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_01
        '
        Me.Btn_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_01.BackColor = System.Drawing.Color.Transparent
        Me.Btn_01.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_01.BorderRadius = 6
        Me.Btn_01.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_01.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_01.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_01.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_01.CheckedState.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        Me.Btn_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_01.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_01, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_01.FillColor = System.Drawing.Color.Empty
        Me.Btn_01.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_01.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_01.ForeColor = System.Drawing.Color.White
        Me.Btn_01.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_01.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_01.Image = CType(resources.GetObject("Btn_01.Image"), System.Drawing.Image)
        Me.Btn_01.Location = New System.Drawing.Point(44, 93)
        Me.Btn_01.Name = "Btn_01"
        Me.Btn_01.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_01.Size = New System.Drawing.Size(30, 30)
        Me.Btn_01.TabIndex = 11404
        Me.Btn_01.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_02
        '
        Me.Btn_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_02.BackColor = System.Drawing.Color.Transparent
        Me.Btn_02.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_02.BorderRadius = 6
        Me.Btn_02.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_02.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_02.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_02.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_02.CheckedState.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        Me.Btn_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_02.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_02, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_02.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_02.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_02.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_02.ForeColor = System.Drawing.Color.White
        Me.Btn_02.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_02.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_02.Image = CType(resources.GetObject("Btn_02.Image"), System.Drawing.Image)
        Me.Btn_02.Location = New System.Drawing.Point(95, 93)
        Me.Btn_02.Name = "Btn_02"
        Me.Btn_02.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_02.Size = New System.Drawing.Size(30, 30)
        Me.Btn_02.TabIndex = 11403
        Me.Btn_02.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Btn_03
        '
        Me.Btn_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_03.BackColor = System.Drawing.Color.Transparent
        Me.Btn_03.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_03.BorderRadius = 6
        Me.Btn_03.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_03.Checked = True
        Me.Btn_03.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_03.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_03.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_03.CheckedState.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        Me.Btn_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_03.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_03, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_03.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_03.FillColor2 = System.Drawing.Color.Empty
        Me.Btn_03.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_03.ForeColor = System.Drawing.Color.White
        Me.Btn_03.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_03.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_03.Image = CType(resources.GetObject("Btn_03.Image"), System.Drawing.Image)
        Me.Btn_03.Location = New System.Drawing.Point(146, 93)
        Me.Btn_03.Name = "Btn_03"
        Me.Btn_03.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_03.Size = New System.Drawing.Size(30, 30)
        Me.Btn_03.TabIndex = 11402
        Me.Btn_03.TextOffset = New System.Drawing.Point(-1, 0)
        '
        'Guna2HtmlLabel59
        '
        Me.Guna2HtmlLabel59.AutoSize = False
        Me.Guna2HtmlLabel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel59, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel59.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel59.IsSelectionEnabled = False
        Me.Guna2HtmlLabel59.Location = New System.Drawing.Point(28, 303)
        Me.Guna2HtmlLabel59.Name = "Guna2HtmlLabel59"
        Me.Guna2HtmlLabel59.Size = New System.Drawing.Size(282, 18)
        Me.Guna2HtmlLabel59.TabIndex = 11360
        Me.Guna2HtmlLabel59.Text = "◆您可以將台指日盤與夜盤分群組監控不同交易時段"
        Me.Guna2HtmlLabel59.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2HtmlLabel60
        '
        Me.Guna2HtmlLabel60.AutoSize = False
        Me.Guna2HtmlLabel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel60, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel60.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel60.IsSelectionEnabled = False
        Me.Guna2HtmlLabel60.Location = New System.Drawing.Point(28, 279)
        Me.Guna2HtmlLabel60.Name = "Guna2HtmlLabel60"
        Me.Guna2HtmlLabel60.Size = New System.Drawing.Size(282, 18)
        Me.Guna2HtmlLabel60.TabIndex = 11358
        Me.Guna2HtmlLabel60.Text = "◆ 依據每一個群組交易時段個別設定報價更新時間"
        Me.Guna2HtmlLabel60.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Separator14
        '
        Me.Guna2Separator14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator14.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator14.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator14.Location = New System.Drawing.Point(11, 255)
        Me.Guna2Separator14.Name = "Guna2Separator14"
        Me.Guna2Separator14.Size = New System.Drawing.Size(306, 10)
        Me.Guna2Separator14.TabIndex = 11357
        '
        'Label15
        '
        Me.Guna2Transition1.SetDecoration(Me.Label15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(23, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(173, 26)
        Me.Label15.TabIndex = 11303
        Me.Label15.Text = "監控報價"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnDecimalPlace
        '
        Me.PnDecimalPlace.BackColor = System.Drawing.Color.Transparent
        Me.PnDecimalPlace.BackgroundImage = CType(resources.GetObject("PnDecimalPlace.BackgroundImage"), System.Drawing.Image)
        Me.PnDecimalPlace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnDecimalPlace.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.PnDecimalPlace.BorderRadius = 22
        Me.PnDecimalPlace.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.PnDecimalPlace.Controls.Add(Me.Guna2HtmlLabel8)
        Me.PnDecimalPlace.Controls.Add(Me.Guna2Separator10)
        Me.PnDecimalPlace.Controls.Add(Me.RaBtn_Decimal_1)
        Me.PnDecimalPlace.Controls.Add(Me.Label5)
        Me.PnDecimalPlace.Controls.Add(Me.RaBtn_Decimal_3)
        Me.PnDecimalPlace.Controls.Add(Me.RaBtn_Decimal_2)
        Me.PnDecimalPlace.Controls.Add(Me.RaBtn_Decimal_4)
        Me.PnDecimalPlace.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.PnDecimalPlace, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.PnDecimalPlace.FillColor = System.Drawing.Color.Transparent
        Me.PnDecimalPlace.Location = New System.Drawing.Point(664, 419)
        Me.PnDecimalPlace.Margin = New System.Windows.Forms.Padding(0)
        Me.PnDecimalPlace.Name = "PnDecimalPlace"
        Me.PnDecimalPlace.ShadowDecoration.BorderRadius = 25
        Me.PnDecimalPlace.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.PnDecimalPlace.Size = New System.Drawing.Size(332, 419)
        Me.PnDecimalPlace.TabIndex = 11330
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.AutoSize = False
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel8.IsSelectionEnabled = False
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(37, 279)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(273, 18)
        Me.Guna2HtmlLabel8.TabIndex = 11358
        Me.Guna2HtmlLabel8.Text = "◆ 比例計算時依據進位方式計算最終下單口數"
        Me.Guna2HtmlLabel8.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Separator10
        '
        Me.Guna2Separator10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator10.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator10.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator10.Location = New System.Drawing.Point(9, 255)
        Me.Guna2Separator10.Name = "Guna2Separator10"
        Me.Guna2Separator10.Size = New System.Drawing.Size(310, 10)
        Me.Guna2Separator10.TabIndex = 11357
        '
        'RaBtn_Decimal_1
        '
        Me.RaBtn_Decimal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_Decimal_1.Checked = True
        Me.RaBtn_Decimal_1.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.CheckedState.BorderThickness = 2
        Me.RaBtn_Decimal_1.CheckedState.FillColor = System.Drawing.Color.White
        Me.RaBtn_Decimal_1.CheckedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.CheckedState.InnerOffset = -4
        Me.RaBtn_Decimal_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_Decimal_1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_Decimal_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.FlatAppearance.BorderSize = 8
        Me.RaBtn_Decimal_1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_Decimal_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RaBtn_Decimal_1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_Decimal_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.RaBtn_Decimal_1.Location = New System.Drawing.Point(30, 69)
        Me.RaBtn_Decimal_1.Name = "RaBtn_Decimal_1"
        Me.RaBtn_Decimal_1.Size = New System.Drawing.Size(136, 30)
        Me.RaBtn_Decimal_1.TabIndex = 11321
        Me.RaBtn_Decimal_1.TabStop = True
        Me.RaBtn_Decimal_1.Text = "四捨五入"
        Me.RaBtn_Decimal_1.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RaBtn_Decimal_1.UncheckedState.BorderThickness = 2
        Me.RaBtn_Decimal_1.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RaBtn_Decimal_1.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        Me.RaBtn_Decimal_1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
