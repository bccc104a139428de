Imports System.Net.Http
Imports System.Net.Sockets
Imports SuperSocket.ClientEngine
Imports LiveCharts
Imports LiveCharts.Wpf
Imports System.Drawing.Drawing2D
Imports TradeCom
Imports System.Management
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports Concord.API.Future.Client
Imports Telegram.Bot
Imports System.ComponentModel

Partial Public Class FenriRen
    Inherits Form


    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Btn_Log_Signal.Location = New Point(166, 75)
        Btn_Log_Signal.Name = "Btn_Log_Signal"
        Btn_Log_Signal.PressedColor = Color.Transparent
        Btn_Log_Signal.Size = New Size(74, 30)
        Btn_Log_Signal.TabIndex = 11275
        Btn_Log_Signal.Text = "訊號"
        Btn_Log_Signal.UseTransparentBackground = True
        ' 
        ' Btn_Log_ALL
        ' 
        Btn_Log_ALL.BackColor = Color.Transparent
        Btn_Log_ALL.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Btn_Log_ALL.Checked = True
        Btn_Log_ALL.CheckedState.CustomBorderColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        Btn_Log_ALL.CheckedState.FillColor = Color.FromArgb(CByte(212), CByte(215), CByte(224))
        Btn_Log_ALL.CheckedState.Font = New Font("微軟正黑體", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Btn_Log_ALL.CheckedState.ForeColor = Color.Black
        Btn_Log_ALL.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Log_ALL, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Log_ALL.FillColor = Color.Transparent
        Btn_Log_ALL.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Log_ALL.ForeColor = Color.FromArgb(CByte(116), CByte(121), CByte(129))
        Btn_Log_ALL.HoverState.FillColor = Color.Transparent
        Btn_Log_ALL.Location = New Point(18, 75)
        Btn_Log_ALL.Name = "Btn_Log_ALL"
        Btn_Log_ALL.PressedColor = Color.Transparent
        Btn_Log_ALL.Size = New Size(74, 30)
        Btn_Log_ALL.TabIndex = 11274
        Btn_Log_ALL.Text = "全部"
        Btn_Log_ALL.UseTransparentBackground = True
        ' 
        ' Guna2Separator1
        ' 
        Guna2Separator1.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2Separator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator1.Location = New Point(13, 61)
        Guna2Separator1.Name = "Guna2Separator1"
        Guna2Separator1.Size = New Size(1010, 10)
        Guna2Separator1.TabIndex = 11272
        ' 
        ' Guna2HtmlLabel12
        ' 
        Guna2HtmlLabel12.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel12.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Guna2HtmlLabel12.ForeColor = Color.FromArgb(CByte(116), CByte(121), CByte(129))
        Guna2HtmlLabel12.IsSelectionEnabled = False
        Guna2HtmlLabel12.Location = New Point(18, 34)
        Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Guna2HtmlLabel12.Size = New Size(51, 18)
        Guna2HtmlLabel12.TabIndex = 11271
        Guna2HtmlLabel12.Text = "日誌紀錄"
        Guna2HtmlLabel12.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Guna2Transition1.SetDecoration(Label2, Guna.UI2.AnimatorNS.DecorationType.None)
        Label2.Font = New Font("微軟正黑體", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Label2.ForeColor = Color.Black
        Label2.Location = New Point(9, 4)
        Label2.Name = "Label2"
        Label2.Size = New Size(48, 24)
        Label2.TabIndex = 11270
        Label2.Text = "日誌"
        ' 
        ' DateTimePicker_Log
        ' 
        DateTimePicker_Log.Anchor = AnchorStyles.None
        DateTimePicker_Log.Animated = True
        DateTimePicker_Log.BackColor = Color.Transparent
        DateTimePicker_Log.BorderColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        DateTimePicker_Log.BorderRadius = 6
        DateTimePicker_Log.BorderThickness = 1
        DateTimePicker_Log.Checked = True
        Guna2Transition1.SetDecoration(DateTimePicker_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        DateTimePicker_Log.FillColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        DateTimePicker_Log.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DateTimePicker_Log.ForeColor = Color.White
        DateTimePicker_Log.Format = DateTimePickerFormat.Long
        DateTimePicker_Log.HoverState.BorderColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        DateTimePicker_Log.HoverState.FillColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        DateTimePicker_Log.Location = New Point(344, -319)
        DateTimePicker_Log.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        DateTimePicker_Log.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        DateTimePicker_Log.Name = "DateTimePicker_Log"
        DateTimePicker_Log.ShadowDecoration.BorderRadius = 7
        DateTimePicker_Log.ShadowDecoration.Enabled = True
        DateTimePicker_Log.ShadowDecoration.Shadow = New Padding(0, 0, 4, 4)
        DateTimePicker_Log.Size = New Size(143, 36)
        DateTimePicker_Log.TabIndex = 818
        DateTimePicker_Log.TextAlign = HorizontalAlignment.Center
        DateTimePicker_Log.UseTransparentBackground = True
        DateTimePicker_Log.Value = New Date(2021, 7, 6, 0, 0, 0, 0)
        ' 
        ' Guna2Panel10
        ' 
        Guna2Panel10.Anchor = AnchorStyles.None
        Guna2Panel10.BackColor = Color.Transparent
        Guna2Panel10.BackgroundImage = CType(resources.GetObject("Guna2Panel10.BackgroundImage"), Image)
        Guna2Panel10.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel10.BorderColor = Color.Transparent
        Guna2Panel10.BorderRadius = 9
        Guna2Panel10.BorderThickness = 1
        Guna2Panel10.Controls.Add(Guna2VScrollBar_Log)
        Guna2Panel10.Controls.Add(DataGridView_Log)
        Guna2Transition1.SetDecoration(Guna2Panel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel10.FillColor = Color.Transparent
        Guna2Panel10.Location = New Point(-414, -224)
        Guna2Panel10.Name = "Guna2Panel10"
        Guna2Panel10.ShadowDecoration.BorderRadius = 12
        Guna2Panel10.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel10.Size = New Size(1024, 612)
        Guna2Panel10.TabIndex = 11269
        ' 
        ' Guna2VScrollBar_Log
        ' 
        Guna2VScrollBar_Log.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        Guna2VScrollBar_Log.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_Log.FillColor = Color.Transparent
        Guna2VScrollBar_Log.HighlightOnWheel = True
        Guna2VScrollBar_Log.HoverState.ThumbColor = Color.FromArgb(CByte(212), CByte(215), CByte(224))
        Guna2VScrollBar_Log.InUpdate = False
        Guna2VScrollBar_Log.LargeChange = 10
        Guna2VScrollBar_Log.Location = New Point(1028, 17)
        Guna2VScrollBar_Log.Margin = New Padding(3, 5, 3, 5)
        Guna2VScrollBar_Log.Name = "Guna2VScrollBar_Log"
        Guna2VScrollBar_Log.ScrollbarSize = 21
        Guna2VScrollBar_Log.Size = New Size(21, 504)
        Guna2VScrollBar_Log.TabIndex = 14
        Guna2VScrollBar_Log.ThumbColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        Guna2VScrollBar_Log.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Modern
        Guna2VScrollBar_Log.Value = 50
        ' 
        ' DataGridView_Log
        ' 
        DataGridView_Log.AllowUserToAddRows = False
        DataGridView_Log.AllowUserToDeleteRows = False
        DataGridView_Log.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = Color.White
        DataGridViewCellStyle1.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridView_Log.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridView_Log.AutoGenerateColumns = False
        DataGridView_Log.BackgroundColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridViewCellStyle2.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle2.ForeColor = Color.Black
        DataGridViewCellStyle2.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.True
        DataGridView_Log.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridView_Log.ColumnHeadersHeight = 40
        DataGridView_Log.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn37, DataGridViewTextBoxColumn38})
        DataGridView_Log.DataSource = BindingSource_Log
        Guna2Transition1.SetDecoration(DataGridView_Log, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridViewCellStyle3.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle3.ForeColor = SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.False
        DataGridView_Log.DefaultCellStyle = DataGridViewCellStyle3
        DataGridView_Log.GridColor = Color.FromArgb(CByte(230), CByte(237), CByte(253))
        DataGridView_Log.Location = New Point(8, 21)
        DataGridView_Log.Name = "DataGridView_Log"
        DataGridView_Log.ReadOnly = True
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        DataGridViewCellStyle4.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle4.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = DataGridViewTriState.True
        DataGridView_Log.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridView_Log.RowHeadersVisible = False
        DataGridView_Log.RowHeadersWidth = 26
        DataGridViewCellStyle5.BackColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        DataGridViewCellStyle5.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewCellStyle5.SelectionBackColor = Color.FromArgb(CByte(40), CByte(61), CByte(92))
        DataGridViewCellStyle5.SelectionForeColor = Color.White
        DataGridView_Log.RowsDefaultCellStyle = DataGridViewCellStyle5
        DataGridView_Log.RowTemplate.DefaultCellStyle.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridView_Log.RowTemplate.DefaultCellStyle.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridView_Log.RowTemplate.DefaultCellStyle.ForeColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        DataGridView_Log.RowTemplate.DefaultCellStyle.SelectionBackColor = Color.FromArgb(CByte(230), CByte(237), CByte(253))
        DataGridView_Log.RowTemplate.DefaultCellStyle.SelectionForeColor = Color.Black
        DataGridView_Log.RowTemplate.Height = 26
        DataGridView_Log.Size = New Size(1007, 564)
        DataGridView_Log.TabIndex = 0
        DataGridView_Log.ThemeStyle.AlternatingRowsStyle.BackColor = Color.White
        DataGridView_Log.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        DataGridView_Log.ThemeStyle.AlternatingRowsStyle.ForeColor = Color.Empty
        DataGridView_Log.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = Color.Empty
        DataGridView_Log.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = Color.Empty
        DataGridView_Log.ThemeStyle.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridView_Log.ThemeStyle.GridColor = Color.FromArgb(CByte(230), CByte(237), CByte(253))
        DataGridView_Log.ThemeStyle.HeaderStyle.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridView_Log.ThemeStyle.HeaderStyle.BorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridView_Log.ThemeStyle.HeaderStyle.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridView_Log.ThemeStyle.HeaderStyle.ForeColor = Color.Black
        DataGridView_Log.ThemeStyle.HeaderStyle.HeaightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView_Log.ThemeStyle.HeaderStyle.Height = 40
        DataGridView_Log.ThemeStyle.ReadOnly = True
        DataGridView_Log.ThemeStyle.RowsStyle.BackColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        DataGridView_Log.ThemeStyle.RowsStyle.BorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        DataGridView_Log.ThemeStyle.RowsStyle.Font = New Font("微軟正黑體", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridView_Log.ThemeStyle.RowsStyle.ForeColor = SystemColors.ControlText
        DataGridView_Log.ThemeStyle.RowsStyle.Height = 26
        DataGridView_Log.ThemeStyle.RowsStyle.SelectionBackColor = Color.Empty
        DataGridView_Log.ThemeStyle.RowsStyle.SelectionForeColor = Color.Empty
        ' 
        ' DataGridViewTextBoxColumn7
        ' 
        DataGridViewTextBoxColumn7.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewTextBoxColumn7.DataPropertyName = "日期"
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New Font("微軟正黑體", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        DataGridViewTextBoxColumn7.FillWeight = 65.65144F
        DataGridViewTextBoxColumn7.HeaderText = "日期"
        DataGridViewTextBoxColumn7.MinimumWidth = 50
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        DataGridViewTextBoxColumn7.SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn7.Width = 50
        ' 
        ' DataGridViewTextBoxColumn8
        ' 
        DataGridViewTextBoxColumn8.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewTextBoxColumn8.DataPropertyName = "時間"
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        DataGridViewCellStyle7.Font = New Font("微軟正黑體", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle7
        DataGridViewTextBoxColumn8.FillWeight = 65.65144F
        DataGridViewTextBoxColumn8.HeaderText = "時間"
        DataGridViewTextBoxColumn8.MinimumWidth = 100
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        DataGridViewTextBoxColumn8.SortMode = DataGridViewColumnSortMode.NotSortable
        ' 
        ' DataGridViewTextBoxColumn37
        ' 
        DataGridViewTextBoxColumn37.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewTextBoxColumn37.DataPropertyName = "類別"
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle8
        DataGridViewTextBoxColumn37.FillWeight = 65.65144F
        DataGridViewTextBoxColumn37.HeaderText = "類別"
        DataGridViewTextBoxColumn37.MinimumWidth = 50
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.ReadOnly = True
        DataGridViewTextBoxColumn37.SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn37.Width = 50
        ' 
        ' DataGridViewTextBoxColumn38
        ' 
        DataGridViewTextBoxColumn38.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn38.DataPropertyName = "訊息"
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        DataGridViewCellStyle9.Font = New Font("微軟正黑體", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(136))
        DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle9
        DataGridViewTextBoxColumn38.FillWeight = 300F
        DataGridViewTextBoxColumn38.HeaderText = ""
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.ReadOnly = True
        DataGridViewTextBoxColumn38.SortMode = DataGridViewColumnSortMode.NotSortable
        ' 
        ' Btn_LogUpload
        ' 
        Btn_LogUpload.Anchor = AnchorStyles.None
        Btn_LogUpload.BackColor = Color.Transparent
        Btn_LogUpload.BorderRadius = 6
        Btn_LogUpload.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_LogUpload, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_LogUpload.FillColor = Color.FromArgb(CByte(241), CByte(245), CByte(254))
        Btn_LogUpload.Font = New Font("微軟正黑體", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Btn_LogUpload.ForeColor = Color.Black
        Btn_LogUpload.HoverState.FillColor = Color.FromArgb(CByte(211), CByte(213), CByte(216))
        Btn_LogUpload.Image = CType(resources.GetObject("Btn_LogUpload.Image"), Image)
        Btn_LogUpload.Location = New Point(493, -319)
        Btn_LogUpload.Name = "Btn_LogUpload"
        Btn_LogUpload.ShadowDecoration.Enabled = True
        Btn_LogUpload.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_LogUpload.Size = New Size(103, 36)
        Btn_LogUpload.TabIndex = 11268
        Btn_LogUpload.Text = "上傳Log"
        ' 
        ' Guna2Separator7
        ' 
        Guna2Separator7.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2Separator7, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator7.Location = New Point(18, 98)
        Guna2Separator7.Name = "Guna2Separator7"
        Guna2Separator7.Size = New Size(442, 10)
        Guna2Separator7.TabIndex = 11276
        Guna2Separator7.UseTransparentBackground = True
        Guna2Separator7.Visible = False
        ' 
        ' 設定
        ' 
        設定.BackColor = Color.FromArgb(CByte(212), CByte(215), CByte(224))
        設定.Controls.Add(FlowLayoutPanel_Setup)
        設定.Controls.Add(Guna2VScrollBar_Setup)
        設定.Controls.Add(Guna2Separator6)
        設定.Controls.Add(Guna2HtmlLabel19)
        設定.Controls.Add(Label1)
        Guna2Transition1.SetDecoration(設定, Guna.UI2.AnimatorNS.DecorationType.None)
        設定.Location = New Point(4, 54)
        設定.Name = "設定"
        設定.Size = New Size(192, 42)
        設定.TabIndex = 2
        ' 
        ' FlowLayoutPanel_Setup
        ' 
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel26)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel15)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel16)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel17)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel18)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel2)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel3)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel7)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel32)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel33)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel30)
        FlowLayoutPanel_Setup.Controls.Add(Guna2Panel19)
        Guna2Transition1.SetDecoration(FlowLayoutPanel_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        FlowLayoutPanel_Setup.Location = New Point(18, 76)
        FlowLayoutPanel_Setup.Name = "FlowLayoutPanel_Setup"
        FlowLayoutPanel_Setup.Size = New Size(1011, 644)
        FlowLayoutPanel_Setup.TabIndex = 41
        ' 
        ' Guna2Panel26
        ' 
        Guna2Panel26.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Panel26.BackColor = Color.Transparent
        Guna2Panel26.BackgroundImage = CType(resources.GetObject("Guna2Panel26.BackgroundImage"), Image)
        Guna2Panel26.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel26.BorderColor = Color.Transparent
        Guna2Panel26.BorderRadius = 22
        Guna2Panel26.Controls.Add(ImgBtn_Line)
        Guna2Panel26.Controls.Add(ImgBtn_TG)
        Guna2Panel26.Controls.Add(RatingStar_Notify)
        Guna2Panel26.Controls.Add(Label7)
        Guna2Panel26.Controls.Add(Guna2HtmlLabel67)
        Guna2Panel26.Controls.Add(Btn_Setup_Notify)
        Guna2Panel26.CustomBorderColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        Guna2Transition1.SetDecoration(Guna2Panel26, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel26.FillColor = Color.Transparent
        Guna2Panel26.Location = New Point(2, 2)
        Guna2Panel26.Margin = New Padding(2)
        Guna2Panel26.Name = "Guna2Panel26"
        Guna2Panel26.ShadowDecoration.BorderRadius = 25
        Guna2Panel26.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel26.Size = New Size(326, 314)
        Guna2Panel26.TabIndex = 17
        ' 
        ' ImgBtn_Line
        ' 
        ImgBtn_Line.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition1.SetDecoration(ImgBtn_Line, Guna.UI2.AnimatorNS.DecorationType.None)
        ImgBtn_Line.HoverState.ImageOffset = New Point(0, -10)
        ImgBtn_Line.HoverState.ImageSize = New Size(48, 48)
        ImgBtn_Line.Image = My.Resources.Resources.line_fill_48_y
        ImgBtn_Line.ImageOffset = New Point(0, 0)
        ImgBtn_Line.ImageRotate = 0F
        ImgBtn_Line.ImageSize = New Size(48, 48)
        ImgBtn_Line.Location = New Point(122, 14)
        ImgBtn_Line.Name = "ImgBtn_Line"
        ImgBtn_Line.PressedState.ImageSize = New Size(48, 48)
        ImgBtn_Line.Size = New Size(49, 59)
        ImgBtn_Line.TabIndex = 11216
        ImgBtn_Line.UseTransparentBackground = True
        ' 
        ' ImgBtn_TG
        ' 
        ImgBtn_TG.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition1.SetDecoration(ImgBtn_TG, Guna.UI2.AnimatorNS.DecorationType.None)
        ImgBtn_TG.HoverState.ImageOffset = New Point(0, -10)
        ImgBtn_TG.HoverState.ImageSize = New Size(48, 48)
        ImgBtn_TG.Image = CType(resources.GetObject("ImgBtn_TG.Image"), Image)
        ImgBtn_TG.ImageOffset = New Point(0, 0)
        ImgBtn_TG.ImageRotate = 0F
        ImgBtn_TG.ImageSize = New Size(48, 48)
        ImgBtn_TG.Location = New Point(156, 14)
        ImgBtn_TG.Name = "ImgBtn_TG"
        ImgBtn_TG.PressedState.ImageSize = New Size(48, 48)
        ImgBtn_TG.Size = New Size(49, 59)
        ImgBtn_TG.TabIndex = 11217
        ImgBtn_TG.UseTransparentBackground = True
        ' 
        ' RatingStar_Notify
        ' 
        Guna2Transition1.SetDecoration(RatingStar_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_Notify.Location = New Point(120, 110)
        RatingStar_Notify.Name = "RatingStar_Notify"
        RatingStar_Notify.RatingColor = Color.FromArgb(CByte(251), CByte(140), CByte(0))
        RatingStar_Notify.Size = New Size(85, 14)
        RatingStar_Notify.TabIndex = 11215
        RatingStar_Notify.Value = 5F
        ' 
        ' Label7
        ' 
        Guna2Transition1.SetDecoration(Label7, Guna.UI2.AnimatorNS.DecorationType.None)
        Label7.Font = New Font("微軟正黑體", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Label7.ForeColor = Color.Black
        Label7.Location = New Point(7, 76)
        Label7.Name = "Label7"
        Label7.Size = New Size(310, 26)
        Label7.TabIndex = 11214
        Label7.Text = "簡訊推播"
        Label7.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Guna2HtmlLabel67
        ' 
        Guna2HtmlLabel67.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2HtmlLabel67.AutoSize = False
        Guna2HtmlLabel67.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel67, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel67.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Guna2HtmlLabel67.ForeColor = Color.FromArgb(CByte(116), CByte(121), CByte(129))
        Guna2HtmlLabel67.IsSelectionEnabled = False
        Guna2HtmlLabel67.Location = New Point(40, 138)
        Guna2HtmlLabel67.Name = "Guna2HtmlLabel67"
        Guna2HtmlLabel67.Size = New Size(240, 115)
        Guna2HtmlLabel67.TabIndex = 38
        Guna2HtmlLabel67.Text = "簡訊功能，可以在您的行動裝置或平板取得即時監控狀況，當報價異常、訊號異常可第一時間獲得通知，支援2大通訊平台，不限帳戶數量還可設定個人或群組接收。"
        Guna2HtmlLabel67.TextAlignment = ContentAlignment.TopCenter
        Guna2HtmlLabel67.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        ' 
        ' Btn_Setup_Notify
        ' 
        Btn_Setup_Notify.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Btn_Setup_Notify.BackColor = Color.Transparent
        Btn_Setup_Notify.BorderRadius = 6
        Btn_Setup_Notify.CheckedState.Image = CType(resources.GetObject("resource.Image19"), Image)
        Btn_Setup_Notify.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Setup_Notify, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Setup_Notify.FillColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        Btn_Setup_Notify.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Btn_Setup_Notify.ForeColor = Color.White
        Btn_Setup_Notify.ImageAlign = HorizontalAlignment.Right
        Btn_Setup_Notify.Location = New Point(92, 258)
        Btn_Setup_Notify.Name = "Btn_Setup_Notify"
        Btn_Setup_Notify.ShadowDecoration.Enabled = True
        Btn_Setup_Notify.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Setup_Notify.Size = New Size(136, 32)
        Btn_Setup_Notify.TabIndex = 822
        Btn_Setup_Notify.Text = "設定推播帳號"
        ' 
        ' Guna2Panel15
        ' 
        Guna2Panel15.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Panel15.BackColor = Color.Transparent
        Guna2Panel15.BackgroundImage = CType(resources.GetObject("Guna2Panel15.BackgroundImage"), Image)
        Guna2Panel15.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel15.BorderColor = Color.Transparent
        Guna2Panel15.BorderRadius = 22
        Guna2Panel15.Controls.Add(Guna2ImageButton1)
        Guna2Panel15.Controls.Add(RatingStar_MoneyManage)
        Guna2Panel15.Controls.Add(Label4)
        Guna2Panel15.Controls.Add(Guna2HtmlLabel68)
        Guna2Panel15.Controls.Add(Btn_Setup_MoneyManage)
        Guna2Panel15.CustomBorderColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        Guna2Transition1.SetDecoration(Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel15.FillColor = Color.Transparent
        Guna2Panel15.Location = New Point(332, 2)
        Guna2Panel15.Margin = New Padding(2)
        Guna2Panel15.Name = "Guna2Panel15"
        Guna2Panel15.ShadowDecoration.BorderRadius = 25
        Guna2Panel15.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel15.Size = New Size(326, 314)
        Guna2Panel15.TabIndex = 18
        ' 
        ' Guna2ImageButton1
        ' 
        Guna2ImageButton1.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton1.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton1.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), Image)
        Guna2ImageButton1.ImageOffset = New Point(0, 0)
        Guna2ImageButton1.ImageRotate = 0F
        Guna2ImageButton1.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Location = New Point(138, 14)
        Guna2ImageButton1.Name = "Guna2ImageButton1"
        Guna2ImageButton1.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton1.Size = New Size(49, 59)
        Guna2ImageButton1.TabIndex = 11216
        Guna2ImageButton1.UseTransparentBackground = True
        ' 
        ' RatingStar_MoneyManage
        ' 
        Guna2Transition1.SetDecoration(RatingStar_MoneyManage, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_MoneyManage.Location = New Point(120, 110)
        RatingStar_MoneyManage.Name = "RatingStar_MoneyManage"
        RatingStar_MoneyManage.RatingColor = Color.FromArgb(CByte(251), CByte(140), CByte(0))
        RatingStar_MoneyManage.Size = New Size(85, 14)
        RatingStar_MoneyManage.TabIndex = 11215
        RatingStar_MoneyManage.Value = 5F
        ' 
        ' Label4
        ' 
        Guna2Transition1.SetDecoration(Label4, Guna.UI2.AnimatorNS.DecorationType.None)
        Label4.Font = New Font("微軟正黑體", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Label4.ForeColor = Color.Black
        Label4.Location = New Point(7, 76)
        Label4.Name = "Label4"
        Label4.Size = New Size(310, 26)
        Label4.TabIndex = 11214
        Label4.Text = "資金管理"
        Label4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Guna2HtmlLabel68
        ' 
        Guna2HtmlLabel68.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2HtmlLabel68.AutoSize = False
        Guna2HtmlLabel68.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel68, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel68.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Guna2HtmlLabel68.ForeColor = Color.FromArgb(CByte(116), CByte(121), CByte(129))
        Guna2HtmlLabel68.IsSelectionEnabled = False
        Guna2HtmlLabel68.Location = New Point(40, 138)
        Guna2HtmlLabel68.Name = "Guna2HtmlLabel68"
        Guna2HtmlLabel68.Size = New Size(240, 115)
        Guna2HtmlLabel68.TabIndex = 38
        Guna2HtmlLabel68.Text = "智慧停利與智能停損2大功能屬資金管理重要一環，也是作為程式交易最後一道資金控管機制。"
        Guna2HtmlLabel68.TextAlignment = ContentAlignment.TopCenter
        Guna2HtmlLabel68.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        ' 
        ' Btn_Setup_MoneyManage
        ' 
        Btn_Setup_MoneyManage.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Btn_Setup_MoneyManage.BackColor = Color.Transparent
        Btn_Setup_MoneyManage.BorderRadius = 6
        Btn_Setup_MoneyManage.CheckedState.Image = CType(resources.GetObject("resource.Image20"), Image)
        Btn_Setup_MoneyManage.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Setup_MoneyManage, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Setup_MoneyManage.FillColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        Btn_Setup_MoneyManage.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Btn_Setup_MoneyManage.ForeColor = Color.White
        Btn_Setup_MoneyManage.ImageAlign = HorizontalAlignment.Right
        Btn_Setup_MoneyManage.Location = New Point(92, 258)
        Btn_Setup_MoneyManage.Name = "Btn_Setup_MoneyManage"
        Btn_Setup_MoneyManage.ShadowDecoration.Enabled = True
        Btn_Setup_MoneyManage.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Setup_MoneyManage.Size = New Size(136, 32)
        Btn_Setup_MoneyManage.TabIndex = 822
        Btn_Setup_MoneyManage.Text = "設定資金管理"
        ' 
        ' Guna2Panel16
        ' 
        Guna2Panel16.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Panel16.BackColor = Color.Transparent
        Guna2Panel16.BackgroundImage = CType(resources.GetObject("Guna2Panel16.BackgroundImage"), Image)
        Guna2Panel16.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel16.BorderColor = Color.Transparent
        Guna2Panel16.BorderRadius = 22
        Guna2Panel16.Controls.Add(Guna2ImageButton2)
        Guna2Panel16.Controls.Add(RatingStar_Module)
        Guna2Panel16.Controls.Add(Label5)
        Guna2Panel16.Controls.Add(Guna2HtmlLabel79)
        Guna2Panel16.Controls.Add(Btn_Setup_Module)
        Guna2Panel16.CustomBorderColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        Guna2Transition1.SetDecoration(Guna2Panel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel16.FillColor = Color.Transparent
        Guna2Panel16.Location = New Point(662, 2)
        Guna2Panel16.Margin = New Padding(2)
        Guna2Panel16.Name = "Guna2Panel16"
        Guna2Panel16.ShadowDecoration.BorderRadius = 25
        Guna2Panel16.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel16.Size = New Size(326, 314)
        Guna2Panel16.TabIndex = 19
        ' 
        ' Guna2ImageButton2
        ' 
        Guna2ImageButton2.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton2.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton2.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton2.Image = CType(resources.GetObject("Guna2ImageButton2.Image"), Image)
        Guna2ImageButton2.ImageOffset = New Point(0, 0)
        Guna2ImageButton2.ImageRotate = 0F
        Guna2ImageButton2.ImageSize = New Size(48, 48)
        Guna2ImageButton2.Location = New Point(138, 14)
        Guna2ImageButton2.Name = "Guna2ImageButton2"
        Guna2ImageButton2.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton2.Size = New Size(49, 59)
        Guna2ImageButton2.TabIndex = 11216
        Guna2ImageButton2.UseTransparentBackground = True
        ' 
        ' RatingStar_Module
        ' 
        Guna2Transition1.SetDecoration(RatingStar_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_Module.Location = New Point(120, 110)
        RatingStar_Module.Name = "RatingStar_Module"
        RatingStar_Module.RatingColor = Color.FromArgb(CByte(251), CByte(140), CByte(0))
        RatingStar_Module.Size = New Size(85, 14)
        RatingStar_Module.TabIndex = 11215
        RatingStar_Module.Value = 5F
        ' 
        ' Label5
        ' 
        Guna2Transition1.SetDecoration(Label5, Guna.UI2.AnimatorNS.DecorationType.None)
        Label5.Font = New Font("微軟正黑體", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Label5.ForeColor = Color.Black
        Label5.Location = New Point(7, 76)
        Label5.Name = "Label5"
        Label5.Size = New Size(310, 26)
        Label5.TabIndex = 11214
        Label5.Text = "交易模組"
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Guna2HtmlLabel79
        ' 
        Guna2HtmlLabel79.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2HtmlLabel79.AutoSize = False
        Guna2HtmlLabel79.BackColor = Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel79, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel79.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Guna2HtmlLabel79.ForeColor = Color.FromArgb(CByte(116), CByte(121), CByte(129))
        Guna2HtmlLabel79.IsSelectionEnabled = False
        Guna2HtmlLabel79.Location = New Point(40, 138)
        Guna2HtmlLabel79.Name = "Guna2HtmlLabel79"
        Guna2HtmlLabel79.Size = New Size(240, 115)
        Guna2HtmlLabel79.TabIndex = 38
        Guna2HtmlLabel79.Text = "彈性多元的交易模組，能夠建立複雜多樣的投資組合，金融市場變化加劇的同時，交易模組能在任何時段快速切換各種交易方式，是程式交易極為重要的功能。"
        Guna2HtmlLabel79.TextAlignment = ContentAlignment.TopCenter
        Guna2HtmlLabel79.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        ' 
        ' Btn_Setup_Module
        ' 
        Btn_Setup_Module.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Btn_Setup_Module.BackColor = Color.Transparent
        Btn_Setup_Module.BorderRadius = 6
        Btn_Setup_Module.CheckedState.Image = CType(resources.GetObject("resource.Image21"), Image)
        Btn_Setup_Module.Cursor = Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Setup_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Setup_Module.FillColor = Color.FromArgb(CByte(202), CByte(164), CByte(82))
        Btn_Setup_Module.Font = New Font("微軟正黑體", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(136))
        Btn_Setup_Module.ForeColor = Color.White
        Btn_Setup_Module.ImageAlign = HorizontalAlignment.Right
        Btn_Setup_Module.Location = New Point(92, 258)
        Btn_Setup_Module.Name = "Btn_Setup_Module"
        Btn_Setup_Module.ShadowDecoration.Enabled = True
        Btn_Setup_Module.ShadowDecoration.Shadow = New Padding(0, 0, 3, 3)
        Btn_Setup_Module.Size = New Size(136, 32)
        Btn_Setup_Module.TabIndex = 822
        Btn_Setup_Module.Text = "設定交易模組"
        ' 
        ' Guna2Panel17
        ' 
        Guna2Panel17.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Guna2Panel17.BackColor = Color.Transparent
        Guna2Panel17.BackgroundImage = CType(resources.GetObject("Guna2Panel17.BackgroundImage"), Image)
        Guna2Panel17.BackgroundImageLayout = ImageLayout.Center
        Guna2Panel17.BorderColor = Color.Transparent
        Guna2Panel17.BorderRadius = 22
        Guna2Panel17.Controls.Add(Guna2ImageButton3)
        Guna2Panel17.Controls.Add(RatingStar_Ring)
        Guna2Panel17.Controls.Add(Label6)
        Guna2Panel17.Controls.Add(Guna2HtmlLabel80)
        Guna2Panel17.Controls.Add(Btn_Setup_Ring)
        Guna2Panel17.CustomBorderColor = Color.FromArgb(CByte(35), CByte(48), CByte(68))
        Guna2Transition1.SetDecoration(Guna2Panel17, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel17.FillColor = Color.Transparent
        Guna2Panel17.Location = New Point(2, 320)
        Guna2Panel17.Margin = New Padding(2)
        Guna2Panel17.Name = "Guna2Panel17"
        Guna2Panel17.ShadowDecoration.BorderRadius = 25
        Guna2Panel17.ShadowDecoration.Shadow = New Padding(2, 0, 2, 3)
        Guna2Panel17.Size = New Size(326, 314)
        Guna2Panel17.TabIndex = 20
        ' 
        ' Guna2ImageButton3
        ' 
        Guna2ImageButton3.CheckedState.ImageSize = New Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton3.HoverState.ImageOffset = New Point(0, -10)
        Guna2ImageButton3.HoverState.ImageSize = New Size(48, 48)
        Guna2ImageButton3.Image = CType(resources.GetObject("Guna2ImageButton3.Image"), Image)
        Guna2ImageButton3.ImageOffset = New Point(0, 0)
        Guna2ImageButton3.ImageRotate = 0F
        Guna2ImageButton3.ImageSize = New Size(48, 48)
        Guna2ImageButton3.Location = New Point(138, 14)
        Guna2ImageButton3.Name = "Guna2ImageButton3"
        Guna2ImageButton3.PressedState.ImageSize = New Size(48, 48)
        Guna2ImageButton3.Size = New Size(49, 59)
        Guna2ImageButton3.TabIndex = 11216
        Guna2ImageButton3.UseTransparentBackground = True
    End Sub


End Class
