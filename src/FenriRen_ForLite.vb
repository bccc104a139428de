Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Timers
Imports System.Windows.Forms.DataVisualization.Charting
Imports Concord.API.Future.Client
Imports Guna
Imports Guna.UI2.WinForms
Imports MaterialSkin
Imports MaterialSkin.Controls
Imports Newtonsoft.Json
Imports WebSocket4Net

Partial Public Class FenriRen

    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Me.TB_SerachStrategy.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.TB_SerachStrategy.ForeColor = System.Drawing.Color.Black
        Me.TB_SerachStrategy.HideSelection = False
        Me.TB_SerachStrategy.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.TB_SerachStrategy.IconLeft = CType(resources.GetObject("TB_SerachStrategy.IconLeft"), System.Drawing.Image)
        Me.TB_SerachStrategy.IconLeftCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachStrategy.IconRightCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SerachStrategy.Location = New System.Drawing.Point(7, 14)
        Me.TB_SerachStrategy.Name = "TB_SerachStrategy"
        Me.TB_SerachStrategy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SerachStrategy.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.TB_SerachStrategy.PlaceholderText = "搜索關鍵字"
        Me.TB_SerachStrategy.SelectedText = ""
        Me.TB_SerachStrategy.ShadowDecoration.Depth = 25
        Me.TB_SerachStrategy.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 2, 4, 4)
        Me.TB_SerachStrategy.Size = New System.Drawing.Size(311, 32)
        Me.TB_SerachStrategy.TabIndex = 752
        Me.TB_SerachStrategy.TextOffset = New System.Drawing.Point(99, 0)
        '
        'Btn_ShortCut
        '
        Me.Btn_ShortCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_ShortCut.CheckedState.Image = CType(resources.GetObject("resource.Image32"), System.Drawing.Image)
        Me.Btn_ShortCut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_ShortCut, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_ShortCut.FillColor = System.Drawing.Color.Transparent
        Me.Btn_ShortCut.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_ShortCut.ForeColor = System.Drawing.Color.White
        Me.Btn_ShortCut.Image = CType(resources.GetObject("Btn_ShortCut.Image"), System.Drawing.Image)
        Me.Btn_ShortCut.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_ShortCut.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_ShortCut.Location = New System.Drawing.Point(986, 7)
        Me.Btn_ShortCut.Name = "Btn_ShortCut"
        Me.Btn_ShortCut.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_ShortCut.Size = New System.Drawing.Size(42, 42)
        Me.Btn_ShortCut.TabIndex = 25
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_ShortCut, "more...")
        '
        'Btn_Msg
        '
        Me.Btn_Msg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Msg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Msg, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Msg.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Msg.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Msg.ForeColor = System.Drawing.Color.White
        Me.Btn_Msg.Image = CType(resources.GetObject("Btn_Msg.Image"), System.Drawing.Image)
        Me.Btn_Msg.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Msg.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Msg.Location = New System.Drawing.Point(848, 7)
        Me.Btn_Msg.Name = "Btn_Msg"
        Me.Btn_Msg.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Msg.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Msg.TabIndex = 5
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Msg, "成交通知")
        '
        'Btn_Notice
        '
        Me.Btn_Notice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Notice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Notice, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Notice.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Notice.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Notice.ForeColor = System.Drawing.Color.White
        Me.Btn_Notice.Image = CType(resources.GetObject("Btn_Notice.Image"), System.Drawing.Image)
        Me.Btn_Notice.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Notice.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Notice.Location = New System.Drawing.Point(894, 7)
        Me.Btn_Notice.Name = "Btn_Notice"
        Me.Btn_Notice.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Notice.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Notice.TabIndex = 4
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Notice, "異常通知")
        '
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.CheckedState.Image = CType(resources.GetObject("resource.Image33"), System.Drawing.Image)
        Me.Btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Close, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Btn_Close.Image = CType(resources.GetObject("Btn_Close.Image"), System.Drawing.Image)
        Me.Btn_Close.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_Close.ImageOffset = New System.Drawing.Point(1, 1)
        Me.Btn_Close.Location = New System.Drawing.Point(940, 7)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_Close.Size = New System.Drawing.Size(42, 42)
        Me.Btn_Close.TabIndex = 3
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Close, "左鍵 : 登出 | 右鍵 : 最小化")
        '
        'Elipse1
        '
        Me.Elipse1.BorderRadius = 30
        Me.Elipse1.TargetControl = Me
        '
        'pnHome
        '
        Me.pnHome.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.pnHome.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.pnHome.BorderRadius = 22
        Me.pnHome.BorderThickness = 2
        Me.pnHome.Controls.Add(Me.pnBody)
        Me.pnHome.Controls.Add(Me.pnMenu)
        Me.Guna2Transition1.SetDecoration(Me.pnHome, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnHome.Location = New System.Drawing.Point(0, 0)
        Me.pnHome.Name = "pnHome"
        Me.pnHome.Size = New System.Drawing.Size(1280, 800)
        Me.pnHome.TabIndex = 0
        '
        'pnBody
        '
        Me.pnBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnBody.BackColor = System.Drawing.Color.Transparent
        Me.pnBody.BorderRadius = 20
        Me.pnBody.Controls.Add(Me.pnBody_IM)
        Me.pnBody.Controls.Add(Me.pnHeader)
        Me.Guna2Transition1.SetDecoration(Me.pnBody, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnBody.Location = New System.Drawing.Point(237, 3)
        Me.pnBody.Name = "pnBody"
        Me.pnBody.Size = New System.Drawing.Size(1040, 794)
        Me.pnBody.TabIndex = 4
        Me.pnBody.UseTransparentBackground = True
        '
        'pnBody_IM
        '
        Me.pnBody_IM.BorderRadius = 19
        Me.pnBody_IM.Controls.Add(Me.TabControl_Home)
        Me.pnBody_IM.CustomizableEdges.BottomLeft = False
        Me.pnBody_IM.CustomizableEdges.TopLeft = False
        Me.pnBody_IM.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.pnBody_IM, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnBody_IM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnBody_IM.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnBody_IM.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnBody_IM.Location = New System.Drawing.Point(0, 54)
        Me.pnBody_IM.Name = "pnBody_IM"
        Me.pnBody_IM.Size = New System.Drawing.Size(1040, 740)
        Me.pnBody_IM.TabIndex = 7
        '
        'TabControl_Home
        '
        Me.TabControl_Home.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Home.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.Controls.Add(Me.首頁)
        Me.TabControl_Home.Controls.Add(Me.日誌)
        Me.TabControl_Home.Controls.Add(Me.設定)
        Me.TabControl_Home.Controls.Add(Me.版本)
        Me.TabControl_Home.Controls.Add(Me.策略)
        Me.TabControl_Home.Controls.Add(Me.淨值)
        Me.TabControl_Home.Controls.Add(Me.新增策略)
        Me.Guna2Transition1.SetDecoration(Me.TabControl_Home, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControl_Home.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControl_Home.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControl_Home.IsShowCloseBtn = False
        Me.TabControl_Home.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl_Home.Location = New System.Drawing.Point(1, 0)
        Me.TabControl_Home.Name = "TabControl_Home"
        Me.TabControl_Home.SelectedIndex = 0
        Me.TabControl_Home.Size = New System.Drawing.Size(1035, 732)
        Me.TabControl_Home.TabIndex = 720
        Me.TabControl_Home.UncloseTabIndexs = Nothing
        '
        '首頁
        '
        Me.首頁.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.首頁.Controls.Add(Me.Guna2Panel35)
        Me.首頁.Controls.Add(Me.FlowLayoutPanel2)
        Me.首頁.Controls.Add(Me.Guna2Panel9)
        Me.首頁.Controls.Add(Me.Guna2Panel5)
        Me.首頁.Controls.Add(Me.Guna2Panel6)
        Me.首頁.Controls.Add(Me.PnAccount)
        Me.首頁.Controls.Add(Me.Guna2Separator2)
        Me.首頁.Controls.Add(Me.Guna2HtmlLabel8)
        Me.首頁.Controls.Add(Me.Label3)
        Me.Guna2Transition1.SetDecoration(Me.首頁, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.首頁.Location = New System.Drawing.Point(4, 5)
        Me.首頁.Name = "首頁"
        Me.首頁.Padding = New System.Windows.Forms.Padding(3)
        Me.首頁.Size = New System.Drawing.Size(1027, 723)
        Me.首頁.TabIndex = 0
        '
        'Guna2Panel35
        '
        Me.Guna2Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel35.BorderRadius = 6
        Me.Guna2Panel35.BorderThickness = 1
        Me.Guna2Panel35.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Guna2Panel35.Controls.Add(Me.Btn_AccProfitPage)
        Me.Guna2Panel35.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel35.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel35.Location = New System.Drawing.Point(903, 17)
        Me.Guna2Panel35.Name = "Guna2Panel35"
        Me.Guna2Panel35.ShadowDecoration.Enabled = True
        Me.Guna2Panel35.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Guna2Panel35.Size = New System.Drawing.Size(103, 36)
        Me.Guna2Panel35.TabIndex = 11479
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.AutoSize = False
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2HtmlLabel16.IsSelectionEnabled = False
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(7, 11)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(52, 18)
        Me.Guna2HtmlLabel16.TabIndex = 11286
        Me.Guna2HtmlLabel16.Text = "我的淨值"
        Me.Guna2HtmlLabel16.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel16.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_AccProfitPage
        '
        Me.Btn_AccProfitPage.BorderRadius = 6
        Me.Btn_AccProfitPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AccProfitPage.CustomizableEdges.BottomLeft = False
        Me.Btn_AccProfitPage.CustomizableEdges.TopLeft = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_AccProfitPage, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_AccProfitPage.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_AccProfitPage.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_AccProfitPage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_AccProfitPage.ForeColor = System.Drawing.Color.White
        Me.Btn_AccProfitPage.Image = CType(resources.GetObject("Btn_AccProfitPage.Image"), System.Drawing.Image)
        Me.Btn_AccProfitPage.Location = New System.Drawing.Point(65, 0)
        Me.Btn_AccProfitPage.Name = "Btn_AccProfitPage"
        Me.Btn_AccProfitPage.Size = New System.Drawing.Size(38, 36)
        Me.Btn_AccProfitPage.TabIndex = 11283
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Btn_eToro)
        Me.FlowLayoutPanel2.Controls.Add(Me.Btn_Issimulation)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(75, 2)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(352, 42)
        Me.FlowLayoutPanel2.TabIndex = 11478
        '
        'Btn_eToro
        '
        Me.Btn_eToro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_eToro.AutoRoundedCorners = True
        Me.Btn_eToro.BackColor = System.Drawing.Color.Transparent
        Me.Btn_eToro.BorderRadius = 11
        Me.Btn_eToro.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_eToro.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_eToro.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_eToro.CheckedState.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.Btn_eToro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_eToro.CustomizableEdges.BottomLeft = False
        Me.Btn_eToro.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_eToro, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_eToro.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_eToro.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(9, Byte), Integer), CType(CType(6, Byte), Integer))
        Me.Btn_eToro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_eToro.ForeColor = System.Drawing.Color.White
        Me.Btn_eToro.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Btn_eToro.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_eToro.Location = New System.Drawing.Point(3, 3)
        Me.Btn_eToro.Name = "Btn_eToro"
        Me.Btn_eToro.ShadowDecoration.BorderRadius = 12
        Me.Btn_eToro.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_eToro.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_eToro.ShadowDecoration.Enabled = True
        Me.Btn_eToro.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_eToro.Size = New System.Drawing.Size(77, 24)
        Me.Btn_eToro.TabIndex = 11474
        Me.Btn_eToro.Text = "eModule"
        Me.Btn_eToro.TextOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_eToro.Visible = False
        '
        'Btn_Issimulation
        '
        Me.Btn_Issimulation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Issimulation.AutoRoundedCorners = True
        Me.Btn_Issimulation.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Issimulation.BorderRadius = 11
        Me.Btn_Issimulation.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Issimulation.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Issimulation.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Issimulation.CheckedState.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        Me.Btn_Issimulation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Issimulation.CustomizableEdges.BottomLeft = False
        Me.Btn_Issimulation.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Issimulation, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Issimulation.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Issimulation.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(9, Byte), Integer), CType(CType(6, Byte), Integer))
        Me.Btn_Issimulation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Issimulation.ForeColor = System.Drawing.Color.White
        Me.Btn_Issimulation.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Btn_Issimulation.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_Issimulation.Location = New System.Drawing.Point(86, 3)
        Me.Btn_Issimulation.Name = "Btn_Issimulation"
        Me.Btn_Issimulation.ShadowDecoration.BorderRadius = 12
        Me.Btn_Issimulation.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_Issimulation.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_Issimulation.ShadowDecoration.Enabled = True
        Me.Btn_Issimulation.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Issimulation.Size = New System.Drawing.Size(118, 24)
        Me.Btn_Issimulation.TabIndex = 11475
        Me.Btn_Issimulation.Text = "訊號含模擬單"
        Me.Btn_Issimulation.TextOffset = New System.Drawing.Point(-2, 0)
        Me.Btn_Issimulation.Visible = False
        '
        'Guna2Panel9
        '
        Me.Guna2Panel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel9.BackgroundImage = CType(resources.GetObject("Guna2Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel9.BorderRadius = 9
        Me.Guna2Panel9.BorderThickness = 1
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2Panel9.Controls.Add(Me.ShowBtn_StopLossMoney_USD)
        Me.Guna2Panel9.Controls.Add(Me.ShowBtn_StopWinMoney_USD)
        Me.Guna2Panel9.Controls.Add(Me.ShowBtn_StopLossMoney_TWD)
        Me.Guna2Panel9.Controls.Add(Me.ShowBtn_StopWinMoney_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_StopLossMoney_USD)
        Me.Guna2Panel9.Controls.Add(Me.Tag_StopLoss_USD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_StopWinMoney_USD)
        Me.Guna2Panel9.Controls.Add(Me.Tag_StopWin_USD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_SumProfit_USD)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel47)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_Profit_USD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_Money_USD)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel52)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel83)
        Me.Guna2Panel9.Controls.Add(Me.Lab_StopLossMoney_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Tag_StopLoss_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_StopWinMoney_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Tag_StopWin_TWD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_SumProfit_NTD)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2Panel9.Controls.Add(Me.Guna2Separator5)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel23)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel17)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_Profit_NTD)
        Me.Guna2Panel9.Controls.Add(Me.Lab_Acc_Money_NTD)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2Panel9.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel9, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel9.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel9.Location = New System.Drawing.Point(776, 371)
        Me.Guna2Panel9.Name = "Guna2Panel9"
        Me.Guna2Panel9.ShadowDecoration.BorderRadius = 12
        Me.Guna2Panel9.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel9.Size = New System.Drawing.Size(255, 346)
        Me.Guna2Panel9.TabIndex = 11270
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel11.IsSelectionEnabled = False
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(45, 19)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(187, 17)
        Me.Guna2HtmlLabel11.TabIndex = 11357
        Me.Guna2HtmlLabel11.Text = "(非即時訊息，詳情請至劵商平台查詢)"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel5.IsSelectionEnabled = False
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(44, 186)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(190, 17)
        Me.Guna2HtmlLabel5.TabIndex = 11356
        Me.Guna2HtmlLabel5.Text = "(美金、日、港.等外幣約當台幣之總和)"
        '
        'ShowBtn_StopLossMoney_USD
        '
        Me.ShowBtn_StopLossMoney_USD.BackColor = System.Drawing.Color.Transparent
        Me.ShowBtn_StopLossMoney_USD.BorderRadius = 6
        Me.ShowBtn_StopLossMoney_USD.Checked = True
        Me.ShowBtn_StopLossMoney_USD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ShowBtn_StopLossMoney_USD.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopLossMoney_USD.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Guna2Transition1.SetDecoration(Me.ShowBtn_StopLossMoney_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ShowBtn_StopLossMoney_USD.FillColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ShowBtn_StopLossMoney_USD.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopLossMoney_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ShowBtn_StopLossMoney_USD.ForeColor = System.Drawing.Color.Black
        Me.ShowBtn_StopLossMoney_USD.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ShowBtn_StopLossMoney_USD.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.ShowBtn_StopLossMoney_USD.Location = New System.Drawing.Point(173, 309)
        Me.ShowBtn_StopLossMoney_USD.Name = "ShowBtn_StopLossMoney_USD"
        Me.ShowBtn_StopLossMoney_USD.ShadowDecoration.BorderRadius = 9
        Me.ShowBtn_StopLossMoney_USD.ShadowDecoration.Enabled = True
        Me.ShowBtn_StopLossMoney_USD.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ShowBtn_StopLossMoney_USD.Size = New System.Drawing.Size(62, 20)
        Me.ShowBtn_StopLossMoney_USD.TabIndex = 11355
        Me.ShowBtn_StopLossMoney_USD.Text = "停用"
        Me.ShowBtn_StopLossMoney_USD.TextOffset = New System.Drawing.Point(1, 0)
        Me.ShowBtn_StopLossMoney_USD.Visible = False
        '
        'ShowBtn_StopWinMoney_USD
        '
        Me.ShowBtn_StopWinMoney_USD.BackColor = System.Drawing.Color.Transparent
        Me.ShowBtn_StopWinMoney_USD.BorderRadius = 6
        Me.ShowBtn_StopWinMoney_USD.Checked = True
        Me.ShowBtn_StopWinMoney_USD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ShowBtn_StopWinMoney_USD.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopWinMoney_USD.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Guna2Transition1.SetDecoration(Me.ShowBtn_StopWinMoney_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ShowBtn_StopWinMoney_USD.FillColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ShowBtn_StopWinMoney_USD.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopWinMoney_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ShowBtn_StopWinMoney_USD.ForeColor = System.Drawing.Color.Black
        Me.ShowBtn_StopWinMoney_USD.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ShowBtn_StopWinMoney_USD.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.ShowBtn_StopWinMoney_USD.Location = New System.Drawing.Point(173, 283)
        Me.ShowBtn_StopWinMoney_USD.Name = "ShowBtn_StopWinMoney_USD"
        Me.ShowBtn_StopWinMoney_USD.ShadowDecoration.BorderRadius = 9
        Me.ShowBtn_StopWinMoney_USD.ShadowDecoration.Enabled = True
        Me.ShowBtn_StopWinMoney_USD.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ShowBtn_StopWinMoney_USD.Size = New System.Drawing.Size(62, 20)
        Me.ShowBtn_StopWinMoney_USD.TabIndex = 11354
        Me.ShowBtn_StopWinMoney_USD.Text = "停用"
        Me.ShowBtn_StopWinMoney_USD.TextOffset = New System.Drawing.Point(1, 0)
        Me.ShowBtn_StopWinMoney_USD.Visible = False
        '
        'ShowBtn_StopLossMoney_TWD
        '
        Me.ShowBtn_StopLossMoney_TWD.BackColor = System.Drawing.Color.Transparent
        Me.ShowBtn_StopLossMoney_TWD.BorderRadius = 6
        Me.ShowBtn_StopLossMoney_TWD.Checked = True
        Me.ShowBtn_StopLossMoney_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ShowBtn_StopLossMoney_TWD.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopLossMoney_TWD.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Guna2Transition1.SetDecoration(Me.ShowBtn_StopLossMoney_TWD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ShowBtn_StopLossMoney_TWD.FillColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ShowBtn_StopLossMoney_TWD.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopLossMoney_TWD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ShowBtn_StopLossMoney_TWD.ForeColor = System.Drawing.Color.Black
        Me.ShowBtn_StopLossMoney_TWD.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ShowBtn_StopLossMoney_TWD.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.ShowBtn_StopLossMoney_TWD.Location = New System.Drawing.Point(173, 142)
        Me.ShowBtn_StopLossMoney_TWD.Name = "ShowBtn_StopLossMoney_TWD"
        Me.ShowBtn_StopLossMoney_TWD.ShadowDecoration.BorderRadius = 9
        Me.ShowBtn_StopLossMoney_TWD.ShadowDecoration.Enabled = True
        Me.ShowBtn_StopLossMoney_TWD.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ShowBtn_StopLossMoney_TWD.Size = New System.Drawing.Size(62, 20)
        Me.ShowBtn_StopLossMoney_TWD.TabIndex = 11353
        Me.ShowBtn_StopLossMoney_TWD.Text = "停用"
        Me.ShowBtn_StopLossMoney_TWD.TextOffset = New System.Drawing.Point(1, 0)
        Me.ShowBtn_StopLossMoney_TWD.Visible = False
        '
        'ShowBtn_StopWinMoney_TWD
        '
        Me.ShowBtn_StopWinMoney_TWD.BackColor = System.Drawing.Color.Transparent
        Me.ShowBtn_StopWinMoney_TWD.BorderRadius = 6
        Me.ShowBtn_StopWinMoney_TWD.Checked = True
        Me.ShowBtn_StopWinMoney_TWD.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ShowBtn_StopWinMoney_TWD.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopWinMoney_TWD.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Guna2Transition1.SetDecoration(Me.ShowBtn_StopWinMoney_TWD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ShowBtn_StopWinMoney_TWD.FillColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.ShowBtn_StopWinMoney_TWD.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ShowBtn_StopWinMoney_TWD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ShowBtn_StopWinMoney_TWD.ForeColor = System.Drawing.Color.Black
        Me.ShowBtn_StopWinMoney_TWD.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ShowBtn_StopWinMoney_TWD.ImageOffset = New System.Drawing.Point(-2, 0)
        Me.ShowBtn_StopWinMoney_TWD.Location = New System.Drawing.Point(173, 116)
        Me.ShowBtn_StopWinMoney_TWD.Name = "ShowBtn_StopWinMoney_TWD"
        Me.ShowBtn_StopWinMoney_TWD.ShadowDecoration.BorderRadius = 9
        Me.ShowBtn_StopWinMoney_TWD.ShadowDecoration.Enabled = True
        Me.ShowBtn_StopWinMoney_TWD.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ShowBtn_StopWinMoney_TWD.Size = New System.Drawing.Size(62, 20)
        Me.ShowBtn_StopWinMoney_TWD.TabIndex = 11352
        Me.ShowBtn_StopWinMoney_TWD.Text = "停用"
        Me.ShowBtn_StopWinMoney_TWD.TextOffset = New System.Drawing.Point(1, 0)
        Me.ShowBtn_StopWinMoney_TWD.Visible = False
        '
        'Lab_StopLossMoney_USD
        '
        Me.Lab_StopLossMoney_USD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_StopLossMoney_USD.AutoSize = False
        Me.Lab_StopLossMoney_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_StopLossMoney_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_StopLossMoney_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_StopLossMoney_USD.ForeColor = System.Drawing.Color.Black
        Me.Lab_StopLossMoney_USD.IsSelectionEnabled = False
        Me.Lab_StopLossMoney_USD.Location = New System.Drawing.Point(93, 311)
        Me.Lab_StopLossMoney_USD.Name = "Lab_StopLossMoney_USD"
        Me.Lab_StopLossMoney_USD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_StopLossMoney_USD.TabIndex = 11306
        Me.Lab_StopLossMoney_USD.Text = "停用"
        Me.Lab_StopLossMoney_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Tag_StopLoss_USD
        '
        Me.Tag_StopLoss_USD.AutoSize = False
        Me.Tag_StopLoss_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Tag_StopLoss_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Tag_StopLoss_USD.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tag_StopLoss_USD.ForeColor = System.Drawing.Color.Black
        Me.Tag_StopLoss_USD.IsSelectionEnabled = False
        Me.Tag_StopLoss_USD.Location = New System.Drawing.Point(16, 310)
        Me.Tag_StopLoss_USD.Name = "Tag_StopLoss_USD"
        Me.Tag_StopLoss_USD.Size = New System.Drawing.Size(74, 19)
        Me.Tag_StopLoss_USD.TabIndex = 11305
        Me.Tag_StopLoss_USD.Text = "預估停損 :"
        Me.Tag_StopLoss_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_StopWinMoney_USD
        '
        Me.Lab_StopWinMoney_USD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_StopWinMoney_USD.AutoSize = False
        Me.Lab_StopWinMoney_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_StopWinMoney_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_StopWinMoney_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_StopWinMoney_USD.ForeColor = System.Drawing.Color.Black
        Me.Lab_StopWinMoney_USD.IsSelectionEnabled = False
        Me.Lab_StopWinMoney_USD.Location = New System.Drawing.Point(93, 285)
        Me.Lab_StopWinMoney_USD.Name = "Lab_StopWinMoney_USD"
        Me.Lab_StopWinMoney_USD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_StopWinMoney_USD.TabIndex = 11304
        Me.Lab_StopWinMoney_USD.Text = "停用"
        Me.Lab_StopWinMoney_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Tag_StopWin_USD
        '
        Me.Tag_StopWin_USD.AutoSize = False
        Me.Tag_StopWin_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Tag_StopWin_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Tag_StopWin_USD.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tag_StopWin_USD.ForeColor = System.Drawing.Color.Black
        Me.Tag_StopWin_USD.IsSelectionEnabled = False
        Me.Tag_StopWin_USD.Location = New System.Drawing.Point(16, 285)
        Me.Tag_StopWin_USD.Name = "Tag_StopWin_USD"
        Me.Tag_StopWin_USD.Size = New System.Drawing.Size(74, 19)
        Me.Tag_StopWin_USD.TabIndex = 11303
        Me.Tag_StopWin_USD.Text = "停利金額 :"
        Me.Tag_StopWin_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_Acc_SumProfit_USD
        '
        Me.Lab_Acc_SumProfit_USD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Acc_SumProfit_USD.AutoSize = False
        Me.Lab_Acc_SumProfit_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Acc_SumProfit_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Acc_SumProfit_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Acc_SumProfit_USD.ForeColor = System.Drawing.Color.Black
        Me.Lab_Acc_SumProfit_USD.IsSelectionEnabled = False
        Me.Lab_Acc_SumProfit_USD.Location = New System.Drawing.Point(93, 261)
        Me.Lab_Acc_SumProfit_USD.Name = "Lab_Acc_SumProfit_USD"
        Me.Lab_Acc_SumProfit_USD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_Acc_SumProfit_USD.TabIndex = 11302
        Me.Lab_Acc_SumProfit_USD.Text = "0"
        Me.Lab_Acc_SumProfit_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Lab_Acc_SumProfit_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Lab_Acc_SumProfit_USD, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Guna2HtmlLabel47
        '
        Me.Guna2HtmlLabel47.AutoSize = False
        Me.Guna2HtmlLabel47.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel47, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel47.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel47.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel47.IsSelectionEnabled = False
        Me.Guna2HtmlLabel47.Location = New System.Drawing.Point(16, 260)
        Me.Guna2HtmlLabel47.Name = "Guna2HtmlLabel47"
        Me.Guna2HtmlLabel47.Size = New System.Drawing.Size(74, 19)
        Me.Guna2HtmlLabel47.TabIndex = 11301
        Me.Guna2HtmlLabel47.Text = "累計盈虧 :"
        Me.Guna2HtmlLabel47.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Guna2HtmlLabel47, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Lab_Acc_Profit_USD
        '
        Me.Lab_Acc_Profit_USD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Acc_Profit_USD.AutoSize = False
        Me.Lab_Acc_Profit_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Acc_Profit_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Acc_Profit_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Acc_Profit_USD.ForeColor = System.Drawing.Color.Black
        Me.Lab_Acc_Profit_USD.IsSelectionEnabled = False
        Me.Lab_Acc_Profit_USD.Location = New System.Drawing.Point(93, 236)
        Me.Lab_Acc_Profit_USD.Name = "Lab_Acc_Profit_USD"
        Me.Lab_Acc_Profit_USD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_Acc_Profit_USD.TabIndex = 11300
        Me.Lab_Acc_Profit_USD.Text = "0"
        Me.Lab_Acc_Profit_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Lab_Acc_Profit_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Lab_Acc_Profit_USD, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Lab_Acc_Money_USD
        '
        Me.Lab_Acc_Money_USD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Acc_Money_USD.AutoSize = False
        Me.Lab_Acc_Money_USD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Acc_Money_USD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Acc_Money_USD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Acc_Money_USD.ForeColor = System.Drawing.Color.Black
        Me.Lab_Acc_Money_USD.IsSelectionEnabled = False
        Me.Lab_Acc_Money_USD.Location = New System.Drawing.Point(93, 210)
        Me.Lab_Acc_Money_USD.Name = "Lab_Acc_Money_USD"
        Me.Lab_Acc_Money_USD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_Acc_Money_USD.TabIndex = 11299
        Me.Lab_Acc_Money_USD.Text = "0"
        Me.Lab_Acc_Money_USD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        Me.Lab_Acc_Money_USD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Lab_Acc_Money_USD, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Guna2HtmlLabel52
        '
        Me.Guna2HtmlLabel52.AutoSize = False
        Me.Guna2HtmlLabel52.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel52, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel52.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel52.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel52.IsSelectionEnabled = False
        Me.Guna2HtmlLabel52.Location = New System.Drawing.Point(16, 210)
        Me.Guna2HtmlLabel52.Name = "Guna2HtmlLabel52"
        Me.Guna2HtmlLabel52.Size = New System.Drawing.Size(74, 19)
        Me.Guna2HtmlLabel52.TabIndex = 11297
        Me.Guna2HtmlLabel52.Text = "權益總數 :"
        Me.Guna2HtmlLabel52.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Guna2HtmlLabel52, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Guna2HtmlLabel83
        '
        Me.Guna2HtmlLabel83.AutoSize = False
        Me.Guna2HtmlLabel83.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel83, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel83.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel83.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel83.IsSelectionEnabled = False
        Me.Guna2HtmlLabel83.Location = New System.Drawing.Point(16, 235)
        Me.Guna2HtmlLabel83.Name = "Guna2HtmlLabel83"
        Me.Guna2HtmlLabel83.Size = New System.Drawing.Size(74, 19)
        Me.Guna2HtmlLabel83.TabIndex = 11298
        Me.Guna2HtmlLabel83.Text = "未平損益 :"
        Me.Guna2HtmlLabel83.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Guna2HtmlLabel83, "非即時訊息，詳情請至劵商平台查詢")
        '
        'Lab_StopLossMoney_TWD
        '
        Me.Lab_StopLossMoney_TWD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_StopLossMoney_TWD.AutoSize = False
        Me.Lab_StopLossMoney_TWD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_StopLossMoney_TWD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_StopLossMoney_TWD.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_StopLossMoney_TWD.ForeColor = System.Drawing.Color.Black
        Me.Lab_StopLossMoney_TWD.IsSelectionEnabled = False
        Me.Lab_StopLossMoney_TWD.Location = New System.Drawing.Point(93, 144)
        Me.Lab_StopLossMoney_TWD.Name = "Lab_StopLossMoney_TWD"
        Me.Lab_StopLossMoney_TWD.Size = New System.Drawing.Size(138, 18)
        Me.Lab_StopLossMoney_TWD.TabIndex = 11296
        Me.Lab_StopLossMoney_TWD.Text = "停用"
        Me.Lab_StopLossMoney_TWD.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Tag_StopLoss_TWD
        '
        Me.Tag_StopLoss_TWD.AutoSize = False
        Me.Tag_StopLoss_TWD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Tag_StopLoss_TWD, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Tag_StopLoss_TWD.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Tag_StopLoss_TWD.ForeColor = System.Drawing.Color.Black
        Me.Tag_StopLoss_TWD.IsSelectionEnabled = False
        Me.Tag_StopLoss_TWD.Location = New System.Drawing.Point(17, 143)
        Me.Tag_StopLoss_TWD.Name = "Tag_StopLoss_TWD"
        Me.Tag_StopLoss_TWD.Size = New System.Drawing.Size(74, 19)
        Me.Tag_StopLoss_TWD.TabIndex = 11295
        Me.Tag_StopLoss_TWD.Text = "預估停損 :"
        Me.Tag_StopLoss_TWD.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Lab_StopWinMoney_TWD
        '
        Me.Lab_StopWinMoney_TWD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_StopWinMoney_TWD.AutoSize = False
        Me.Lab_StopWinMoney_TWD.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_StopWinMoney_TWD, Guna.UI2.AnimatorNS.DecorationType.None)
    End Sub

End Class
