' Declares one part of the partial form class FenriRenModule: the controls the form holds, and the
' private state its code keeps between events. Each control field is Friend WithEvents. Any method
' whose Handles clause names one of these fields is attached when the field is assigned, and
' detached when the field is reassigned or set to Nothing. The later plain Dim fields are private
' to the class and start at their type's default: Nothing for the tables, strings, list and
' helpers, False for flags and zero for numbers. No member gets a value here, so reading a
' control, table or helper field before something assigns it yields Nothing.
Imports System.Threading
Imports Telegram.Bot.Types
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Suite
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FenriRenModule
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend rather than Private lets other classes in the same assembly reach these controls
    ''' directly. WithEvents is what makes Handles clauses legal, so renaming a field here also
    ''' means renaming it in every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Btn_BackPage As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A FlowLayoutPanel places its children by the order they are added and by wrapping, so a
    ''' child's own Location is not what decides where it appears.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Module As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Guna2VScrollBar_Module As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2NotificationPaint1 As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents pnSymb As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel13 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents NumericUpDown_Limit As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three RaBtn_OrderType_ fields are real Guna2RadioButton controls. Compare the ROD set
    ''' further down and the several RaBtn_ fields that are declared as buttons.
    ''' </summary>
    Friend WithEvents RaBtn_OrderType_PriceRange As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderType_NowPrice As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderType_PriceLimit As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2Panel17 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Separator2 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_OrderWeights_Qty As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_OrderWeights_Money As Guna.UI2.WinForms.Guna2TextBox
    ''' <summary>
    ''' This radio button, RaBtn_OrderWeights_ByAccMoney and RaBtn_OrderWeights_BySignal are radio
    ''' buttons. The textboxes TB_OrderWeights_Qty and TB_OrderWeights_Money hold free text, not
    ''' numbers, so any value taken from them must be parsed first.
    ''' </summary>
    Friend WithEvents RaBtn_OrderWeights_Custom As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderWeights_ByAccMoney As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderWeights_BySignal As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PnWeightsSync As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents PnBuyRation As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Five buttons lettered A to E, matched letter for letter by Btn_S_TypeA to Btn_S_TypeE below.
    ''' Keep the two sets in step when adding or removing a letter.
    ''' </summary>
    Friend WithEvents Btn_B_TypeE As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_B_TypeD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_B_TypeC As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_B_TypeB As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_B_TypeA As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PnSellRatio As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_S_TypeE As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_S_TypeD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_S_TypeC As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_S_TypeB As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_S_TypeA As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CircleButton2 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Guna2Separator3 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2Separator4 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents NumericUpDown_CustomQty As Guna.UI2.WinForms.Guna2NumericUpDown
    ''' <summary>
    ''' Despite its RaBtn_ prefix, this is a Guna2Button and not a radio button, so it takes part in
    ''' no radio grouping. The same holds for RaBtn_OrderWeights_UseWeights, RaBtn_OrderType_Market,
    ''' RaBtn_OrderType_CheckOrder and RaBtn_OrderWeights_byRatio.
    ''' </summary>
    Friend WithEvents RaBtn_OrderType_DayTrading As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents RaBtn_OrderWeights_UseWeights As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' Two separate Chart controls from the framework's DataVisualization.Charting namespace. Their
    ''' series, areas and axes live on each Chart object, so the two are configured independently.
    ''' </summary>
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' The B-named and S-named members form parallel sets. Lab_B_Msg pairs with Lab_S_Msg,
    ''' TrackBar_B1/B2 with TrackBar_S1/S2, and each track bar has a Lab_TrackValue_ label with the
    ''' same suffix.
    ''' </summary>
    Friend WithEvents Lab_B_Msg As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' A track bar's Value is an integer between its Minimum and Maximum. Any fractional quantity
    ''' shown in the matching Lab_TrackValue_ label has to be derived from that integer, not read
    ''' from the bar.
    ''' </summary>
    Friend WithEvents TrackBar_B2 As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents TrackBar_B1 As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents Guna2Separator5 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2Separator7 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Lab_S_Msg As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TrackBar_S2 As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents TrackBar_S1 As Guna.UI2.WinForms.Guna2TrackBar
    Friend WithEvents Lab_TrackValue_B2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_TrackValue_B1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_TrackValue_S2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_TrackValue_S1 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' A tab control from the HZH_Controls library. The two TabPage fields after it, 建立模組 and 編輯模組,
    ''' use non-ASCII identifiers, which VB accepts as ordinary names. Every reference or Handles
    ''' clause must spell them exactly as declared.
    ''' </summary>
    Friend WithEvents TabControlExt_ModuleName As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 建立模組 As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Create_Next As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents TB_Create_ModuleName As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents 編輯模組 As System.Windows.Forms.TabPage
    Friend WithEvents Guna2Separator8 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents pn_Msg As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents ImgBtn_Add As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_Msg As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents PnDecimalPlace As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator10 As Guna.UI2.WinForms.Guna2Separator
    ''' <summary>
    ''' Four radio buttons, RaBtn_Decimal_1 to RaBtn_Decimal_4, declared in the order 1, 3, 2, 4.
    ''' Declaration order has no effect; the number in each name is what tells them apart.
    ''' </summary>
    Friend WithEvents RaBtn_Decimal_1 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RaBtn_Decimal_3 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_Decimal_2 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_Decimal_4 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2Panel16 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' The settlement choices are radio buttons: Auto, Last, Custom, Fixed and NoDay here, plus
    ''' RaBtn_Settlement_OnlineAuto further down. The NumericUpDown fields for Week, Weekday, Last,
    ''' NoDay and earlyDay enforce their own Minimum and Maximum.
    ''' </summary>
    Friend WithEvents RaBtn_Settlement_Auto As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Btn_SettlementList As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents NumericUpDown_Week As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RaBtn_Settlement_Last As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Btn_MarketRollover As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents RaBtn_Settlement_Custom As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents NumericUpDown_Weekday As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents NumericUpDown_Last As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents RaBtn_Settlement_Fixed As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator9 As Guna.UI2.WinForms.Guna2Separator
    ''' <summary>
    ''' Hour and minute are TextBox fields, so their content is unbounded text, unlike the
    ''' NumericUpDown inputs beside them. Code reading TB_Settlement_HH and TB_Settlement_MM has to
    ''' parse and range-check the value itself; for example, "25" for hours is accepted by the box.
    ''' </summary>
    Friend WithEvents TB_Settlement_MM As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents RaBtn_Settlement_NoDay As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Settlement_HH As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents NumericUpDown_NoDay As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' This picker and DateTimePicker_Settltment2 keep the spelling Settltment. Any reference to
    ''' either must use that spelling.
    ''' </summary>
    Friend WithEvents DateTimePicker_Settltment As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_WeightsSync As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Changing its
    ''' DataSource, Filter or Sort updates every control bound through it at once.
    ''' </summary>
    Friend WithEvents BindingSource_Settlement As System.Windows.Forms.BindingSource
    Friend WithEvents Guna2Panel18 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Save As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnDelBtn As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Edit_Del As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel11 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Edit_Save As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnEditCombox As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Cmb_Module As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Btn_Choose_Next As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel20 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' A Guna grid, with its own vertical scroll bar Guna2VScrollBar_Settlement declared as a
    ''' separate control further down.
    ''' </summary>
    Friend WithEvents DataGridView_Settlement As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Guna2Panel21 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Btn_Currency As Guna.UI2.WinForms.Guna2CircleButton
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and only while Enabled is True. Its
    ''' handler can touch controls directly, but a long-running handler freezes the form.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnLimitOrder As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Numeric inputs exist for ROD2 and ROD3 only, while the radio buttons below run from
    ''' RaBtn_OrderType_ROD1 to ROD3. Code that maps a chosen ROD option to a value must treat ROD1
    ''' separately.
    ''' </summary>
    Friend WithEvents NumericUpDown_ROD2 As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents NumericUpDown_ROD3 As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents pnOrderType As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel19 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RaBtn_OrderType_ROD1 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderType_ROD2 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_OrderType_ROD3 As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2VScrollBar_Settlement As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Btn_Positive As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Negative As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' Each column's type fixes what its cells hold. Column2 and the four DataGridViewTextBoxColumn
    ''' fields hold text, Column1 and 狀態 hold check states, and Column3 to Column5 hold images.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 狀態 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewImageColumn
    ''' <summary>
    ''' Btn_DontUse is a Guna2CirclePictureBox, not a button. It reacts through the picture box's
    ''' own events and has no button-only members.
    ''' </summary>
    Friend WithEvents Btn_DontUse As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents pn_dontUse As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents RaBtn_OrderType_Market As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel15 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents pnLimitUpOrder As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' A free-text box, so a quantity read from it must be parsed. Its result would fit LimitQty
    ''' only if it stays within the Short range noted below.
    ''' </summary>
    Friend WithEvents TB_OrderLimitQty As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnQtyType As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel22 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RaBtn_OrderType_CheckOrder As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents RaBtn_Advanced As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents RaBtn_Easy As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents RaBtn_OrderWeights_byRatio As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents DateTimePicker_Settltment2 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Separator11 As Guna.UI2.WinForms.Guna2Separator
    ''' <summary>
    ''' The exchange and symbol selectors are separate combo boxes. Nothing in their declarations
    ''' ties one's list to the other's.
    ''' </summary>
    Friend WithEvents ComboBox_Exchange As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label_SymbCode As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_Exchange As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_GotoExchangeList As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ComboBox_Symb As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Btn_UpdateChangeFun As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_UpdateChangeTime As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents RaBtn_Settlement_OnlineAuto As Guna.UI2.WinForms.Guna2RadioButton
    Friend WithEvents NumericUpDown_earlyDay As Guna.UI2.WinForms.Guna2NumericUpDown
    Friend WithEvents Btn_SymbEditon As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Three parallel time-range sets, numbered 1 to 3, are declared from 3 down to 1. Each has a
    ''' Checkbox_TimeN plus start and stop hour and minute TextBoxes, and the digit in each name is
    ''' what pairs them, so all five members of a set must share it.
    ''' </summary>
    Friend WithEvents Time_Stop_Minute3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Stop_Hour3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel68 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel69 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Time_Start_Minute3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Start_Hour3 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Checkbox_Time3 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2HtmlLabel70 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Time_Stop_Minute2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Stop_Hour2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel65 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel66 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Time_Start_Minute2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Start_Hour2 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Checkbox_Time2 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2HtmlLabel67 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Time_Stop_Minute1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Stop_Hour1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel64 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel63 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel62 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Time_Start_Minute1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Time_Start_Hour1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel61 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator15 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Checkbox_Time1 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2HtmlLabel58 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel5 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Guna2Panel35 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_AutoSwitch As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' This switch comes from the MaterialSkin library, not Guna. Its checked state and change
    ''' events follow that library's API, not the Guna controls' API.
    ''' </summary>
    Friend WithEvents Switch_MonitorPrice As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Guna2HtmlLabel72 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' Nine gradient buttons, Btn_01 to Btn_09, declared out of numeric order. Only the number in
    ''' the name identifies each one.
    ''' </summary>
    Friend WithEvents Btn_09 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_06 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_07 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_08 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_05 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_04 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_01 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_02 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_03 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2HtmlLabel59 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel60 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator14 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Label15 As System.Windows.Forms.Label

    ''' <summary>
    ''' The three scroll helpers are plain fields, not WithEvents, so no Handles clause can bind to
    ''' them. They stay Nothing until created.
    ''' </summary>
    Dim vScrollHelper_Module As Guna.UI2.WinForms.Helpers.PanelScrollHelper '捲軸1
    Dim hScrollHelper_Symb As Guna.UI2.WinForms.Helpers.PanelScrollHelper '捲軸2
    Dim vScrollHelper_Settlement As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper '捲軸3
    ''' <summary>
    ''' Starts False, and stays False until code sets it.
    ''' </summary>
    Dim ActionGo As Boolean '紀錄步驟
    ''' <summary>
    ''' A Double starts at 0 and stores binary floating point. Prices computed into it can differ
    ''' slightly from the decimal value entered, so exact equality tests on it can fail; for
    ''' example, 0.1 + 0.2 is not exactly 0.3.
    ''' </summary>
    Dim LimitValue As Double '設定的價格限制
    ''' <summary>
    ''' A Long holds 64-bit integers, while WeightsQty below is a Short limited to -32,768 through
    ''' 32,767. Converting a larger count such as 40000 into WeightsQty with CShort raises
    ''' OverflowException instead of wrapping.
    ''' </summary>
    Dim WeightsMoney As Long '各帳號權重設定
    Dim WeightsQty As Short '各帳號權重設定
    ''' <summary>
    ''' LimitQty and CustomQty are also Short, with the same -32,768 to 32,767 limit. Both start at
    ''' 0 until assigned.
    ''' </summary>
    Dim LimitQty As Short '設定的限制數量
    Dim CustomQty As Short '自訂交易口數設定
    ''' <summary>
    ''' The four DataTables start as Nothing. Touching Rows or Columns on one before it is created
    ''' raises NullReferenceException.
    ''' </summary>
    Dim dt_Module As DataTable
    Dim dt_Settlement As DataTable
    Dim dt_ExchangeList As DataTable
    Dim dt_ExchangeSettlement As DataTable
    ''' <summary>
    ''' The TextXML_ strings start as Nothing and are separate from the dt_ tables. Filling a table
    ''' does not change the matching string, nor the reverse.
    ''' </summary>
    Dim TextXML_Module As String '模組資料
    Dim TextXML_Settlement As String
    Dim TextXML_ExchangeSymb As String
    Dim TextXML_ExchangeSettlement As String
    ''' <summary>
    ''' An ArrayList stores every element as Object. Reading an entry needs a cast to its real type,
    ''' and the list itself is Nothing until created.
    ''' </summary>
    Dim SymbArray As ArrayList
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Dim CreateSettlementListStatus As Boolean
    Dim SorAPICondition As Boolean '是否為SorAPI條件
    ''' <summary>
    ''' These three strings start as Nothing until code assigns them.
    ''' </summary>
    Dim MySymbCode As String
    Dim MyRemark As String
    Dim MyChiness As String
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim MoveStatus As Boolean '紀錄是否可以調整視窗

End Class
