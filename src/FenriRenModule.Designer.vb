Partial Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenriRenModule))
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel_Module = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnSymb = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_SymbEditon = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel3 = New Guna.UI2.WinForms.Guna2Panel()
        Me.ComboBox_Symb = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Btn_GotoExchangeList = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Separator11 = New Guna.UI2.WinForms.Guna2Separator()
        Me.ComboBox_Exchange = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label_SymbCode = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_Exchange = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Guna2Panel12 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel15 = New Guna.UI2.WinForms.Guna2Panel()
        Me.RaBtn_OrderType_Market = New Guna.UI2.WinForms.Guna2Button()
        Me.pn_dontUse = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_DontUse = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_Positive = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Negative = New Guna.UI2.WinForms.Guna2Button()
        Me.pnOrderType = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel19 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Separator1 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Guna2Panel13 = New Guna.UI2.WinForms.Guna2Panel()
        Me.RaBtn_OrderType_CheckOrder = New Guna.UI2.WinForms.Guna2Button()
        Me.RaBtn_OrderType_DayTrading = New Guna.UI2.WinForms.Guna2Button()
        Me.pnLimitOrder = New Guna.UI2.WinForms.Guna2Panel()
        Me.RaBtn_OrderType_ROD3 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.NumericUpDown_ROD2 = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.RaBtn_OrderType_ROD2 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_OrderType_ROD1 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.NumericUpDown_ROD3 = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.RaBtn_OrderType_NowPrice = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_OrderType_PriceLimit = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RaBtn_OrderType_PriceRange = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.NumericUpDown_Limit = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Guna2Panel17 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.RaBtn_OrderWeights_byRatio = New Guna.UI2.WinForms.Guna2Button()
        Me.pnQtyType = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel22 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Separator2 = New Guna.UI2.WinForms.Guna2Separator()
        Me.PnWeightsSync = New Guna.UI2.WinForms.Guna2Panel()
        Me.RaBtn_OrderWeights_UseWeights = New Guna.UI2.WinForms.Guna2Button()
        Me.Lab_WeightsSync = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.pnLimitUpOrder = New Guna.UI2.WinForms.Guna2Panel()
        Me.TB_OrderLimitQty = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel23 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Currency = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.NumericUpDown_CustomQty = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.RaBtn_OrderWeights_Custom = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_OrderWeights_BySignal = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RaBtn_OrderWeights_ByAccMoney = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.TB_OrderWeights_Qty = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_OrderWeights_Money = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Panel4 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Time_Stop_Minute3 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Stop_Hour3 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel68 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel69 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Time_Start_Minute3 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Start_Hour3 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Checkbox_Time3 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2HtmlLabel70 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Time_Stop_Minute2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Stop_Hour2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel65 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel66 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Time_Start_Minute2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Start_Hour2 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Checkbox_Time2 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2HtmlLabel67 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Time_Stop_Minute1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Stop_Hour1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel64 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel63 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel62 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Time_Start_Minute1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Time_Start_Hour1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlLabel61 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator15 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Checkbox_Time1 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2HtmlLabel58 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Guna2Panel5 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Guna2Panel35 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_AutoSwitch = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Switch_MonitorPrice = New MaterialSkin.Controls.MaterialSwitch()
        Me.Guna2HtmlLabel72 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_09 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_06 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_07 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_08 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_05 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_04 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_01 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_02 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_03 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2HtmlLabel59 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel60 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator14 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PnDecimalPlace = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator10 = New Guna.UI2.WinForms.Guna2Separator()
        Me.RaBtn_Decimal_1 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RaBtn_Decimal_3 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_Decimal_2 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_Decimal_4 = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Guna2Panel16 = New Guna.UI2.WinForms.Guna2Panel()
        Me.NumericUpDown_earlyDay = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.RaBtn_Settlement_OnlineAuto = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Btn_UpdateChangeFun = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_UpdateChangeTime = New Guna.UI2.WinForms.Guna2Button()
        Me.DateTimePicker_Settltment = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.RaBtn_Settlement_Auto = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Btn_SettlementList = New Guna.UI2.WinForms.Guna2Button()
        Me.NumericUpDown_Week = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RaBtn_Settlement_Last = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Btn_MarketRollover = New Guna.UI2.WinForms.Guna2Button()
        Me.RaBtn_Settlement_Custom = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.NumericUpDown_Weekday = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.NumericUpDown_Last = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.RaBtn_Settlement_Fixed = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Guna2HtmlLabel20 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator9 = New Guna.UI2.WinForms.Guna2Separator()
        Me.TB_Settlement_MM = New Guna.UI2.WinForms.Guna2TextBox()
        Me.RaBtn_Settlement_NoDay = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Guna2HtmlLabel22 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel18 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Settlement_HH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.NumericUpDown_NoDay = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Guna2HtmlLabel19 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel21 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.DataGridView_Settlement = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.狀態 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.BindingSource_Settlement = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker_Settltment2 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2VScrollBar_Settlement = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Guna2Panel21 = New Guna.UI2.WinForms.Guna2Panel()
        Me.PnBuyRation = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_TrackValue_B2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_TrackValue_B1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator5 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Lab_B_Msg = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TrackBar_B2 = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.TrackBar_B1 = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Guna2Separator3 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Btn_B_TypeE = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_B_TypeD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_B_TypeC = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_B_TypeB = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_B_TypeA = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CircleButton1 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PnSellRatio = New Guna.UI2.WinForms.Guna2Panel()
        Me.Lab_TrackValue_S2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Separator7 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Lab_TrackValue_S1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_S_Msg = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TrackBar_S2 = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.TrackBar_S1 = New Guna.UI2.WinForms.Guna2TrackBar()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Guna2Separator4 = New Guna.UI2.WinForms.Guna2Separator()
        Me.Btn_S_TypeE = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_S_TypeD = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_S_TypeC = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_S_TypeB = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_S_TypeA = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2CircleButton2 = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Guna2Panel8 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2VScrollBar_Module = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Guna2NotificationPaint1 = New Guna.UI2.WinForms.Guna2NotificationPaint(Me.components)
        Me.TabControlExt_ModuleName = New HZH_Controls.Controls.TabControlExt()
        Me.建立模組 = New System.Windows.Forms.TabPage()
        Me.Guna2Panel20 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Create_Next = New Guna.UI2.WinForms.Guna2Button()
        Me.TB_Create_ModuleName = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Panel18 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel17 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Save = New Guna.UI2.WinForms.Guna2Button()
        Me.編輯模組 = New System.Windows.Forms.TabPage()
        Me.pnEditCombox = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Choose_Next = New Guna.UI2.WinForms.Guna2Button()
        Me.Cmb_Module = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.pnDelBtn = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Edit_Del = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel11 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Edit_Save = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Separator8 = New Guna.UI2.WinForms.Guna2Separator()
        Me.pn_Msg = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.ImgBtn_Add = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_Msg = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition()
        Me.RaBtn_Advanced = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RaBtn_Easy = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Btn_BackPage = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.FlowLayoutPanel_Module.SuspendLayout()
        Me.pnSymb.SuspendLayout()
        Me.Guna2Panel3.SuspendLayout()
        Me.Guna2Panel12.SuspendLayout()
        Me.Guna2Panel15.SuspendLayout()
        Me.pn_dontUse.SuspendLayout()
        CType(Me.Btn_DontUse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnOrderType.SuspendLayout()
        Me.Guna2Panel19.SuspendLayout()
        Me.Guna2Panel13.SuspendLayout()
        Me.pnLimitOrder.SuspendLayout()
        CType(Me.NumericUpDown_ROD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_ROD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Limit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel17.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.pnQtyType.SuspendLayout()
        Me.Guna2Panel22.SuspendLayout()
        Me.PnWeightsSync.SuspendLayout()
        Me.pnLimitUpOrder.SuspendLayout()
        CType(Me.NumericUpDown_CustomQty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel4.SuspendLayout()
        Me.Guna2Panel5.SuspendLayout()
        Me.Guna2Panel35.SuspendLayout()
        Me.PnDecimalPlace.SuspendLayout()
        Me.Guna2Panel16.SuspendLayout()
        CType(Me.NumericUpDown_earlyDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Week, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Weekday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Last, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_NoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel2.SuspendLayout()
        CType(Me.DataGridView_Settlement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Settlement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnBuyRation.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnSellRatio.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlExt_ModuleName.SuspendLayout()
        Me.建立模組.SuspendLayout()
        Me.Guna2Panel20.SuspendLayout()
        Me.Guna2Panel18.SuspendLayout()
        Me.編輯模組.SuspendLayout()
        Me.pnEditCombox.SuspendLayout()
        Me.pnDelBtn.SuspendLayout()
        Me.Guna2Panel11.SuspendLayout()
        Me.pn_Msg.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Guna2Transition1.SetDecoration(Me.Label8, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(24, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 31)
        Me.Label8.TabIndex = 844
        Me.Label8.Text = "設定交易模組"
        '
        'FlowLayoutPanel_Module
        '
        Me.FlowLayoutPanel_Module.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.pnSymb)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel12)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel17)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel4)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel5)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.PnDecimalPlace)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel16)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel2)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.PnBuyRation)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.PnSellRatio)
        Me.FlowLayoutPanel_Module.Controls.Add(Me.Guna2Panel8)
        Me.Guna2Transition1.SetDecoration(Me.FlowLayoutPanel_Module, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.FlowLayoutPanel_Module.Location = New System.Drawing.Point(23, 148)
        Me.FlowLayoutPanel_Module.Name = "FlowLayoutPanel_Module"
        Me.FlowLayoutPanel_Module.Size = New System.Drawing.Size(1023, 600)
        Me.FlowLayoutPanel_Module.TabIndex = 11298
        '
        'pnSymb
        '
        Me.pnSymb.BackColor = System.Drawing.Color.Transparent
        Me.pnSymb.BackgroundImage = CType(resources.GetObject("pnSymb.BackgroundImage"), System.Drawing.Image)
        Me.pnSymb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnSymb.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.pnSymb.BorderRadius = 22
        Me.pnSymb.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.pnSymb.Controls.Add(Me.Btn_SymbEditon)
        Me.pnSymb.Controls.Add(Me.Guna2Panel3)
        Me.pnSymb.Controls.Add(Me.Label6)
        Me.pnSymb.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.pnSymb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnSymb.FillColor = System.Drawing.Color.Transparent
        Me.pnSymb.Location = New System.Drawing.Point(0, 0)
        Me.pnSymb.Margin = New System.Windows.Forms.Padding(0)
        Me.pnSymb.Name = "pnSymb"
        Me.pnSymb.ShadowDecoration.BorderRadius = 25
        Me.pnSymb.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.pnSymb.Size = New System.Drawing.Size(332, 419)
        Me.pnSymb.TabIndex = 11320
        '
        'Btn_SymbEditon
        '
        Me.Btn_SymbEditon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SymbEditon.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SymbEditon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_SymbEditon, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_SymbEditon.FillColor = System.Drawing.Color.Transparent
        Me.Btn_SymbEditon.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_SymbEditon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SymbEditon.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SymbEditon.HoverState.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.Btn_SymbEditon.Image = CType(resources.GetObject("Btn_SymbEditon.Image"), System.Drawing.Image)
        Me.Btn_SymbEditon.Location = New System.Drawing.Point(281, 18)
        Me.Btn_SymbEditon.Name = "Btn_SymbEditon"
        Me.Btn_SymbEditon.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Btn_SymbEditon.Size = New System.Drawing.Size(26, 26)
        Me.Btn_SymbEditon.TabIndex = 11386
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_SymbEditon, "我要編輯")
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.Controls.Add(Me.ComboBox_Symb)
        Me.Guna2Panel3.Controls.Add(Me.Btn_GotoExchangeList)
        Me.Guna2Panel3.Controls.Add(Me.Guna2Separator11)
        Me.Guna2Panel3.Controls.Add(Me.ComboBox_Exchange)
        Me.Guna2Panel3.Controls.Add(Me.Label_SymbCode)
        Me.Guna2Panel3.Controls.Add(Me.Label_Exchange)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel3, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel3.Location = New System.Drawing.Point(6, 50)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.Size = New System.Drawing.Size(312, 342)
        Me.Guna2Panel3.TabIndex = 11332
        '
        'ComboBox_Symb
        '
        Me.ComboBox_Symb.Animated = True
        Me.ComboBox_Symb.BackColor = System.Drawing.Color.Transparent
        Me.ComboBox_Symb.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_Symb.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.ComboBox_Symb, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ComboBox_Symb.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Symb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Symb.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Symb.FocusedColor = System.Drawing.Color.Empty
        Me.ComboBox_Symb.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Symb.FocusedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Symb.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_Symb.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Symb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Symb.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Symb.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Symb.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_Symb.ItemHeight = 30
        Me.ComboBox_Symb.Items.AddRange(New Object() {"22", "222"})
        Me.ComboBox_Symb.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_Symb.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Symb.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Symb.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Symb.ItemsAppearance.SelectedFont = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Symb.ItemsAppearance.SelectedForeColor = System.Drawing.Color.White
        Me.ComboBox_Symb.Location = New System.Drawing.Point(21, 103)
        Me.ComboBox_Symb.Name = "ComboBox_Symb"
        Me.ComboBox_Symb.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ComboBox_Symb.Size = New System.Drawing.Size(262, 36)
        Me.ComboBox_Symb.TabIndex = 11336
        '
        'Btn_GotoExchangeList
        '
        Me.Btn_GotoExchangeList.BackColor = System.Drawing.Color.Transparent
        Me.Btn_GotoExchangeList.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GotoExchangeList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Transition1.SetDecoration(Me.Btn_GotoExchangeList, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_GotoExchangeList.FillColor = System.Drawing.Color.Transparent
        Me.Btn_GotoExchangeList.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GotoExchangeList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_GotoExchangeList.HoverState.FillColor = System.Drawing.Color.Transparent
        Me.Btn_GotoExchangeList.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Btn_GotoExchangeList.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Btn_GotoExchangeList.Location = New System.Drawing.Point(23, 219)
        Me.Btn_GotoExchangeList.Name = "Btn_GotoExchangeList"
        Me.Btn_GotoExchangeList.PressedColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Btn_GotoExchangeList.PressedDepth = 1
        Me.Btn_GotoExchangeList.Size = New System.Drawing.Size(263, 19)
        Me.Btn_GotoExchangeList.TabIndex = 11335
        Me.Btn_GotoExchangeList.Text = "編輯交易商品"
        Me.Btn_GotoExchangeList.UseTransparentBackground = True
        '
        'Guna2Separator11
        '
        Me.Guna2Separator11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator11, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator11.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator11.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator11.Location = New System.Drawing.Point(2, 153)
        Me.Guna2Separator11.Name = "Guna2Separator11"
        Me.Guna2Separator11.Size = New System.Drawing.Size(308, 10)
        Me.Guna2Separator11.TabIndex = 11332
        '
        'ComboBox_Exchange
        '
        Me.ComboBox_Exchange.Animated = True
        Me.ComboBox_Exchange.BackColor = System.Drawing.Color.Transparent
        Me.ComboBox_Exchange.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_Exchange.BorderRadius = 6
        Me.Guna2Transition1.SetDecoration(Me.ComboBox_Exchange, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.ComboBox_Exchange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Exchange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Exchange.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Exchange.FocusedColor = System.Drawing.Color.Empty
        Me.ComboBox_Exchange.FocusedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Exchange.FocusedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Exchange.FocusedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_Exchange.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Exchange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Exchange.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ComboBox_Exchange.HoverState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Exchange.HoverState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.ComboBox_Exchange.ItemHeight = 30
        Me.ComboBox_Exchange.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_Exchange.ItemsAppearance.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Exchange.ItemsAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Exchange.ItemsAppearance.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ComboBox_Exchange.ItemsAppearance.SelectedFont = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox_Exchange.ItemsAppearance.SelectedForeColor = System.Drawing.Color.White
        Me.ComboBox_Exchange.Location = New System.Drawing.Point(21, 30)
        Me.ComboBox_Exchange.Name = "ComboBox_Exchange"
        Me.ComboBox_Exchange.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.ComboBox_Exchange.Size = New System.Drawing.Size(262, 36)
        Me.ComboBox_Exchange.TabIndex = 11333
        '
        'Label_SymbCode
        '
        Me.Label_SymbCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label_SymbCode, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label_SymbCode.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Label_SymbCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label_SymbCode.IsSelectionEnabled = False
        Me.Label_SymbCode.Location = New System.Drawing.Point(21, 79)
        Me.Label_SymbCode.Name = "Label_SymbCode"
        Me.Label_SymbCode.Size = New System.Drawing.Size(51, 18)
        Me.Label_SymbCode.TabIndex = 11330
        Me.Label_SymbCode.Text = "商品代碼 "
        Me.Label_SymbCode.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_SymbCode.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label_Exchange
        '
        Me.Label_Exchange.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label_Exchange, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label_Exchange.Font = New System.Drawing.Font("微軟正黑體", 9.0!)
        Me.Label_Exchange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label_Exchange.IsSelectionEnabled = False
        Me.Label_Exchange.Location = New System.Drawing.Point(21, 6)
        Me.Label_Exchange.Name = "Label_Exchange"
        Me.Label_Exchange.Size = New System.Drawing.Size(39, 18)
        Me.Label_Exchange.TabIndex = 11331
        Me.Label_Exchange.Text = "交易所"
        Me.Label_Exchange.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Label6, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(23, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(287, 26)
        Me.Label6.TabIndex = 11303
        Me.Label6.Text = "商品設定"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2Panel12
        '
        Me.Guna2Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel12.BackgroundImage = CType(resources.GetObject("Guna2Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Guna2Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Guna2Panel12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Panel12.BorderRadius = 22
        Me.Guna2Panel12.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Panel12.Controls.Add(Me.Guna2Panel15)
        Me.Guna2Panel12.Controls.Add(Me.pn_dontUse)
        Me.Guna2Panel12.Controls.Add(Me.Btn_Positive)
        Me.Guna2Panel12.Controls.Add(Me.Btn_Negative)
        Me.Guna2Panel12.Controls.Add(Me.pnOrderType)
        Me.Guna2Panel12.Controls.Add(Me.RaBtn_OrderType_NowPrice)
        Me.Guna2Panel12.Controls.Add(Me.RaBtn_OrderType_PriceLimit)
        Me.Guna2Panel12.Controls.Add(Me.Label7)
        Me.Guna2Panel12.Controls.Add(Me.RaBtn_OrderType_PriceRange)
        Me.Guna2Panel12.Controls.Add(Me.NumericUpDown_Limit)
        Me.Guna2Panel12.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel12, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel12.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Panel12.Location = New System.Drawing.Point(332, 0)
        Me.Guna2Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Guna2Panel12.Name = "Guna2Panel12"
        Me.Guna2Panel12.ShadowDecoration.BorderRadius = 25
        Me.Guna2Panel12.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(2, 0, 2, 3)
        Me.Guna2Panel12.Size = New System.Drawing.Size(332, 419)
        Me.Guna2Panel12.TabIndex = 11321
        '
        'Guna2Panel15
        '
        Me.Guna2Panel15.Controls.Add(Me.RaBtn_OrderType_Market)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel15, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel15.Location = New System.Drawing.Point(230, 153)
        Me.Guna2Panel15.Name = "Guna2Panel15"
        Me.Guna2Panel15.Size = New System.Drawing.Size(82, 36)
        Me.Guna2Panel15.TabIndex = 11345
        '
        'RaBtn_OrderType_Market
        '
        Me.RaBtn_OrderType_Market.BorderRadius = 6
        Me.RaBtn_OrderType_Market.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.RaBtn_OrderType_Market.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_Market.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_Market.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.RaBtn_OrderType_Market.CheckedState.Image = My.Resources.Resources.checkbox_circle_fill_y
        Me.RaBtn_OrderType_Market.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaBtn_OrderType_Market.CustomizableEdges.BottomLeft = False
        Me.RaBtn_OrderType_Market.CustomizableEdges.BottomRight = False
        Me.RaBtn_OrderType_Market.CustomizableEdges.TopLeft = False
        Me.RaBtn_OrderType_Market.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.RaBtn_OrderType_Market, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.RaBtn_OrderType_Market.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RaBtn_OrderType_Market.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_Market.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_Market.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.RaBtn_OrderType_Market.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_Market.Image = CType(resources.GetObject("RaBtn_OrderType_Market.Image"), System.Drawing.Image)
        Me.RaBtn_OrderType_Market.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_Market.ImageOffset = New System.Drawing.Point(-8, 0)
        Me.RaBtn_OrderType_Market.Location = New System.Drawing.Point(0, 0)
        Me.RaBtn_OrderType_Market.Name = "RaBtn_OrderType_Market"
        Me.RaBtn_OrderType_Market.PressedColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_Market.Size = New System.Drawing.Size(82, 36)
        Me.RaBtn_OrderType_Market.TabIndex = 11344
        Me.RaBtn_OrderType_Market.Text = "市價平倉"
        Me.RaBtn_OrderType_Market.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RaBtn_OrderType_Market.TextOffset = New System.Drawing.Point(-14, 0)
        Me.RaBtn_OrderType_Market.UseTransparentBackground = True
        '
        'pn_dontUse
        '
        Me.pn_dontUse.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pn_dontUse.Controls.Add(Me.Guna2HtmlLabel4)
        Me.pn_dontUse.Controls.Add(Me.Btn_DontUse)
        Me.Guna2Transition1.SetDecoration(Me.pn_dontUse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pn_dontUse.Location = New System.Drawing.Point(26, 117)
        Me.pn_dontUse.Name = "pn_dontUse"
        Me.pn_dontUse.Size = New System.Drawing.Size(143, 25)
        Me.pn_dontUse.TabIndex = 11343
        Me.pn_dontUse.Visible = False
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2HtmlLabel4, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Guna2HtmlLabel4.IsSelectionEnabled = False
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(21, 2)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(115, 19)
        Me.Guna2HtmlLabel4.TabIndex = 11343
        Me.Guna2HtmlLabel4.Text = "範圍市價(台指限定)"
        '
        'Btn_DontUse
        '
        Me.Guna2Transition1.SetDecoration(Me.Btn_DontUse, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_DontUse.Image = CType(resources.GetObject("Btn_DontUse.Image"), System.Drawing.Image)
        Me.Btn_DontUse.ImageRotate = 0!
        Me.Btn_DontUse.InitialImage = CType(resources.GetObject("Btn_DontUse.InitialImage"), System.Drawing.Image)
        Me.Btn_DontUse.Location = New System.Drawing.Point(2, 3)
        Me.Btn_DontUse.Name = "Btn_DontUse"
        Me.Btn_DontUse.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Btn_DontUse.Size = New System.Drawing.Size(18, 18)
        Me.Btn_DontUse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Btn_DontUse.TabIndex = 11342
        Me.Btn_DontUse.TabStop = False
        '
        'Btn_Positive
        '
        Me.Btn_Positive.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Positive.BorderRadius = 6
        Me.Btn_Positive.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Positive.Checked = True
        Me.Btn_Positive.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Positive.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Positive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Positive.CustomizableEdges.BottomLeft = False
        Me.Btn_Positive.CustomizableEdges.BottomRight = False
        Me.Btn_Positive.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Positive, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Positive.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Positive.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Positive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Positive.Image = CType(resources.GetObject("Btn_Positive.Image"), System.Drawing.Image)
        Me.Btn_Positive.ImageSize = New System.Drawing.Size(12, 12)
        Me.Btn_Positive.Location = New System.Drawing.Point(125, 155)
        Me.Btn_Positive.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Btn_Positive.Name = "Btn_Positive"
        Me.Btn_Positive.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Positive.Size = New System.Drawing.Size(22, 16)
        Me.Btn_Positive.TabIndex = 11340
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Positive, "【+】<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "多單 : 委託價格，增加幾點去掛單<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "空單 : 委託價格，減少幾點去掛單<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●優點 : 降低預掛單未成交機率並有效控制滑價成本")
        Me.Btn_Positive.UseTransparentBackground = True
        '
        'Btn_Negative
        '
        Me.Btn_Negative.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Negative.BorderRadius = 6
        Me.Btn_Negative.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToogleButton
        Me.Btn_Negative.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Btn_Negative.CheckedState.ForeColor = System.Drawing.Color.White
        Me.Btn_Negative.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Negative.CustomizableEdges.BottomRight = False
        Me.Btn_Negative.CustomizableEdges.TopLeft = False
        Me.Btn_Negative.CustomizableEdges.TopRight = False
        Me.Guna2Transition1.SetDecoration(Me.Btn_Negative, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Btn_Negative.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Btn_Negative.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Negative.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Btn_Negative.Image = CType(resources.GetObject("Btn_Negative.Image"), System.Drawing.Image)
        Me.Btn_Negative.ImageSize = New System.Drawing.Size(12, 12)
        Me.Btn_Negative.Location = New System.Drawing.Point(125, 169)
        Me.Btn_Negative.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Btn_Negative.Name = "Btn_Negative"
        Me.Btn_Negative.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Negative.Size = New System.Drawing.Size(22, 16)
        Me.Btn_Negative.TabIndex = 11341
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Negative, "【-】<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "多單 : 委託價格，減少幾點去掛單<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "空單 : 委託價格，增加幾點去掛單<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●優點 : 買到更好的價格<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●缺點 : 有較高機率不會成交")
        Me.Btn_Negative.UseTransparentBackground = True
        '
        'pnOrderType
        '
        Me.pnOrderType.Controls.Add(Me.Guna2Panel19)
        Me.pnOrderType.Controls.Add(Me.pnLimitOrder)
        Me.Guna2Transition1.SetDecoration(Me.pnOrderType, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.pnOrderType.Location = New System.Drawing.Point(7, 188)
        Me.pnOrderType.Name = "pnOrderType"
        Me.pnOrderType.Size = New System.Drawing.Size(312, 201)
        Me.pnOrderType.TabIndex = 11336
        '
        'Guna2Panel19
        '
        Me.Guna2Panel19.Controls.Add(Me.Guna2Separator1)
        Me.Guna2Panel19.Controls.Add(Me.Guna2Panel13)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel19, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel19.Location = New System.Drawing.Point(0, 121)
        Me.Guna2Panel19.Name = "Guna2Panel19"
        Me.Guna2Panel19.Size = New System.Drawing.Size(312, 80)
        Me.Guna2Panel19.TabIndex = 11326
        '
        'Guna2Separator1
        '
        Me.Guna2Separator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Transition1.SetDecoration(Me.Guna2Separator1, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Separator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Guna2Separator1.FillStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2Separator1.Location = New System.Drawing.Point(2, 17)
        Me.Guna2Separator1.Name = "Guna2Separator1"
        Me.Guna2Separator1.Size = New System.Drawing.Size(310, 10)
        Me.Guna2Separator1.TabIndex = 11322
        '
        'Guna2Panel13
        '
        Me.Guna2Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.Guna2Panel13.BorderRadius = 6
        Me.Guna2Panel13.Controls.Add(Me.RaBtn_OrderType_CheckOrder)
        Me.Guna2Panel13.Controls.Add(Me.RaBtn_OrderType_DayTrading)
        Me.Guna2Transition1.SetDecoration(Me.Guna2Panel13, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Guna2Panel13.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Guna2Panel13.Location = New System.Drawing.Point(20, 39)
        Me.Guna2Panel13.Name = "Guna2Panel13"
        Me.Guna2Panel13.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Guna2Panel13.Size = New System.Drawing.Size(280, 81)
        Me.Guna2Panel13.TabIndex = 11324
        '
        'RaBtn_OrderType_CheckOrder
        '
        Me.RaBtn_OrderType_CheckOrder.BackColor = System.Drawing.Color.Transparent
        Me.RaBtn_OrderType_CheckOrder.BorderRadius = 6
        Me.RaBtn_OrderType_CheckOrder.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.RaBtn_OrderType_CheckOrder.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RaBtn_OrderType_CheckOrder.CheckedState.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RaBtn_OrderType_CheckOrder.CheckedState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(82, Byte), Integer))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
    End Sub
End Class
