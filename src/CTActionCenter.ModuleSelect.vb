' Builds a single-choice list of module buttons in FlowLayoutPanel_Add_Module and stores the
' checked button's text in SelectModule. It also checks that a module was chosen before going on.
' CreateModuleButton adds one button per name, each wired to SetAddModuleClick, and
' SetClear_Module empties the list and resets SelectModule. The rest lets the form be dragged by
' Panel_TradSwitch and, while ActionGo and MoveStatus are set, moves FenriRen and CTOpacityScreen
' along with it.
Partial Public Class CTActionCenter
    Inherits System.Windows.Forms.Form

#Region "選擇模組確認"
    Sub CreateModuleButton(ByVal moduleName As String)
        Dim buttonMoudle As New Guna.UI2.WinForms.Guna2Button()       ' 創建新的按鈕對象
        With buttonMoudle
            .Name = "AddMoudle_" & moduleName
            .Text = moduleName
            .AutoSize = False
            .ForeColor = Color.FromArgb(35, 48, 68)
            .Font = New Font("微軟正黑體", 9, FontStyle.Bold)
            .FillColor = Color.FromArgb(212, 215, 224)
            .PressedColor = Color.Transparent
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
            .Checked = False
            ' The blank circle image shows while the button is unchecked, and CheckedState.Image
            ' shows once it is checked, so the icon marks the selection.
            .Image = My.Resources.checkbox_blank_circle_line_g
            .CheckedState.Image = My.Resources.checkbox_circle_fill_b
            .ImageAlign = HorizontalAlignment.Left
            .ImageSize = New Size(24, 24)
            .Cursor = Cursors.Hand
            .Width = 309
            .Height = 32
            .Margin = New Padding(3, 0, 3, 0)
            .UseTransparentBackground = True
            AddHandler .Click, AddressOf SetAddModuleClick
        End With
        FlowLayoutPanel_Add_Module.Controls.AddRange({buttonMoudle})
    End Sub
    Sub SetClear_Module()
        SelectModule = ""
        ' Walks backwards because disposing a control removes it from Controls, which shifts later
        ' indices, so counting down keeps each index valid.
        For i As Integer = FlowLayoutPanel_Add_Module.Controls.Count - 1 To 0 Step -1
            Dim oldControl As Control = FlowLayoutPanel_Add_Module.Controls(i)
            Dim oldButton As Guna.UI2.WinForms.Guna2Button = TryCast(oldControl, Guna.UI2.WinForms.Guna2Button)
            ' The images are saved before the button is disposed so they can be disposed after it.
            Dim oldImage As Image = Nothing
            Dim oldCheckedImage As Image = Nothing
            If oldButton IsNot Nothing Then
                oldImage = oldButton.Image
                oldCheckedImage = oldButton.CheckedState.Image
            End If
            oldControl.Dispose()
            If oldImage IsNot Nothing Then oldImage.Dispose()
            If oldCheckedImage IsNot Nothing Then oldCheckedImage.Dispose()
        Next
        FlowLayoutPanel_Add_Module.Controls.Clear()           ' 設置子控制項
    End Sub
    Public Sub SetAddModuleClick(sender As Object, e As EventArgs)
        Dim buttonMoudle As Guna.UI2.WinForms.Guna2Button = CType(sender, Guna.UI2.WinForms.Guna2Button)
        ' Only a click that leaves the button checked updates SelectModule; an unchecking click
        ' keeps the previous value.
        Select Case buttonMoudle.Checked
            Case True : SelectModule = buttonMoudle.Text
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Returns True only when SelectModule is non-empty; on empty it reveals Error_Add_Module
    ''' through Guna2Transition1, otherwise it hides the error.
    ''' </summary>
    Function GetSelectModuleStatus() As Boolean
        If SelectModule = "" Then
            Guna2Transition1.ShowSync(Error_Add_Module, False, Nothing)
        Else
            Error_Add_Module.Hide()
        End If
        Return (Not SelectModule = "")
    End Function
    Private Sub Btn_SelectModel_Click(sender As Object, e As EventArgs) Handles Btn_SelectModel.Click
        SetScrollBarShow2(Btn_SelectModel.Checked)
    End Sub
    ''' <summary>
    ''' Checked gives width 339 at left 13, unchecked gives width 315 at left 27.
    ''' </summary>
    Sub SetScrollBarShow2(status As Boolean)
        With Guna2Panel13
            .Width = If(status, 339, 315)
            .Left = If(status = True, 13, 27)
        End With
    End Sub
    Private Sub Panel_TradSwitch_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel_TradSwitch.MouseDown
        ' Stores the grab point relative to the panel. MouseMove adds the cursor's shift from it
        ' to the form location, e.g. grabbing at (10,5) and moving to (30,5) moves the form 20
        ' right.
        mPoint = New Point(e.X, e.Y)
        FenriRen.BringToFront()
    End Sub
    Private Sub Panel_TradSwitch_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TradSwitch.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point((Me.Location.X + e.X - mPoint.X), (Me.Location.Y + e.Y - mPoint.Y))
        End If
    End Sub
    Private Sub CTActionCenter_Move(sender As Object, e As EventArgs) Handles Me.Move
        If Not ActionGo Then Exit Sub
        If Not MoveStatus Then Exit Sub
        ' Offsets the linked windows by half the size difference so this dialog stays centred on
        ' them, e.g. a 1000-wide FenriRen and a 400-wide dialog put both 300 left of this form.
        ' Runs only while ActionGo and MoveStatus are both set.
        CTOpacityScreen.Location = New Point(CInt(Me.Location.X - ((FenriRen.Width - Me.Width) / 2)), CInt(Me.Location.Y - ((FenriRen.Height - Me.Height) / 2)))
        FenriRen.Location = CTOpacityScreen.Location
    End Sub
    ''' <summary>
    ''' MoveStatus must be True for CTActionCenter_Move to reposition the linked windows.
    ''' </summary>
    Sub SetMoveStatus(value As Boolean)
        MoveStatus = value
    End Sub
#End Region
End Class
