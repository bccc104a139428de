Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Animation1 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Me.Btn_HomePage.Location = New System.Drawing.Point(3, 3)
        Me.Btn_HomePage.Name = "Btn_HomePage"
        Me.Btn_HomePage.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_HomePage.Size = New System.Drawing.Size(233, 44)
        Me.Btn_HomePage.TabIndex = 710
        Me.Btn_HomePage.Text = "首頁"
        Me.Btn_HomePage.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_HomePage.TextOffset = New System.Drawing.Point(38, 0)
        '
        'Btn_StrategyPage
        '
        Me.Btn_StrategyPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_StrategyPage.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_StrategyPage.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_StrategyPage.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_StrategyPage.CheckedState.Image = CType(resources.GetObject("resource.Image35"), System.Drawing.Image)
        Me.Guna2Transition1.SetDecoration(Me.Btn_StrategyPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_StrategyPage.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_StrategyPage.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_StrategyPage.ForeColor = System.Drawing.Color.White
        Me.Btn_StrategyPage.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_StrategyPage.Image = CType(resources.GetObject("Btn_StrategyPage.Image"), System.Drawing.Image)
        Me.Btn_StrategyPage.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_StrategyPage.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_StrategyPage.Location = New System.Drawing.Point(3, 53)
        Me.Btn_StrategyPage.Name = "Btn_StrategyPage"
        Me.Btn_StrategyPage.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_StrategyPage.Size = New System.Drawing.Size(233, 44)
        Me.Btn_StrategyPage.TabIndex = 11479
        Me.Btn_StrategyPage.Text = "策略"
        Me.Btn_StrategyPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_StrategyPage.TextOffset = New System.Drawing.Point(38, 0)
        Me.Btn_StrategyPage.Visible = False
        '
        'Btn_LogPage
        '
        Me.Btn_LogPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_LogPage.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_LogPage.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_LogPage.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_LogPage.CheckedState.Image = CType(resources.GetObject("resource.Image36"), System.Drawing.Image)
        Me.Guna2Transition1.SetDecoration(Me.Btn_LogPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_LogPage.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_LogPage.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_LogPage.ForeColor = System.Drawing.Color.White
        Me.Btn_LogPage.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_LogPage.Image = CType(resources.GetObject("Btn_LogPage.Image"), System.Drawing.Image)
        Me.Btn_LogPage.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_LogPage.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_LogPage.Location = New System.Drawing.Point(3, 103)
        Me.Btn_LogPage.Name = "Btn_LogPage"
        Me.Btn_LogPage.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_LogPage.Size = New System.Drawing.Size(233, 44)
        Me.Btn_LogPage.TabIndex = 711
        Me.Btn_LogPage.Text = "日誌"
        Me.Btn_LogPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_LogPage.TextOffset = New System.Drawing.Point(38, 0)
        '
        'Btn_SetupPage
        '
        Me.Btn_SetupPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SetupPage.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_SetupPage.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_SetupPage.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SetupPage.CheckedState.Image = CType(resources.GetObject("resource.Image37"), System.Drawing.Image)
        Me.Guna2Transition1.SetDecoration(Me.Btn_SetupPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SetupPage.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SetupPage.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_SetupPage.ForeColor = System.Drawing.Color.White
        Me.Btn_SetupPage.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_SetupPage.Image = CType(resources.GetObject("Btn_SetupPage.Image"), System.Drawing.Image)
        Me.Btn_SetupPage.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_SetupPage.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_SetupPage.Location = New System.Drawing.Point(3, 153)
        Me.Btn_SetupPage.Name = "Btn_SetupPage"
        Me.Btn_SetupPage.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_SetupPage.Size = New System.Drawing.Size(233, 44)
        Me.Btn_SetupPage.TabIndex = 712
        Me.Btn_SetupPage.Text = "設定"
        Me.Btn_SetupPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_SetupPage.TextOffset = New System.Drawing.Point(38, 0)
        '
        'Pan_CheckTrading
        '
        Me.Pan_CheckTrading.BorderColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Pan_CheckTrading.BorderRadius = 9
        Me.Pan_CheckTrading.BorderThickness = 1
        Me.Pan_CheckTrading.Controls.Add(Me.Lab_CheckTrading)
        Me.Pan_CheckTrading.Controls.Add(Me.Guna2Panel4)
        Me.Guna2Transition1.SetDecoration(Me.Pan_CheckTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Pan_CheckTrading.Location = New System.Drawing.Point(15, 563)
        Me.Pan_CheckTrading.Name = "Pan_CheckTrading"
        Me.Pan_CheckTrading.Size = New System.Drawing.Size(203, 191)
        Me.Pan_CheckTrading.TabIndex = 11478
        Me.Pan_CheckTrading.Visible = False
        '
        'Lab_CheckTrading
        '
        Me.Lab_CheckTrading.AutoSize = False
        Me.Lab_CheckTrading.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_CheckTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_CheckTrading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lab_CheckTrading.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_CheckTrading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_CheckTrading.IsSelectionEnabled = False
        Me.Lab_CheckTrading.Location = New System.Drawing.Point(0, 11)
        Me.Lab_CheckTrading.Name = "Lab_CheckTrading"
        Me.Lab_CheckTrading.Size = New System.Drawing.Size(203, 180)
        Me.Lab_CheckTrading.TabIndex = 11477
        Me.Lab_CheckTrading.Text = "按下【自動交易】按鈕代表您了解並同意使用API的服務應自行承擔所有下單風險。投資人須瞭解電子交易有可能因網路擁塞、網路斷線、斷電或電腦當機 等不可抗力的情" &
    "況， 使用者必須承擔上述風險，JALBEFEN無須對您所發生的任何狀況負擔責任。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_CheckTrading.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_CheckTrading.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Panel4
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.Size = New System.Drawing.Size(203, 11)
        Me.Guna2Panel4.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Start2)
        Me.Guna2Transition1.SetDecoration(Me.Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Panel1.Location = New System.Drawing.Point(0, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(233, 63)
        Me.Panel1.TabIndex = 11476
        '
        'Btn_Start2
        '
        Me.Btn_Start2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Start2.AutoRoundedCorners = True
        Me.Btn_Start2.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Start2.BorderRadius = 17
        Me.Btn_Start2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Start2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Start2.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Start2.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Start2.CheckedState.Image = CType(resources.GetObject("resource.Image38"), System.Drawing.Image)
        Me.Btn_Start2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Start2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Start2.FillColor = System.Drawing.Color.White
        Me.Btn_Start2.FillColor2 = System.Drawing.Color.White
        Me.Btn_Start2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Start2.ForeColor = System.Drawing.Color.Black
        Me.Btn_Start2.Image = CType(resources.GetObject("Btn_Start2.Image"), System.Drawing.Image)
        Me.Btn_Start2.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_Start2.Location = New System.Drawing.Point(15, 13)
        Me.Btn_Start2.Name = "Btn_Start2"
        Me.Btn_Start2.ShadowDecoration.BorderRadius = 17
        Me.Btn_Start2.ShadowDecoration.Enabled = True
        Me.Btn_Start2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Btn_Start2.Size = New System.Drawing.Size(203, 36)
        Me.Btn_Start2.TabIndex = 11473
        Me.Btn_Start2.Text = "已停止交易"
        Me.Btn_Start2.TextOffset = New System.Drawing.Point(-2, 0)
        '
        'Guna2HtmlLabel22
        '
        Me.Guna2HtmlLabel22.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel22.IsSelectionEnabled = False
        Me.Guna2HtmlLabel22.Location = New System.Drawing.Point(12, 123)
        Me.Guna2HtmlLabel22.Name = "Guna2HtmlLabel22"
        Me.Guna2HtmlLabel22.Size = New System.Drawing.Size(62, 17)
        Me.Guna2HtmlLabel22.TabIndex = 11276
        Me.Guna2HtmlLabel22.Text = "Dashboard"
        '
        'Btn_Version
        '
        Me.Btn_Version.BorderRadius = 19
        Me.Btn_Version.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_Version.CheckedState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Version.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Version.CheckedState.Image = CType(resources.GetObject("resource.Image39"), System.Drawing.Image)
        Me.Btn_Version.CustomizableEdges.BottomRight = False
        Me.Btn_Version.CustomizableEdges.TopLeft = False
        Me.Btn_Version.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Version, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Version.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Btn_Version.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Version.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_Version.ForeColor = System.Drawing.Color.White
        Me.Btn_Version.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Btn_Version.Image = CType(resources.GetObject("Btn_Version.Image"), System.Drawing.Image)
        Me.Btn_Version.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Version.ImageOffset = New System.Drawing.Point(6, 0)
        Me.Btn_Version.Location = New System.Drawing.Point(0, 750)
        Me.Btn_Version.Name = "Btn_Version"
        Me.Btn_Version.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_Version.Size = New System.Drawing.Size(233, 44)
        Me.Btn_Version.TabIndex = 717
        Me.Btn_Version.Text = "目前為最新版本"
        Me.Btn_Version.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Version.TextOffset = New System.Drawing.Point(4, 0)
        '
        'pnLogo
        '
        Me.pnLogo.BorderRadius = 22
        Me.pnLogo.Controls.Add(Me.Lab_Title)
        Me.pnLogo.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.pnLogo.CustomizableEdges.BottomLeft = False
        Me.pnLogo.CustomizableEdges.BottomRight = False
        Me.pnLogo.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.pnLogo, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnLogo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLogo.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pnLogo.Location = New System.Drawing.Point(0, 0)
        Me.pnLogo.Name = "pnLogo"
        Me.pnLogo.Size = New System.Drawing.Size(233, 54)
        Me.pnLogo.TabIndex = 0
        '
        'Lab_Title
        '
        Me.Lab_Title.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Title, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Title.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Title.ForeColor = System.Drawing.Color.White
        Me.Lab_Title.IsSelectionEnabled = False
        Me.Lab_Title.Location = New System.Drawing.Point(51, 19)
        Me.Lab_Title.Name = "Lab_Title"
        Me.Lab_Title.Size = New System.Drawing.Size(129, 28)
        Me.Lab_Title.TabIndex = 6
        Me.Lab_Title.Text = "策略交易平台"
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox1.Image = CType(resources.GetObject("Guna2CirclePictureBox1.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(12, 15)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 5
        Me.Guna2CirclePictureBox1.TabStop = False
        '
        'NotificationPaint_Ver
        '
        Me.NotificationPaint_Ver.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.TopLeft
        Me.NotificationPaint_Ver.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.NotificationPaint_Ver.BorderRadius = 9
        Me.NotificationPaint_Ver.FillColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.NotificationPaint_Ver.ForeColor = System.Drawing.Color.Black
        Me.NotificationPaint_Ver.Location = New System.Drawing.Point(168, 13)
        Me.NotificationPaint_Ver.Offset = New System.Drawing.Point(-18, 0)
        Me.NotificationPaint_Ver.Size = New System.Drawing.Size(47, 18)
        Me.NotificationPaint_Ver.TargetControl = Me.Btn_Version
        Me.NotificationPaint_Ver.Text = "v4.0.06"
        '
        'NotificationPaint_Logo
        '
        Me.NotificationPaint_Logo.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.TopLeft
        Me.NotificationPaint_Logo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_Logo.BorderRadius = 8
        Me.NotificationPaint_Logo.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_Logo.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationPaint_Logo.ForeColor = System.Drawing.Color.Black
        Me.NotificationPaint_Logo.Location = New System.Drawing.Point(179, 14)
        Me.NotificationPaint_Logo.Offset = New System.Drawing.Point(-2, -4)
        Me.NotificationPaint_Logo.Size = New System.Drawing.Size(52, 18)
        Me.NotificationPaint_Logo.TargetControl = Me.pnLogo
        Me.NotificationPaint_Logo.Text = "LitePro"
        '
        'NotificationPaint_New
        '
        Me.NotificationPaint_New.Alignment = Guna.UI2.WinForms.Enums.CustomContentAlignment.TopLeft
        Me.NotificationPaint_New.BorderColor = System.Drawing.Color.Transparent
        Me.NotificationPaint_New.BorderRadius = 6
        Me.NotificationPaint_New.FillColor = System.Drawing.Color.Transparent
        Me.NotificationPaint_New.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.NotificationPaint_New.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.NotificationPaint_New.Location = New System.Drawing.Point(199, 1)
        Me.NotificationPaint_New.Offset = New System.Drawing.Point(-2, -5)
        Me.NotificationPaint_New.Size = New System.Drawing.Size(32, 32)
        Me.NotificationPaint_New.TargetControl = Me.Btn_Version
        Me.NotificationPaint_New.Text = "●"
        Me.NotificationPaint_New.Visible = False
        '
        'Timer_ClearMemory
        '
        Me.Timer_ClearMemory.Interval = 10000
        '
        'NotificationPaint_Messages
        '
        Me.NotificationPaint_Messages.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NotificationPaint_Messages.BorderRadius = 8
        Me.NotificationPaint_Messages.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_Messages.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationPaint_Messages.Location = New System.Drawing.Point(22, 5)
        Me.NotificationPaint_Messages.TargetControl = Me.Btn_Msg
        Me.NotificationPaint_Messages.Text = "99"
        Me.NotificationPaint_Messages.Visible = False
        '
        'NotificationPaint_MessagesNotice
        '
        Me.NotificationPaint_MessagesNotice.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.NotificationPaint_MessagesNotice.BorderRadius = 8
        Me.NotificationPaint_MessagesNotice.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_MessagesNotice.Location = New System.Drawing.Point(22, 5)
        Me.NotificationPaint_MessagesNotice.TargetControl = Me.Btn_Notice
        Me.NotificationPaint_MessagesNotice.Text = "99"
        Me.NotificationPaint_MessagesNotice.Visible = False
        '
        'Timer_Disconnect
        '
        Me.Timer_Disconnect.Interval = 5000
        '
        'DragControl2
        '
        Me.DragControl2.ContainerControl = Me
        Me.DragControl2.DockIndicatorTransparencyValue = 0.6R
        Me.DragControl2.TargetControl = Me.Lab_Title
        Me.DragControl2.TransparentWhileDrag = False
        '
        'Timer_ROD_Check
        '
        Me.Timer_ROD_Check.Interval = 1000
        '
        'Timer_GetNewSignal
        '
        Me.Timer_GetNewSignal.Interval = 3000
        '
        'Timer_Create_Check
        '
        Me.Timer_Create_Check.Interval = 1000
        '
        'Guna2HtmlToolTip1
        '
        Me.Guna2HtmlToolTip1.AllowLinksHandling = True
        Me.Guna2HtmlToolTip1.AutoPopDelay = 5000
        Me.Guna2HtmlToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HtmlToolTip1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HtmlToolTip1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlToolTip1.InitialDelay = 200
        Me.Guna2HtmlToolTip1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.Guna2HtmlToolTip1.ReshowDelay = 100
        Me.Guna2HtmlToolTip1.ShowAlways = True
        '
        'Timer_OrderNotSyncToNotice
        '
        Me.Timer_OrderNotSyncToNotice.Interval = 1500
        '
        'Timer_CheckOrderQty
        '
        Me.Timer_CheckOrderQty.Interval = 1500
        '
        'Timer_ReSetMoneymanage
        '
        Me.Timer_ReSetMoneymanage.Interval = 3000
        '
        'Timer_CheckSendOrder
        '
        Me.Timer_CheckSendOrder.Interval = 1500
        '
        'DragControl3
        '
        Me.DragControl3.ContainerControl = Me
        Me.DragControl3.DockIndicatorTransparencyValue = 0.6R
        Me.DragControl3.TargetControl = Me.pnMenu
        Me.DragControl3.TransparentWhileDrag = False
        '
        'Timer_UpdateAcc
        '
        Me.Timer_UpdateAcc.Interval = 2000
        '
        'NotificationPaint_OPCount
        '
        Me.NotificationPaint_OPCount.BorderColor = System.Drawing.Color.Empty
        Me.NotificationPaint_OPCount.BorderRadius = 8
        Me.NotificationPaint_OPCount.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.NotificationPaint_OPCount.Location = New System.Drawing.Point(54, 0)
        Me.NotificationPaint_OPCount.TargetControl = Me.Btn_Account_OP
        Me.NotificationPaint_OPCount.Visible = False
        '
        'Timer_SaveAccQty
        '
        Me.Timer_SaveAccQty.Enabled = True
        Me.Timer_SaveAccQty.Interval = 1000
        '
        'Timer_UpdateStrategy
        '
        Me.Timer_UpdateStrategy.Interval = 3000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Guna2Transition1
        '
        Me.Guna2Transition1.AnimationType = Guna.UI2.AnimatorNS.AnimationType.Transparent
        Me.Guna2Transition1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0.0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0.0!
        Animation1.RotateLimit = 0.0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0.0!
        Animation1.TransparencyCoeff = 1.0!
        Me.Guna2Transition1.DefaultAnimation = Animation1
        '
        'Timer_Runing
        '
        Me.Timer_Runing.Interval = 1000
        '
        'FenriRen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.Controls.Add(Me.pnHome)
        Me.Guna2Transition1.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1280, 800)
        Me.MinimumSize = New System.Drawing.Size(1280, 800)
        Me.Name = "FenriRen"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "策略交易平台LitePro"
        Me.pnHeader.ResumeLayout(False)
        Me.pnHome.ResumeLayout(False)
        Me.pnBody.ResumeLayout(False)
        Me.pnBody_IM.ResumeLayout(False)
        Me.TabControl_Home.ResumeLayout(False)
        Me.首頁.ResumeLayout(False)
        Me.首頁.PerformLayout()
        Me.Guna2Panel35.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.Guna2Panel9.ResumeLayout(False)
        Me.Guna2Panel9.PerformLayout()
        Me.Guna2Panel5.ResumeLayout(False)
        Me.Guna2Panel11.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        Me.TabControl_Signal.ResumeLayout(False)
        Me.訊號圖示.ResumeLayout(False)
        Me.訊號明細.ResumeLayout(False)
        CType(Me.DataGridView_Group_Signal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_GroupList.ResumeLayout(False)
        CType(Me.BindingSource_Group_Signal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel6.ResumeLayout(False)
        Me.Guna2Panel6.PerformLayout()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnAccount.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Guna2Panel12.ResumeLayout(False)
        Me.Panel_TotalStatus.ResumeLayout(False)
        Me.Panel_CheckErrorListSymb.ResumeLayout(False)
        Me.TabControl_Accont.ResumeLayout(False)
        Me.帳戶明細.ResumeLayout(False)
        Me.Guna2Panel13.ResumeLayout(False)
        Me.Guna2Panel13.PerformLayout()
        Me.帳戶圖表.ResumeLayout(False)
        Me.帳戶委託.ResumeLayout(False)
        CType(Me.DataGridView_Account_API, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_OrderNO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.帳戶選擇權.ResumeLayout(False)
        CType(Me.DataGridView_Account_OP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Account_OP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnAccountTable.ResumeLayout(False)
        Me.日誌.ResumeLayout(False)
        Me.日誌.PerformLayout()
        Me.Guna2Panel10.ResumeLayout(False)
        CType(Me.DataGridView_Log, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.設定.ResumeLayout(False)
        Me.設定.PerformLayout()
        Me.FlowLayoutPanel_Setup.ResumeLayout(False)
        Me.Guna2Panel26.ResumeLayout(False)
        Me.Guna2Panel15.ResumeLayout(False)
        Me.Guna2Panel16.ResumeLayout(False)
        Me.Guna2Panel17.ResumeLayout(False)
        Me.Guna2Panel18.ResumeLayout(False)
        Me.Guna2Panel2.ResumeLayout(False)
        Me.Guna2Panel3.ResumeLayout(False)
        Me.Guna2Panel7.ResumeLayout(False)
        Me.Guna2Panel8.ResumeLayout(False)
        Me.Guna2Panel8.PerformLayout()
        Me.Guna2Panel32.ResumeLayout(False)
        Me.Guna2Panel33.ResumeLayout(False)
        Me.Guna2Panel34.ResumeLayout(False)
        Me.Guna2Panel34.PerformLayout()
        Me.Guna2Panel30.ResumeLayout(False)
        Me.Guna2Panel31.ResumeLayout(False)
        Me.Guna2Panel31.PerformLayout()
        Me.Guna2Panel19.ResumeLayout(False)
        Me.Guna2Panel51.ResumeLayout(False)
        Me.Guna2Panel51.PerformLayout()
        Me.版本.ResumeLayout(False)
        Me.版本.PerformLayout()
        Me.Guna2Panel14.ResumeLayout(False)
        Me.策略.ResumeLayout(False)
        Me.策略.PerformLayout()
        Me.Guna2GroupBox1.ResumeLayout(False)
        CType(Me.Pic_StrategyUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel21.ResumeLayout(False)
        Me.Guna2Panel20.ResumeLayout(False)
        CType(Me.DataGridView_STList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConMenuStrip_StrategyList.ResumeLayout(False)
        CType(Me.BindingSource_StrategyList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.淨值.ResumeLayout(False)
        Me.淨值.PerformLayout()
        Me.Guna2Panel36.ResumeLayout(False)
        Me.Guna2Panel22.ResumeLayout(False)
        Me.prPanel.ResumeLayout(False)
        Me.Guna2Panel23.ResumeLayout(False)
        Me.Panel_AccDataDay.ResumeLayout(False)
        Me.prPanel_1.ResumeLayout(False)
        Me.prPanel_1.PerformLayout()
        CType(Me.DataGridView_AccReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_AccReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.新增策略.ResumeLayout(False)
        Me.新增策略.PerformLayout()
        Me.GroupBox_Msg.ResumeLayout(False)
        Me.Guna2Panel27.ResumeLayout(False)
        CType(Me.Guna2PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_SignalSetup.ResumeLayout(False)
        Me.訊號設定1.ResumeLayout(False)
        Me.訊號設定1.PerformLayout()
        Me.Guna2Panel28.ResumeLayout(False)
        CType(Me.DataGridView_SignalSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_SignalSetup.ResumeLayout(False)
        CType(Me.BindingSource_SignalSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.訊號設定2.ResumeLayout(False)
        Me.訊號設定2.PerformLayout()
        Me.Guna2Panel29.ResumeLayout(False)
        Me.TabControl_群組建立條件.ResumeLayout(False)
        Me.群組建立.ResumeLayout(False)
        Me.群組加入.ResumeLayout(False)
        Me.訊號設定3.ResumeLayout(False)
        Me.訊號設定3.PerformLayout()
        Me.設定完畢.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnMenu.ResumeLayout(False)
        Me.pnMenu.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Pan_CheckTrading.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnLogo.ResumeLayout(False)
        Me.pnLogo.PerformLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Acc_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log_Filter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
