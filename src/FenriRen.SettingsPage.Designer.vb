Partial Class FenriRen
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRen))
        '
        'RatingStar_Ring
        '
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_Ring.Location = New System.Drawing.Point(120, 110)
        Me.RatingStar_Ring.Name = "RatingStar_Ring"
        Me.RatingStar_Ring.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_Ring.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_Ring.TabIndex = 11215
        Me.RatingStar_Ring.Value = 3.0!
        '
        'Label6
        '
        Me.Guna2Transition1.SetDecoration(Me.Label6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(310, 26)
        Me.Label6.TabIndex = 11214
        Me.Label6.Text = "鈴聲音效設定"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel80
        '
        Me.Guna2HtmlLabel80.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel80.AutoSize = False
        Me.Guna2HtmlLabel80.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel80, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel80.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel80.IsSelectionEnabled = False
        Me.Guna2HtmlLabel80.Location = New System.Drawing.Point(40, 138)
        Me.Guna2HtmlLabel80.Name = "Guna2HtmlLabel80"
        Me.Guna2HtmlLabel80.Size = New System.Drawing.Size(240, 115)
        Me.Guna2HtmlLabel80.TabIndex = 38
        Me.Guna2HtmlLabel80.Text = "鈴聲音效功能可以在報價異常、訊號異常等狀況以播放鈴聲方式提醒用戶。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel80.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel80.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Setup_Ring
        '
        Me.Btn_Setup_Ring.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setup_Ring.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_Ring.BorderRadius = 6
        Me.Btn_Setup_Ring.CheckedState.Image = CType(resources.GetObject("resource.Image22"), System.Drawing.Image)
        Me.Btn_Setup_Ring.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_Ring, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_Ring.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Setup_Ring.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Setup_Ring.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_Ring.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Setup_Ring.Location = New System.Drawing.Point(92, 258)
        Me.Btn_Setup_Ring.Name = "Btn_Setup_Ring"
        Me.Btn_Setup_Ring.ShadowDecoration.Enabled = True
        Me.Btn_Setup_Ring.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_Ring.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_Ring.TabIndex = 822
        Me.Btn_Setup_Ring.Text = "設定鈴聲"
        '
        'Guna2Panel18
        '
        Me.Guna2Panel18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel18.BackgroundImage = CType(resources.GetObject("Guna2Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel18.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel18.BorderRadius = 22
        Me.Guna2Panel18.Controls.Add(Me.Guna2ImageButton5)
        Me.Guna2Panel18.Controls.Add(Me.RatingStar_Backup)
        Me.Guna2Panel18.Controls.Add(Me.Label8)
        Me.Guna2Panel18.Controls.Add(Me.Guna2HtmlLabel81)
        Me.Guna2Panel18.Controls.Add(Me.Btn_Setup_Backup)
        Me.Guna2Panel18.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel18.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel18.Location = New System.Drawing.Point(332, 320)
        Me.Guna2Panel18.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel18.Name = "Guna2Panel18"
        Me.Guna2Panel18.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel18.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel18.Size = New System.Drawing.Size(326, 314)
        Me.Guna2Panel18.TabIndex = 21
        Me.Guna2Panel18.Visible = False
        '
        'Guna2ImageButton5
        '
        Me.Guna2ImageButton5.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton5.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton5.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton5.Image = CType(resources.GetObject("Guna2ImageButton5.Image"), System.Drawing.Image)
        Me.Guna2ImageButton5.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton5.ImageRotate = 0!
        Me.Guna2ImageButton5.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton5.Location = New System.Drawing.Point(138, 14)
        Me.Guna2ImageButton5.Name = "Guna2ImageButton5"
        Me.Guna2ImageButton5.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton5.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton5.TabIndex = 11216
        Me.Guna2ImageButton5.UseTransparentBackground = True
        '
        'RatingStar_Backup
        '
        Me.Guna2Transition1.SetDecoration(Me.RatingStar_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RatingStar_Backup.Location = New System.Drawing.Point(120, 110)
        Me.RatingStar_Backup.Name = "RatingStar_Backup"
        Me.RatingStar_Backup.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RatingStar_Backup.Size = New System.Drawing.Size(85, 14)
        Me.RatingStar_Backup.TabIndex = 11215
        Me.RatingStar_Backup.Value = 4.0!
        '
        'Label8
        '
        Me.Guna2Transition1.SetDecoration(Me.Label8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(7, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(310, 26)
        Me.Label8.TabIndex = 11214
        Me.Label8.Text = "設定檔備份"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel81
        '
        Me.Guna2HtmlLabel81.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel81.AutoSize = False
        Me.Guna2HtmlLabel81.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel81, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel81.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel81.IsSelectionEnabled = False
        Me.Guna2HtmlLabel81.Location = New System.Drawing.Point(40, 138)
        Me.Guna2HtmlLabel81.Name = "Guna2HtmlLabel81"
        Me.Guna2HtmlLabel81.Size = New System.Drawing.Size(240, 115)
        Me.Guna2HtmlLabel81.TabIndex = 38
        Me.Guna2HtmlLabel81.Text = "系統關閉前會將所有設定儲存備份，當異常當機或作業系統被強制更新導致資料遺失，都可以" &
    "使用還原功能來重置所有設定。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel81.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel81.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Setup_Backup
        '
        Me.Btn_Setup_Backup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setup_Backup.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_Backup.BorderRadius = 6
        Me.Btn_Setup_Backup.CheckedState.Image = CType(resources.GetObject("resource.Image23"), System.Drawing.Image)
        Me.Btn_Setup_Backup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_Backup, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_Backup.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Setup_Backup.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Setup_Backup.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_Backup.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Setup_Backup.Location = New System.Drawing.Point(92, 258)
        Me.Btn_Setup_Backup.Name = "Btn_Setup_Backup"
        Me.Btn_Setup_Backup.ShadowDecoration.Enabled = True
        Me.Btn_Setup_Backup.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_Backup.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_Backup.TabIndex = 822
        Me.Btn_Setup_Backup.Text = "設定備份"
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.BackgroundImage = CType(resources.GetObject("Guna2Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel2.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.BorderRadius = 22
        Me.Guna2Panel2.Controls.Add(Me.UcTrackBar_APISeconds)
        Me.Guna2Panel2.Controls.Add(Me.Lab_APISeconds)
        Me.Guna2Panel2.Controls.Add(Me.Guna2ImageButton4)
        Me.Guna2Panel2.Controls.Add(Me.Guna2RatingStar1)
        Me.Guna2Panel2.Controls.Add(Me.Label11)
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Guna2Panel2.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.Location = New System.Drawing.Point(662, 320)
        Me.Guna2Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel2.Size = New System.Drawing.Size(326, 314)
        Me.Guna2Panel2.TabIndex = 23
        '
        'UcTrackBar_APISeconds
        '
        Me.UcTrackBar_APISeconds.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.UcTrackBar_APISeconds.DcimalDigits = 0
        Me.Guna2Transition1.SetDecoration(Me.UcTrackBar_APISeconds, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.UcTrackBar_APISeconds.IsShowTips = True
        Me.UcTrackBar_APISeconds.LineColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.UcTrackBar_APISeconds.LineWidth = 10.0!
        Me.UcTrackBar_APISeconds.Location = New System.Drawing.Point(51, 251)
        Me.UcTrackBar_APISeconds.MaxValue = 30.0!
        Me.UcTrackBar_APISeconds.MinValue = 0.0!
        Me.UcTrackBar_APISeconds.Name = "UcTrackBar_APISeconds"
        Me.UcTrackBar_APISeconds.Size = New System.Drawing.Size(203, 37)
        Me.UcTrackBar_APISeconds.TabIndex = 11218
        Me.UcTrackBar_APISeconds.Text = "UcTrackBar1"
        Me.UcTrackBar_APISeconds.TipsFormat = Nothing
        Me.UcTrackBar_APISeconds.Value = 10.0!
        Me.UcTrackBar_APISeconds.ValueColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        '
        'Lab_APISeconds
        '
        Me.Lab_APISeconds.AutoSize = False
        Me.Lab_APISeconds.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_APISeconds, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_APISeconds.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_APISeconds.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_APISeconds.IsSelectionEnabled = False
        Me.Lab_APISeconds.Location = New System.Drawing.Point(252, 261)
        Me.Lab_APISeconds.Name = "Lab_APISeconds"
        Me.Lab_APISeconds.Size = New System.Drawing.Size(27, 16)
        Me.Lab_APISeconds.TabIndex = 11217
        Me.Lab_APISeconds.Text = "10秒"
        Me.Lab_APISeconds.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2ImageButton4
        '
        Me.Guna2ImageButton4.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton4.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton4.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Image = CType(resources.GetObject("Guna2ImageButton4.Image"), System.Drawing.Image)
        Me.Guna2ImageButton4.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton4.ImageRotate = 0!
        Me.Guna2ImageButton4.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Location = New System.Drawing.Point(138, 14)
        Me.Guna2ImageButton4.Name = "Guna2ImageButton4"
        Me.Guna2ImageButton4.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton4.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton4.TabIndex = 11216
        Me.Guna2ImageButton4.UseTransparentBackground = True
        '
        'Guna2RatingStar1
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2RatingStar1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2RatingStar1.Location = New System.Drawing.Point(120, 110)
        Me.Guna2RatingStar1.Name = "Guna2RatingStar1"
        Me.Guna2RatingStar1.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Guna2RatingStar1.Size = New System.Drawing.Size(85, 14)
        Me.Guna2RatingStar1.TabIndex = 11215
        Me.Guna2RatingStar1.Value = 5.0!
        '
        'Label11
        '
        Me.Guna2Transition1.SetDecoration(Me.Label11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(7, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(310, 26)
        Me.Label11.TabIndex = 11214
        Me.Label11.Text = "劵商API更新權益頻度"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel10.AutoSize = False
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel10.IsSelectionEnabled = False
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(40, 138)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(240, 117)
        Me.Guna2HtmlLabel10.TabIndex = 38
        Me.Guna2HtmlLabel10.Text = "使用劵商API取得即時權益，作為資金管理運算依據，秒數越低，頻度越高，較高的頻度可能" &
    "會出現網路逾時堵塞問題，請自行評估調整。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Guna2HtmlLabel10.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel10.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel3.BackgroundImage = CType(resources.GetObject("Guna2Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel3.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel3.BorderRadius = 22
        Me.Guna2Panel3.Controls.Add(Me.Guna2ImageButton7)
        Me.Guna2Panel3.Controls.Add(Me.Guna2RatingStar2)
        Me.Guna2Panel3.Controls.Add(Me.Label10)
        Me.Guna2Panel3.Controls.Add(Me.Guna2HtmlLabel18)
        Me.Guna2Panel3.Controls.Add(Me.Btn_Setup_eToro)
        Me.Guna2Panel3.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel3.Location = New System.Drawing.Point(2, 638)
        Me.Guna2Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel3.Size = New System.Drawing.Size(326, 314)
        Me.Guna2Panel3.TabIndex = 24
        Me.Guna2Panel3.Visible = False
        '
        'Guna2ImageButton7
        '
        Me.Guna2ImageButton7.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton7.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton7.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton7.Image = CType(resources.GetObject("Guna2ImageButton7.Image"), System.Drawing.Image)
        Me.Guna2ImageButton7.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton7.ImageRotate = 0!
        Me.Guna2ImageButton7.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton7.Location = New System.Drawing.Point(138, 14)
        Me.Guna2ImageButton7.Name = "Guna2ImageButton7"
        Me.Guna2ImageButton7.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton7.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton7.TabIndex = 11216
        Me.Guna2ImageButton7.UseTransparentBackground = True
        '
        'Guna2RatingStar2
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2RatingStar2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2RatingStar2.Location = New System.Drawing.Point(120, 110)
        Me.Guna2RatingStar2.Name = "Guna2RatingStar2"
        Me.Guna2RatingStar2.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Guna2RatingStar2.Size = New System.Drawing.Size(85, 14)
        Me.Guna2RatingStar2.TabIndex = 11215
        Me.Guna2RatingStar2.Value = 4.0!
        '
        'Label10
        '
        Me.Guna2Transition1.SetDecoration(Me.Label10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(7, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(310, 26)
        Me.Label10.TabIndex = 11214
        Me.Label10.Text = "eModel"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel18
        '
        Me.Guna2HtmlLabel18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel18.AutoSize = False
        Me.Guna2HtmlLabel18.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel18, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel18.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel18.IsSelectionEnabled = False
        Me.Guna2HtmlLabel18.Location = New System.Drawing.Point(40, 138)
        Me.Guna2HtmlLabel18.Name = "Guna2HtmlLabel18"
        Me.Guna2HtmlLabel18.Size = New System.Drawing.Size(240, 115)
        Me.Guna2HtmlLabel18.TabIndex = 38
        Me.Guna2HtmlLabel18.Text = "eModel is a social trading and multi-asset brokerage platform known for its unique " &
    """eModel CopyTrader"" feature. Here's a simplified model of how eToro works"
        Me.Guna2HtmlLabel18.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel18.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Btn_Setup_eToro
        '
        Me.Btn_Setup_eToro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setup_eToro.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Setup_eToro.BorderRadius = 6
        Me.Btn_Setup_eToro.CheckedState.Image = CType(resources.GetObject("resource.Image24"), System.Drawing.Image)
        Me.Btn_Setup_eToro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_Setup_eToro, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Setup_eToro.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Setup_eToro.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Setup_eToro.ForeColor = System.Drawing.Color.White
        Me.Btn_Setup_eToro.ImageAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Btn_Setup_eToro.Location = New System.Drawing.Point(92, 258)
        Me.Btn_Setup_eToro.Name = "Btn_Setup_eToro"
        Me.Btn_Setup_eToro.ShadowDecoration.Enabled = True
        Me.Btn_Setup_eToro.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Setup_eToro.Size = New System.Drawing.Size(136, 32)
        Me.Btn_Setup_eToro.TabIndex = 822
        Me.Btn_Setup_eToro.Text = "SetSignal"
        '
        'Guna2Panel7
        '
        Me.Guna2Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel7.BackgroundImage = CType(resources.GetObject("Guna2Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel7.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel7.BorderRadius = 22
        Me.Guna2Panel7.Controls.Add(Me.ComboBox_OpMultiple)
        Me.Guna2Panel7.Controls.Add(Me.Guna2Button1)
        Me.Guna2Panel7.Controls.Add(Me.Lab_OPCopyTrading)
        Me.Guna2Panel7.Controls.Add(Me.Guna2Panel8)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel20)
        Me.Guna2Panel7.Controls.Add(Me.Guna2ImageButton8)
        Me.Guna2Panel7.Controls.Add(Me.Guna2RatingStar3)
        Me.Guna2Panel7.Controls.Add(Me.Label13)
        Me.Guna2Panel7.Controls.Add(Me.Guna2HtmlLabel21)
        Me.Guna2Panel7.Controls.Add(Me.Label14)
        Me.Guna2Panel7.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel7, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel7.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel7.Location = New System.Drawing.Point(332, 638)
        Me.Guna2Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel7.Name = "Guna2Panel7"
        Me.Guna2Panel7.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel7.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel7.Size = New System.Drawing.Size(326, 314)
        Me.Guna2Panel7.TabIndex = 25
        Me.Guna2Panel7.Visible = False
        '
        'ComboBox_OpMultiple
        '
        Me.ComboBox_OpMultiple.BackColor = System.Drawing.Color.Transparent
        Me.ComboBox_OpMultiple.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_OpMultiple.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.ComboBox_OpMultiple, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ComboBox_OpMultiple.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_OpMultiple.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_OpMultiple.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_OpMultiple.FocusedColor = System.Drawing.Color.Empty
        Me.ComboBox_OpMultiple.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_OpMultiple.FocusedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_OpMultiple.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_OpMultiple.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_OpMultiple.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_OpMultiple.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_OpMultiple.HoverState.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_OpMultiple.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_OpMultiple.ItemHeight = 30
        Me.ComboBox_OpMultiple.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox_OpMultiple.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_OpMultiple.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_OpMultiple.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_OpMultiple.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_OpMultiple.ItemsAppearance.SelectedFont = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_OpMultiple.ItemsAppearance.SelectedForeColor = System.Drawing.Color.White
        Me.ComboBox_OpMultiple.Location = New System.Drawing.Point(155, 257)
        Me.ComboBox_OpMultiple.Name = "ComboBox_OpMultiple"
        Me.ComboBox_OpMultiple.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ComboBox_OpMultiple.Size = New System.Drawing.Size(66, 36)
        Me.ComboBox_OpMultiple.StartIndex = 8
        Me.ComboBox_OpMultiple.TabIndex = 11337
        Me.Guna2HtmlToolTip1.SetToolTip(Me.ComboBox_OpMultiple, "下單倍數(採四捨五入進位)")
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Guna2Button1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Button1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Button1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Guna2Button1.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Button1.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2Button1.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Guna2Button1.Location = New System.Drawing.Point(151, 236)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Guna2Button1.PressedDepth = 1
        Me.Guna2Button1.Size = New System.Drawing.Size(179, 19)
        Me.Guna2Button1.TabIndex = 11222
        Me.Guna2Button1.Text = "Service Personnel."
        Me.Guna2Button1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Guna2Button1.TextOffset = New System.Drawing.Point(-6, 0)
        Me.Guna2Button1.UseTransparentBackground = True
        '
        'Lab_OPCopyTrading
        '
        Me.Guna2Transition1.SetDecoration(Me.Lab_OPCopyTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_OPCopyTrading.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_OPCopyTrading.ForeColor = System.Drawing.Color.Black
        Me.Lab_OPCopyTrading.Location = New System.Drawing.Point(273, 265)
        Me.Lab_OPCopyTrading.Name = "Lab_OPCopyTrading"
        Me.Lab_OPCopyTrading.Size = New System.Drawing.Size(42, 21)
        Me.Lab_OPCopyTrading.TabIndex = 11221
        Me.Lab_OPCopyTrading.Text = "ON"
        '
        'Guna2Panel8
        '
        Me.Guna2Panel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel8.BorderRadius = 6
        Me.Guna2Panel8.Controls.Add(Me.Switch_OPCopyTrading)
        Me.Guna2Panel8.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel8.CustomBorderThickness = New System.Windows.Forms.Padding(1)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel8.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel8.Location = New System.Drawing.Point(216, 256)
        Me.Guna2Panel8.Name = "Guna2Panel8"
        Me.Guna2Panel8.Size = New System.Drawing.Size(58, 38)
        Me.Guna2Panel8.TabIndex = 11219
        '
        'Switch_OPCopyTrading
        '
        Me.Switch_OPCopyTrading.AutoSize = True
        Me.Switch_OPCopyTrading.Checked = True
        Me.Switch_OPCopyTrading.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Guna2Transition1.SetDecoration(Me.Switch_OPCopyTrading, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Switch_OPCopyTrading.Depth = 0
        Me.Switch_OPCopyTrading.Dock = System.Windows.Forms.DockStyle.Left
        Me.Switch_OPCopyTrading.Location = New System.Drawing.Point(0, 0)
        Me.Switch_OPCopyTrading.Margin = New System.Windows.Forms.Padding(0)
        Me.Switch_OPCopyTrading.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.Switch_OPCopyTrading.MouseState = MaterialSkin.MouseState.HOVER
        Me.Switch_OPCopyTrading.Name = "Switch_OPCopyTrading"
        Me.Switch_OPCopyTrading.Ripple = True
        Me.Switch_OPCopyTrading.Size = New System.Drawing.Size(58, 38)
        Me.Switch_OPCopyTrading.TabIndex = 7
        Me.Switch_OPCopyTrading.UseVisualStyleBackColor = True
        '
        'Guna2HtmlLabel20
        '
        Me.Guna2HtmlLabel20.AutoSize = False
        Me.Guna2HtmlLabel20.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel20, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel20.IsSelectionEnabled = False
        Me.Guna2HtmlLabel20.Location = New System.Drawing.Point(19, 238)
        Me.Guna2HtmlLabel20.Name = "Guna2HtmlLabel20"
        Me.Guna2HtmlLabel20.Size = New System.Drawing.Size(184, 15)
        Me.Guna2HtmlLabel20.TabIndex = 11217
        Me.Guna2HtmlLabel20.Text = "Option Transfer Station Call : "
        Me.Guna2HtmlLabel20.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2ImageButton8
        '
        Me.Guna2ImageButton8.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton8.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton8.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton8.Image = CType(resources.GetObject("Guna2ImageButton8.Image"), System.Drawing.Image)
        Me.Guna2ImageButton8.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton8.ImageRotate = 0!
        Me.Guna2ImageButton8.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton8.Location = New System.Drawing.Point(138, 14)
        Me.Guna2ImageButton8.Name = "Guna2ImageButton8"
        Me.Guna2ImageButton8.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton8.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton8.TabIndex = 11216
        Me.Guna2ImageButton8.UseTransparentBackground = True
        '
        'Guna2RatingStar3
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2RatingStar3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2RatingStar3.Location = New System.Drawing.Point(120, 110)
        Me.Guna2RatingStar3.Name = "Guna2RatingStar3"
        Me.Guna2RatingStar3.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Guna2RatingStar3.Size = New System.Drawing.Size(85, 14)
        Me.Guna2RatingStar3.TabIndex = 11215
        Me.Guna2RatingStar3.Value = 5.0!
        '
        'Label13
        '
        Me.Guna2Transition1.SetDecoration(Me.Label13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(7, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(310, 26)
        Me.Label13.TabIndex = 11214
        Me.Label13.Text = "Option Transfer Station"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel21
        '
        Me.Guna2HtmlLabel21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel21.AutoSize = False
        Me.Guna2HtmlLabel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel21.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Guna2HtmlLabel21.IsSelectionEnabled = False
        Me.Guna2HtmlLabel21.Location = New System.Drawing.Point(11, 136)
        Me.Guna2HtmlLabel21.Name = "Guna2HtmlLabel21"
        Me.Guna2HtmlLabel21.Size = New System.Drawing.Size(299, 97)
        Me.Guna2HtmlLabel21.TabIndex = 38
        Me.Guna2HtmlLabel21.Text = resources.GetString("Guna2HtmlLabel21.Text")
        Me.Guna2HtmlLabel21.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Guna2HtmlLabel21.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label14
        '
        Me.Guna2Transition1.SetDecoration(Me.Label14, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(11, 265)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 21)
        Me.Label14.TabIndex = 11220
        Me.Label14.Text = "Use This Function"
        '
        'Guna2Panel32
        '
        Me.Guna2Panel32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel32.BackgroundImage = CType(resources.GetObject("Guna2Panel32.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Guna2Panel32.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Panel32.BorderRadius = 22
        Me.Guna2Panel32.Controls.Add(Me.TrackBar_ScanTime)
        Me.Guna2Panel32.Controls.Add(Me.Btn_08)
        Me.Guna2Panel32.Controls.Add(Me.Lab_ReadSeconds)
        Me.Guna2Panel32.Controls.Add(Me.Guna2ImageButton10)
        Me.Guna2Panel32.Controls.Add(Me.Guna2RatingStar5)
        Me.Guna2Panel32.Controls.Add(Me.Label30)
        Me.Guna2Panel32.Controls.Add(Me.Guna2HtmlLabel38)
        Me.Guna2Panel32.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel32, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel32.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel32.Location = New System.Drawing.Point(662, 638)
        Me.Guna2Panel32.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2Panel32.Name = "Guna2Panel32"
        Me.Guna2Panel32.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel32.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel32.Size = New System.Drawing.Size(326, 314)
        Me.Guna2Panel32.TabIndex = 11398
        '
        'TrackBar_ScanTime
        '
        Me.TrackBar_ScanTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TrackBar_ScanTime.DcimalDigits = 0
        Me.Guna2Transition1.SetDecoration(Me.TrackBar_ScanTime, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TrackBar_ScanTime.IsShowTips = True
        Me.TrackBar_ScanTime.LineColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TrackBar_ScanTime.LineWidth = 10.0!
        Me.TrackBar_ScanTime.Location = New System.Drawing.Point(51, 251)
        Me.TrackBar_ScanTime.MaxValue = 100.0!
        Me.TrackBar_ScanTime.MinValue = 0.0!
        Me.TrackBar_ScanTime.Name = "TrackBar_ScanTime"
        Me.TrackBar_ScanTime.Size = New System.Drawing.Size(203, 37)
        Me.TrackBar_ScanTime.TabIndex = 11218
        Me.TrackBar_ScanTime.Text = "UcTrackBar1"
        Me.TrackBar_ScanTime.TipsFormat = Nothing
        Me.TrackBar_ScanTime.Value = 20.0!
        Me.TrackBar_ScanTime.ValueColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        '
        'Btn_08
        '
        Me.Btn_08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_08.AutoRoundedCorners = True
        Me.Btn_08.BackColor = System.Drawing.Color.Transparent
        Me.Btn_08.BorderColor = System.Drawing.Color.Transparent
        Me.Btn_08.BorderRadius = 14
        Me.Btn_08.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_08.CheckedState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_08.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_08.CheckedState.Image = CType(resources.GetObject("resource.Image25"), System.Drawing.Image)
        Me.Btn_08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_08.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Btn_08, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_08.FillColor = System.Drawing.Color.Empty
        Me.Btn_08.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_08.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_08.ForeColor = System.Drawing.Color.White
        Me.Btn_08.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Btn_08.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Btn_08.Image = CType(resources.GetObject("Btn_08.Image"), System.Drawing.Image)
        Me.Btn_08.Location = New System.Drawing.Point(17, 16)
        Me.Btn_08.Name = "Btn_08"
        Me.Btn_08.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_08.Size = New System.Drawing.Size(30, 30)
        Me.Btn_08.TabIndex = 11408
        Me.Btn_08.TextOffset = New System.Drawing.Point(-1, 0)
        Me.Btn_08.Visible = False
        '
        'Lab_ReadSeconds
        '
        Me.Lab_ReadSeconds.AutoSize = False
        Me.Lab_ReadSeconds.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_ReadSeconds, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_ReadSeconds.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_ReadSeconds.ForeColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Lab_ReadSeconds.IsSelectionEnabled = False
        Me.Lab_ReadSeconds.Location = New System.Drawing.Point(252, 261)
        Me.Lab_ReadSeconds.Name = "Lab_ReadSeconds"
        Me.Lab_ReadSeconds.Size = New System.Drawing.Size(58, 16)
        Me.Lab_ReadSeconds.TabIndex = 11217
        Me.Lab_ReadSeconds.Text = "0.5秒"
        '
        'Guna2ImageButton10
        '
        Me.Guna2ImageButton10.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2Transition1.SetDecoration(Me.Guna2ImageButton10, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2ImageButton10.HoverState.ImageOffset = New System.Drawing.Point(0, -10)
        Me.Guna2ImageButton10.HoverState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Image = CType(resources.GetObject("Guna2ImageButton10.Image"), System.Drawing.Image)
        Me.Guna2ImageButton10.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton10.ImageRotate = 0!
        Me.Guna2ImageButton10.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Location = New System.Drawing.Point(138, 14)
        Me.Guna2ImageButton10.Name = "Guna2ImageButton10"
        Me.Guna2ImageButton10.PressedState.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2ImageButton10.Size = New System.Drawing.Size(49, 59)
        Me.Guna2ImageButton10.TabIndex = 11216
        Me.Guna2ImageButton10.UseTransparentBackground = True
        '
        'Guna2RatingStar5
        '
        Me.Guna2Transition1.SetDecoration(Me.Guna2RatingStar5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2RatingStar5.Location = New System.Drawing.Point(120, 110)
        Me.Guna2RatingStar5.Name = "Guna2RatingStar5"
        Me.Guna2RatingStar5.RatingColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Guna2RatingStar5.Size = New System.Drawing.Size(85, 14)
        Me.Guna2RatingStar5.TabIndex = 11215
        Me.Guna2RatingStar5.Value = 5.0!
        '
        'Label30
        '
        Me.Guna2Transition1.SetDecoration(Me.Label30, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(7, 76)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(310, 26)
        Me.Label30.TabIndex = 11214
        Me.Label30.Text = "更新策略時間"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel38
        '
        Me.Guna2HtmlLabel38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel38.AutoSize = False
    End Sub

End Class
