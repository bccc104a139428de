' Declares the controls and private state of a borderless WinForms form. A single TabControlExt
' holds one TabPage per confirmation or notice, and each page is built from a Guna2Panel, a circle
' picture box, Guna2HtmlLabel messages and Guna2Button OK or Cancel buttons. Every control field
' is WithEvents, so the field names are what handlers bind to. The group, module and signal pages
' each pair a FlowLayoutPanel list with its own Guna2VScrollBar, and the class keeps matching
' scroll-helper fields and DataTable fields as private state.
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Helpers
Imports HZH_Controls.Controls
Imports System.Data.SqlClient
Imports SuperSocket.ClientEngine
Imports Newtonsoft.Json
Imports Concord.API.Future.Client
Imports System.Drawing
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CTActionCenter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each confirmation is its own TabPage inside this single tab control. Adding an action means
    ''' adding a page, its panel, and its OK and Cancel buttons, declared here and set up in the
    ''' designer code.
    ''' </summary>
    Friend WithEvents TabControlExt_ActionCenter As HZH_Controls.Controls.TabControlExt
    ''' <summary>
    ''' WithEvents lets methods attach to a control with Handles clauses. Assigning a new control to
    ''' the field moves those handlers to it, and setting the field to Nothing detaches them.
    ''' Renaming a field, including the Chinese page names, means renaming every Handles clause and
    ''' reference that uses it.
    ''' </summary>
    Friend WithEvents 新增群組 As TabPage
    ''' <summary>
    ''' The group page's items go into this FlowLayoutPanel, which places its child controls one
    ''' after another in its flow direction. Scrolling for it comes from the separate
    ''' Guna2VScrollBar_Add_Group field rather than from the panel's own scroll bar.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel_Add_Group As FlowLayoutPanel
    ''' <summary>
    ''' Every page has its own separate OK and Cancel fields, so each button needs its own handler.
    ''' A click on one page's button never reaches another page's handler.
    ''' </summary>
    Friend WithEvents Bnt_Add_Group_Cancel As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' This field is spelled with the Bnt_ prefix, unlike the Btn_ prefix used on the other pages,
    ''' so any Handles clause or search has to use this exact spelling.
    ''' </summary>
    Friend WithEvents Bnt_Add_Group_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox20 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 日誌上傳 As TabPage
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Guna2Elipse is a component rather than a visible control: it rounds the corners of the
    ''' control it targets and does not appear on any tab page.
    ''' </summary>
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2VScrollBar_Add_Group As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton48 As Guna.UI2.WinForms.Guna2CircleButton
    ''' <summary>
    ''' This is the first of two Guna2DragControl fields. Each one lets the user move the window by
    ''' dragging the control it targets, which matters because the borderless form has no title bar
    ''' to drag.
    ''' </summary>
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton1 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2Panel3 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton2 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2Panel4 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CircleButton3 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2Panel5 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Log_Upload_Cancel As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' The log upload page keeps its message in Lab_Log_Upload. That label is a named field, so
    ''' code can change its text, while the numbered Guna2HtmlLabel fields on other pages keep their
    ''' designer text.
    ''' </summary>
    Friend WithEvents Btn_Log_Upload_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Log_Upload As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox4 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 問題回報 As TabPage
    Friend WithEvents Guna2Panel6 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' TB_ProblemMsg is the only free-text input on the problem report page. Its Text property
    ''' holds whatever the user typed when the OK button is clicked.
    ''' </summary>
    Friend WithEvents TB_ProblemMsg As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Log_ProblemUpload_Cancel As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' The problem report buttons reuse the Btn_Log_ prefix of the log upload page, but they are
    ''' separate fields, so their Click handlers are separate from the log upload ones.
    ''' </summary>
    Friend WithEvents Btn_Log_ProblemUpload_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox5 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 軟體更新 As TabPage
    Friend WithEvents Guna2Panel7 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_OnlineUpdate_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_OnlineUpdate_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox6 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 還原備份 As TabPage
    Friend WithEvents Guna2Panel8 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_ReBackup_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_ReBackup_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 刪除模組 As TabPage
    Friend WithEvents Guna2Panel9 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Del_Module_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Module_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Del_Module As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox2 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 新增訊號 As TabPage
    Friend WithEvents Guna2Panel10 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Add_Signal_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Signal_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox3 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Lab_UsedCount As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_SelectCount As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' A BindingSource passes list changes, current position and filtering between whatever is
    ''' assigned to its DataSource and the controls bound to it. While DataSource is unset, it
    ''' exposes an empty list.
    ''' </summary>
    Friend WithEvents BindingSource_GroupSignal As BindingSource
    Friend WithEvents 選擇模組 As TabPage
    Friend WithEvents Guna2Panel12 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Panel13 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents FlowLayoutPanel_Add_Module As FlowLayoutPanel
    Friend WithEvents Guna2Button4 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button5 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button6 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2Button3 As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' This scroll bar belongs to the module list. Its helper field below is spelled
    ''' vScrollHelper_Add_Model, not Module, so a search for one spelling misses the other.
    ''' </summary>
    Friend WithEvents Guna2VScrollBar_Add_Module As Guna.UI2.WinForms.Guna2VScrollBar
    Friend WithEvents Btn_Add_Module_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Add_Module_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2CirclePictureBox7 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel14 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents FlowLayoutPanel_Add_Signal As FlowLayoutPanel
    Friend WithEvents Guna2Button12 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2VScrollBar_Add_Signal As Guna.UI2.WinForms.Guna2VScrollBar
    ''' <summary>
    ''' Error_Add_Signal and Error_Add_Module are Guna2GroupBox error panels for the signal and
    ''' module pages. Each has its own Guna2ImageButton and label, so they can be shown or hidden
    ''' independently.
    ''' </summary>
    Friend WithEvents Error_Add_Signal As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton2 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_Error As Guna.UI2.WinForms.Guna2HtmlLabel
    ''' <summary>
    ''' This select-all control is a Guna2CircleButton, unlike the rectangular Guna2Button OK and
    ''' Cancel buttons on the same page.
    ''' </summary>
    Friend WithEvents Btn_Add_Signal_SelectAll As Guna.UI2.WinForms.Guna2CircleButton
    ''' <summary>
    ''' A Guna2Transition animates a control as it appears or disappears. With two of them on the
    ''' form, each animation call picks one, and the two can carry different animation settings.
    ''' </summary>
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Error_Add_Module As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Guna2ImageButton1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 刪除訊號 As TabPage
    Friend WithEvents Guna2Panel11 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox9 As Guna.UI2.WinForms.Guna2CirclePictureBox
    ''' <summary>
    ''' The field is spelled Lab_DelectList, and references must match that spelling.
    ''' </summary>
    Friend WithEvents Lab_DelectList As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Del_Signal_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_Signal_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Del_Signal As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox8 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2CirclePictureBox10 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 免責聲明 As TabPage
    Friend WithEvents Panel_TradSwitch As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_TradSwitch_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_TradSwitch_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox11 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 同步補單 As TabPage
    Friend WithEvents Guna2Panel16 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' Lab_AccNo is a plain WinForms Label, not a Guna2HtmlLabel. Any HTML tags put in its Text are
    ''' shown literally instead of being rendered. Lab_AccNo_Close on the clear-out page works the
    ''' same way.
    ''' </summary>
    Friend WithEvents Lab_AccNo As Label
    Friend WithEvents Guna2CircleButton4 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_OrderSync_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_OrderSync_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_OrderSync As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 查無訊號 As TabPage
    Friend WithEvents Guna2Panel17 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' This page declares only an OK button and no Cancel field, and so does the page after it.
    ''' They give the user nothing to decline, only something to acknowledge.
    ''' </summary>
    Friend WithEvents Btn_NoSignal_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_NoSignal As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox12 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 查無庫存 As TabPage
    Friend WithEvents Guna2Panel18 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_NoAccQty_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_NoAccQty As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox13 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 同步清倉 As TabPage
    Friend WithEvents Guna2Panel19 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Lab_AccNo_Close As Label
    Friend WithEvents Guna2CircleButton5 As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Btn_OrderClose_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_OrderClose_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_OrderClose As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents 系統登出 As TabPage
    Friend WithEvents Guna2Panel20 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Exit_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Exit_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel12 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox14 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel21 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2Transition2 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Guna2DragControl2 As Guna.UI2.WinForms.Guna2DragControl
    ''' <summary>
    ''' The Checked property of a Guna2CheckBox is a Boolean. These two boxes sit apart from the
    ''' buttons of the order sync and close pages, so each is read on its own.
    ''' </summary>
    Friend WithEvents CheckBox_OrderSync As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents CheckBox_OrderClose As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents 批量刪除群組 As TabPage
    Friend WithEvents Guna2Panel23 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox17 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel15 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Del_GroupList_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Del_GroupList_OK As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' Although it is declared among the batch group-delete fields, this label is named
    ''' Lab_Del_SignalList. Code that fills it must use that name.
    ''' </summary>
    Friend WithEvents Lab_Del_SignalList As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox18 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Btn_AddSignal As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SelectModel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Chk_SyncAllSymbStrategy As Guna.UI2.WinForms.Guna2CheckBox
    ''' <summary>
    ''' Btn_AddSignal, Btn_SelectModel, Chk_SyncAllSymbStrategy and Btn_AddStrategyName are declared
    ''' here without a page of their own in this group of fields. Their page follows only from where
    ''' the designer places them.
    ''' </summary>
    Friend WithEvents Btn_AddStrategyName As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 批量刪除策略 As TabPage
    Friend WithEvents Guna2Panel15 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox15 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2HtmlLabel13 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Strategy_Cancel As Guna.UI2.WinForms.Guna2Button
    ''' <summary>
    ''' The Cancel and OK names on this page are not symmetric: Btn_Strategy_Cancel pairs with
    ''' Btn_DelStrategy_OK. Searching by one prefix finds only one of the two.
    ''' </summary>
    Friend WithEvents Btn_DelStrategy_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Lab_Del_STrategyList As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox16 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents 查無模組 As TabPage
    Friend WithEvents Guna2Panel22 As Guna.UI2.WinForms.Guna2Panel
    ''' <summary>
    ''' The page's buttons are spelled SearchNoMoulde, and handlers must use that exact spelling.
    ''' </summary>
    Friend WithEvents Btn_SearchNoMoulde_Cancel As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SearchNoMoulde_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel14 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CirclePictureBox19 As Guna.UI2.WinForms.Guna2CirclePictureBox
    ''' <summary>
    ''' TB_SerachSymb is spelled Serach, and its Text property holds the user's search input.
    ''' </summary>
    Friend WithEvents TB_SerachSymb As Guna.UI2.WinForms.Guna2TextBox
    ''' <summary>
    ''' Guna2BorderlessForm removes the standard window frame and title bar. Moving the window
    ''' therefore relies on the Guna2DragControl fields instead.
    ''' </summary>
    Friend WithEvents Guna2BorderlessForm1 As Guna.UI2.WinForms.Guna2BorderlessForm

    ''' <summary>
    ''' In a class, a Dim at class level is Private. So these helpers and the state below are
    ''' reachable only from this class, unlike the Friend controls above, which any code in the
    ''' assembly can read or change.
    ''' </summary>
    Dim vScrollHelper_Add_Group As PanelScrollHelper
    ''' <summary>
    ''' Unlike the three PanelScrollHelper fields, this helper has type DataGridViewScrollHelper,
    ''' and its name carries Add2. Like the others, it is Nothing until something assigns it.
    ''' </summary>
    Dim vScrollHelper_Add2_Signal As DataGridViewScrollHelper
    ''' <summary>
    ''' The helper is named Add_Model while the matching panel and scroll bar are named Add_Module.
    ''' </summary>
    Dim vScrollHelper_Add_Model As PanelScrollHelper
    ''' <summary>
    ''' This helper is the PanelScrollHelper counterpart for the signal page's
    ''' FlowLayoutPanel_Add_Signal and Guna2VScrollBar_Add_Signal.
    ''' </summary>
    Dim vScrollHelper_Add_Signal As PanelScrollHelper

    ''' <summary>
    ''' These tables start as Nothing. Any row or column access before a table is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private dt_GroupSignal As DataTable
    ''' <summary>
    ''' The strategy table is kept separate from dt_GroupSignal, so replacing one table leaves the
    ''' other's rows untouched.
    ''' </summary>
    Private dt_GroupStrategy As DataTable
    ''' <summary>
    ''' dt_Module is a private field, so only code inside this class can replace or read the module
    ''' table.
    ''' </summary>
    Private dt_Module As DataTable

    ''' <summary>
    ''' DR_table starts as Nothing. Reading a column from it before a row is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Dim DR_table As DataRow

    ''' <summary>
    ''' Point and Boolean are value types, so mPoint starts at 0,0 and MoveStatus at False. Neither
    ''' can be Nothing.
    ''' </summary>
    Dim mPoint As System.Drawing.Point

End Class
