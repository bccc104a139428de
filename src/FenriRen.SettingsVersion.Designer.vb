Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows 窗體設計工具所需的程序
    '可以使用 Windows 窗體設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Guna2HtmlLabel38.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel38, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel38.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel38.IsSelectionEnabled = False
        Guna2HtmlLabel38.Location = New System.Drawing.Point(40, 138)
        Guna2HtmlLabel38.Name = "Guna2HtmlLabel38"
        Guna2HtmlLabel38.Size = New System.Drawing.Size(240, 117)
        Guna2HtmlLabel38.TabIndex = 38
        Guna2HtmlLabel38.Text = "設定更新策略時間，時間越短偵測頻率越高，越快速更新訊號變化，相對耗用資源越大，可從每0.01秒到最長1秒，預設0.5秒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Guna2HtmlLabel38.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2Panel33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel33.BackColor = System.Drawing.Color.Transparent
        Guna2Panel33.BackgroundImage = CType(resources.GetObject("Guna2Panel33.BackgroundImage"), System.Drawing.Image)
        Guna2Panel33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Guna2Panel33.BorderColor = System.Drawing.Color.Transparent
        Guna2Panel33.BorderRadius = 22
        Guna2Panel33.Controls.Add(Me.Btn_06)
        Guna2Panel33.Controls.Add(Me.Label41)
        Guna2Panel33.Controls.Add(Me.TB_Continuous)
        Guna2Panel33.Controls.Add(Me.Label39)
        Guna2Panel33.Controls.Add(Me.Label31)
        Guna2Panel33.Controls.Add(Me.Guna2Panel34)
        Guna2Panel33.Controls.Add(Me.Guna2ImageButton11)
        Guna2Panel33.Controls.Add(Me.Guna2RatingStar6)
        Guna2Panel33.Controls.Add(Me.Label32)
        Guna2Panel33.Controls.Add(Me.Guna2HtmlLabel40)
        Guna2Panel33.Controls.Add(Me.Label33)
        Guna2Panel33.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Panel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel33.FillColor = System.Drawing.Color.Transparent
        Guna2Panel33.Location = New System.Drawing.Point(2, 956)
        Guna2Panel33.Margin = New System.Windows.Forms.Padding(2)
        Guna2Panel33.Name = "Guna2Panel33"
        Guna2Panel33.ShadowDecoration.BorderRadius = 25
        Guna2Panel33.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel33.Size = New System.Drawing.Size(326, 314)
        Guna2Panel33.TabIndex = 11399
        Btn_06.AutoRoundedCorners = True
        Btn_06.BackColor = System.Drawing.Color.Transparent
        Btn_06.BorderColor = System.Drawing.Color.Transparent
        Btn_06.BorderRadius = 14
        Btn_06.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_06.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_06.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_06.CheckedState.Image = CType(resources.GetObject("resource.Image26"), System.Drawing.Image)
        Btn_06.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_06.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Guna2Transition1.SetDecoration(Btn_06, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_06.FillColor = System.Drawing.Color.Empty
        Btn_06.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Btn_06.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Btn_06.ForeColor = System.Drawing.Color.White
        Btn_06.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Btn_06.Image = CType(resources.GetObject("Btn_06.Image"), System.Drawing.Image)
        Btn_06.Location = New System.Drawing.Point(17, 16)
        Btn_06.Name = "Btn_06"
        Btn_06.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_06.Size = New System.Drawing.Size(30, 30)
        Btn_06.TabIndex = 11411
        Btn_06.TextOffset = New System.Drawing.Point(-1, 0)
        Btn_06.Visible = False
        Guna2Transition1.SetDecoration(Label41, Guna.UI2.AnimatorNS.DecorationType.None)
        Label41.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Label41.Location = New System.Drawing.Point(192, 217)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(62, 21)
        Label41.TabIndex = 11271
        Label41.Text = "筆單"
        TB_Continuous.BorderColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer))
        TB_Continuous.BorderRadius = 6
        TB_Continuous.BorderThickness = 0
        TB_Continuous.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Continuous, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Continuous.DefaultText = "10"
        TB_Continuous.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        TB_Continuous.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        TB_Continuous.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Continuous.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Continuous.FillColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer))
        TB_Continuous.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        TB_Continuous.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Continuous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        TB_Continuous.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        TB_Continuous.Location = New System.Drawing.Point(150, 207)
        TB_Continuous.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        TB_Continuous.MaxLength = 2
        TB_Continuous.Name = "TB_Continuous"
        TB_Continuous.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        TB_Continuous.PlaceholderText = ""
        TB_Continuous.SelectedText = ""
        TB_Continuous.SelectionStart = 2
        TB_Continuous.Size = New System.Drawing.Size(38, 38)
        TB_Continuous.TabIndex = 11270
        TB_Continuous.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TB_Continuous.TextOffset = New System.Drawing.Point(-3, 0)
        Guna2Transition1.SetDecoration(Label39, Guna.UI2.AnimatorNS.DecorationType.None)
        Label39.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Label39.Location = New System.Drawing.Point(42, 217)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(102, 21)
        Label39.TabIndex = 11269
        Label39.Text = "1秒內下"
        Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Guna2Transition1.SetDecoration(Label31, Guna.UI2.AnimatorNS.DecorationType.None)
        Label31.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Black
        Label31.Location = New System.Drawing.Point(225, 259)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(52, 21)
        Label31.TabIndex = 11224
        Label31.Text = "ON"
        Guna2Panel34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel34.BorderRadius = 6
        Guna2Panel34.Controls.Add(Me.Switch_ContinuousSwitch)
        Guna2Panel34.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel34.CustomBorderThickness = New System.Windows.Forms.Padding(1)
        Guna2Transition1.SetDecoration(Guna2Panel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel34.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel34.Location = New System.Drawing.Point(166, 252)
        Guna2Panel34.Name = "Guna2Panel34"
        Guna2Panel34.Size = New System.Drawing.Size(58, 38)
        Guna2Panel34.TabIndex = 11222
        Switch_ContinuousSwitch.AutoSize = True
        Switch_ContinuousSwitch.Checked = True
        Switch_ContinuousSwitch.CheckState = System.Windows.Forms.CheckState.Checked
        Guna2Transition1.SetDecoration(Switch_ContinuousSwitch, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_ContinuousSwitch.Depth = 0
        Switch_ContinuousSwitch.Dock = System.Windows.Forms.DockStyle.Left
        Switch_ContinuousSwitch.Location = New System.Drawing.Point(0, 0)
        Switch_ContinuousSwitch.Margin = New System.Windows.Forms.Padding(0)
        Switch_ContinuousSwitch.MouseLocation = New System.Drawing.Point(-1, -1)
        Switch_ContinuousSwitch.MouseState = MaterialSkin.MouseState.HOVER
        Switch_ContinuousSwitch.Name = "Switch_ContinuousSwitch"
        Switch_ContinuousSwitch.Ripple = True
        Switch_ContinuousSwitch.Size = New System.Drawing.Size(58, 38)
        Switch_ContinuousSwitch.TabIndex = 7
        Switch_ContinuousSwitch.UseVisualStyleBackColor = True
        Guna2ImageButton11.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton11, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton11.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Guna2ImageButton11.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton11.Image = CType(resources.GetObject("Guna2ImageButton11.Image"), System.Drawing.Image)
        Guna2ImageButton11.ImageOffset = New System.Drawing.Point(0, 0)
        Guna2ImageButton11.ImageRotate = 0!
        Guna2ImageButton11.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton11.Location = New System.Drawing.Point(138, 14)
        Guna2ImageButton11.Name = "Guna2ImageButton11"
        Guna2ImageButton11.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton11.Size = New System.Drawing.Size(49, 59)
        Guna2ImageButton11.TabIndex = 11216
        Guna2ImageButton11.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Guna2RatingStar6, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2RatingStar6.Location = New System.Drawing.Point(120, 110)
        Guna2RatingStar6.Name = "Guna2RatingStar6"
        Guna2RatingStar6.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Guna2RatingStar6.Size = New System.Drawing.Size(85, 14)
        Guna2RatingStar6.TabIndex = 11215
        Guna2RatingStar6.Value = 5.0!
        Guna2Transition1.SetDecoration(Label32, Guna.UI2.AnimatorNS.DecorationType.None)
        Label32.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label32.ForeColor = System.Drawing.Color.Black
        Label32.Location = New System.Drawing.Point(7, 76)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(310, 26)
        Label32.TabIndex = 11214
        Label32.Text = "連續下單"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Guna2HtmlLabel40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Guna2HtmlLabel40.AutoSize = False
        Guna2HtmlLabel40.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel40, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel40.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel40.IsSelectionEnabled = False
        Guna2HtmlLabel40.Location = New System.Drawing.Point(40, 138)
        Guna2HtmlLabel40.Name = "Guna2HtmlLabel40"
        Guna2HtmlLabel40.Size = New System.Drawing.Size(240, 63)
        Guna2HtmlLabel40.TabIndex = 38
        Guna2HtmlLabel40.Text = "針對訊號來源設定風控機制，防止程式出現連續下單，若異常系統將停止策略讀取並簡訊通知。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Guna2HtmlLabel40.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2Transition1.SetDecoration(Label33, Guna.UI2.AnimatorNS.DecorationType.None)
        Label33.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label33.ForeColor = System.Drawing.Color.Black
        Label33.Location = New System.Drawing.Point(73, 261)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(91, 21)
        Label33.TabIndex = 11223
        Label33.Text = "開啟此功能"
        Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Guna2Panel30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel30.BackColor = System.Drawing.Color.Transparent
        Guna2Panel30.BackgroundImage = CType(resources.GetObject("Guna2Panel30.BackgroundImage"), System.Drawing.Image)
        Guna2Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Guna2Panel30.BorderColor = System.Drawing.Color.Transparent
        Guna2Panel30.BorderRadius = 22
        Guna2Panel30.Controls.Add(Me.Label_Switch)
        Guna2Panel30.Controls.Add(Me.Btn_07)
        Guna2Panel30.Controls.Add(Me.Guna2Panel31)
        Guna2Panel30.Controls.Add(Me.Guna2ImageButton9)
        Guna2Panel30.Controls.Add(Me.Guna2RatingStar4)
        Guna2Panel30.Controls.Add(Me.Label28)
        Guna2Panel30.Controls.Add(Me.Guna2HtmlLabel33)
        Guna2Panel30.Controls.Add(Me.Label29)
        Guna2Panel30.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Panel30, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel30.FillColor = System.Drawing.Color.Transparent
        Guna2Panel30.Location = New System.Drawing.Point(332, 956)
        Guna2Panel30.Margin = New System.Windows.Forms.Padding(2)
        Guna2Panel30.Name = "Guna2Panel30"
        Guna2Panel30.ShadowDecoration.BorderRadius = 25
        Guna2Panel30.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel30.Size = New System.Drawing.Size(326, 314)
        Guna2Panel30.TabIndex = 11397
        Guna2Transition1.SetDecoration(Label_Switch, Guna.UI2.AnimatorNS.DecorationType.None)
        Label_Switch.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Switch.ForeColor = System.Drawing.Color.Black
        Label_Switch.Location = New System.Drawing.Point(223, 260)
        Label_Switch.Name = "Label_Switch"
        Label_Switch.Size = New System.Drawing.Size(52, 21)
        Label_Switch.TabIndex = 11221
        Label_Switch.Text = "ON"
        Btn_07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Btn_07.AutoRoundedCorners = True
        Btn_07.BackColor = System.Drawing.Color.Transparent
        Btn_07.BorderColor = System.Drawing.Color.Transparent
        Btn_07.BorderRadius = 14
        Btn_07.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_07.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_07.CheckedState.ForeColor = System.Drawing.Color.White
        Btn_07.CheckedState.Image = CType(resources.GetObject("resource.Image27"), System.Drawing.Image)
        Btn_07.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_07.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Guna2Transition1.SetDecoration(Btn_07, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_07.FillColor = System.Drawing.Color.Empty
        Btn_07.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Btn_07.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_07.ForeColor = System.Drawing.Color.White
        Btn_07.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Btn_07.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Btn_07.Image = CType(resources.GetObject("Btn_07.Image"), System.Drawing.Image)
        Btn_07.Location = New System.Drawing.Point(17, 14)
        Btn_07.Name = "Btn_07"
        Btn_07.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_07.Size = New System.Drawing.Size(30, 30)
        Btn_07.TabIndex = 11409
        Btn_07.TextOffset = New System.Drawing.Point(-1, 0)
        Btn_07.Visible = False
        Guna2Panel31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel31.BorderRadius = 6
        Guna2Panel31.Controls.Add(Me.Switch_DLL)
        Guna2Panel31.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel31.CustomBorderThickness = New System.Windows.Forms.Padding(1)
        Guna2Transition1.SetDecoration(Guna2Panel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel31.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel31.Location = New System.Drawing.Point(166, 252)
        Guna2Panel31.Name = "Guna2Panel31"
        Guna2Panel31.Size = New System.Drawing.Size(58, 38)
        Guna2Panel31.TabIndex = 11219
        Switch_DLL.AutoSize = True
        Switch_DLL.Checked = True
        Switch_DLL.CheckState = System.Windows.Forms.CheckState.Checked
        Guna2Transition1.SetDecoration(Switch_DLL, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_DLL.Depth = 0
        Switch_DLL.Dock = System.Windows.Forms.DockStyle.Left
        Switch_DLL.Location = New System.Drawing.Point(0, 0)
        Switch_DLL.Margin = New System.Windows.Forms.Padding(0)
        Switch_DLL.MouseLocation = New System.Drawing.Point(-1, -1)
        Switch_DLL.MouseState = MaterialSkin.MouseState.HOVER
        Switch_DLL.Name = "Switch_DLL"
        Switch_DLL.Ripple = True
        Switch_DLL.Size = New System.Drawing.Size(58, 38)
        Switch_DLL.TabIndex = 7
        Switch_DLL.UseVisualStyleBackColor = True
        Guna2ImageButton9.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton9, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton9.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Guna2ImageButton9.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton9.Image = CType(resources.GetObject("Guna2ImageButton9.Image"), System.Drawing.Image)
        Guna2ImageButton9.ImageOffset = New System.Drawing.Point(0, 0)
        Guna2ImageButton9.ImageRotate = 0!
        Guna2ImageButton9.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton9.Location = New System.Drawing.Point(138, 14)
        Guna2ImageButton9.Name = "Guna2ImageButton9"
        Guna2ImageButton9.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton9.Size = New System.Drawing.Size(49, 59)
        Guna2ImageButton9.TabIndex = 11216
        Guna2ImageButton9.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Guna2RatingStar4, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2RatingStar4.Location = New System.Drawing.Point(120, 110)
        Guna2RatingStar4.Name = "Guna2RatingStar4"
        Guna2RatingStar4.RatingColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Guna2RatingStar4.Size = New System.Drawing.Size(85, 14)
        Guna2RatingStar4.TabIndex = 11215
        Guna2RatingStar4.Value = 5.0!
        Guna2Transition1.SetDecoration(Label28, Guna.UI2.AnimatorNS.DecorationType.None)
        Label28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label28.ForeColor = System.Drawing.Color.Black
        Label28.Location = New System.Drawing.Point(7, 76)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(310, 26)
        Label28.TabIndex = 11214
        Label28.Text = "動態鏈接庫傳輸(dll)"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Guna2HtmlLabel33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Guna2HtmlLabel33.AutoSize = False
        Guna2HtmlLabel33.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel33, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel33.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel33.IsSelectionEnabled = False
        Guna2HtmlLabel33.Location = New System.Drawing.Point(40, 138)
        Guna2HtmlLabel33.Name = "Guna2HtmlLabel33"
        Guna2HtmlLabel33.Size = New System.Drawing.Size(240, 86)
        Guna2HtmlLabel33.TabIndex = 38
        Guna2HtmlLabel33.Text = "動態鏈接庫技術取代I/O文檔傳訊，克服讀取文檔所有問題，並能以極快的速度與效能，傳送每筆重要訊號。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Guna2HtmlLabel33.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel33.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Guna2Transition1.SetDecoration(Label29, Guna.UI2.AnimatorNS.DecorationType.None)
        Label29.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(71, 261)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(97, 21)
        Label29.TabIndex = 11220
        Label29.Text = "開啟此功能"
        Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Guna2Panel19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel19.BackColor = System.Drawing.Color.Transparent
        Guna2Panel19.BackgroundImage = CType(resources.GetObject("Guna2Panel19.BackgroundImage"), System.Drawing.Image)
        Guna2Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Guna2Panel19.BorderColor = System.Drawing.Color.Transparent
        Guna2Panel19.BorderRadius = 22
        Guna2Panel19.Controls.Add(Me.Btn_Privacy)
        Guna2Panel19.Controls.Add(Me.Lab_Diagnosis)
        Guna2Panel19.Controls.Add(Me.Guna2Panel51)
        Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel84)
        Guna2Panel19.Controls.Add(Me.Guna2ImageButton6)
        Guna2Panel19.Controls.Add(Me.RatingStar_Service)
        Guna2Panel19.Controls.Add(Me.Label9)
        Guna2Panel19.Controls.Add(Me.Guna2HtmlLabel82)
        Guna2Panel19.Controls.Add(Me.Label19)
        Guna2Panel19.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2Transition1.SetDecoration(Guna2Panel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel19.FillColor = System.Drawing.Color.Transparent
        Guna2Panel19.Location = New System.Drawing.Point(662, 956)
        Guna2Panel19.Margin = New System.Windows.Forms.Padding(2)
        Guna2Panel19.Name = "Guna2Panel19"
        Guna2Panel19.ShadowDecoration.BorderRadius = 25
        Guna2Panel19.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Guna2Panel19.Size = New System.Drawing.Size(326, 314)
        Guna2Panel19.TabIndex = 22
        Btn_Privacy.BackColor = System.Drawing.Color.Transparent
        Btn_Privacy.Cursor = System.Windows.Forms.Cursors.Hand
        Guna2Transition1.SetDecoration(Btn_Privacy, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Privacy.FillColor = System.Drawing.Color.Transparent
        Btn_Privacy.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Privacy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_Privacy.HoverState.FillColor = System.Drawing.Color.Transparent
        Btn_Privacy.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Btn_Privacy.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Btn_Privacy.Location = New System.Drawing.Point(201, 177)
        Btn_Privacy.Name = "Btn_Privacy"
        Btn_Privacy.PressedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Btn_Privacy.PressedDepth = 1
        Btn_Privacy.Size = New System.Drawing.Size(88, 19)
        Btn_Privacy.TabIndex = 11222
        Btn_Privacy.Text = "隱私權政策"
        Btn_Privacy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Btn_Privacy.TextOffset = New System.Drawing.Point(-6, 0)
        Btn_Privacy.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(Lab_Diagnosis, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Diagnosis.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_Diagnosis.ForeColor = System.Drawing.Color.Black
        Lab_Diagnosis.Location = New System.Drawing.Point(258, 260)
        Lab_Diagnosis.Name = "Lab_Diagnosis"
        Lab_Diagnosis.Size = New System.Drawing.Size(52, 21)
        Lab_Diagnosis.TabIndex = 11221
        Lab_Diagnosis.Text = "ON"
        Guna2Panel51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Guna2Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel51.BorderRadius = 6
        Guna2Panel51.Controls.Add(Me.Switch_Diagnosis)
        Guna2Panel51.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel51.CustomBorderThickness = New System.Windows.Forms.Padding(1)
        Guna2Transition1.SetDecoration(Guna2Panel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel51.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel51.Location = New System.Drawing.Point(201, 252)
        Guna2Panel51.Name = "Guna2Panel51"
        Guna2Panel51.Size = New System.Drawing.Size(58, 38)
        Guna2Panel51.TabIndex = 11219
        Switch_Diagnosis.AutoSize = True
        Switch_Diagnosis.Checked = True
        Switch_Diagnosis.CheckState = System.Windows.Forms.CheckState.Checked
        Guna2Transition1.SetDecoration(Switch_Diagnosis, Guna.UI2.AnimatorNS.DecorationType.None)
        Switch_Diagnosis.Depth = 0
        Switch_Diagnosis.Dock = System.Windows.Forms.DockStyle.Left
        Switch_Diagnosis.Location = New System.Drawing.Point(0, 0)
        Switch_Diagnosis.Margin = New System.Windows.Forms.Padding(0)
        Switch_Diagnosis.MouseLocation = New System.Drawing.Point(-1, -1)
        Switch_Diagnosis.MouseState = MaterialSkin.MouseState.HOVER
        Switch_Diagnosis.Name = "Switch_Diagnosis"
        Switch_Diagnosis.Ripple = True
        Switch_Diagnosis.Size = New System.Drawing.Size(58, 38)
        Switch_Diagnosis.TabIndex = 7
        Switch_Diagnosis.UseVisualStyleBackColor = True
        Guna2HtmlLabel84.AutoSize = False
        Guna2HtmlLabel84.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel84, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel84.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel84.IsSelectionEnabled = False
        Guna2HtmlLabel84.Location = New System.Drawing.Point(69, 179)
        Guna2HtmlLabel84.Name = "Guna2HtmlLabel84"
        Guna2HtmlLabel84.Size = New System.Drawing.Size(138, 16)
        Guna2HtmlLabel84.TabIndex = 11217
        Guna2HtmlLabel84.Text = "深入了解 WelviTix 的"
        Guna2HtmlLabel84.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Guna2ImageButton6.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Guna2Transition1.SetDecoration(Guna2ImageButton6, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2ImageButton6.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Guna2ImageButton6.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton6.Image = CType(resources.GetObject("Guna2ImageButton6.Image"), System.Drawing.Image)
        Guna2ImageButton6.ImageOffset = New System.Drawing.Point(0, 0)
        Guna2ImageButton6.ImageRotate = 0!
        Guna2ImageButton6.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton6.Location = New System.Drawing.Point(138, 14)
        Guna2ImageButton6.Name = "Guna2ImageButton6"
        Guna2ImageButton6.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Guna2ImageButton6.Size = New System.Drawing.Size(49, 59)
        Guna2ImageButton6.TabIndex = 11216
        Guna2ImageButton6.UseTransparentBackground = True
        Guna2Transition1.SetDecoration(RatingStar_Service, Guna.UI2.AnimatorNS.DecorationType.None)
        RatingStar_Service.Location = New System.Drawing.Point(120, 110)
        RatingStar_Service.Name = "RatingStar_Service"
        RatingStar_Service.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        RatingStar_Service.Size = New System.Drawing.Size(85, 14)
        RatingStar_Service.TabIndex = 11215
        RatingStar_Service.Value = 5.0!
        Guna2Transition1.SetDecoration(Label9, Guna.UI2.AnimatorNS.DecorationType.None)
        Label9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(7, 76)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(310, 26)
        Label9.TabIndex = 11214
        Label9.Text = "診斷異常回傳設定"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Guna2HtmlLabel82.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Guna2HtmlLabel82.AutoSize = False
        Guna2HtmlLabel82.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel82, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel82.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel82.IsSelectionEnabled = False
        Guna2HtmlLabel82.Location = New System.Drawing.Point(40, 138)
        Guna2HtmlLabel82.Name = "Guna2HtmlLabel82"
        Guna2HtmlLabel82.Size = New System.Drawing.Size(240, 43)
        Guna2HtmlLabel82.TabIndex = 38
        Guna2HtmlLabel82.Text = "透過自動傳送異常診斷資料，以協助 WelviTix 改善其品質與服務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Guna2HtmlLabel82.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel82.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Guna2Transition1.SetDecoration(Label19, Guna.UI2.AnimatorNS.DecorationType.None)
        Label19.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label19.ForeColor = System.Drawing.Color.Black
        Label19.Location = New System.Drawing.Point(35, 261)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(182, 21)
        Label19.TabIndex = 11220
        Label19.Text = "協助改進其產品與服務"
        Guna2VScrollBar_Setup.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Setup.BorderRadius = 9
        Guna2Transition1.SetDecoration(Guna2VScrollBar_Setup, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2VScrollBar_Setup.FillColor = System.Drawing.Color.Transparent
        Guna2VScrollBar_Setup.HighlightOnWheel = True
        Guna2VScrollBar_Setup.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Setup.InUpdate = False
        Guna2VScrollBar_Setup.LargeChange = 10
        Guna2VScrollBar_Setup.Location = New System.Drawing.Point(1030, 183)
        Guna2VScrollBar_Setup.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Guna2VScrollBar_Setup.Name = "Guna2VScrollBar_Setup"
        Guna2VScrollBar_Setup.ScrollbarSize = 21
        Guna2VScrollBar_Setup.Size = New System.Drawing.Size(21, 194)
        Guna2VScrollBar_Setup.TabIndex = 40
        Guna2VScrollBar_Setup.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Guna2VScrollBar_Setup.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Default
        Guna2VScrollBar_Setup.Value = 50
        Guna2Separator6.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2Separator6, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Separator6.Location = New System.Drawing.Point(13, 59)
        Guna2Separator6.Name = "Guna2Separator6"
        Guna2Separator6.Size = New System.Drawing.Size(1010, 10)
        Guna2Separator6.TabIndex = 37
        Guna2HtmlLabel19.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Guna2HtmlLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Guna2HtmlLabel19.IsSelectionEnabled = False
        Guna2HtmlLabel19.Location = New System.Drawing.Point(18, 34)
        Guna2HtmlLabel19.Name = "Guna2HtmlLabel19"
        Guna2HtmlLabel19.Size = New System.Drawing.Size(51, 18)
        Guna2HtmlLabel19.TabIndex = 36
        Guna2HtmlLabel19.Text = "系統設定"
        Label1.AutoSize = True
        Guna2Transition1.SetDecoration(Label1, Guna.UI2.AnimatorNS.DecorationType.None)
        Label1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(9, 4)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(48, 24)
        Label1.TabIndex = 35
        Label1.Text = "設定"
        版本.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        版本.Controls.Add(Me.Btn_Versino_New)
        版本.Controls.Add(Me.Guna2Panel14)
        版本.Controls.Add(Me.TB_Version_Msg)
        版本.Controls.Add(Me.Lab_Ver_Day)
        版本.Controls.Add(Me.Btn_OnlineUpdate2)
        Guna2Transition1.SetDecoration(版本, Guna.UI2.AnimatorNS.DecorationType.None)
        版本.Location = New System.Drawing.Point(4, 54)
        版本.Name = "版本"
        版本.Size = New System.Drawing.Size(192, 42)
        版本.TabIndex = 3
        Btn_Versino_New.BackColor = System.Drawing.Color.Transparent
        Btn_Versino_New.BorderRadius = 10
        Guna2Transition1.SetDecoration(Btn_Versino_New, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_Versino_New.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_Versino_New.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Btn_Versino_New.ForeColor = System.Drawing.Color.White
        Btn_Versino_New.Location = New System.Drawing.Point(125, 37)
        Btn_Versino_New.Name = "Btn_Versino_New"
        Btn_Versino_New.ShadowDecoration.BorderRadius = 10
        Btn_Versino_New.ShadowDecoration.Enabled = True
        Btn_Versino_New.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Btn_Versino_New.Size = New System.Drawing.Size(64, 22)
        Btn_Versino_New.TabIndex = 11289
        Btn_Versino_New.Text = "v4.1.2"
        Btn_Versino_New.TextOffset = New System.Drawing.Point(0, -1)
        Guna2Panel14.BackColor = System.Drawing.Color.Transparent
        Guna2Panel14.BorderRadius = 6
        Guna2Panel14.Controls.Add(Me.Guna2HtmlLabel66)
        Guna2Panel14.Controls.Add(Me.Btn_OnlineUpdate)
        Guna2Transition1.SetDecoration(Guna2Panel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2Panel14.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Guna2Panel14.Location = New System.Drawing.Point(894, 29)
        Guna2Panel14.Name = "Guna2Panel14"
        Guna2Panel14.ShadowDecoration.Enabled = True
        Guna2Panel14.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Guna2Panel14.Size = New System.Drawing.Size(119, 36)
        Guna2Panel14.TabIndex = 11288
        Guna2HtmlLabel66.AutoSize = False
        Guna2HtmlLabel66.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Guna2HtmlLabel66, Guna.UI2.AnimatorNS.DecorationType.None)
        Guna2HtmlLabel66.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Guna2HtmlLabel66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Guna2HtmlLabel66.IsSelectionEnabled = False
        Guna2HtmlLabel66.Location = New System.Drawing.Point(7, 11)
        Guna2HtmlLabel66.Name = "Guna2HtmlLabel66"
        Guna2HtmlLabel66.Size = New System.Drawing.Size(68, 18)
        Guna2HtmlLabel66.TabIndex = 11286
        Guna2HtmlLabel66.Text = "版本更新"
        Guna2HtmlLabel66.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Guna2HtmlLabel66.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Btn_OnlineUpdate.BorderRadius = 6
        Btn_OnlineUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Btn_OnlineUpdate.CustomizableEdges.BottomLeft = False
        Btn_OnlineUpdate.CustomizableEdges.TopLeft = False
        Guna2Transition1.SetDecoration(Btn_OnlineUpdate, Guna.UI2.AnimatorNS.DecorationType.None)
        Btn_OnlineUpdate.Dock = System.Windows.Forms.DockStyle.Right
        Btn_OnlineUpdate.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Btn_OnlineUpdate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Btn_OnlineUpdate.ForeColor = System.Drawing.Color.White
        Btn_OnlineUpdate.Image = CType(resources.GetObject("Btn_OnlineUpdate.Image"), System.Drawing.Image)
        Btn_OnlineUpdate.Location = New System.Drawing.Point(81, 0)
        Btn_OnlineUpdate.Name = "Btn_OnlineUpdate"
        Btn_OnlineUpdate.Size = New System.Drawing.Size(38, 36)
        Btn_OnlineUpdate.TabIndex = 11283
        TB_Version_Msg.BackColor = System.Drawing.Color.Transparent
        TB_Version_Msg.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        TB_Version_Msg.BorderRadius = 9
        TB_Version_Msg.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TB_Version_Msg.BorderThickness = 0
        TB_Version_Msg.Cursor = System.Windows.Forms.Cursors.IBeam
        Guna2Transition1.SetDecoration(TB_Version_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        TB_Version_Msg.DefaultText = resources.GetString("TB_Version_Msg.DefaultText")
        TB_Version_Msg.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        TB_Version_Msg.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        TB_Version_Msg.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Version_Msg.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        TB_Version_Msg.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        TB_Version_Msg.FocusedState.BorderColor = System.Drawing.Color.Transparent
        TB_Version_Msg.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        TB_Version_Msg.ForeColor = System.Drawing.Color.Black
        TB_Version_Msg.HoverState.BorderColor = System.Drawing.Color.Transparent
        TB_Version_Msg.Location = New System.Drawing.Point(183, 83)
        TB_Version_Msg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        TB_Version_Msg.Multiline = True
        TB_Version_Msg.Name = "TB_Version_Msg"
        TB_Version_Msg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        TB_Version_Msg.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        TB_Version_Msg.PlaceholderText = ""
        TB_Version_Msg.ReadOnly = True
        TB_Version_Msg.SelectedText = ""
        TB_Version_Msg.SelectionStart = 280
        TB_Version_Msg.Size = New System.Drawing.Size(851, 625)
        TB_Version_Msg.TabIndex = 824
        Lab_Ver_Day.BackColor = System.Drawing.Color.Transparent
        Guna2Transition1.SetDecoration(Lab_Ver_Day, Guna.UI2.AnimatorNS.DecorationType.None)
        Lab_Ver_Day.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lab_Ver_Day.ForeColor = System.Drawing.Color.Black
        Lab_Ver_Day.IsSelectionEnabled = False
        Lab_Ver_Day.Location = New System.Drawing.Point(193, 38)
        Lab_Ver_Day.Name = "Lab_Ver_Day"
    End Sub

End Class
