' Declares the controls and private state of a Guna UI2 Windows Forms window whose field names
' carry Win or Loss and TWD or USD, giving four parallel groups. Each group has start and stop
' hour and minute text boxes, target, action and ratio text boxes, a ratio button and a money
' button, an error group box with an image button and a label, a target-money label and an
' only-close check box. The fields after the controls hold flags, per-currency integer amounts, a
' DataTable and a string, and all start at their language defaults.
Imports BelsaVel.API
Imports BelsaVel.GlobalVariables
Imports TradeCom
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具需要使用到此功能
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so handlers can bind through Handles clauses,
    ''' and assigning a new instance to one of these fields detaches its handlers from the old
    ''' object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Btn_BackPage As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2HtmlLabel30 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label8 As Label
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    ''' <summary>
    ''' The flow panel and the vertical scroll bar share the _Money suffix with the scroll helper
    ''' declared below. Guna's PanelScrollHelper is the library type that drives a custom scroll bar
    ''' from a panel's scroll position.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Money As FlowLayoutPanel
    Friend WithEvents Guna2VScrollBar_Money As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' The four error group boxes (TWD and USD, Win and Loss) each have a matching image button and
    ''' an Error label, declared in the same order for every group.
    ''' </summary>
    Friend WithEvents pn_WinError_TWD As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_WinError_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Ratio and money buttons come as a pair in each of the four groups, alongside a ratio text
    ''' box and a target text box.
    ''' </summary>
    Friend WithEvents Btn_Win_Ratio_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Win_Money_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel6 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' The time window is entered as four separate text boxes (stop and start, each split into hour
    ''' HH and minute MM). The values arrive as strings, not as times.
    ''' </summary>
    Friend WithEvents TB_Win_Stop_MM_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Win_Stop_HH_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Start_MM_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Win_Start_HH_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Win_StartBtn_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Action_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Ratio_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Win_Target_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Target_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel16 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2VSeparator1 As Guna.UI2.WinForms.Guna2VSeparator
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton2 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VSeparator2 As Guna.UI2.WinForms.Guna2VSeparator
    ''' <summary>
    ''' The USD win group repeats the TWD win group member for member, with the suffix changed from
    ''' _TWD to _USD.
    ''' </summary>
    Friend WithEvents Btn_Win_Ratio_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Win_Money_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel5 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Stop_MM_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Win_Stop_HH_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Start_MM_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Win_Start_HH_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Win_StartBtn_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Action_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Ratio_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Win_Target_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Win_Target_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pn_WinError_USD As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton2 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_WinError_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' Guna2Transition is the library component for animated show and hide of controls.
    ''' </summary>
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Guna2HtmlLabel22 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel7 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' The loss groups mirror the win groups, with Loss in place of Win in each member name.
    ''' </summary>
    Friend WithEvents pn_LossError_TWD As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton3 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_LossError_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton3 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VSeparator3 As Guna.UI2.WinForms.Guna2VSeparator
    Friend WithEvents Btn_Loss_Ratio_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Loss_Money_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel17 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel9 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel18 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Stop_MM_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Loss_Stop_HH_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel19 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel20 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Start_MM_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Loss_Start_HH_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Loss_StartBtn_TWD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel21 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Action_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Loss_Target_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Target_TWD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Panel10 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents pn_LossError_USD As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton4 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_LossError_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel25 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton4 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Guna2Panel11 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2VSeparator4 As Guna.UI2.WinForms.Guna2VSeparator
    Friend WithEvents Btn_Loss_Ratio_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Loss_Money_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel26 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel27 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Stop_MM_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Loss_Stop_HH_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlLabel28 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel29 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Start_MM_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Loss_Start_HH_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Loss_StartBtn_USD As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel31 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Action_USD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Lab_Loss_Target_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Loss_Target_USD As Guna.UI2.WinForms.Guna2TextBox
    ''' <summary>
    ''' One TargetMoney label is declared per group, after all four groups, rather than inside each
    ''' group's block.
    ''' </summary>
    Friend WithEvents Lab_Win_TargetMoney_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Win_TargetMoney_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Loss_TargetMoney_TWD As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_Loss_TargetMoney_USD As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' Guna2DragControl is the library component that lets the user drag the window by a chosen
    ''' control.
    ''' </summary>
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    ''' <summary>
    ''' Four only-close check boxes are declared, one per group. Each is a separate control with its
    ''' own Checked state.
    ''' </summary>
    Friend WithEvents CheckBox_OnlyWinClose_TWD As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents CheckBox_OnlyLossClose_TWD As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents CheckBox_OnlyWinClose_USD As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents CheckBox_OnlyLossClose_USD As Guna.UI2.WinForms.Guna2CheckBox

    ''' <summary>
    ''' A class-level Dim is Private, and this helper is Nothing until it is assigned.
    ''' </summary>
    Dim vScrollHelper_Money As Guna.UI2.WinForms.Helpers.PanelScrollHelper

    ''' <summary>
    ''' A Boolean field starts False, so ActionGo reads False until some code sets it.
    ''' </summary>
    Dim ActionGo As Boolean
    ''' <summary>
    ''' These four Integer fields start at 0 and are limited to plus or minus 2,147,483,647. With
    ''' VB's default overflow checking, adding 1 to 2,147,483,647 throws an OverflowException
    ''' instead of wrapping.
    ''' </summary>
    Dim HightMoney_twd As Integer
    Dim HightMoney_usd As Integer
    Dim LowestMoney_twd As Integer
    Dim LowestMoney_usd As Integer
    ''' <summary>
    ''' The field starts as Nothing. Reading its Rows or Columns before a table is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim dt_MoneyManagement As DataTable

    ''' <summary>
    ''' The field starts as Nothing. VB's = operator treats a Nothing string as equal to an empty
    ''' one, but calling an instance method such as Length on it throws.
    ''' </summary>
    Private TextXML_MoneyManagement As String

    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim ShownStatus As Boolean

    ''' <summary>
    ''' The TWD and USD flags are separate fields, so setting one has no effect on the other. Both
    ''' start False.
    ''' </summary>
    Dim IsOrderClosing_TWD As Boolean   '標記訂單平倉狀態,避免重複觸發
    Dim IsOrderClosing_USD As Boolean   '標記訂單平倉狀態,避免重複觸發

    ''' <summary>
    ''' Starts False like the other Boolean fields.
    ''' </summary>
    Dim MoveStatus As Boolean


End Class
