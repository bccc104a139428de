Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.Guna2Panel11.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel11.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel11.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel11.Name = "Guna2Panel11"
        Me.Guna2Panel11.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel11.TabIndex = 11222
        Me.Guna2CirclePictureBox9.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox9.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox9.Image = CType(resources.GetObject("Guna2CirclePictureBox9.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox9.ImageRotate = 0!
        Me.Guna2CirclePictureBox9.InitialImage = CType(resources.GetObject("Guna2CirclePictureBox9.InitialImage"), System.Drawing.Image)
        Me.Guna2CirclePictureBox9.Location = New System.Drawing.Point(58, 301)
        Me.Guna2CirclePictureBox9.Name = "Guna2CirclePictureBox9"
        Me.Guna2CirclePictureBox9.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.Guna2CirclePictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox9.TabIndex = 11289
        Me.Guna2CirclePictureBox9.TabStop = False
        Me.Lab_DelectList.AutoSize = False
        Me.Lab_DelectList.BackColor = System.Drawing.Color.Transparent
        Me.Lab_DelectList.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_DelectList.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_DelectList.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DelectList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Lab_DelectList.IsSelectionEnabled = False
        Me.Lab_DelectList.Location = New System.Drawing.Point(77, 301)
        Me.Lab_DelectList.Name = "Lab_DelectList"
        Me.Lab_DelectList.Size = New System.Drawing.Size(255, 20)
        Me.Lab_DelectList.TabIndex = 11288
        Me.Lab_DelectList.Text = "交易進行中刪除訊號，部位改變不會進行補單"
        Me.Lab_DelectList.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Btn_Del_Signal_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Signal_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Signal_Cancel.BorderRadius = 6
        Me.Btn_Del_Signal_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Signal_Cancel.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Signal_Cancel.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Signal_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Signal_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Signal_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Del_Signal_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_Signal_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_Signal_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Del_Signal_Cancel.Name = "Btn_Del_Signal_Cancel"
        Me.Btn_Del_Signal_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_Signal_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_Signal_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_Signal_Cancel.TabIndex = 11287
        Me.Btn_Del_Signal_Cancel.Text = "取消"
        Me.Btn_Del_Signal_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_Signal_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_Signal_OK.BorderRadius = 6
        Me.Btn_Del_Signal_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del_Signal_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Signal_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_Signal_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_Signal_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_Signal_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_Signal_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_Del_Signal_OK.Name = "Btn_Del_Signal_OK"
        Me.Btn_Del_Signal_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_Signal_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_Signal_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_Signal_OK.TabIndex = 11286
        Me.Btn_Del_Signal_OK.Text = "確定"
        Me.Lab_Del_Signal.AutoSize = False
        Me.Lab_Del_Signal.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Del_Signal.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Signal.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_Signal.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_Signal.ForeColor = System.Drawing.Color.Black
        Me.Lab_Del_Signal.IsSelectionEnabled = False
        Me.Lab_Del_Signal.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_Signal.Name = "Lab_Del_Signal"
        Me.Lab_Del_Signal.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_Signal.TabIndex = 7
        Me.Lab_Del_Signal.Text = "選取XXX群組訊號<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從系統中移除該群組<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.Lab_Del_Signal.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Del_Signal.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox8.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox8.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox8.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox8.Image = CType(resources.GetObject("Guna2CirclePictureBox8.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox8.ImageRotate = 0!
        Me.Guna2CirclePictureBox8.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox8.Name = "Guna2CirclePictureBox8"
        Me.Guna2CirclePictureBox8.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox8.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox8.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox8.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox8.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox8.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox8.TabIndex = 6
        Me.Guna2CirclePictureBox8.TabStop = False
        Me.免責聲明.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.免責聲明.Controls.Add(Me.Panel_TradSwitch)
        Me.免責聲明.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.免責聲明.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.免責聲明.Location = New System.Drawing.Point(4, 5)
        Me.免責聲明.Name = "免責聲明"
        Me.免責聲明.Size = New System.Drawing.Size(367, 425)
        Me.免責聲明.TabIndex = 9
        Me.Panel_TradSwitch.BorderRadius = 12
        Me.Panel_TradSwitch.Controls.Add(Me.Btn_TradSwitch_Cancel)
        Me.Panel_TradSwitch.Controls.Add(Me.Btn_TradSwitch_OK)
        Me.Panel_TradSwitch.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Panel_TradSwitch.Controls.Add(Me.Guna2CirclePictureBox11)
        Me.Panel_TradSwitch.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Panel_TradSwitch.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Panel_TradSwitch.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Panel_TradSwitch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_TradSwitch.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_TradSwitch.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TradSwitch.Name = "Panel_TradSwitch"
        Me.Panel_TradSwitch.Size = New System.Drawing.Size(367, 425)
        Me.Panel_TradSwitch.TabIndex = 11221
        Me.Btn_TradSwitch_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_TradSwitch_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_Cancel.BorderRadius = 6
        Me.Btn_TradSwitch_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_TradSwitch_Cancel.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_Cancel.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_TradSwitch_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_TradSwitch_Cancel.Name = "Btn_TradSwitch_Cancel"
        Me.Btn_TradSwitch_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_TradSwitch_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_TradSwitch_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_TradSwitch_Cancel.TabIndex = 11287
        Me.Btn_TradSwitch_Cancel.Text = "取消"
        Me.Btn_TradSwitch_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_TradSwitch_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_TradSwitch_OK.BorderRadius = 6
        Me.Btn_TradSwitch_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_TradSwitch_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_TradSwitch_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_TradSwitch_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_TradSwitch_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_TradSwitch_OK.Location = New System.Drawing.Point(56, 348)
        Me.Btn_TradSwitch_OK.Name = "Btn_TradSwitch_OK"
        Me.Btn_TradSwitch_OK.ShadowDecoration.Enabled = True
        Me.Btn_TradSwitch_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_TradSwitch_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_TradSwitch_OK.TabIndex = 11286
        Me.Btn_TradSwitch_OK.Text = "確定"
        Me.Guna2HtmlLabel11.AutoSize = False
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel11.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel11.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel11.IsSelectionEnabled = False
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(13, 185)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(341, 136)
        Me.Guna2HtmlLabel11.TabIndex = 7
        Me.Guna2HtmlLabel11.Text = "按下【確定】代表您了解並同意使用API的服務應自行承擔所有下單風險。投資人須瞭解電子交" & _
    "易有可能因網路擁塞、網路斷線、斷電或電腦當機 等不可抗力的情況， 使用者必須承擔上述風險，" & _
    "JALBEFEN無須對您所發生的任何狀況負擔責任。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.Guna2HtmlLabel11.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel11.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox11.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox11.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox11.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox11.Image = CType(resources.GetObject("Guna2CirclePictureBox11.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox11.ImageRotate = 0!
        Me.Guna2CirclePictureBox11.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox11.Name = "Guna2CirclePictureBox11"
        Me.Guna2CirclePictureBox11.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox11.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox11.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox11.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox11.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox11.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox11.TabIndex = 6
        Me.Guna2CirclePictureBox11.TabStop = False
        Me.同步補單.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.同步補單.Controls.Add(Me.Guna2Panel16)
        Me.同步補單.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.同步補單.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.同步補單.Location = New System.Drawing.Point(4, 5)
        Me.同步補單.Name = "同步補單"
        Me.同步補單.Size = New System.Drawing.Size(367, 425)
        Me.同步補單.TabIndex = 10
        Me.Guna2Panel16.BorderRadius = 12
        Me.Guna2Panel16.Controls.Add(Me.CheckBox_OrderSync)
        Me.Guna2Panel16.Controls.Add(Me.Lab_AccNo)
        Me.Guna2Panel16.Controls.Add(Me.Guna2CircleButton4)
        Me.Guna2Panel16.Controls.Add(Me.Btn_OrderSync_Cancel)
        Me.Guna2Panel16.Controls.Add(Me.Btn_OrderSync_OK)
        Me.Guna2Panel16.Controls.Add(Me.Lab_OrderSync)
        Me.Guna2Panel16.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel16.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel16.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel16.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel16.Name = "Guna2Panel16"
        Me.Guna2Panel16.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel16.TabIndex = 11221
        Me.CheckBox_OrderSync.Animated = True
        Me.CheckBox_OrderSync.AutoSize = True
        Me.CheckBox_OrderSync.Checked = True
        Me.CheckBox_OrderSync.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.CheckBox_OrderSync.CheckedState.BorderRadius = 0
        Me.CheckBox_OrderSync.CheckedState.BorderThickness = 0
        Me.CheckBox_OrderSync.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.CheckBox_OrderSync.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_OrderSync.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CheckBox_OrderSync.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CheckBox_OrderSync.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_OrderSync.Location = New System.Drawing.Point(91, 332)
        Me.CheckBox_OrderSync.Name = "CheckBox_OrderSync"
        Me.CheckBox_OrderSync.Size = New System.Drawing.Size(183, 20)
        Me.CheckBox_OrderSync.TabIndex = 11293
        Me.CheckBox_OrderSync.Text = "補單前取消該商品所有預掛單"
        Me.CheckBox_OrderSync.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CheckBox_OrderSync.UncheckedState.BorderRadius = 0
        Me.CheckBox_OrderSync.UncheckedState.BorderThickness = 0
        Me.CheckBox_OrderSync.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Lab_AccNo.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AccNo.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AccNo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_AccNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Lab_AccNo.Location = New System.Drawing.Point(114, 91)
        Me.Lab_AccNo.Name = "Lab_AccNo"
        Me.Lab_AccNo.Size = New System.Drawing.Size(142, 21)
        Me.Lab_AccNo.TabIndex = 11289
        Me.Lab_AccNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CircleButton4.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton4.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2CircleButton4.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton4.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton4.Location = New System.Drawing.Point(133, 22)
        Me.Guna2CircleButton4.Name = "Guna2CircleButton4"
        Me.Guna2CircleButton4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton4.Size = New System.Drawing.Size(102, 102)
        Me.Guna2CircleButton4.TabIndex = 11288
        Me.Guna2CircleButton4.Text = "補單"
        Me.Btn_OrderSync_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OrderSync_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OrderSync_Cancel.BorderRadius = 6
        Me.Btn_OrderSync_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OrderSync_Cancel.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderSync_Cancel.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderSync_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_OrderSync_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OrderSync_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_OrderSync_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OrderSync_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OrderSync_Cancel.Location = New System.Drawing.Point(194, 369)
        Me.Btn_OrderSync_Cancel.Name = "Btn_OrderSync_Cancel"
        Me.Btn_OrderSync_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OrderSync_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OrderSync_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OrderSync_Cancel.TabIndex = 11287
        Me.Btn_OrderSync_Cancel.Text = "取消"
        Me.Btn_OrderSync_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OrderSync_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OrderSync_OK.BorderRadius = 6
        Me.Btn_OrderSync_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OrderSync_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderSync_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderSync_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OrderSync_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OrderSync_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OrderSync_OK.Location = New System.Drawing.Point(47, 369)
        Me.Btn_OrderSync_OK.Name = "Btn_OrderSync_OK"
        Me.Btn_OrderSync_OK.ShadowDecoration.Enabled = True
        Me.Btn_OrderSync_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OrderSync_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OrderSync_OK.TabIndex = 11286
        Me.Btn_OrderSync_OK.Text = "確定"
        Me.Lab_OrderSync.AutoSize = False
        Me.Lab_OrderSync.BackColor = System.Drawing.Color.Transparent
        Me.Lab_OrderSync.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OrderSync.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OrderSync.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_OrderSync.ForeColor = System.Drawing.Color.Black
        Me.Lab_OrderSync.IsSelectionEnabled = False
        Me.Lab_OrderSync.Location = New System.Drawing.Point(0, 136)
        Me.Lab_OrderSync.Name = "Lab_OrderSync"
        Me.Lab_OrderSync.Size = New System.Drawing.Size(367, 190)
        Me.Lab_OrderSync.TabIndex = 7
        Me.Lab_OrderSync.Text = "商品 : MXFJ1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訊號部位 : 3<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "庫存部位 : 2<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "補單口數 : 1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定補單?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.Lab_OrderSync.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_OrderSync.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.查無訊號.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.查無訊號.Controls.Add(Me.Guna2Panel17)
        Me.查無訊號.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.查無訊號.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.查無訊號.Location = New System.Drawing.Point(4, 5)
        Me.查無訊號.Name = "查無訊號"
        Me.查無訊號.Size = New System.Drawing.Size(367, 425)
        Me.查無訊號.TabIndex = 11
        Me.Guna2Panel17.BorderRadius = 12
        Me.Guna2Panel17.Controls.Add(Me.Btn_NoSignal_OK)
        Me.Guna2Panel17.Controls.Add(Me.Lab_NoSignal)
        Me.Guna2Panel17.Controls.Add(Me.Guna2CirclePictureBox12)
        Me.Guna2Panel17.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel17.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel17.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel17.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel17.Name = "Guna2Panel17"
        Me.Guna2Panel17.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel17.TabIndex = 11221
        Me.Btn_NoSignal_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_NoSignal_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_NoSignal_OK.BorderRadius = 6
        Me.Btn_NoSignal_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_NoSignal_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_NoSignal_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_NoSignal_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_NoSignal_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_NoSignal_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_NoSignal_OK.Location = New System.Drawing.Point(100, 348)
        Me.Btn_NoSignal_OK.Name = "Btn_NoSignal_OK"
        Me.Btn_NoSignal_OK.ShadowDecoration.Enabled = True
        Me.Btn_NoSignal_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_NoSignal_OK.Size = New System.Drawing.Size(166, 36)
        Me.Btn_NoSignal_OK.TabIndex = 11286
        Me.Btn_NoSignal_OK.Text = "確定"
        Me.Lab_NoSignal.AutoSize = False
        Me.Lab_NoSignal.BackColor = System.Drawing.Color.Transparent
        Me.Lab_NoSignal.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_NoSignal.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_NoSignal.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_NoSignal.ForeColor = System.Drawing.Color.Black
        Me.Lab_NoSignal.IsSelectionEnabled = False
        Me.Lab_NoSignal.Location = New System.Drawing.Point(0, 158)
        Me.Lab_NoSignal.Name = "Lab_NoSignal"
        Me.Lab_NoSignal.Size = New System.Drawing.Size(367, 163)
        Me.Lab_NoSignal.TabIndex = 7
        Me.Lab_NoSignal.Text = "商品 : MXFJ1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訊號部位 : 3<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "庫存部位 : 2<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無補單訊號" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.Lab_NoSignal.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_NoSignal.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox12.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox12.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox12.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox12.Image = CType(resources.GetObject("Guna2CirclePictureBox12.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox12.ImageRotate = 0!
        Me.Guna2CirclePictureBox12.Location = New System.Drawing.Point(135, 38)
        Me.Guna2CirclePictureBox12.Name = "Guna2CirclePictureBox12"
        Me.Guna2CirclePictureBox12.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox12.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox12.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox12.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox12.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox12.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox12.TabIndex = 6
        Me.Guna2CirclePictureBox12.TabStop = False
        Me.查無庫存.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.查無庫存.Controls.Add(Me.Guna2Panel18)
        Me.查無庫存.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.查無庫存.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.查無庫存.Location = New System.Drawing.Point(4, 5)
        Me.查無庫存.Name = "查無庫存"
        Me.查無庫存.Size = New System.Drawing.Size(367, 425)
        Me.查無庫存.TabIndex = 12
        Me.Guna2Panel18.BorderRadius = 12
        Me.Guna2Panel18.Controls.Add(Me.Btn_NoAccQty_OK)
        Me.Guna2Panel18.Controls.Add(Me.Lab_NoAccQty)
        Me.Guna2Panel18.Controls.Add(Me.Guna2CirclePictureBox13)
        Me.Guna2Panel18.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel18.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel18.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel18.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel18.Name = "Guna2Panel18"
        Me.Guna2Panel18.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel18.TabIndex = 11222
        Me.Btn_NoAccQty_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_NoAccQty_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_NoAccQty_OK.BorderRadius = 6
        Me.Btn_NoAccQty_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_NoAccQty_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_NoAccQty_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_NoAccQty_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_NoAccQty_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_NoAccQty_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_NoAccQty_OK.Location = New System.Drawing.Point(100, 348)
        Me.Btn_NoAccQty_OK.Name = "Btn_NoAccQty_OK"
        Me.Btn_NoAccQty_OK.ShadowDecoration.Enabled = True
        Me.Btn_NoAccQty_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_NoAccQty_OK.Size = New System.Drawing.Size(166, 36)
        Me.Btn_NoAccQty_OK.TabIndex = 11286
        Me.Btn_NoAccQty_OK.Text = "確定"
        Me.Lab_NoAccQty.AutoSize = False
        Me.Lab_NoAccQty.BackColor = System.Drawing.Color.Transparent
        Me.Lab_NoAccQty.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_NoAccQty.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_NoAccQty.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_NoAccQty.ForeColor = System.Drawing.Color.Black
        Me.Lab_NoAccQty.IsSelectionEnabled = False
        Me.Lab_NoAccQty.Location = New System.Drawing.Point(0, 158)
        Me.Lab_NoAccQty.Name = "Lab_NoAccQty"
        Me.Lab_NoAccQty.Size = New System.Drawing.Size(367, 163)
        Me.Lab_NoAccQty.TabIndex = 7
        Me.Lab_NoAccQty.Text = "商品 : MXFJ1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訊號部位 : 3<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "庫存部位 : 2<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "無庫存訊號" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.Lab_NoAccQty.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_NoAccQty.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.Guna2CirclePictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox13.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox13.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox13.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox13.Image = CType(resources.GetObject("Guna2CirclePictureBox13.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox13.ImageRotate = 0!
        Me.Guna2CirclePictureBox13.Location = New System.Drawing.Point(135, 38)
        Me.Guna2CirclePictureBox13.Name = "Guna2CirclePictureBox13"
        Me.Guna2CirclePictureBox13.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox13.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox13.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox13.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox13.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox13.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox13.TabIndex = 6
        Me.Guna2CirclePictureBox13.TabStop = False
        Me.同步清倉.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.同步清倉.Controls.Add(Me.Guna2Panel19)
        Me.同步清倉.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.同步清倉.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.同步清倉.Location = New System.Drawing.Point(4, 5)
        Me.同步清倉.Name = "同步清倉"
        Me.同步清倉.Size = New System.Drawing.Size(367, 425)
        Me.同步清倉.TabIndex = 13
        Me.Guna2Panel19.BorderRadius = 12
        Me.Guna2Panel19.Controls.Add(Me.CheckBox_OrderClose)
        Me.Guna2Panel19.Controls.Add(Me.Lab_AccNo_Close)
        Me.Guna2Panel19.Controls.Add(Me.Guna2CircleButton5)
        Me.Guna2Panel19.Controls.Add(Me.Btn_OrderClose_Cancel)
        Me.Guna2Panel19.Controls.Add(Me.Btn_OrderClose_OK)
        Me.Guna2Panel19.Controls.Add(Me.Lab_OrderClose)
        Me.Guna2Panel19.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Panel19.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel19.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel19.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel19.Name = "Guna2Panel19"
        Me.Guna2Panel19.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel19.TabIndex = 11222
        Me.CheckBox_OrderClose.Animated = True
        Me.CheckBox_OrderClose.AutoSize = True
        Me.CheckBox_OrderClose.Checked = True
        Me.CheckBox_OrderClose.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.CheckBox_OrderClose.CheckedState.BorderRadius = 0
        Me.CheckBox_OrderClose.CheckedState.BorderThickness = 0
        Me.CheckBox_OrderClose.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.CheckBox_OrderClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_OrderClose.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CheckBox_OrderClose.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.CheckBox_OrderClose.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CheckBox_OrderClose.Location = New System.Drawing.Point(91, 332)
        Me.CheckBox_OrderClose.Name = "CheckBox_OrderClose"
        Me.CheckBox_OrderClose.Size = New System.Drawing.Size(183, 20)
        Me.CheckBox_OrderClose.TabIndex = 11294
        Me.CheckBox_OrderClose.Text = "清倉前取消該商品所有預掛單"
        Me.CheckBox_OrderClose.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CheckBox_OrderClose.UncheckedState.BorderRadius = 0
        Me.CheckBox_OrderClose.UncheckedState.BorderThickness = 0
        Me.CheckBox_OrderClose.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Lab_AccNo_Close.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AccNo_Close.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_AccNo_Close.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_AccNo_Close.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Lab_AccNo_Close.Location = New System.Drawing.Point(113, 91)
        Me.Lab_AccNo_Close.Name = "Lab_AccNo_Close"
        Me.Lab_AccNo_Close.Size = New System.Drawing.Size(142, 21)
        Me.Lab_AccNo_Close.TabIndex = 11289
        Me.Lab_AccNo_Close.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2CircleButton5.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton5.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton5.FillColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2CircleButton5.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton5.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton5.Location = New System.Drawing.Point(132, 22)
        Me.Guna2CircleButton5.Name = "Guna2CircleButton5"
        Me.Guna2CircleButton5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton5.Size = New System.Drawing.Size(102, 102)
        Me.Guna2CircleButton5.TabIndex = 11288
        Me.Guna2CircleButton5.Text = "清倉"
        Me.Btn_OrderClose_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OrderClose_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OrderClose_Cancel.BorderRadius = 6
        Me.Btn_OrderClose_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OrderClose_Cancel.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderClose_Cancel.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderClose_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_OrderClose_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OrderClose_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_OrderClose_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OrderClose_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OrderClose_Cancel.Location = New System.Drawing.Point(187, 369)
        Me.Btn_OrderClose_Cancel.Name = "Btn_OrderClose_Cancel"
        Me.Btn_OrderClose_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_OrderClose_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OrderClose_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OrderClose_Cancel.TabIndex = 11287
        Me.Btn_OrderClose_Cancel.Text = "取消"
        Me.Btn_OrderClose_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OrderClose_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_OrderClose_OK.BorderRadius = 6
        Me.Btn_OrderClose_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_OrderClose_OK.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderClose_OK.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_OrderClose_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_OrderClose_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_OrderClose_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_OrderClose_OK.Location = New System.Drawing.Point(47, 369)
        Me.Btn_OrderClose_OK.Name = "Btn_OrderClose_OK"
        Me.Btn_OrderClose_OK.ShadowDecoration.Enabled = True
        Me.Btn_OrderClose_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_OrderClose_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_OrderClose_OK.TabIndex = 11286
        Me.Btn_OrderClose_OK.Text = "確定"
        Me.Lab_OrderClose.AutoSize = False
        Me.Lab_OrderClose.BackColor = System.Drawing.Color.Transparent
        Me.Lab_OrderClose.SetDecoration(Guna2Transition1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OrderClose.SetDecoration(Guna2Transition2, Guna.UI2.AnimatorNS.DecorationType.None)
    End Sub

End Class
