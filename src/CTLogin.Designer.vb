Partial Public Class CTLogin
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_API = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Login = New Guna.UI2.WinForms.Guna2Button()
        Me.TabControlExt1 = New HZH_Controls.Controls.TabControlExt()
        Me.登入 = New System.Windows.Forms.TabPage()
        Me.GroupBox_CreateError = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.ImgBtn_Add = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_CreateError = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Login_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_AutoLogin = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_SaveAcc = New Guna.UI2.WinForms.Guna2Button()
        Me.安裝 = New System.Windows.Forms.TabPage()
        Me.GroupBox_APIError = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Img_API = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_APIError = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Lab_SetupAPI = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.CircleBtn_Login = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.CirclePictureBox_Login = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_SinoPac = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_KGI = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_Capital = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_Huannan = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_Concord = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Btn_Yuanta = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.ProgressBar_LoginAPI = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        Me.Lab_ProgressBar = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Login_PW = New Guna.UI2.WinForms.Guna2TextBox()
        Me.訊息 = New System.Windows.Forms.TabPage()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition(Me.components)
        Me.Timer_Disconnect = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_AutoLogin = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_LoadAPI = New System.Windows.Forms.Timer(Me.components)
        Me.Pn_Login = New Guna.UI2.WinForms.Guna2Panel()
        Me.DataGridView_LoadMsg = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_LoadMsg = New System.Windows.Forms.BindingSource(Me.components)
        Me.Btn_ViewPw = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.Timer_OpenEXE = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Timer_LoginTimedOut = New System.Windows.Forms.Timer(Me.components)
        Me.Lab_CapitalNotice = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Btn_Apply = New Guna.UI2.WinForms.Guna2Button()
        Me.註冊 = New System.Windows.Forms.TabPage()
        Me.TB_Apply_IP = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Apply_Phone = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Apply_Mail = New Guna.UI2.WinForms.Guna2TextBox()
        Me.GroupBox_ApplyError = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Img_Apply = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Lab_ApplyError = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_Apply_Name = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_Apply_Port = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip(Me.components)
        Me.Btn_PFCF = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Timer_AutoLoginCheck = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2GradientButton2 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2BorderlessForm1 = New Guna.UI2.WinForms.Guna2BorderlessForm(Me.components)
        Me.Timer_ReOpenBrokerAPI = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_CloseBrokerAPI = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Size = New System.Drawing.Size(420, 36)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.BackColor = System.Drawing.Color.FromArgb(32, 34, 44)
        Me.Controls.Add(Me.Guna2Panel1)
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(12, 9)
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(200, 18)
        Me.Guna2HtmlLabel8.Text = "BelsaVel"
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.White
        Me.Guna2Panel1.Controls.Add(Me.Guna2HtmlLabel8)
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(340, 0)
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox2.ForeColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2Panel1.Controls.Add(Me.Guna2ControlBox2)
        '
        'Btn_Close
        '
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Location = New System.Drawing.Point(380, 0)
        Me.Btn_Close.Size = New System.Drawing.Size(40, 36)
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Guna2Panel1.Controls.Add(Me.Btn_Close)
        '
        'CirclePictureBox_Login
        '
        Me.CirclePictureBox_Login.Name = "CirclePictureBox_Login"
        Me.CirclePictureBox_Login.Location = New System.Drawing.Point(175, 44)
        Me.CirclePictureBox_Login.Size = New System.Drawing.Size(70, 70)
        Me.Controls.Add(Me.CirclePictureBox_Login)
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(12, 600)
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(200, 18)
        Me.Guna2HtmlLabel6.Text = ""
        Me.Controls.Add(Me.Guna2HtmlLabel6)
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(220, 600)
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(188, 18)
        Me.Guna2HtmlLabel7.Text = ""
        Me.Controls.Add(Me.Guna2HtmlLabel7)
        '
        'TabControlExt1
        '
        Me.TabControlExt1.Name = "TabControlExt1"
        Me.TabControlExt1.Location = New System.Drawing.Point(10, 120)
        Me.TabControlExt1.Size = New System.Drawing.Size(400, 475)
        Me.Controls.Add(Me.TabControlExt1)
        '
        '登入
        '
        Me.登入.Name = "登入"
        Me.登入.Text = "登入"
        Me.TabControlExt1.Controls.Add(Me.登入)
        '
        '安裝
        '
        Me.安裝.Name = "安裝"
        Me.安裝.Text = "安裝"
        Me.TabControlExt1.Controls.Add(Me.安裝)
        '
        '訊息
        '
        Me.訊息.Name = "訊息"
        Me.訊息.Text = "訊息"
        Me.TabControlExt1.Controls.Add(Me.訊息)
        '
        '註冊
        '
        Me.註冊.Name = "註冊"
        Me.註冊.Text = "註冊"
        Me.TabControlExt1.Controls.Add(Me.註冊)
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(20, 10)
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(200, 18)
        Me.Guna2HtmlLabel4.Text = "券商"
        Me.登入.Controls.Add(Me.Guna2HtmlLabel4)
        '
        'Btn_Yuanta
        '
        Me.Btn_Yuanta.Name = "Btn_Yuanta"
        Me.Btn_Yuanta.Location = New System.Drawing.Point(20, 32)
        Me.Btn_Yuanta.Size = New System.Drawing.Size(80, 42)
        Me.Btn_Yuanta.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Yuanta, "元大")
        Me.登入.Controls.Add(Me.Btn_Yuanta)
        '
        'Btn_SinoPac
        '
        Me.Btn_SinoPac.Name = "Btn_SinoPac"
        Me.Btn_SinoPac.Location = New System.Drawing.Point(108, 32)
        Me.Btn_SinoPac.Size = New System.Drawing.Size(80, 42)
        Me.Btn_SinoPac.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_SinoPac, "永豐")
        Me.登入.Controls.Add(Me.Btn_SinoPac)
        '
        'Btn_Huannan
        '
        Me.Btn_Huannan.Name = "Btn_Huannan"
        Me.Btn_Huannan.Location = New System.Drawing.Point(196, 32)
        Me.Btn_Huannan.Size = New System.Drawing.Size(80, 42)
        Me.Btn_Huannan.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Huannan, "華南")
        Me.登入.Controls.Add(Me.Btn_Huannan)
        '
        'Btn_Capital
        '
        Me.Btn_Capital.Name = "Btn_Capital"
        Me.Btn_Capital.Location = New System.Drawing.Point(284, 32)
        Me.Btn_Capital.Size = New System.Drawing.Size(80, 42)
        Me.Btn_Capital.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Capital, "群益")
        Me.登入.Controls.Add(Me.Btn_Capital)
        '
        'Btn_Concord
        '
        Me.Btn_Concord.Name = "Btn_Concord"
        Me.Btn_Concord.Location = New System.Drawing.Point(20, 80)
        Me.Btn_Concord.Size = New System.Drawing.Size(80, 42)
        Me.Btn_Concord.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_Concord, "康和")
        Me.登入.Controls.Add(Me.Btn_Concord)
        '
        'Btn_KGI
        '
        Me.Btn_KGI.Name = "Btn_KGI"
        Me.Btn_KGI.Location = New System.Drawing.Point(108, 80)
        Me.Btn_KGI.Size = New System.Drawing.Size(80, 42)
        Me.Btn_KGI.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_KGI, "凱基")
        Me.登入.Controls.Add(Me.Btn_KGI)
        '
        'Btn_PFCF
        '
        Me.Btn_PFCF.Name = "Btn_PFCF"
        Me.Btn_PFCF.Location = New System.Drawing.Point(196, 80)
        Me.Btn_PFCF.Size = New System.Drawing.Size(80, 42)
        Me.Btn_PFCF.BackColor = System.Drawing.Color.Gainsboro
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Btn_PFCF, "統一")
        Me.登入.Controls.Add(Me.Btn_PFCF)
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(20, 134)
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(100, 18)
        Me.Guna2HtmlLabel1.Text = "帳號"
        Me.登入.Controls.Add(Me.Guna2HtmlLabel1)
        '
        'TB_Login_ID
        '
        Me.TB_Login_ID.Name = "TB_Login_ID"
        Me.TB_Login_ID.Location = New System.Drawing.Point(20, 154)
        Me.TB_Login_ID.Size = New System.Drawing.Size(352, 32)
        Me.TB_Login_ID.PlaceholderText = "帳號"
        Me.登入.Controls.Add(Me.TB_Login_ID)
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(20, 192)
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(100, 18)
        Me.Guna2HtmlLabel2.Text = "密碼"
        Me.登入.Controls.Add(Me.Guna2HtmlLabel2)
        '
        'TB_Login_PW
        '
        Me.TB_Login_PW.Name = "TB_Login_PW"
        Me.TB_Login_PW.Location = New System.Drawing.Point(20, 212)
        Me.TB_Login_PW.Size = New System.Drawing.Size(310, 32)
        Me.TB_Login_PW.PlaceholderText = "密碼"
        Me.TB_Login_PW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.登入.Controls.Add(Me.TB_Login_PW)
        '
        'Btn_ViewPw
        '
        Me.Btn_ViewPw.Name = "Btn_ViewPw"
        Me.Btn_ViewPw.Location = New System.Drawing.Point(338, 212)
        Me.Btn_ViewPw.Size = New System.Drawing.Size(34, 32)
        Me.登入.Controls.Add(Me.Btn_ViewPw)
        '
        'Btn_SaveAcc
        '
        Me.Btn_SaveAcc.Name = "Btn_SaveAcc"
        Me.Btn_SaveAcc.Location = New System.Drawing.Point(20, 254)
        Me.Btn_SaveAcc.Size = New System.Drawing.Size(110, 30)
        Me.Btn_SaveAcc.Text = "記住帳號"
        Me.登入.Controls.Add(Me.Btn_SaveAcc)
        '
        'Btn_AutoLogin
        '
        Me.Btn_AutoLogin.Name = "Btn_AutoLogin"
        Me.Btn_AutoLogin.Location = New System.Drawing.Point(140, 254)
        Me.Btn_AutoLogin.Size = New System.Drawing.Size(110, 30)
        Me.Btn_AutoLogin.Text = "自動登入"
        Me.登入.Controls.Add(Me.Btn_AutoLogin)
        '
        'CircleBtn_Login
        '
        Me.CircleBtn_Login.Name = "CircleBtn_Login"
        Me.CircleBtn_Login.Location = New System.Drawing.Point(338, 252)
        Me.CircleBtn_Login.Size = New System.Drawing.Size(34, 34)
        Me.登入.Controls.Add(Me.CircleBtn_Login)
        '
        'Btn_Login
        '
        Me.Btn_Login.Name = "Btn_Login"
        Me.Btn_Login.Location = New System.Drawing.Point(20, 296)
        Me.Btn_Login.Size = New System.Drawing.Size(352, 40)
        Me.Btn_Login.Text = "元大"
        Me.登入.Controls.Add(Me.Btn_Login)
        '
        'GroupBox_CreateError
        '
        Me.GroupBox_CreateError.Name = "GroupBox_CreateError"
        Me.GroupBox_CreateError.Location = New System.Drawing.Point(20, 346)
        Me.GroupBox_CreateError.Size = New System.Drawing.Size(352, 80)
        Me.GroupBox_CreateError.Text = "錯誤"
        Me.GroupBox_CreateError.Visible = False
        Me.登入.Controls.Add(Me.GroupBox_CreateError)
        '
        'ImgBtn_Add
        '
        Me.ImgBtn_Add.Name = "ImgBtn_Add"
        Me.ImgBtn_Add.Location = New System.Drawing.Point(8, 36)
        Me.ImgBtn_Add.Size = New System.Drawing.Size(32, 32)
        Me.GroupBox_CreateError.Controls.Add(Me.ImgBtn_Add)
        '
        'Lab_CreateError
        '
        Me.Lab_CreateError.Name = "Lab_CreateError"
        Me.Lab_CreateError.Location = New System.Drawing.Point(48, 44)
        Me.Lab_CreateError.Size = New System.Drawing.Size(296, 18)
        Me.Lab_CreateError.Text = ""
        Me.GroupBox_CreateError.Controls.Add(Me.Lab_CreateError)
        '
        'Lab_SetupAPI
        '
        Me.Lab_SetupAPI.Name = "Lab_SetupAPI"
        Me.Lab_SetupAPI.Location = New System.Drawing.Point(20, 20)
        Me.Lab_SetupAPI.Size = New System.Drawing.Size(352, 22)
        Me.Lab_SetupAPI.Text = "安裝元大API"
        Me.安裝.Controls.Add(Me.Lab_SetupAPI)
        '
        'Btn_API
        '
        Me.Btn_API.Name = "Btn_API"
        Me.Btn_API.Location = New System.Drawing.Point(20, 56)
        Me.Btn_API.Size = New System.Drawing.Size(352, 40)
        Me.Btn_API.Text = "安裝"
        Me.安裝.Controls.Add(Me.Btn_API)
        '
        'Lab_CapitalNotice
        '
        Me.Lab_CapitalNotice.Name = "Lab_CapitalNotice"
        Me.Lab_CapitalNotice.Location = New System.Drawing.Point(20, 106)
        Me.Lab_CapitalNotice.Size = New System.Drawing.Size(352, 40)
        Me.Lab_CapitalNotice.Text = ""
        Me.Lab_CapitalNotice.Visible = False
        Me.安裝.Controls.Add(Me.Lab_CapitalNotice)
        '
        'GroupBox_APIError
        '
        Me.GroupBox_APIError.Name = "GroupBox_APIError"
        Me.GroupBox_APIError.Location = New System.Drawing.Point(20, 156)
        Me.GroupBox_APIError.Size = New System.Drawing.Size(352, 80)
        Me.GroupBox_APIError.Text = "錯誤"
        Me.GroupBox_APIError.Visible = False
        Me.安裝.Controls.Add(Me.GroupBox_APIError)
        '
        'Img_API
        '
        Me.Img_API.Name = "Img_API"
        Me.Img_API.Location = New System.Drawing.Point(8, 36)
        Me.Img_API.Size = New System.Drawing.Size(32, 32)
        Me.GroupBox_APIError.Controls.Add(Me.Img_API)
        '
        'Lab_APIError
        '
        Me.Lab_APIError.Name = "Lab_APIError"
        Me.Lab_APIError.Location = New System.Drawing.Point(48, 44)
        Me.Lab_APIError.Size = New System.Drawing.Size(296, 18)
        Me.Lab_APIError.Text = ""
        Me.GroupBox_APIError.Controls.Add(Me.Lab_APIError)
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(20, 20)
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(352, 18)
        Me.Guna2HtmlLabel3.Text = ""
        Me.訊息.Controls.Add(Me.Guna2HtmlLabel3)
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(20, 48)
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(352, 18)
        Me.Guna2HtmlLabel9.Text = ""
        Me.訊息.Controls.Add(Me.Guna2HtmlLabel9)
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(20, 76)
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(352, 18)
        Me.Guna2HtmlLabel10.Text = ""
        Me.訊息.Controls.Add(Me.Guna2HtmlLabel10)
        '
        'Guna2GradientButton2
        '
        Me.Guna2GradientButton2.Name = "Guna2GradientButton2"
        Me.Guna2GradientButton2.Location = New System.Drawing.Point(20, 110)
        Me.Guna2GradientButton2.Size = New System.Drawing.Size(352, 40)
        Me.Guna2GradientButton2.Text = ""
        Me.訊息.Controls.Add(Me.Guna2GradientButton2)
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(20, 10)
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(352, 18)
        Me.Guna2HtmlLabel11.Text = "註冊"
        Me.註冊.Controls.Add(Me.Guna2HtmlLabel11)
        '
        'TB_Apply_Name
        '
        Me.TB_Apply_Name.Name = "TB_Apply_Name"
        Me.TB_Apply_Name.Location = New System.Drawing.Point(20, 36)
        Me.TB_Apply_Name.Size = New System.Drawing.Size(352, 34)
        Me.TB_Apply_Name.PlaceholderText = "姓名"
        Me.註冊.Controls.Add(Me.TB_Apply_Name)
        '
        'TB_Apply_Phone
        '
        Me.TB_Apply_Phone.Name = "TB_Apply_Phone"
        Me.TB_Apply_Phone.Location = New System.Drawing.Point(20, 78)
        Me.TB_Apply_Phone.Size = New System.Drawing.Size(352, 34)
        Me.TB_Apply_Phone.PlaceholderText = "電話"
        Me.註冊.Controls.Add(Me.TB_Apply_Phone)
        '
        'TB_Apply_Mail
        '
        Me.TB_Apply_Mail.Name = "TB_Apply_Mail"
        Me.TB_Apply_Mail.Location = New System.Drawing.Point(20, 120)
        Me.TB_Apply_Mail.Size = New System.Drawing.Size(352, 34)
        Me.TB_Apply_Mail.PlaceholderText = "信箱"
        Me.註冊.Controls.Add(Me.TB_Apply_Mail)
        '
        'TB_Apply_IP
        '
        Me.TB_Apply_IP.Name = "TB_Apply_IP"
        Me.TB_Apply_IP.Location = New System.Drawing.Point(20, 162)
        Me.TB_Apply_IP.Size = New System.Drawing.Size(352, 34)
        Me.TB_Apply_IP.PlaceholderText = "IP"
        Me.註冊.Controls.Add(Me.TB_Apply_IP)
        '
        'TB_Apply_Port
        '
        Me.TB_Apply_Port.Name = "TB_Apply_Port"
        Me.TB_Apply_Port.Location = New System.Drawing.Point(20, 204)
        Me.TB_Apply_Port.Size = New System.Drawing.Size(352, 34)
        Me.TB_Apply_Port.PlaceholderText = "Port"
        Me.註冊.Controls.Add(Me.TB_Apply_Port)
        '
        'Btn_Apply
        '
        Me.Btn_Apply.Name = "Btn_Apply"
        Me.Btn_Apply.Location = New System.Drawing.Point(20, 250)
        Me.Btn_Apply.Size = New System.Drawing.Size(352, 40)
        Me.Btn_Apply.Text = "註冊"
        Me.註冊.Controls.Add(Me.Btn_Apply)
        '
        'GroupBox_ApplyError
        '
        Me.GroupBox_ApplyError.Name = "GroupBox_ApplyError"
        Me.GroupBox_ApplyError.Location = New System.Drawing.Point(20, 300)
        Me.GroupBox_ApplyError.Size = New System.Drawing.Size(352, 80)
        Me.GroupBox_ApplyError.Text = "錯誤"
        Me.GroupBox_ApplyError.Visible = False
        Me.註冊.Controls.Add(Me.GroupBox_ApplyError)
        '
        'Img_Apply
        '
        Me.Img_Apply.Name = "Img_Apply"
        Me.Img_Apply.Location = New System.Drawing.Point(8, 36)
        Me.Img_Apply.Size = New System.Drawing.Size(32, 32)
        Me.GroupBox_ApplyError.Controls.Add(Me.Img_Apply)
        '
        'Lab_ApplyError
        '
        Me.Lab_ApplyError.Name = "Lab_ApplyError"
        Me.Lab_ApplyError.Location = New System.Drawing.Point(48, 44)
        Me.Lab_ApplyError.Size = New System.Drawing.Size(296, 18)
        Me.Lab_ApplyError.Text = ""
        Me.GroupBox_ApplyError.Controls.Add(Me.Lab_ApplyError)
        '
        'Pn_Login
        '
        Me.Pn_Login.Name = "Pn_Login"
        Me.Pn_Login.Location = New System.Drawing.Point(10, 120)
        Me.Pn_Login.Size = New System.Drawing.Size(400, 475)
        Me.Pn_Login.Visible = False
        Me.Pn_Login.FillColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Pn_Login)
        '
        'ProgressBar_LoginAPI
        '
        Me.ProgressBar_LoginAPI.Name = "ProgressBar_LoginAPI"
        Me.ProgressBar_LoginAPI.Location = New System.Drawing.Point(160, 20)
        Me.ProgressBar_LoginAPI.Size = New System.Drawing.Size(80, 80)
        Me.Pn_Login.Controls.Add(Me.ProgressBar_LoginAPI)
        '
        'Lab_ProgressBar
        '
        Me.Lab_ProgressBar.Name = "Lab_ProgressBar"
        Me.Lab_ProgressBar.Location = New System.Drawing.Point(20, 110)
        Me.Lab_ProgressBar.Size = New System.Drawing.Size(360, 18)
        Me.Lab_ProgressBar.Text = ""
        Me.Pn_Login.Controls.Add(Me.Lab_ProgressBar)
        '
        'DataGridView_LoadMsg
        '
        Me.DataGridView_LoadMsg.Name = "DataGridView_LoadMsg"
        Me.DataGridView_LoadMsg.Location = New System.Drawing.Point(20, 140)
        Me.DataGridView_LoadMsg.Size = New System.Drawing.Size(360, 320)
        Me.DataGridView_LoadMsg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridView_LoadMsg.DataSource = Me.BindingSource_LoadMsg
        Me.DataGridView_LoadMsg.AllowUserToAddRows = False
        Me.DataGridView_LoadMsg.ReadOnly = True
        Me.Pn_Login.Controls.Add(Me.DataGridView_LoadMsg)
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "訊息"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.TargetControl = Me
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.Guna2Panel1
        '
        'Guna2BorderlessForm1
        '
        Me.Guna2BorderlessForm1.ContainerControl = Me
        '
        'CTLogin
        '
        Me.Pn_Login.BringToFront()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 624)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BelsaVel"
        Me.ResumeLayout(False)

    End Sub
End Class
