' Holds the form-level state and control references for a login window built from Guna UI
' controls, with tabs for login, setup, messages and registration. The plain fields carry
' connection and login flags, identifier strings, progress and retry counters, and message and
' account tables, all shared by whatever code runs on this form instance. The controls, including
' several timers, are declared WithEvents so that handlers written with Handles clauses are
' attached and detached automatically when each field is assigned. The constructor builds the
' controls first, and Dispose tears down the designer component container before the base form
' releases its own resources.
Imports System.Net.Http
Imports System.IO.Ports
Imports BelsaVel.MainFunc
Imports BelsaVel.APIFunc
Imports BelsaVel.JsonFunc
Imports BelsaVel.SystemFunc
Imports BelsaVel.DBFunc
Imports BelsaVel.Module_UI
Imports BelsaVel.Module_Login

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CTLogin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, so any code reading it must handle the case where no socket has been
    ''' created yet.
    ''' </summary>
    Dim websocket As WebSocket4Net.WebSocket = Nothing
    ''' <summary>
    ''' Both flags start False and are plain instance fields, so each form instance keeps its own
    ''' values and nothing resets them except code that assigns them.
    ''' </summary>
    Dim ConectStatus As Boolean = False
    Dim DisConnect As Boolean = False
    ''' <summary>
    ''' The three identifier strings start empty rather than Nothing, so string comparisons and
    ''' concatenation on them work before anything is assigned.
    ''' </summary>
    Dim UID As String = ""
    Dim UUID As String = ""
    Dim AUUID As String = ""
    Dim LogingSuccess As Boolean = False
    Dim AutoLogingStatus As Boolean = False
    ''' <summary>
    ''' Int16 holds values from -32768 to 32767, comfortably above the default limit of 100 set
    ''' below; arithmetic that goes past that range raises an overflow exception rather than
    ''' wrapping.
    ''' </summary>
    Dim ProgressBarValue As Int16 = 0
    Dim ProgressLimit As Int16 = 100
    ''' <summary>
    ''' No initializer, so the array is Nothing until assigned, and indexing it before then throws.
    ''' </summary>
    Dim LoginInfo As String()
    ''' <summary>
    ''' Both tables are Nothing until created or assigned, so binding or reading rows before that
    ''' point fails.
    ''' </summary>
    Dim dt_Msg As DataTable
    Dim dt_AccountID As DataTable
    ''' <summary>
    ''' The trailing backslash lets a bare file name be appended directly, so a startup folder of
    ''' App\Bin plus "x.txt" yields App\Bin\x.txt.
    ''' </summary>
    Dim Dir As String = Application.StartupPath & "\"
    ''' <summary>
    ''' Both counters start at zero and, being Int16, overflow only past 32767.
    ''' </summary>
    Dim AutoLoginCount As Int16 = 0
    Dim AutoLoginCheckCount As Int16 = 0

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because until then every
    ''' WithEvents control reference below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees base disposal runs even if disposing the component
        ' container throws.
        Try
            ' Only on an explicit dispose (disposing True) are managed components released; on the
            ' finalizer path they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning to a WithEvents field unhooks handlers from the old instance and hooks them to the
    ''' new one.
    ''' </summary>
    Friend WithEvents Guna2HtmlLabel8 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel7 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_API As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Login As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents TabControlExt1 As HZH_Controls.Controls.TabControlExt
    ''' <summary>
    ''' The TabPage fields keep their Chinese names as identifiers; code refers to them exactly as
    ''' written.
    ''' </summary>
    Friend WithEvents 登入 As TabPage
    Friend WithEvents GroupBox_CreateError As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents ImgBtn_Add As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_CreateError As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Login_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_AutoLogin As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_SaveAcc As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 安裝 As TabPage
    Friend WithEvents GroupBox_APIError As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Img_API As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_APIError As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Lab_SetupAPI As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents CircleBtn_Login As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents CirclePictureBox_Login As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Btn_SinoPac As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_KGI As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Capital As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Huannan As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Concord As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Btn_Yuanta As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents ProgressBar_LoginAPI As Guna.UI2.WinForms.Guna2CircleProgressBar
    Friend WithEvents Lab_ProgressBar As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Login_PW As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents 訊息 As TabPage
    Friend WithEvents Guna2HtmlLabel10 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel9 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    ''' <summary>
    ''' Each timer is a separate WithEvents field, so its Tick handlers are tied to that specific
    ''' timer instance.
    ''' </summary>
    Friend WithEvents Timer_Disconnect As Timer
    Friend WithEvents Timer_AutoLogin As Timer
    Friend WithEvents Timer_LoadAPI As Timer
    Friend WithEvents Pn_Login As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents DataGridView_LoadMsg As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BindingSource_LoadMsg As BindingSource
    Friend WithEvents Btn_ViewPw As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents Timer_OpenEXE As Timer
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Timer_LoginTimedOut As Timer
    Friend WithEvents Lab_CapitalNotice As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Apply As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents 註冊 As TabPage
    Friend WithEvents TB_Apply_IP As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Apply_Phone As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Apply_Mail As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents GroupBox_ApplyError As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents Img_Apply As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Lab_ApplyError As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel11 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_Apply_Name As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_Apply_Port As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Btn_PFCF As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Timer_AutoLoginCheck As Timer
    Friend WithEvents Guna2GradientButton2 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2BorderlessForm1 As Guna.UI2.WinForms.Guna2BorderlessForm
    Friend WithEvents Timer_ReOpenBrokerAPI As Timer
    Friend WithEvents Timer_CloseBrokerAPI As Timer
End Class
