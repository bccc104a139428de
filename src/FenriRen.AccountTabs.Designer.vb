Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        Me.Guna2Transition1.SetDecoration(Me.Btn_TotalStatus, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TotalStatus.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_TotalStatus.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Btn_TotalStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_TotalStatus.ForeColor = System.Drawing.Color.White
        Me.Btn_TotalStatus.Image = CType(resources.GetObject("Btn_TotalStatus.Image"), System.Drawing.Image)
        Me.Btn_TotalStatus.Location = New System.Drawing.Point(65, 0)
        Me.Btn_TotalStatus.Name = "Btn_TotalStatus"
        Me.Btn_TotalStatus.Size = New System.Drawing.Size(38, 36)
        Me.Btn_TotalStatus.TabIndex = 11283
        Me.Panel_CheckErrorListSymb.BackColor = System.Drawing.Color.Transparent
        Me.Panel_CheckErrorListSymb.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_CheckErrorListSymb.BorderRadius = 6
        Me.Panel_CheckErrorListSymb.Controls.Add(Me.Lab_AccErrorListFun)
        Me.Panel_CheckErrorListSymb.Controls.Add(Me.Btn_AccErrorListFun)
        Me.Guna2Transition1.SetDecoration(Me.Panel_CheckErrorListSymb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Panel_CheckErrorListSymb.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel_CheckErrorListSymb.Location = New System.Drawing.Point(18, 3)
        Me.Panel_CheckErrorListSymb.Name = "Panel_CheckErrorListSymb"
        Me.Panel_CheckErrorListSymb.ShadowDecoration.Enabled = True
        Me.Panel_CheckErrorListSymb.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.Panel_CheckErrorListSymb.Size = New System.Drawing.Size(103, 36)
        Me.Panel_CheckErrorListSymb.TabIndex = 11361
        Me.Panel_CheckErrorListSymb.Visible = False
        Me.Lab_AccErrorListFun.AutoSize = False
        Me.Lab_AccErrorListFun.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Lab_AccErrorListFun, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AccErrorListFun.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_AccErrorListFun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Lab_AccErrorListFun.IsSelectionEnabled = False
        Me.Lab_AccErrorListFun.Location = New System.Drawing.Point(7, 11)
        Me.Lab_AccErrorListFun.Name = "Lab_AccErrorListFun"
        Me.Lab_AccErrorListFun.Size = New System.Drawing.Size(52, 18)
        Me.Lab_AccErrorListFun.TabIndex = 11286
        Me.Lab_AccErrorListFun.Text = "檢視異常"
        Me.Lab_AccErrorListFun.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_AccErrorListFun.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Btn_AccErrorListFun.BorderRadius = 6
        Me.Btn_AccErrorListFun.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_AccErrorListFun.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Btn_AccErrorListFun.CheckedState.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        Me.Btn_AccErrorListFun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AccErrorListFun.CustomizableEdges.BottomLeft = False
        Me.Btn_AccErrorListFun.CustomizableEdges.TopLeft = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_AccErrorListFun, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_AccErrorListFun.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_AccErrorListFun.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_AccErrorListFun.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_AccErrorListFun.ForeColor = System.Drawing.Color.White
        Me.Btn_AccErrorListFun.Image = CType(resources.GetObject("Btn_AccErrorListFun.Image"), System.Drawing.Image)
        Me.Btn_AccErrorListFun.Location = New System.Drawing.Point(65, 0)
        Me.Btn_AccErrorListFun.Name = "Btn_AccErrorListFun"
        Me.Btn_AccErrorListFun.Size = New System.Drawing.Size(38, 36)
        Me.Btn_AccErrorListFun.TabIndex = 11283
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_AccErrorListFun, "顯示部位不一致的所有商品清單")
        Me.TabControl_Accont.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.BorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.Controls.Add(Me.帳戶明細)
        Me.TabControl_Accont.Controls.Add(Me.帳戶圖表)
        Me.TabControl_Accont.Controls.Add(Me.帳戶委託)
        Me.TabControl_Accont.Controls.Add(Me.帳戶選擇權)
        Me.Guna2Transition1.SetDecoration(Me.TabControl_Accont, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControl_Accont.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControl_Accont.IsShowCloseBtn = False
        Me.TabControl_Accont.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl_Accont.Location = New System.Drawing.Point(15, 54)
        Me.TabControl_Accont.Name = "TabControl_Accont"
        Me.TabControl_Accont.SelectedIndex = 0
        Me.TabControl_Accont.Size = New System.Drawing.Size(740, 228)
        Me.TabControl_Accont.TabIndex = 11267
        Me.TabControl_Accont.UncloseTabIndexs = Nothing
        Me.帳戶明細.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.帳戶明細.Controls.Add(Me.Guna2Panel13)
        Me.帳戶明細.Controls.Add(Me.FlowLayoutPanel_Account_List)
        Me.帳戶明細.Controls.Add(Me.Guna2VScrollBar_Account_List)
        Me.Guna2Transition1.SetDecoration(Me.帳戶明細, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.帳戶明細.ForeColor = System.Drawing.Color.Black
        Me.帳戶明細.Location = New System.Drawing.Point(4, 5)
        Me.帳戶明細.Name = "帳戶明細"
        Me.帳戶明細.Padding = New System.Windows.Forms.Padding(3)
        Me.帳戶明細.Size = New System.Drawing.Size(732, 219)
        Me.帳戶明細.TabIndex = 1
        Me.Guna2Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel13.BackgroundImage = CType(resources.GetObject("Guna2Panel13.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel13.BorderRadius = 6
        Me.Guna2Panel13.Controls.Add(Me.Btn_更新時間_Dn)
        Me.Guna2Panel13.Controls.Add(Me.Btn_更新時間_Up)
        Me.Guna2Panel13.Controls.Add(Me.Btn_庫存_Dn)
        Me.Guna2Panel13.Controls.Add(Me.Btn_庫存_Up)
        Me.Guna2Panel13.Controls.Add(Me.Btn_訊號_Dn)
        Me.Guna2Panel13.Controls.Add(Me.Btn_訊號_Up)
        Me.Guna2Panel13.Controls.Add(Me.Btn_均價_Dn)
        Me.Guna2Panel13.Controls.Add(Me.Btn_均價_Up)
        Me.Guna2Panel13.Controls.Add(Me.Btn_代碼_Dn)
        Me.Guna2Panel13.Controls.Add(Me.Btn_代碼_Up)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel31)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel51)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel37)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel50)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel35)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel36)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel34)
        Me.Guna2Panel13.Controls.Add(Me.Guna2HtmlLabel53)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel13.Location = New System.Drawing.Point(7, 0)
        Me.Guna2Panel13.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Guna2Panel13.Name = "Guna2Panel13"
        Me.Guna2Panel13.ShadowDecoration.Depth = 6
        Me.Guna2Panel13.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2Panel13.Size = New System.Drawing.Size(702, 54)
        Me.Guna2Panel13.TabIndex = 21
        Me.Btn_更新時間_Dn.BackColor = System.Drawing.Color.Transparent
        Me.Btn_更新時間_Dn.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_更新時間_Dn.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_更新時間_Dn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_更新時間_Dn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_更新時間_Dn.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Dn.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Dn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_更新時間_Dn.ForeColor = System.Drawing.Color.White
        Me.Btn_更新時間_Dn.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Dn.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Dn.HoverState.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        Me.Btn_更新時間_Dn.Image = CType(resources.GetObject("Btn_更新時間_Dn.Image"), System.Drawing.Image)
        Me.Btn_更新時間_Dn.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_更新時間_Dn.Location = New System.Drawing.Point(497, 24)
        Me.Btn_更新時間_Dn.Name = "Btn_更新時間_Dn"
        Me.Btn_更新時間_Dn.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Dn.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_更新時間_Dn.Size = New System.Drawing.Size(24, 10)
        Me.Btn_更新時間_Dn.TabIndex = 11380
        Me.Btn_更新時間_Dn.Text = "Guna2GradientCircleButton2"
        Me.Btn_更新時間_Dn.UseTransparentBackground = True
        Me.Btn_更新時間_Up.BackColor = System.Drawing.Color.Transparent
        Me.Btn_更新時間_Up.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_更新時間_Up.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_更新時間_Up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_更新時間_Up, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_更新時間_Up.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Up.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Up.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_更新時間_Up.ForeColor = System.Drawing.Color.White
        Me.Btn_更新時間_Up.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Up.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Up.HoverState.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        Me.Btn_更新時間_Up.Image = CType(resources.GetObject("Btn_更新時間_Up.Image"), System.Drawing.Image)
        Me.Btn_更新時間_Up.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_更新時間_Up.Location = New System.Drawing.Point(497, 17)
        Me.Btn_更新時間_Up.Name = "Btn_更新時間_Up"
        Me.Btn_更新時間_Up.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_更新時間_Up.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_更新時間_Up.Size = New System.Drawing.Size(24, 10)
        Me.Btn_更新時間_Up.TabIndex = 11379
        Me.Btn_更新時間_Up.Text = "Guna2GradientCircleButton1"
        Me.Btn_更新時間_Up.UseTransparentBackground = True
        Me.Btn_庫存_Dn.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_庫存_Dn.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_庫存_Dn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_庫存_Dn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_庫存_Dn.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_庫存_Dn.ForeColor = System.Drawing.Color.White
        Me.Btn_庫存_Dn.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.HoverState.Image = CType(resources.GetObject("resource.Image11"), System.Drawing.Image)
        Me.Btn_庫存_Dn.Image = CType(resources.GetObject("Btn_庫存_Dn.Image"), System.Drawing.Image)
        Me.Btn_庫存_Dn.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_庫存_Dn.Location = New System.Drawing.Point(392, 24)
        Me.Btn_庫存_Dn.Name = "Btn_庫存_Dn"
        Me.Btn_庫存_Dn.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Dn.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_庫存_Dn.Size = New System.Drawing.Size(24, 10)
        Me.Btn_庫存_Dn.TabIndex = 11378
        Me.Btn_庫存_Dn.Text = "Guna2GradientCircleButton2"
        Me.Btn_庫存_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_庫存_Up.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_庫存_Up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_庫存_Up, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_庫存_Up.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_庫存_Up.ForeColor = System.Drawing.Color.White
        Me.Btn_庫存_Up.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.HoverState.Image = CType(resources.GetObject("resource.Image12"), System.Drawing.Image)
        Me.Btn_庫存_Up.Image = CType(resources.GetObject("Btn_庫存_Up.Image"), System.Drawing.Image)
        Me.Btn_庫存_Up.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_庫存_Up.Location = New System.Drawing.Point(392, 17)
        Me.Btn_庫存_Up.Name = "Btn_庫存_Up"
        Me.Btn_庫存_Up.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_庫存_Up.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_庫存_Up.Size = New System.Drawing.Size(24, 10)
        Me.Btn_庫存_Up.TabIndex = 11377
        Me.Btn_庫存_Up.Text = "Guna2GradientCircleButton1"
        Me.Btn_訊號_Dn.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_訊號_Dn.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_訊號_Dn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_訊號_Dn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_訊號_Dn.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_訊號_Dn.ForeColor = System.Drawing.Color.White
        Me.Btn_訊號_Dn.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.HoverState.Image = CType(resources.GetObject("resource.Image13"), System.Drawing.Image)
        Me.Btn_訊號_Dn.Image = CType(resources.GetObject("Btn_訊號_Dn.Image"), System.Drawing.Image)
        Me.Btn_訊號_Dn.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_訊號_Dn.Location = New System.Drawing.Point(298, 24)
        Me.Btn_訊號_Dn.Name = "Btn_訊號_Dn"
        Me.Btn_訊號_Dn.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Dn.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_訊號_Dn.Size = New System.Drawing.Size(24, 10)
        Me.Btn_訊號_Dn.TabIndex = 11376
        Me.Btn_訊號_Dn.Text = "Guna2GradientCircleButton2"
        Me.Btn_訊號_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_訊號_Up.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_訊號_Up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_訊號_Up, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_訊號_Up.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_訊號_Up.ForeColor = System.Drawing.Color.White
        Me.Btn_訊號_Up.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.HoverState.Image = CType(resources.GetObject("resource.Image14"), System.Drawing.Image)
        Me.Btn_訊號_Up.Image = CType(resources.GetObject("Btn_訊號_Up.Image"), System.Drawing.Image)
        Me.Btn_訊號_Up.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_訊號_Up.Location = New System.Drawing.Point(298, 17)
        Me.Btn_訊號_Up.Name = "Btn_訊號_Up"
        Me.Btn_訊號_Up.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_訊號_Up.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_訊號_Up.Size = New System.Drawing.Size(24, 10)
        Me.Btn_訊號_Up.TabIndex = 11375
        Me.Btn_訊號_Up.Text = "Guna2GradientCircleButton1"
        Me.Btn_均價_Dn.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_均價_Dn.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_均價_Dn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_均價_Dn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_均價_Dn.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_均價_Dn.ForeColor = System.Drawing.Color.White
        Me.Btn_均價_Dn.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.HoverState.Image = CType(resources.GetObject("resource.Image15"), System.Drawing.Image)
        Me.Btn_均價_Dn.Image = CType(resources.GetObject("Btn_均價_Dn.Image"), System.Drawing.Image)
        Me.Btn_均價_Dn.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_均價_Dn.Location = New System.Drawing.Point(203, 24)
        Me.Btn_均價_Dn.Name = "Btn_均價_Dn"
        Me.Btn_均價_Dn.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Dn.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_均價_Dn.Size = New System.Drawing.Size(24, 10)
        Me.Btn_均價_Dn.TabIndex = 11374
        Me.Btn_均價_Dn.Text = "Guna2GradientCircleButton2"
        Me.Btn_均價_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_均價_Up.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_均價_Up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_均價_Up, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_均價_Up.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_均價_Up.ForeColor = System.Drawing.Color.White
        Me.Btn_均價_Up.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.HoverState.Image = CType(resources.GetObject("resource.Image16"), System.Drawing.Image)
        Me.Btn_均價_Up.Image = CType(resources.GetObject("Btn_均價_Up.Image"), System.Drawing.Image)
        Me.Btn_均價_Up.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_均價_Up.Location = New System.Drawing.Point(203, 17)
        Me.Btn_均價_Up.Name = "Btn_均價_Up"
        Me.Btn_均價_Up.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_均價_Up.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_均價_Up.Size = New System.Drawing.Size(24, 10)
        Me.Btn_均價_Up.TabIndex = 11373
        Me.Btn_均價_Up.Text = "Guna2GradientCircleButton1"
        Me.Btn_代碼_Dn.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_代碼_Dn.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_代碼_Dn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_代碼_Dn, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_代碼_Dn.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_代碼_Dn.ForeColor = System.Drawing.Color.White
        Me.Btn_代碼_Dn.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.HoverState.Image = CType(resources.GetObject("resource.Image17"), System.Drawing.Image)
        Me.Btn_代碼_Dn.Image = CType(resources.GetObject("Btn_代碼_Dn.Image"), System.Drawing.Image)
        Me.Btn_代碼_Dn.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_代碼_Dn.Location = New System.Drawing.Point(109, 24)
        Me.Btn_代碼_Dn.Name = "Btn_代碼_Dn"
        Me.Btn_代碼_Dn.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Dn.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_代碼_Dn.Size = New System.Drawing.Size(24, 10)
        Me.Btn_代碼_Dn.TabIndex = 11372
        Me.Btn_代碼_Dn.Text = "Guna2GradientCircleButton2"
        Me.Btn_代碼_Up.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_代碼_Up.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Btn_代碼_Up.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_代碼_Up, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_代碼_Up.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_代碼_Up.ForeColor = System.Drawing.Color.White
        Me.Btn_代碼_Up.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.HoverState.Image = CType(resources.GetObject("resource.Image18"), System.Drawing.Image)
        Me.Btn_代碼_Up.Image = CType(resources.GetObject("Btn_代碼_Up.Image"), System.Drawing.Image)
        Me.Btn_代碼_Up.ImageOffset = New System.Drawing.Point(0, 12)
        Me.Btn_代碼_Up.Location = New System.Drawing.Point(109, 17)
        Me.Btn_代碼_Up.Name = "Btn_代碼_Up"
        Me.Btn_代碼_Up.PressedColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Btn_代碼_Up.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_代碼_Up.Size = New System.Drawing.Size(24, 10)
        Me.Btn_代碼_Up.TabIndex = 11371
        Me.Btn_代碼_Up.Text = "Guna2GradientCircleButton1"
        Me.Guna2HtmlLabel31.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel31, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel31.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel31.IsSelectionEnabled = False
        Me.Guna2HtmlLabel31.Location = New System.Drawing.Point(18, 16)
        Me.Guna2HtmlLabel31.Name = "Guna2HtmlLabel31"
        Me.Guna2HtmlLabel31.Size = New System.Drawing.Size(25, 19)
        Me.Guna2HtmlLabel31.TabIndex = 11346
        Me.Guna2HtmlLabel31.Text = "No."
        Me.Guna2HtmlLabel31.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(412, 16)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(98, 21)
        Me.Guna2HtmlLabel1.TabIndex = 11275
        Me.Guna2HtmlLabel1.Text = "更新時間"
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel51.AutoSize = False
        Me.Guna2HtmlLabel51.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel51, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel51.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel51.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel51.IsSelectionEnabled = False
        Me.Guna2HtmlLabel51.Location = New System.Drawing.Point(627, 16)
        Me.Guna2HtmlLabel51.Name = "Guna2HtmlLabel51"
        Me.Guna2HtmlLabel51.Size = New System.Drawing.Size(68, 21)
        Me.Guna2HtmlLabel51.TabIndex = 11273
        Me.Guna2HtmlLabel51.Text = "清倉"
        Me.Guna2HtmlLabel51.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel37.AutoSize = False
        Me.Guna2HtmlLabel37.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel37, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel37.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel37.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel37.IsSelectionEnabled = False
        Me.Guna2HtmlLabel37.Location = New System.Drawing.Point(575, 16)
        Me.Guna2HtmlLabel37.Name = "Guna2HtmlLabel37"
        Me.Guna2HtmlLabel37.Size = New System.Drawing.Size(68, 21)
        Me.Guna2HtmlLabel37.TabIndex = 11272
        Me.Guna2HtmlLabel37.Text = "補單"
        Me.Guna2HtmlLabel37.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel50.AutoSize = False
        Me.Guna2HtmlLabel50.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel50, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel50.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel50.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel50.IsSelectionEnabled = False
        Me.Guna2HtmlLabel50.Location = New System.Drawing.Point(515, 16)
        Me.Guna2HtmlLabel50.Name = "Guna2HtmlLabel50"
        Me.Guna2HtmlLabel50.Size = New System.Drawing.Size(68, 21)
        Me.Guna2HtmlLabel50.TabIndex = 11271
        Me.Guna2HtmlLabel50.Text = "狀態"
        Me.Guna2HtmlLabel50.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel35.AutoSize = False
        Me.Guna2HtmlLabel35.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel35, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel35.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel35.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel35.IsSelectionEnabled = False
        Me.Guna2HtmlLabel35.Location = New System.Drawing.Point(321, 16)
        Me.Guna2HtmlLabel35.Name = "Guna2HtmlLabel35"
        Me.Guna2HtmlLabel35.Size = New System.Drawing.Size(98, 21)
        Me.Guna2HtmlLabel35.TabIndex = 11270
        Me.Guna2HtmlLabel35.Text = "庫存"
        Me.Guna2HtmlLabel35.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel36.AutoSize = False
        Me.Guna2HtmlLabel36.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel36, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel36.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel36.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel36.IsSelectionEnabled = False
        Me.Guna2HtmlLabel36.Location = New System.Drawing.Point(227, 16)
        Me.Guna2HtmlLabel36.Name = "Guna2HtmlLabel36"
        Me.Guna2HtmlLabel36.Size = New System.Drawing.Size(98, 21)
        Me.Guna2HtmlLabel36.TabIndex = 11269
        Me.Guna2HtmlLabel36.Text = "訊號"
        Me.Guna2HtmlLabel36.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel34.AutoSize = False
        Me.Guna2HtmlLabel34.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel34, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel34.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel34.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel34.IsSelectionEnabled = False
        Me.Guna2HtmlLabel34.Location = New System.Drawing.Point(131, 16)
        Me.Guna2HtmlLabel34.Name = "Guna2HtmlLabel34"
        Me.Guna2HtmlLabel34.Size = New System.Drawing.Size(98, 21)
        Me.Guna2HtmlLabel34.TabIndex = 11268
        Me.Guna2HtmlLabel34.Text = "均價"
        Me.Guna2HtmlLabel34.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel53.AutoSize = False
        Me.Guna2HtmlLabel53.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel53, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel53.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel53.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel53.IsSelectionEnabled = False
        Me.Guna2HtmlLabel53.Location = New System.Drawing.Point(39, 16)
        Me.Guna2HtmlLabel53.Name = "Guna2HtmlLabel53"
        Me.Guna2HtmlLabel53.Size = New System.Drawing.Size(98, 21)
        Me.Guna2HtmlLabel53.TabIndex = 11267
        Me.Guna2HtmlLabel53.Text = "商品"
        Me.Guna2HtmlLabel53.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Account_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Account_List.Location = New System.Drawing.Point(3, 54)
        Me.FlowLayoutPanel_Account_List.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.FlowLayoutPanel_Account_List.Name = "FlowLayoutPanel_Account_List"
        Me.FlowLayoutPanel_Account_List.Size = New System.Drawing.Size(726, 157)
        Me.FlowLayoutPanel_Account_List.TabIndex = 20
        Me.Guna2VScrollBar_Account_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_List.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Account_List, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Account_List.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Account_List.HighlightOnWheel = True
        Me.Guna2VScrollBar_Account_List.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Account_List.InUpdate = False
        Me.Guna2VScrollBar_Account_List.LargeChange = 10
        Me.Guna2VScrollBar_Account_List.Location = New System.Drawing.Point(740, 13)
        Me.Guna2VScrollBar_Account_List.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Account_List.Name = "Guna2VScrollBar_Account_List"
        Me.Guna2VScrollBar_Account_List.ScrollbarSize = 21
        Me.Guna2VScrollBar_Account_List.Size = New System.Drawing.Size(21, 194)
        Me.Guna2VScrollBar_Account_List.TabIndex = 18
        Me.Guna2VScrollBar_Account_List.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_List.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Account_List.Value = 50
        Me.帳戶圖表.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.帳戶圖表.Controls.Add(Me.CartesianChart1)
        Me.Guna2Transition1.SetDecoration(Me.帳戶圖表, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.帳戶圖表.Location = New System.Drawing.Point(4, 5)
        Me.帳戶圖表.Name = "帳戶圖表"
        Me.帳戶圖表.Padding = New System.Windows.Forms.Padding(3)
        Me.帳戶圖表.Size = New System.Drawing.Size(732, 219)
        Me.帳戶圖表.TabIndex = 0
        Me.Guna2Transition1.SetDecoration(Me.CartesianChart1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CartesianChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CartesianChart1.Location = New System.Drawing.Point(3, 3)
        Me.CartesianChart1.Name = "CartesianChart1"
        Me.CartesianChart1.Size = New System.Drawing.Size(726, 213)
        Me.CartesianChart1.TabIndex = 0
        Me.CartesianChart1.Text = "CartesianChart1"
        Me.帳戶委託.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.帳戶委託.Controls.Add(Me.Guna2VScrollBar_Account_API)
        Me.帳戶委託.Controls.Add(Me.DataGridView_Account_API)
        Me.Guna2Transition1.SetDecoration(Me.帳戶委託, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.帳戶委託.Location = New System.Drawing.Point(4, 5)
        Me.帳戶委託.Name = "帳戶委託"
        Me.帳戶委託.Size = New System.Drawing.Size(732, 219)
        Me.帳戶委託.TabIndex = 2
        Me.Guna2VScrollBar_Account_API.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_API.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Account_API, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Account_API.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Account_API.HighlightOnWheel = True
        Me.Guna2VScrollBar_Account_API.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Account_API.InUpdate = False
        Me.Guna2VScrollBar_Account_API.LargeChange = 10
        Me.Guna2VScrollBar_Account_API.Location = New System.Drawing.Point(739, 13)
        Me.Guna2VScrollBar_Account_API.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Account_API.Name = "Guna2VScrollBar_Account_API"
        Me.Guna2VScrollBar_Account_API.ScrollbarSize = 21
        Me.Guna2VScrollBar_Account_API.Size = New System.Drawing.Size(21, 194)
        Me.Guna2VScrollBar_Account_API.TabIndex = 19
        Me.Guna2VScrollBar_Account_API.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2VScrollBar_Account_API.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Inset
        Me.Guna2VScrollBar_Account_API.Value = 50
        Me.DataGridView_Account_API.AllowUserToAddRows = False
        Me.DataGridView_Account_API.AllowUserToDeleteRows = False
        Me.DataGridView_Account_API.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_API.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Account_API.AutoGenerateColumns = False
        Me.DataGridView_Account_API.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Account_API.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_Account_API.ColumnHeadersHeight = 40
        Me.DataGridView_Account_API.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column22, Me.DataGridViewTextBoxColumn4, Me.Column1, Me.Column3, Me.Column17, Me.Column18, Me.Column4, Me.Column21, Me.Column19, Me.Column2, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView_Account_API.DataSource = Me.BindingSource_OrderNO
        Me.Guna2Transition1.SetDecoration(Me.DataGridView_Account_API, Guna.UI2.AnimatorNS.DecorationType.None)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Account_API.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_Account_API.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_API.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView_Account_API.Name = "DataGridView_Account_API"
        Me.DataGridView_Account_API.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Account_API.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_Account_API.RowHeadersVisible = False
        Me.DataGridView_Account_API.RowHeadersWidth = 26
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_API.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_API.RowTemplate.Height = 26
        Me.DataGridView_Account_API.Size = New System.Drawing.Size(726, 215)
        Me.DataGridView_Account_API.TabIndex = 2
        Me.DataGridView_Account_API.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.ThemeStyle.AlternatingRowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_API.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_API.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_API.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Account_API.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.Black
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Account_API.ThemeStyle.HeaderStyle.Height = 40
        Me.DataGridView_Account_API.ThemeStyle.ReadOnly = True
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView_Account_API.ThemeStyle.RowsStyle.Height = 26
    End Sub

End Class
