Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Animation2 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim Animation1 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.Guna2CirclePictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox19.TabIndex = 6
        Me.Guna2CirclePictureBox19.TabStop = False
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.新增群組
        Me.Guna2DragControl1.TransparentWhileDrag = False
        CType(Me.Guna2Transition1, Guna.UI2.AnimatorNS.Animator).AnimationType = Guna.UI2.AnimatorNS.AnimationType.Transparent
        CType(Me.Guna2Transition1, Guna.UI2.AnimatorNS.Animator).Cursor = Nothing
        Animation2.AnimateOnlyDifferences = True
        Animation2.BlindCoeff = CType(resources.GetObject("Animation2.BlindCoeff"), System.Drawing.PointF)
        Animation2.LeafCoeff = 0!
        Animation2.MaxTime = 1.0!
        Animation2.MinTime = 0!
        Animation2.MosaicCoeff = CType(resources.GetObject("Animation2.MosaicCoeff"), System.Drawing.PointF)
        Animation2.MosaicShift = CType(resources.GetObject("Animation2.MosaicShift"), System.Drawing.PointF)
        Animation2.MosaicSize = 0
        Animation2.Padding = New System.Windows.Forms.Padding(0)
        Animation2.RotateCoeff = 0!
        Animation2.RotateLimit = 0!
        Animation2.ScaleCoeff = CType(resources.GetObject("Animation2.ScaleCoeff"), System.Drawing.PointF)
        Animation2.SlideCoeff = CType(resources.GetObject("Animation2.SlideCoeff"), System.Drawing.PointF)
        Animation2.TimeCoeff = 0!
        Animation2.TransparencyCoeff = 1.0!
        CType(Me.Guna2Transition1, Guna.UI2.AnimatorNS.Animator).DefaultAnimation = Animation2
        Me.Guna2Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel21.BorderRadius = 16
        CType(Me.Guna2Transition2, Guna.UI2.AnimatorNS.Animator).SetDecoration(Me.Guna2Panel21, Guna.UI2.AnimatorNS.DecorationType.None)
        CType(Me.Guna2Transition1, Guna.UI2.AnimatorNS.Animator).SetDecoration(Me.Guna2Panel21, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel21.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel21.Location = New System.Drawing.Point(326, 3)
        Me.Guna2Panel21.Name = "Guna2Panel21"
        Me.Guna2Panel21.Size = New System.Drawing.Size(53, 4)
        Me.Guna2Panel21.TabIndex = 819
        CType(Me.Guna2Transition2, Guna.UI2.AnimatorNS.Animator).AnimationType = Guna.UI2.AnimatorNS.AnimationType.Scale
        CType(Me.Guna2Transition2, Guna.UI2.AnimatorNS.Animator).Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        CType(Me.Guna2Transition2, Guna.UI2.AnimatorNS.Animator).DefaultAnimation = Animation1
        Me.Guna2DragControl2.ContainerControl = Me
        Me.Guna2DragControl2.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl2.TransparentWhileDrag = False
        Me.Guna2BorderlessForm1.AnimateWindow = True
        Me.Guna2BorderlessForm1.AnimationInterval = 200
        Me.Guna2BorderlessForm1.BorderRadius = 30
        Me.Guna2BorderlessForm1.ContainerControl = Me
        Me.Guna2BorderlessForm1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2BorderlessForm1.DragForm = False
        Me.Guna2BorderlessForm1.DragStartTransparencyValue = 1.0R
        Me.Guna2BorderlessForm1.HasFormShadow = False
        Me.Guna2BorderlessForm1.TransparentWhileDrag = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(386, 444)
        Me.Controls.Add(Me.Guna2Panel21)
        Me.Controls.Add(Me.TabControlExt_ActionCenter)
        CType(Me.Guna2Transition1, Guna.UI2.AnimatorNS.Animator).SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        CType(Me.Guna2Transition2, Guna.UI2.AnimatorNS.Animator).SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(386, 444)
        Me.MinimumSize = New System.Drawing.Size(386, 444)
        Me.Name = "CTActionCenter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "訊息中心"
        Me.TopMost = True
        Me.TabControlExt_ActionCenter.ResumeLayout(False)
        Me.日誌上傳.ResumeLayout(False)
        Me.Guna2Panel5.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.新增群組.ResumeLayout(False)
        Me.FlowLayoutPanel_Add_Group.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.Guna2Panel2.ResumeLayout(False)
        Me.Guna2Panel2.PerformLayout()
        Me.Guna2Panel3.ResumeLayout(False)
        Me.Guna2Panel3.PerformLayout()
        Me.Guna2Panel4.ResumeLayout(False)
        Me.Guna2Panel4.PerformLayout()
        CType(Me.Guna2CirclePictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.問題回報.ResumeLayout(False)
        Me.Guna2Panel6.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.軟體更新.ResumeLayout(False)
        Me.Guna2Panel7.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.還原備份.ResumeLayout(False)
        Me.Guna2Panel8.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.刪除模組.ResumeLayout(False)
        Me.Guna2Panel9.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.新增訊號.ResumeLayout(False)
        Me.Guna2Panel10.ResumeLayout(False)
        Me.Guna2Panel14.ResumeLayout(False)
        Me.Error_Add_Signal.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.選擇模組.ResumeLayout(False)
        Me.Guna2Panel12.ResumeLayout(False)
        Me.Guna2Panel12.PerformLayout()
        Me.Guna2Panel13.ResumeLayout(False)
        Me.Error_Add_Module.ResumeLayout(False)
        Me.FlowLayoutPanel_Add_Module.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.刪除訊號.ResumeLayout(False)
        Me.Guna2Panel11.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.免責聲明.ResumeLayout(False)
        Me.Panel_TradSwitch.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.同步補單.ResumeLayout(False)
        Me.Guna2Panel16.ResumeLayout(False)
        Me.Guna2Panel16.PerformLayout()
        Me.查無訊號.ResumeLayout(False)
        Me.Guna2Panel17.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.查無庫存.ResumeLayout(False)
        Me.Guna2Panel18.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.同步清倉.ResumeLayout(False)
        Me.Guna2Panel19.ResumeLayout(False)
        Me.Guna2Panel19.PerformLayout()
        Me.系統登出.ResumeLayout(False)
        Me.Guna2Panel20.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.批量刪除群組.ResumeLayout(False)
        Me.Guna2Panel23.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.批量刪除策略.ResumeLayout(False)
        Me.Guna2Panel15.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.查無模組.ResumeLayout(False)
        Me.Guna2Panel22.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_GroupSignal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
