' Declares the fields of a Windows Forms window: the Guna, HZH, MaterialSkin and LiveCharts
' controls, grid columns, BindingSources and timers placed on it, followed by private state the
' form's logic keeps between events. That state is a WebSocket4Net client, scroll-bar helpers, a
' MaterialSkin manager, DataTables, text strings, StringBuilders, counters, flags and colour
' slots. None of these fields has an initializer here, so each holds its type's default until code
' assigns it. The class also exposes native entry points: four functions in a GlobalVariable.dll
' loaded from a fixed path, each taking a variable name with a double or string, plus kernel32's
' MoveFileA and SetProcessWorkingSetSize. Nothing in this declaration executes by itself; every
' field only becomes usable once something assigns it.
Imports System.Runtime.InteropServices
Imports System.Text
Imports Guna.UI2.WinForms.Helpers
Imports MaterialSkin
Imports WebSocket4Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FenriRen
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' methods of the class bind to the control's events with Handles clauses. Assigning a new
    ''' instance to one of these fields detaches those handlers from the old control and attaches
    ''' them to the new one, and setting the field to Nothing just detaches them.
    ''' </summary>
    Friend WithEvents DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents pnHome As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnBody As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pnMenu As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Version As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SetupPage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_LogPage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_HomePage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pnLogo As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_Title As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents pnHeader As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Cmb_Search As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2VSeparator1 As Guna.UI2.WinForms.Guna2VSeparator
    Friend WithEvents TB_SerachStrategy As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_ShortCut As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Msg As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Notice As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents NotificationPaint_Ver As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents pnBody_IM As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TabControl_Home As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 首頁 As TabPage
    Friend WithEvents Guna2Panel9 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel6 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox2 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 日誌 As TabPage
    Friend WithEvents Guna2Separator1 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents DateTimePicker_Log As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2Panel10 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Log As Guna.UI2.WinForms.Guna2VScrollBar
    ''' <summary>
    ''' Because the grid's columns are kept as named fields, code can address cells through the
    ''' column object or its Name rather than by index. Reordering columns in the designer then does
    ''' not shift which data a line of code reads.
    ''' </summary>
    Friend WithEvents DataGridView_Log As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents Btn_LogUpload As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 設定 As TabPage
    Friend WithEvents Guna2Separator6 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2Panel5 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TabControl_Signal As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 訊號圖示 As TabPage
    Friend WithEvents FlowLayoutPanel_Signal_Chart As FlowLayoutPanel
    Friend WithEvents Guna2VScrollBar_Signal_Chart As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents 訊號明細 As TabPage
    Friend WithEvents 訊號資控 As TabPage
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents PnAccount As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TabControl_Accont As HZH_Controls.Controls.TabControlExt
    Friend WithEvents 帳戶圖表 As TabPage
    Friend WithEvents 帳戶明細 As TabPage
    Friend WithEvents 帳戶委託 As TabPage
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator2 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents Btn_Account_API As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Account_Chart As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Account_List As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Signal_List As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Signal_Chart As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Separator5 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel23 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_Profit_NTD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_Money_NTD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Cmb_Broker_Acc As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents CircleBtn_Broker As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Log_Deal As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Error As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Trust As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_System As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_Signal As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Log_ALL As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Separator7 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents CircleBtn_Log As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Dot_Signal As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Dot_Account As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents NotificationPaint_Logo As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents NotificationPaint_New As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents Guna2VScrollBar_Signal_List As Guna.UI2.WinForms.Guna2VScrollBar
    ''' <summary>
    ''' A BindingSource applies its Filter and Sort strings only when its data source supports
    ''' IBindingListView. A DataTable does, through its DefaultView, so a Filter narrows the visible
    ''' rows without deleting any row from the table itself.
    ''' </summary>
    Friend WithEvents BindingSource_Acc_List As BindingSource
    Friend WithEvents Guna2VScrollBar_Account_List As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents FlowLayoutPanel_Account_List As FlowLayoutPanel
    Friend WithEvents Guna2VScrollBar_Account_API As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents DataGridView_Account_API As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Guna2Panel13 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel51 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel37 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel50 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel35 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel36 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel34 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel53 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel71 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Add_Group As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents CartesianChart1 As LiveCharts.WinForms.CartesianChart
    Friend WithEvents Timer_ClearMemory As Timer
    Friend WithEvents Guna2VScrollBar_Setup As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel65 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Update_Acc As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BindingSource_Log As BindingSource
    Friend WithEvents BindingSource_Log_Filter As BindingSource
    Friend WithEvents NotificationPaint_MessagesNotice As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents NotificationPaint_Messages As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents 版本 As TabPage
    Friend WithEvents TB_Version_Msg As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Ver_Day As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_OnlineUpdate2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel14 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel66 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_OnlineUpdate As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents FlowLayoutPanel_Setup As FlowLayoutPanel
    Friend WithEvents Guna2Panel26 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Setup_Notify As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel67 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents RatingStar_Notify As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label7 As Label
    Friend WithEvents Guna2Panel15 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_MoneyManage As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label4 As Label
    Friend WithEvents Guna2HtmlLabel68 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Setup_MoneyManage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel16 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton2 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Module As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label5 As Label
    Friend WithEvents Guna2HtmlLabel79 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Setup_Module As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel17 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton3 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Ring As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label6 As Label
    Friend WithEvents Guna2HtmlLabel80 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Setup_Ring As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel18 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton5 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Backup As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label8 As Label
    Friend WithEvents Guna2HtmlLabel81 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Setup_Backup As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel19 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton6 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents RatingStar_Service As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label9 As Label
    Friend WithEvents Guna2HtmlLabel82 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Line As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents ImgBtn_TG As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel84 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel51 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' MaterialSkin controls take their colours from the singleton MaterialSkinManager.Instance, so
    ''' this switch follows whatever theme and colour scheme is set on that instance.
    ''' </summary>
    Friend WithEvents Switch_Diagnosis As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Label19 As Label
    Friend WithEvents Lab_Diagnosis As Label
    Friend WithEvents Btn_Versino_New As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Privacy As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_StopLossMoney_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Tag_StopLoss_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_StopWinMoney_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Tag_StopWin_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_SumProfit_NTD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_StopLossMoney_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Tag_StopLoss_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_StopWinMoney_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Tag_StopWin_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_SumProfit_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel47 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_Profit_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Acc_Money_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel52 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel83 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Timer_Disconnect As Timer
    Friend WithEvents BindingSource_Group_Signal As BindingSource
    Friend WithEvents DataGridView_Group_Signal As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Btn_Strategy_Connect As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Broker_Connect As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' Each Guna2DragControl turns its own TargetControl into a handle for dragging the form. The
    ''' three drag controls are independent, so dragging works only from the controls they are
    ''' pointed at.
    ''' </summary>
    Friend WithEvents DragControl2 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Btn_Broker_Cast As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents BindingSource_OrderNO As BindingSource
    Friend WithEvents Timer_ROD_Check As Timer
    Friend WithEvents Timer_GetNewSignal As Timer
    Friend WithEvents Timer_Create_Check As Timer
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_APISeconds As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ImageButton4 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2RatingStar1 As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label11 As Label
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents UcTrackBar_APISeconds As HZH_Controls.Controls.UCTrackBar
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column21 As DataGridViewTextBoxColumn
    Friend WithEvents Column19 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewImageColumn paints a placeholder glyph in cells whose value is Nothing or
    ''' DBNull unless its DefaultCellStyle.NullValue is changed. This matters whenever a bound row
    ''' carries no image.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewImageColumn
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents ShowBtn_StopLossMoney_USD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ShowBtn_StopWinMoney_USD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ShowBtn_StopLossMoney_TWD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ShowBtn_StopWinMoney_TWD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ShowBtn_Strategy_Connect As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents ShowBtn_Broker_Connect As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Timer_OrderNotSyncToNotice As Timer
    Friend WithEvents Timer_CheckOrderQty As Timer
    Friend WithEvents Guna2HScrollBar_Signal_List As Guna.UI2.WinForms.Guna2HScrollBar
    Friend WithEvents Btn_庫存_Dn As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_庫存_Up As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_訊號_Dn As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_訊號_Up As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_均價_Dn As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_均價_Up As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_代碼_Dn As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_代碼_Up As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Guna2HtmlLabel31 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_更新時間_Dn As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Btn_更新時間_Up As Guna.UI2.WinForms.Guna2GradientCircleButton
    Friend WithEvents Panel_TotalStatus As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_TotalStatus As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_TotalStatus As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Timer_ReSetMoneymanage As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_Start2 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_ShowDueday As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Timer_CheckSendOrder As Timer
    Friend WithEvents DragControl3 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Lab_CheckTrading As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Pan_CheckTrading As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ContextMenuStrip_GroupList As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents 顯示交易模組欄位 As ToolStripMenuItem
    Friend WithEvents 顯示最大口數 As ToolStripMenuItem
    Friend WithEvents 顯示調控比例 As ToolStripMenuItem
    Friend WithEvents 顯示評分數值 As ToolStripMenuItem
    Friend WithEvents 顯示權重數值 As ToolStripMenuItem
    Friend WithEvents 顯示模擬交易狀態 As ToolStripMenuItem
    Friend WithEvents 顯示交易時段狀態 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 批量刪除群組 As ToolStripMenuItem
    Friend WithEvents 顯示使用權重狀態 As ToolStripMenuItem
    Friend WithEvents WinProgress_UpdateAcc As Guna.UI2.WinForms.Guna2WinProgressIndicator
    Friend WithEvents Timer_UpdateAcc As Timer
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2ImageButton7 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2RatingStar2 As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label10 As Label
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Setup_eToro As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Account_OP As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 帳戶選擇權 As TabPage
    Friend WithEvents NotificationPaint_OPCount As Guna.UI2.WinForms.Guna2NotificationPaint
    Friend WithEvents Guna2VScrollBar_Account_OP As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2HScrollBar_Account_OP As Guna.UI2.WinForms.Guna2HScrollBar
    Friend WithEvents DataGridView_Account_OP As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents BindingSource_Account_OP As BindingSource
    Friend WithEvents Guna2Panel7 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_OPCopyTrading As Label
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a click does, so any handler
    ''' attached to this switch also runs for programmatic changes.
    ''' </summary>
    Friend WithEvents Switch_OPCopyTrading As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ImageButton8 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2RatingStar3 As Guna.UI2.WinForms.Guna2RatingStar
    Friend WithEvents Label13 As Label
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Column27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents 狀態 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn2 As DataGridViewImageColumn
    Friend WithEvents Column24 As DataGridViewImageColumn
    Friend WithEvents Column25 As DataGridViewImageColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column28 As DataGridViewTextBoxColumn
    Friend WithEvents PnAccountTable As FlowLayoutPanel
    Friend WithEvents ComboBox_OpMultiple As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Timer_SaveAccQty As Timer
    Friend WithEvents Guna2Panel11 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_SignalHaveQty As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SignalNotQty As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Cmb_SelectSymb As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2Button10 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button6 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 策略 As TabPage
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2Button2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Separator4 As Guna.UI2.WinForms.Guna2Separator
    Friend WithEvents Guna2HtmlLabel24 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label12 As Label
    Friend WithEvents Guna2Panel20 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VScrollBar_Strategy_List As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents DataGridView_STList As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents BindingSource_StrategyList As BindingSource
    Friend WithEvents Btn_StrategyPage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel21 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Strategy_HaveQty As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Strategy_NotQty As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Cmb_STList As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button7 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Strategy_STCount As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2GroupBox1 As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Btn_UpdateStrategyList As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Pic_StrategyUpdate As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents Lab_UpdateTimeforStrategy As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Timer_UpdateStrategy As Timer
    Friend WithEvents ConMenuStrip_StrategyList As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Btn_AccErrorListFun As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel35 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_AccProfitPage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Panel36 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_HomeBackPage As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents Column54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents Btn_Log_API As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DataGridViewImageColumn3 As DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn4 As DataGridViewImageColumn

    ''' <summary>
    ''' WebSocket4Net raises its Opened, MessageReceived, Closed and Error events on worker threads.
    ''' This field is not WithEvents, so handlers are attached with AddHandler, and they have to
    ''' marshal to the UI thread with Invoke or BeginInvoke before touching any control declared
    ''' above. Open only starts the connection; State becomes Open when the Opened event fires.
    ''' </summary>
    Private websocket As WebSocket

    ''' <summary>
    ''' A Boolean field with no initializer starts as False. Any logic that reads these flags before
    ''' their first assignment sees False.
    ''' </summary>
    Private ConectStatus As Boolean

    Private DisConnect As Boolean

    Private ClientStatus As Boolean

    ''' <summary>
    ''' Guna's PanelScrollHelper and DataGridViewScrollHelper keep a Guna2VScrollBar or
    ''' Guna2HScrollBar in step with a panel or grid. Holding one helper per scrollable area in a
    ''' field lets code refresh that bar after rows or child controls change the content size.
    ''' </summary>
    Private vScrollHelper_Signal_Chart As PanelScrollHelper

    Private vScrollHelper_Signal_List As DataGridViewScrollHelper

    Private hScrollHelper_Signal_List As DataGridViewScrollHelper

    Private hScrollHelper_Account_OPList As DataGridViewScrollHelper

    Private vScrollHelper_Account_List As PanelScrollHelper

    Private vScrollHelper_Account_OPList As DataGridViewScrollHelper

    Private vScrollHelper_Account_API As DataGridViewScrollHelper

    Private vScrollHelper_Log As DataGridViewScrollHelper

    Private vScrollHelper_Setup As PanelScrollHelper

    Private vScrollHelper_Strategy_List As DataGridViewScrollHelper

    Private vScrollHelper_AccReport As DataGridViewScrollHelper

    Private vScrollHelper_SignalSetup As DataGridViewScrollHelper

    ''' <summary>
    ''' MaterialSkinManager is a process-wide singleton reached through
    ''' MaterialSkinManager.Instance. Theme or colour changes made through this field therefore
    ''' affect every MaterialSkin control and managed form in the application, not only this window.
    ''' </summary>
    Private SkinManager As MaterialSkinManager

    ''' <summary>
    ''' Each DataTable field is Nothing until code assigns one, and reading Rows or binding it
    ''' before then throws NullReferenceException. DataTable is not synchronized, so rows changed
    ''' from a worker thread while a bound grid repaints must first be marshalled to the UI thread.
    ''' </summary>
    Private dt_Group_Signal As DataTable

    Private dt_Acc_List As DataTable

    Private dt_Acc_ListOP As DataTable

    Private dt_StrategyList As DataTable

    Private dt_Acc_Money As DataTable

    Private dt_Log As DataTable

    Private dt_Log2 As DataTable

    Private dt_Messages As DataTable

    Private dt_MessagesNotice As DataTable

    Private dt_OrderNo As DataTable

    Private dt_SubSignal As DataTable

    Private dt_UpdateStatus As DataTable

    Private dt_OrderQtyStatus As DataTable

    Private dt_OrderSendStatus As DataTable

    Private dt_SignalSetup As DataTable

    Private dt_Strategy As DataTable

    Private dt_StrategyUsed As DataTable

    Private dt_Continuous As DataTable

    Private dt_UserConfig As DataTable

    Private dt_AccReport As DataTable

    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. VB's = comparison and &amp;
    ''' concatenation treat Nothing as empty, but instance members such as Length, Trim or Contains
    ''' throw on it.
    ''' </summary>
    Private TextXML_UserConfig As String

    Private TextXML_Group_Signal As String

    Private TextXML_StrategyList As String

    Private TextXML_Acc_List As String

    Private TextXML_Acc_ListOP As String

    Private TextXML_Messages As String

    Private TextXML_MessagesNotice As String

    Private TextXML_UpdateStatus As String

    Private TextXML_AccRepoort As String

    Private TextXML_Strategy As String

    Private TextXML_StrategyUsed As String

    ''' <summary>
    ''' Inside this class an unqualified Dir names this String field rather than the Visual Basic
    ''' runtime's file-search function. That function therefore has to be written FileSystem.Dir
    ''' here.
    ''' </summary>
    Private Dir As String

    Private UpdateKey As String

    ''' <summary>
    ''' A Date field with no initializer holds Date.MinValue. Comparing it with today's date before
    ''' it is assigned therefore always finds a mismatch.
    ''' </summary>
    Private TodayDate As Date

    Private ShownStatus As Boolean

    ''' <summary>
    ''' Str likewise hides the runtime's Str conversion function inside this class, so that function
    ''' has to be called as Conversion.Str. The StringBuilder fields stay Nothing until constructed,
    ''' and a reused builder keeps its earlier contents unless cleared with Clear or by setting
    ''' Length to 0.
    ''' </summary>
    Private Str As StringBuilder

    Private Str2 As StringBuilder

    Private StrQty As StringBuilder

    Private StartStatus As Boolean

    Private PathNo As String

    Private PathKey As String

    Private OnceSignal As Boolean

    ''' <summary>
    ''' Short holds −32768 to 32767, and VB checks integer overflow by default. Adding 1 to a Short
    ''' already at 32767 therefore throws OverflowException instead of wrapping to −32768. The same
    ''' limit holds for the other Short fields below, such as SecCount, GetNewSignalCount and
    ''' RunErrorCount.
    ''' </summary>
    Private OnceQty As Short

    Private CheckHour As Short

    ''' <summary>
    ''' ArrayList stores Object, so each element read back needs a cast to its real type, and a
    ''' wrong type fails only at run time when it is converted. Remove deletes just the first
    ''' matching element when duplicates exist.
    ''' </summary>
    Private ReSetMoneymanageArray As ArrayList

    Private MoneymanageCanGO As Boolean

    ''' <summary>
    ''' Decimal keeps base-10 fractions exact: 0.1D + 0.2D equals 0.3D, whereas the same sum in
    ''' Double gives 0.30000000000000004. Sums of money therefore compare equal without rounding
    ''' tolerance.
    ''' </summary>
    Private LogAccOpenProfit As Decimal

    Private eToroStatus As Boolean

    Private SecCount As Short

    Private GetNewSignalCount As Short

    Private SelfSwitch As Boolean

    Private SetExitStr As String

    Private SearchShowQty As Short

    Private APIReposnsErrorStatua As Boolean

    Private SumLoadCount As Short

    Private SelectAllStatus As Boolean

    ''' <summary>
    ''' Declared As Object, this field accepts any value. Arithmetic or comparisons on it are
    ''' resolved at run time through late binding, so a value that cannot convert fails only when
    ''' that line runs.
    ''' </summary>
    Private StrategyDateCount As Object

    Private RunErrorCount As Short

    Private SelectSymb As String

    ''' <summary>
    ''' Holding colours as Object means that assigning one to a Color property needs a run-time
    ''' conversion, which succeeds only if the stored value is a boxed Color or convertible to one.
    ''' Until these fields are assigned they are Nothing, and converting Nothing to Color yields
    ''' Color.Empty.
    ''' </summary>
    Private WinFillColor As Object

    Private WinForeColor As Object

    Private LossFillColor As Object

    Private LossForeColor As Object

    Private ChatLineColor As Object

    Private ChatLineFillColor As Object

    Private LogItem As String

    ''' <summary>
    ''' The DLL is found by this absolute path and loaded at the first call, not when the form is
    ''' created. If the file is absent, that call throws DllNotFoundException. The process bitness
    ''' must match the bitness the DLL was built for, or loading fails with BadImageFormatException.
    ''' With the default CharSet, the name argument is marshalled as an ANSI string, so characters
    ''' outside the system code page arrive altered.
    ''' </summary>
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll")>
    Public Shared Function GV_SetNamedDouble(ByVal sDoubleVarName As String, ByVal dVal As Double) As Integer
    End Function

    ''' <summary>
    ''' With no EntryPoint given, the managed method name is used as the export name, so this VB
    ''' name must match the DLL's export exactly. Renaming it breaks the binding at the first call
    ''' with EntryPointNotFoundException. Both Doubles travel by value.
    ''' </summary>
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll")>
    Public Shared Function GV_GetNamedDouble(ByVal sDoubleVarName As String, ByVal dErrorCode As Double) As Double
    End Function

    ''' <summary>
    ''' The Integer result is handed back without interpretation. SetLastError is not requested on
    ''' these imports, so Marshal.GetLastWin32Error carries no meaningful value after calling them.
    ''' </summary>
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll")>
    Public Shared Function GV_SetNamedString(ByVal sStringVarName As String, ByVal sVal As String) As Integer
    End Function

    ''' <summary>
    ''' Returning IntPtr instead of String stops the marshaller from treating the returned native
    ''' buffer as its own to free. Callers convert the pointer themselves, for example with
    ''' Marshal.PtrToStringAnsi. The explicit EntryPoint lets the managed name differ from the
    ''' export, and Private keeps this raw pointer handling inside the class.
    ''' </summary>
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", EntryPoint:="GV_GetNamedString")>
    Private Shared Function GetNamedString(ByVal sStringVarName As String, ByVal sErrorCode As String) As IntPtr
    End Function

    ''' <summary>
    ''' A Declare statement is implicitly Shared and, with no Ansi, Unicode or Auto modifier,
    ''' marshals strings as ANSI, matching the MoveFileA alias. The function returns nonzero on
    ''' success and zero on failure, and failure includes an existing destination, because MoveFile
    ''' does not overwrite. No exception is raised, so the Integer result is the only sign of
    ''' failure.
    ''' </summary>
    Public Declare Function MoveFile Lib "kernel32" Alias "MoveFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String) As Integer

    ''' <summary>
    ''' The IntPtr parameters match SIZE_T on both 32- and 64-bit processes. Passing IntPtr(-1) for
    ''' both sizes asks Windows to trim the process's working set as far as it can. Trimmed pages
    ''' are faulted back in when touched again, so committed memory does not shrink. The call
    ''' returns zero on failure.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize")>
    Public Shared Function SetProcessWorkingSetSize(ByVal process As IntPtr, ByVal minSize As IntPtr, ByVal maxSize As IntPtr) As Integer
    End Function

End Class
