Partial Class CTActionCenter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTActionCenter))
        Me.TabControlExt_ActionCenter = New HZH_Controls.Controls.TabControlExt()
        Me.日誌上傳 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel5 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Log_Upload_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Log_Upload_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Log_Upload = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox4 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.新增群組 = New System.Windows.Forms.TabPage()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2VScrollBar_Add_Group = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.FlowLayoutPanel_Add_Group = New System.Windows.Forms.FlowLayoutPanel()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton48 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton1 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2Panel3 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton2 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2Panel4 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleButton3 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Bnt_Add_Group_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Bnt_Add_Group_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CirclePictureBox20 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.問題回報 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel6 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TB_ProblemMsg = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Log_ProblemUpload_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Log_ProblemUpload_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CirclePictureBox5 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.軟體更新 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel7 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_OnlineUpdate_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_OnlineUpdate_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox6 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.還原備份 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel8 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_ReBackup_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_ReBackup_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.刪除模組 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel9 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2CirclePictureBox10 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Del_Module_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_Module_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Module = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox2 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.新增訊號 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel10 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_AddSignal = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel14 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Error_Add_Signal = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton2 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_Error = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Add_Signal_SelectAll = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.FlowLayoutPanel_Add_Signal = New System.Windows.Forms.FlowLayoutPanel()
        Me.Guna2Button12 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2VScrollBar_Add_Signal = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Btn_Add_Signal_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Add_Signal_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CirclePictureBox3 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Lab_UsedCount = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_SelectCount = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.選擇模組 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel12 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TB_SerachSymb = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_AddStrategyName = New Guna.UI2.WinForms.Guna2Button()
        Me.Chk_SyncAllSymbStrategy = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2Panel13 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_SelectModel = New Guna.UI2.WinForms.Guna2Button()
        Me.Error_Add_Module = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.FlowLayoutPanel_Add_Module = New System.Windows.Forms.FlowLayoutPanel()
        Me.Guna2Button4 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button6 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button3 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2VScrollBar_Add_Module = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Btn_Add_Module_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Add_Module_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CirclePictureBox7 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.刪除訊號 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel11 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2CirclePictureBox9 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Lab_DelectList = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Del_Signal_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_Signal_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_Signal = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox8 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.免責聲明 = New System.Windows.Forms.TabPage()
        Me.Panel_TradSwitch = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_TradSwitch_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_TradSwitch_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox11 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.同步補單 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel16 = New Guna.UI2.WinForms.Guna2Panel()
        Me.CheckBox_OrderSync = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Lab_AccNo = New System.Windows.Forms.Label()
        Me.Guna2CircleButton4 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Btn_OrderSync_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_OrderSync_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_OrderSync = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.查無訊號 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel17 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_NoSignal_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_NoSignal = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox12 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.查無庫存 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel18 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_NoAccQty_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_NoAccQty = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox13 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.同步清倉 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel19 = New Guna.UI2.WinForms.Guna2Panel()
        Me.CheckBox_OrderClose = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Lab_AccNo_Close = New System.Windows.Forms.Label()
        Me.Guna2CircleButton5 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Btn_OrderClose_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_OrderClose_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_OrderClose = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.系統登出 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel20 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Exit_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Exit_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox14 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.批量刪除群組 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel23 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2CirclePictureBox17 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Del_GroupList_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Del_GroupList_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_SignalList = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox18 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.批量刪除策略 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel15 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2CirclePictureBox15 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Strategy_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_DelStrategy_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_Del_STrategyList = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox16 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.查無模組 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel22 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_SearchNoMoulde_Cancel = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_SearchNoMoulde_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CirclePictureBox19 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition()
        Me.Guna2Panel21 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Transition2 = New Guna.UI2.WinForms.Guna2Transition()
        Me.Guna2DragControl2 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BindingSource_GroupSignal = New System.Windows.Forms.BindingSource(Me.components)
        Me.Guna2BorderlessForm1 = New Guna.UI2.WinForms.Guna2BorderlessForm(Me.components)
        Me.TabControlExt_ActionCenter.SuspendLayout()
        Me.日誌上傳.SuspendLayout()
        Me.Guna2Panel5.SuspendLayout()
        CType(Me.Guna2CirclePictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.新增群組.SuspendLayout()
        Me.FlowLayoutPanel_Add_Group.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.Guna2Panel2.SuspendLayout()
        Me.Guna2Panel3.SuspendLayout()
        Me.Guna2Panel4.SuspendLayout()
        CType(Me.Guna2CirclePictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.問題回報.SuspendLayout()
        Me.Guna2Panel6.SuspendLayout()
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.軟體更新.SuspendLayout()
        Me.Guna2Panel7.SuspendLayout()
        CType(Me.Guna2CirclePictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.還原備份.SuspendLayout()
        Me.Guna2Panel8.SuspendLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.刪除模組.SuspendLayout()
        Me.Guna2Panel9.SuspendLayout()
        CType(Me.Guna2CirclePictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.新增訊號.SuspendLayout()
        Me.Guna2Panel10.SuspendLayout()
        Me.Guna2Panel14.SuspendLayout()
        Me.Error_Add_Signal.SuspendLayout()
        CType(Me.Guna2CirclePictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.選擇模組.SuspendLayout()
        Me.Guna2Panel12.SuspendLayout()
        Me.Guna2Panel13.SuspendLayout()
        Me.Error_Add_Module.SuspendLayout()
        Me.FlowLayoutPanel_Add_Module.SuspendLayout()
        CType(Me.Guna2CirclePictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.刪除訊號.SuspendLayout()
        Me.Guna2Panel11.SuspendLayout()
        CType(Me.Guna2CirclePictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.免責聲明.SuspendLayout()
        Me.Panel_TradSwitch.SuspendLayout()
        CType(Me.Guna2CirclePictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.同步補單.SuspendLayout()
        Me.Guna2Panel16.SuspendLayout()
        Me.查無訊號.SuspendLayout()
        Me.Guna2Panel17.SuspendLayout()
        CType(Me.Guna2CirclePictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.查無庫存.SuspendLayout()
        Me.Guna2Panel18.SuspendLayout()
        CType(Me.Guna2CirclePictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.同步清倉.SuspendLayout()
        Me.Guna2Panel19.SuspendLayout()
        Me.系統登出.SuspendLayout()
        Me.Guna2Panel20.SuspendLayout()
        CType(Me.Guna2CirclePictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.批量刪除群組.SuspendLayout()
        Me.Guna2Panel23.SuspendLayout()
        CType(Me.Guna2CirclePictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.批量刪除策略.SuspendLayout()
        Me.Guna2Panel15.SuspendLayout()
        CType(Me.Guna2CirclePictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.查無模組.SuspendLayout()
        Me.Guna2Panel22.SuspendLayout()
        CType(Me.Guna2CirclePictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_GroupSignal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControlExt_ActionCenter
        '
        Me.TabControlExt_ActionCenter.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.CloseBtnColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.Controls.Add(Me.日誌上傳)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.新增群組)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.問題回報)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.軟體更新)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.還原備份)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.刪除模組)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.新增訊號)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.選擇模組)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.刪除訊號)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.免責聲明)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.同步補單)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.查無訊號)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.查無庫存)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.同步清倉)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.系統登出)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.批量刪除群組)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.批量刪除策略)
        Me.TabControlExt_ActionCenter.Controls.Add(Me.查無模組)
        Me.Guna2Transition2.SetDecoration(Me.TabControlExt_ActionCenter, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.TabControlExt_ActionCenter, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.TabControlExt_ActionCenter.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControlExt_ActionCenter.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.HeadSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.HeadSelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabControlExt_ActionCenter.IsShowCloseBtn = False
        Me.TabControlExt_ActionCenter.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControlExt_ActionCenter.Location = New System.Drawing.Point(6, 5)
        Me.TabControlExt_ActionCenter.Name = "TabControlExt_ActionCenter"
        Me.TabControlExt_ActionCenter.Padding = New System.Drawing.Point(1, 1)
        Me.TabControlExt_ActionCenter.SelectedIndex = 0
        Me.TabControlExt_ActionCenter.Size = New System.Drawing.Size(375, 434)
        Me.TabControlExt_ActionCenter.TabIndex = 1
        Me.TabControlExt_ActionCenter.UncloseTabIndexs = Nothing
        '
        '日誌上傳
        '
        Me.日誌上傳.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.日誌上傳.Controls.Add(Me.Guna2Panel5)
        Me.Guna2Transition2.SetDecoration(Me.日誌上傳, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.日誌上傳, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.日誌上傳.Location = New System.Drawing.Point(4, 5)
        Me.日誌上傳.Name = "日誌上傳"
        Me.日誌上傳.Padding = New System.Windows.Forms.Padding(3)
        Me.日誌上傳.Size = New System.Drawing.Size(367, 425)
        Me.日誌上傳.TabIndex = 1
        '
        'Guna2Panel5
        '
        Me.Guna2Panel5.BorderRadius = 12
        Me.Guna2Panel5.Controls.Add(Me.Btn_Log_Upload_Cancel)
        Me.Guna2Panel5.Controls.Add(Me.Btn_Log_Upload_OK)
        Me.Guna2Panel5.Controls.Add(Me.Lab_Log_Upload)
        Me.Guna2Panel5.Controls.Add(Me.Guna2CirclePictureBox4)
        Me.Guna2Panel5.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel5.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Guna2Panel5.Name = "Guna2Panel5"
        Me.Guna2Panel5.Size = New System.Drawing.Size(361, 419)
        Me.Guna2Panel5.TabIndex = 11220
        '
        'Btn_Log_Upload_Cancel
        '
        Me.Btn_Log_Upload_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_Upload_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Upload_Cancel.BorderRadius = 6
        Me.Btn_Log_Upload_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Upload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Upload_Cancel, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Upload_Cancel.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Upload_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Btn_Log_Upload_Cancel.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.Location = New System.Drawing.Point(194, 348)
        Me.Btn_Log_Upload_Cancel.Name = "Btn_Log_Upload_Cancel"
        Me.Btn_Log_Upload_Cancel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Log_Upload_Cancel.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Log_Upload_Cancel.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Log_Upload_Cancel.TabIndex = 11287
        Me.Btn_Log_Upload_Cancel.Text = "取消"
        '
        'Btn_Log_Upload_OK
        '
        Me.Btn_Log_Upload_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Log_Upload_OK.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Log_Upload_OK.BorderRadius = 6
        Me.Btn_Log_Upload_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Btn_Log_Upload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Btn_Log_Upload_OK, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Log_Upload_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Log_Upload_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_Log_Upload_OK.ForeColor = System.Drawing.Color.White
        Me.Btn_Log_Upload_OK.Location = New System.Drawing.Point(47, 348)
        Me.Btn_Log_Upload_OK.Name = "Btn_Log_Upload_OK"
        Me.Btn_Log_Upload_OK.ShadowDecoration.Enabled = True
        Me.Btn_Log_Upload_OK.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Log_Upload_OK.Size = New System.Drawing.Size(124, 36)
        Me.Btn_Log_Upload_OK.TabIndex = 11286
        Me.Btn_Log_Upload_OK.Text = "確定"
        '
        'Lab_Log_Upload
        '
        Me.Lab_Log_Upload.AutoSize = False
        Me.Lab_Log_Upload.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Lab_Log_Upload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Lab_Log_Upload, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Lab_Log_Upload.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Lab_Log_Upload.ForeColor = System.Drawing.Color.Black
        Me.Lab_Log_Upload.IsSelectionEnabled = False
        Me.Lab_Log_Upload.Location = New System.Drawing.Point(3, 185)
        Me.Lab_Log_Upload.Name = "Lab_Log_Upload"
        Me.Lab_Log_Upload.Size = New System.Drawing.Size(361, 136)
        Me.Lab_Log_Upload.TabIndex = 7
        Me.Lab_Log_Upload.Text = "選取xxx日誌紀錄<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上傳至客服並協助排除您的問題<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定上傳?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Lab_Log_Upload.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.Lab_Log_Upload.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Guna2CirclePictureBox4
        '
        Me.Guna2CirclePictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition2.SetDecoration(Me.Guna2CirclePictureBox4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CirclePictureBox4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CirclePictureBox4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox4.Image = CType(resources.GetObject("Guna2CirclePictureBox4.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox4.ImageRotate = 0!
        Me.Guna2CirclePictureBox4.Location = New System.Drawing.Point(135, 62)
        Me.Guna2CirclePictureBox4.Name = "Guna2CirclePictureBox4"
        Me.Guna2CirclePictureBox4.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2CirclePictureBox4.ShadowDecoration.Depth = 14
        Me.Guna2CirclePictureBox4.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(16)
        Me.Guna2CirclePictureBox4.Size = New System.Drawing.Size(96, 96)
        Me.Guna2CirclePictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox4.TabIndex = 6
        Me.Guna2CirclePictureBox4.TabStop = False
        '
        '新增群組
        '
        Me.新增群組.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.新增群組.Controls.Add(Me.Guna2HtmlLabel6)
        Me.新增群組.Controls.Add(Me.Guna2HtmlLabel5)
        Me.新增群組.Controls.Add(Me.Guna2VScrollBar_Add_Group)
        Me.新增群組.Controls.Add(Me.FlowLayoutPanel_Add_Group)
        Me.新增群組.Controls.Add(Me.Bnt_Add_Group_Cancel)
        Me.新增群組.Controls.Add(Me.Bnt_Add_Group_OK)
        Me.新增群組.Controls.Add(Me.Guna2CirclePictureBox20)
        Me.Guna2Transition2.SetDecoration(Me.新增群組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.新增群組, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.新增群組.Location = New System.Drawing.Point(4, 5)
        Me.新增群組.Name = "新增群組"
        Me.新增群組.Padding = New System.Windows.Forms.Padding(3)
        Me.新增群組.Size = New System.Drawing.Size(367, 425)
        Me.新增群組.TabIndex = 0
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.AutoSize = False
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(167, 132)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(132, 19)
        Me.Guna2HtmlLabel6.TabIndex = 11289
        Me.Guna2HtmlLabel6.Text = "已使用 : "
        Me.Guna2HtmlLabel6.TextAlignment = System.Drawing.ContentAlignment.TopRight
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.AutoSize = False
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel5, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(65, 132)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(126, 19)
        Me.Guna2HtmlLabel5.TabIndex = 11288
        Me.Guna2HtmlLabel5.Text = "選取"
        '
        'Guna2VScrollBar_Add_Group
        '
        Me.Guna2VScrollBar_Add_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Add_Group.BorderRadius = 9
        Me.Guna2Transition1.SetDecoration(Me.Guna2VScrollBar_Add_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2VScrollBar_Add_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2VScrollBar_Add_Group.FillColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar_Add_Group.HighlightOnWheel = True
        Me.Guna2VScrollBar_Add_Group.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Guna2VScrollBar_Add_Group.InUpdate = False
        Me.Guna2VScrollBar_Add_Group.LargeChange = 10
        Me.Guna2VScrollBar_Add_Group.Location = New System.Drawing.Point(374, 157)
        Me.Guna2VScrollBar_Add_Group.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Guna2VScrollBar_Add_Group.Name = "Guna2VScrollBar_Add_Group"
        Me.Guna2VScrollBar_Add_Group.ScrollbarSize = 21
        Me.Guna2VScrollBar_Add_Group.Size = New System.Drawing.Size(21, 126)
        Me.Guna2VScrollBar_Add_Group.TabIndex = 11287
        Me.Guna2VScrollBar_Add_Group.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2VScrollBar_Add_Group.ThumbStyle = Guna.UI2.WinForms.Enums.ThumbStyle.Rounded
        Me.Guna2VScrollBar_Add_Group.Value = 50
        '
        'FlowLayoutPanel_Add_Group
        '
        Me.FlowLayoutPanel_Add_Group.Controls.Add(Me.Guna2Panel1)
        Me.FlowLayoutPanel_Add_Group.Controls.Add(Me.Guna2Panel2)
        Me.FlowLayoutPanel_Add_Group.Controls.Add(Me.Guna2Panel3)
        Me.FlowLayoutPanel_Add_Group.Controls.Add(Me.Guna2Panel4)
        Me.Guna2Transition2.SetDecoration(Me.FlowLayoutPanel_Add_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Add_Group, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Add_Group.Location = New System.Drawing.Point(50, 156)
        Me.FlowLayoutPanel_Add_Group.Name = "FlowLayoutPanel_Add_Group"
        Me.FlowLayoutPanel_Add_Group.Size = New System.Drawing.Size(277, 191)
        Me.FlowLayoutPanel_Add_Group.TabIndex = 11286
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel1.BackgroundImage = CType(resources.GetObject("Guna2Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CircleButton48)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel1.Location = New System.Drawing.Point(8, 3)
        Me.Guna2Panel1.Margin = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(250, 52)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(59, 14)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(133, 19)
        Me.Guna2HtmlLabel1.TabIndex = 11277
        Me.Guna2HtmlLabel1.Text = "台指多單波段多單波段"
        '
        'Guna2CircleButton48
        '
        Me.Guna2CircleButton48.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton48.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Guna2CircleButton48.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton48.CheckedState.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.Guna2CircleButton48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2CircleButton48, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton48, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton48.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton48.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton48.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton48.Image = CType(resources.GetObject("Guna2CircleButton48.Image"), System.Drawing.Image)
        Me.Guna2CircleButton48.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2CircleButton48.Location = New System.Drawing.Point(13, 9)
        Me.Guna2CircleButton48.Name = "Guna2CircleButton48"
        Me.Guna2CircleButton48.PressedColor = System.Drawing.Color.Empty
        Me.Guna2CircleButton48.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton48.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton48.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2CircleButton48.Size = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton48.TabIndex = 11276
        Me.Guna2CircleButton48.UseTransparentBackground = True
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel2.BackgroundImage = CType(resources.GetObject("Guna2Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guna2Panel2.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2Panel2.Controls.Add(Me.Guna2CircleButton1)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel2.Location = New System.Drawing.Point(8, 58)
        Me.Guna2Panel2.Margin = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.Size = New System.Drawing.Size(250, 52)
        Me.Guna2Panel2.TabIndex = 1
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(59, 14)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(133, 19)
        Me.Guna2HtmlLabel2.TabIndex = 11277
        Me.Guna2HtmlLabel2.Text = "台指多單波段多單波段"
        '
        'Guna2CircleButton1
        '
        Me.Guna2CircleButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton1.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Guna2CircleButton1.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton1.CheckedState.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        Me.Guna2CircleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2CircleButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton1.Image = CType(resources.GetObject("Guna2CircleButton1.Image"), System.Drawing.Image)
        Me.Guna2CircleButton1.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2CircleButton1.Location = New System.Drawing.Point(13, 9)
        Me.Guna2CircleButton1.Name = "Guna2CircleButton1"
        Me.Guna2CircleButton1.PressedColor = System.Drawing.Color.Empty
        Me.Guna2CircleButton1.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2CircleButton1.Size = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton1.TabIndex = 11276
        Me.Guna2CircleButton1.UseTransparentBackground = True
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel3.BackgroundImage = CType(resources.GetObject("Guna2Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guna2Panel3.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2Panel3.Controls.Add(Me.Guna2CircleButton2)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel3.Location = New System.Drawing.Point(8, 113)
        Me.Guna2Panel3.Margin = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.Size = New System.Drawing.Size(250, 52)
        Me.Guna2Panel3.TabIndex = 2
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(59, 14)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(133, 19)
        Me.Guna2HtmlLabel3.TabIndex = 11277
        Me.Guna2HtmlLabel3.Text = "台指多單波段多單波段"
        '
        'Guna2CircleButton2
        '
        Me.Guna2CircleButton2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Guna2CircleButton2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton2.CheckedState.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        Me.Guna2CircleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2CircleButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton2, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton2.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton2.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton2.Image = CType(resources.GetObject("Guna2CircleButton2.Image"), System.Drawing.Image)
        Me.Guna2CircleButton2.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2CircleButton2.Location = New System.Drawing.Point(13, 9)
        Me.Guna2CircleButton2.Name = "Guna2CircleButton2"
        Me.Guna2CircleButton2.PressedColor = System.Drawing.Color.Empty
        Me.Guna2CircleButton2.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2CircleButton2.Size = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton2.TabIndex = 11276
        Me.Guna2CircleButton2.UseTransparentBackground = True
        '
        'Guna2Panel4
        '
        Me.Guna2Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel4.BackgroundImage = CType(resources.GetObject("Guna2Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guna2Panel4.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2Panel4.Controls.Add(Me.Guna2CircleButton3)
        Me.Guna2Transition2.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel4.Location = New System.Drawing.Point(8, 168)
        Me.Guna2Panel4.Margin = New System.Windows.Forms.Padding(8, 3, 0, 0)
        Me.Guna2Panel4.Name = "Guna2Panel4"
        Me.Guna2Panel4.Size = New System.Drawing.Size(250, 52)
        Me.Guna2Panel4.TabIndex = 3
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition2.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(59, 14)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(133, 19)
        Me.Guna2HtmlLabel4.TabIndex = 11277
        Me.Guna2HtmlLabel4.Text = "台指多單波段多單波段"
        '
        'Guna2CircleButton3
        '
        Me.Guna2CircleButton3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleButton3.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Guna2CircleButton3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton3.CheckedState.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        Me.Guna2CircleButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition2.SetDecoration(Me.Guna2CircleButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Transition1.SetDecoration(Me.Guna2CircleButton3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2CircleButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2CircleButton3.ForeColor = System.Drawing.Color.White
        Me.Guna2CircleButton3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2CircleButton3.Image = CType(resources.GetObject("Guna2CircleButton3.Image"), System.Drawing.Image)
        Me.Guna2CircleButton3.ImageSize = New System.Drawing.Size(24, 24)
        Me.Guna2CircleButton3.Location = New System.Drawing.Point(13, 9)
        Me.Guna2CircleButton3.Name = "Guna2CircleButton3"
        Me.Guna2CircleButton3.PressedColor = System.Drawing.Color.Empty
        Me.Guna2CircleButton3.ShadowDecoration.Depth = 10
        Me.Guna2CircleButton3.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleButton3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2CircleButton3.Size = New System.Drawing.Size(28, 28)
        Me.Guna2CircleButton3.TabIndex = 11276
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
