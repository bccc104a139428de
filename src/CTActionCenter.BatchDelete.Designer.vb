Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.Lab_OrderClose.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_OrderClose.ForeColor = System.Drawing.Color.Black
        Me.Lab_OrderClose.IsSelectionEnabled = False
        Me.Lab_OrderClose.Location = New System.Drawing.Point(0, 136)
        Me.Lab_OrderClose.Name = "Lab_OrderClose"
        Me.Lab_OrderClose.Size = New System.Drawing.Size(367, 190)
        Me.Lab_OrderClose.TabIndex = 7
        Me.Lab_OrderClose.Text = "商品 : MXFJ1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訊號部位 : 3<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "庫存部位 : 2<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "補單口數 : 1<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定補單?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_OrderClose.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_OrderClose.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        '系統登出
        '
        Me.系統登出.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.系統登出.Controls.Add(Me.Guna2Panel20)
        Me.Guna2Transition2.SetDecoration(Me.系統登出, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.系統登出, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.系統登出.Location = New System.Drawing.Point(4, 5)
        Me.系統登出.Name = "系統登出"
        Me.系統登出.Size = New System.Drawing.Size(367, 425)
        Me.系統登出.TabIndex = 14
        '
        'Guna2Panel20
        '
        Me.Guna2Panel20.BorderRadius = 12
        Me.Guna2Panel20.Controls.Add(Me.Btn_Exit_Cancel)
        Me.Guna2Panel20.Controls.Add(Me.Btn_Exit_OK)
        Me.Guna2Panel20.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Guna2Panel20.Controls.Add(Me.Guna2CirclePictureBox14)
        Me.Guna2Panel20.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel20.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel20.Name = "Guna2Panel20"
        Me.Guna2Panel20.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel20.TabIndex = 11221
        '
        'Btn_Exit_Cancel
        '
        Me.Btn_Exit_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Exit_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_Cancel.BorderRadius = 6
        Me.Btn_Exit_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Exit_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Exit_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Exit_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Exit_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Exit_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Exit_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Exit_Cancel.Name = "Btn_Exit_Cancel"
        Me.Btn_Exit_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Exit_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Exit_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Exit_Cancel.TabIndex = 11287
        Me.Btn_Exit_Cancel.Text = "取消"
        '
        'Btn_Exit_OK
        '
        Me.Btn_Exit_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Exit_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Exit_OK.BorderRadius = 6
        Me.Btn_Exit_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Exit_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Exit_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Exit_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Exit_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Exit_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Exit_OK.Location = New System.Drawing.Point(56, 348)
        Me.Btn_Exit_OK.Name = "Btn_Exit_OK"
        Me.Btn_Exit_OK.ShadowDecoration.Enabled = True
        Me.Btn_Exit_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Exit_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Exit_OK.TabIndex = 11286
        Me.Btn_Exit_OK.Text = "確定"
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.AutoSize = False
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel12.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel12.IsSelectionEnabled = False
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(0, 198)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(367, 136)
        Me.Guna2HtmlLabel12.TabIndex = 7
        Me.Guna2HtmlLabel12.Text = "【登出JALBEFEN】<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定登出?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel12.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel12.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2CirclePictureBox14
        '
        Me.Guna2CirclePictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox14.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox14.Image = CType(resources.GetObject("Guna2CirclePictureBox14.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox14.ImageRotate = 0!
        Me.Guna2CirclePictureBox14.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox14.Name = "Guna2CirclePictureBox14"
        Me.Guna2CirclePictureBox14.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox14.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox14.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox14.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox14.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox14.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox14.TabIndex = 6
        Me.Guna2CirclePictureBox14.TabStop = False
        '
        '批量刪除群組
        '
        Me.批量刪除群組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.批量刪除群組.Controls.Add(Me.Guna2Panel23)
        Me.Guna2Transition2.SetDecoration(Me.批量刪除群組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.批量刪除群組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.批量刪除群組.Location = New System.Drawing.Point(4, 5)
        Me.批量刪除群組.Name = "批量刪除群組"
        Me.批量刪除群組.Size = New System.Drawing.Size(367, 425)
        Me.批量刪除群組.TabIndex = 15
        '
        'Guna2Panel23
        '
        Me.Guna2Panel23.BorderRadius = 12
        Me.Guna2Panel23.Controls.Add(Me.Guna2CirclePictureBox17)
        Me.Guna2Panel23.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2Panel23.Controls.Add(Me.Btn_Del_GroupList_Cancel)
        Me.Guna2Panel23.Controls.Add(Me.Btn_Del_GroupList_OK)
        Me.Guna2Panel23.Controls.Add(Me.Lab_Del_SignalList)
        Me.Guna2Panel23.Controls.Add(Me.Guna2CirclePictureBox18)
        Me.Guna2Panel23.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel23, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel23.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel23.Name = "Guna2Panel23"
        Me.Guna2Panel23.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel23.TabIndex = 11224
        '
        'Guna2CirclePictureBox17
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox17, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox17.Image = CType(resources.GetObject("Guna2CirclePictureBox17.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox17.ImageRotate = 0!
        Me.Guna2CirclePictureBox17.InitialImage = CType(resources.GetObject("Guna2CirclePictureBox17.InitialImage"), System.Drawing.Image)
        Me.Guna2CirclePictureBox17.Location = New System.Drawing.Point(58, 301)
        Me.Guna2CirclePictureBox17.Name = "Guna2CirclePictureBox17"
        Me.Guna2CirclePictureBox17.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.Guna2CirclePictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox17.TabIndex = 11289
        Me.Guna2CirclePictureBox17.TabStop = False
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.AutoSize = False
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel15.IsSelectionEnabled = False
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(77, 301)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(255, 20)
        Me.Guna2HtmlLabel15.TabIndex = 11288
        Me.Guna2HtmlLabel15.Text = "交易進行中刪除訊號，部位改變不會進行補單"
        Me.Guna2HtmlLabel15.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Del_GroupList_Cancel
        '
        Me.Btn_Del_GroupList_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_GroupList_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_GroupList_Cancel.BorderRadius = 6
        Me.Btn_Del_GroupList_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Del_GroupList_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_GroupList_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_GroupList_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Del_GroupList_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_GroupList_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Del_GroupList_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_GroupList_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_GroupList_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Del_GroupList_Cancel.Name = "Btn_Del_GroupList_Cancel"
        Me.Btn_Del_GroupList_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Del_GroupList_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_GroupList_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_GroupList_Cancel.TabIndex = 11287
        Me.Btn_Del_GroupList_Cancel.Text = "取消"
        '
        'Btn_Del_GroupList_OK
        '
        Me.Btn_Del_GroupList_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Del_GroupList_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Del_GroupList_OK.BorderRadius = 6
        Me.Btn_Del_GroupList_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Del_GroupList_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Del_GroupList_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Del_GroupList_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Del_GroupList_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Del_GroupList_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Del_GroupList_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_Del_GroupList_OK.Name = "Btn_Del_GroupList_OK"
        Me.Btn_Del_GroupList_OK.ShadowDecoration.Enabled = True
        Me.Btn_Del_GroupList_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Del_GroupList_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Del_GroupList_OK.TabIndex = 11286
        Me.Btn_Del_GroupList_OK.Text = "確定"
        '
        'Lab_Del_SignalList
        '
        Me.Lab_Del_SignalList.AutoSize = False
        Me.Lab_Del_SignalList.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_SignalList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Del_SignalList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_SignalList.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_SignalList.ForeColor = System.Drawing.Color.Black
        Me.Lab_Del_SignalList.IsSelectionEnabled = False
        Me.Lab_Del_SignalList.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_SignalList.Name = "Lab_Del_SignalList"
        Me.Lab_Del_SignalList.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_SignalList.TabIndex = 7
        Me.Lab_Del_SignalList.Text = "選取XXX群組訊號<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從系統中移除該群組<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_SignalList.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Del_SignalList.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2CirclePictureBox18
        '
        Me.Guna2CirclePictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox18.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox18.Image = CType(resources.GetObject("Guna2CirclePictureBox18.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox18.ImageRotate = 0!
        Me.Guna2CirclePictureBox18.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox18.Name = "Guna2CirclePictureBox18"
        Me.Guna2CirclePictureBox18.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox18.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox18.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox18.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox18.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox18.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox18.TabIndex = 6
        Me.Guna2CirclePictureBox18.TabStop = False
        '
        '批量刪除策略
        '
        Me.批量刪除策略.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.批量刪除策略.Controls.Add(Me.Guna2Panel15)
        Me.Guna2Transition2.SetDecoration(Me.批量刪除策略, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.批量刪除策略, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.批量刪除策略.Location = New System.Drawing.Point(4, 5)
        Me.批量刪除策略.Name = "批量刪除策略"
        Me.批量刪除策略.Size = New System.Drawing.Size(367, 425)
        Me.批量刪除策略.TabIndex = 16
        '
        'Guna2Panel15
        '
        Me.Guna2Panel15.BorderRadius = 12
        Me.Guna2Panel15.Controls.Add(Me.Guna2CirclePictureBox15)
        Me.Guna2Panel15.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2Panel15.Controls.Add(Me.Btn_Strategy_Cancel)
        Me.Guna2Panel15.Controls.Add(Me.Btn_DelStrategy_OK)
        Me.Guna2Panel15.Controls.Add(Me.Lab_Del_STrategyList)
        Me.Guna2Panel15.Controls.Add(Me.Guna2CirclePictureBox16)
        Me.Guna2Panel15.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel15.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel15.Name = "Guna2Panel15"
        Me.Guna2Panel15.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel15.TabIndex = 11225
        '
        'Guna2CirclePictureBox15
        '
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox15.Image = CType(resources.GetObject("Guna2CirclePictureBox15.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox15.ImageRotate = 0!
        Me.Guna2CirclePictureBox15.InitialImage = CType(resources.GetObject("Guna2CirclePictureBox15.InitialImage"), System.Drawing.Image)
        Me.Guna2CirclePictureBox15.Location = New System.Drawing.Point(58, 301)
        Me.Guna2CirclePictureBox15.Name = "Guna2CirclePictureBox15"
        Me.Guna2CirclePictureBox15.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.Guna2CirclePictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox15.TabIndex = 11289
        Me.Guna2CirclePictureBox15.TabStop = False
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.AutoSize = False
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel13.IsSelectionEnabled = False
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(77, 301)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(255, 20)
        Me.Guna2HtmlLabel13.TabIndex = 11288
        Me.Guna2HtmlLabel13.Text = "交易進行中刪除訊號，部位改變不會進行補單"
        Me.Guna2HtmlLabel13.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Strategy_Cancel
        '
        Me.Btn_Strategy_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Strategy_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Strategy_Cancel.BorderRadius = 6
        Me.Btn_Strategy_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Strategy_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Strategy_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Strategy_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Strategy_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Strategy_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Strategy_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Strategy_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Strategy_Cancel.Name = "Btn_Strategy_Cancel"
        Me.Btn_Strategy_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Strategy_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Strategy_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Strategy_Cancel.TabIndex = 11287
        Me.Btn_Strategy_Cancel.Text = "取消"
        '
        'Btn_DelStrategy_OK
        '
        Me.Btn_DelStrategy_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_DelStrategy_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_DelStrategy_OK.BorderRadius = 6
        Me.Btn_DelStrategy_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_DelStrategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_DelStrategy_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_DelStrategy_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_DelStrategy_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_DelStrategy_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_DelStrategy_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_DelStrategy_OK.Name = "Btn_DelStrategy_OK"
        Me.Btn_DelStrategy_OK.ShadowDecoration.Enabled = True
        Me.Btn_DelStrategy_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_DelStrategy_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_DelStrategy_OK.TabIndex = 11286
        Me.Btn_DelStrategy_OK.Text = "確定"
        '
        'Lab_Del_STrategyList
        '
        Me.Lab_Del_STrategyList.AutoSize = False
        Me.Lab_Del_STrategyList.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Del_STrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Del_STrategyList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Del_STrategyList.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Del_STrategyList.ForeColor = System.Drawing.Color.Black
        Me.Lab_Del_STrategyList.IsSelectionEnabled = False
        Me.Lab_Del_STrategyList.Location = New System.Drawing.Point(0, 185)
        Me.Lab_Del_STrategyList.Name = "Lab_Del_STrategyList"
        Me.Lab_Del_STrategyList.Size = New System.Drawing.Size(367, 136)
        Me.Lab_Del_STrategyList.TabIndex = 7
        Me.Lab_Del_STrategyList.Text = "選取XXX策略訊號<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "從系統中移除該策略<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定刪除?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Del_STrategyList.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Del_STrategyList.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2CirclePictureBox16
        '
        Me.Guna2CirclePictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox16, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox16.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox16.Image = CType(resources.GetObject("Guna2CirclePictureBox16.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox16.ImageRotate = 0!
        Me.Guna2CirclePictureBox16.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox16.Name = "Guna2CirclePictureBox16"
        Me.Guna2CirclePictureBox16.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox16.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox16.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox16.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox16.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox16.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox16.TabIndex = 6
        Me.Guna2CirclePictureBox16.TabStop = False
        '
        '查無模組
        '
        Me.查無模組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.查無模組.Controls.Add(Me.Guna2Panel22)
        Me.Guna2Transition2.SetDecoration(Me.查無模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.查無模組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.查無模組.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.查無模組.Location = New System.Drawing.Point(4, 5)
        Me.查無模組.Name = "查無模組"
        Me.查無模組.Size = New System.Drawing.Size(367, 425)
        Me.查無模組.TabIndex = 17
        '
        'Guna2Panel22
        '
        Me.Guna2Panel22.BorderRadius = 12
        Me.Guna2Panel22.Controls.Add(Me.Btn_SearchNoMoulde_Cancel)
        Me.Guna2Panel22.Controls.Add(Me.Btn_SearchNoMoulde_OK)
        Me.Guna2Panel22.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2Panel22.Controls.Add(Me.Guna2CirclePictureBox19)
        Me.Guna2Panel22.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel22, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel22.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel22.Name = "Guna2Panel22"
        Me.Guna2Panel22.Size = New System.Drawing.Size(367, 425)
        Me.Guna2Panel22.TabIndex = 11223
        '
        'Btn_SearchNoMoulde_Cancel
        '
        Me.Btn_SearchNoMoulde_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SearchNoMoulde_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SearchNoMoulde_Cancel.BorderRadius = 6
        Me.Btn_SearchNoMoulde_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_SearchNoMoulde_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_SearchNoMoulde_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SearchNoMoulde_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_SearchNoMoulde_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SearchNoMoulde_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_SearchNoMoulde_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SearchNoMoulde_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SearchNoMoulde_Cancel.Location = New System.Drawing.Point(200, 348)
        Me.Btn_SearchNoMoulde_Cancel.Name = "Btn_SearchNoMoulde_Cancel"
        Me.Btn_SearchNoMoulde_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_SearchNoMoulde_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SearchNoMoulde_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SearchNoMoulde_Cancel.TabIndex = 11287
        Me.Btn_SearchNoMoulde_Cancel.Text = "取消"
        '
        'Btn_SearchNoMoulde_OK
        '
        Me.Btn_SearchNoMoulde_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SearchNoMoulde_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SearchNoMoulde_OK.BorderRadius = 6
        Me.Btn_SearchNoMoulde_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_SearchNoMoulde_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_SearchNoMoulde_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SearchNoMoulde_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_SearchNoMoulde_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_SearchNoMoulde_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_SearchNoMoulde_OK.Location = New System.Drawing.Point(53, 348)
        Me.Btn_SearchNoMoulde_OK.Name = "Btn_SearchNoMoulde_OK"
        Me.Btn_SearchNoMoulde_OK.ShadowDecoration.Enabled = True
        Me.Btn_SearchNoMoulde_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_SearchNoMoulde_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_SearchNoMoulde_OK.TabIndex = 11286
        Me.Btn_SearchNoMoulde_OK.Text = "確定"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.AutoSize = False
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel14.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel14.ForeColor = System.Drawing.Color.Black
        Me.Guna2HtmlLabel14.IsSelectionEnabled = False
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(3, 185)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(361, 136)
        Me.Guna2HtmlLabel14.TabIndex = 7
        Me.Guna2HtmlLabel14.Text = "查無交易模組設定<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "糟糕 ! 找不到任何交易模組資訊，有可能還沒建立 !<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "是否前往建立 ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel14.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel14.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2CirclePictureBox19
        '
        Me.Guna2CirclePictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox19.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox19.Image = CType(resources.GetObject("Guna2CirclePictureBox19.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox19.ImageRotate = 0!
        Me.Guna2CirclePictureBox19.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox19.Name = "Guna2CirclePictureBox19"
        Me.Guna2CirclePictureBox19.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox19.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox19.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox19.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox19.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox19.Size = New System.Drawing.Size(96, 96)
    End Sub

End Class
