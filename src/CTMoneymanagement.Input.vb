' Restricts what can be typed into the form's time and target text boxes and reports problems
' through SetErrorShow, keyed by a name built from parts of each box's name. KeyPress handlers
' block input while SetErrorShow2 reports an error for that key. The time boxes also accept only
' digits and backspace, and KeyUp then rejects blank or symbol text and caps hours and minutes.
' Moving the form drags CTOpacityScreen and FenriRen along while movement is enabled.
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports HZH_Controls
Imports HZH_Controls.Forms
Imports System.Threading.Thread

Partial Public Class CTMoneymanagement
    Inherits System.Windows.Forms.Form

    Private Sub TB_WinStart_HH_TWD_KeyUp(sender As Object, e As KeyEventArgs) Handles TB_Win_Start_HH_TWD.KeyUp, TB_Win_Start_MM_TWD.KeyUp, TB_Win_Stop_HH_TWD.KeyUp, TB_Win_Stop_MM_TWD.KeyUp,
            TB_Win_Start_HH_USD.KeyUp, TB_Win_Start_MM_USD.KeyUp, TB_Win_Stop_HH_USD.KeyUp, TB_Win_Stop_MM_USD.KeyUp,
            TB_Loss_Start_HH_TWD.KeyUp, TB_Loss_Start_MM_TWD.KeyUp, TB_Loss_Stop_HH_TWD.KeyUp, TB_Loss_Stop_MM_TWD.KeyUp,
            TB_Loss_Start_HH_USD.KeyUp, TB_Loss_Start_MM_USD.KeyUp, TB_Loss_Stop_HH_USD.KeyUp, TB_Loss_Stop_MM_USD.KeyUp
        Try
            Dim Tb As Guna.UI2.WinForms.Guna2TextBox = sender
            ' Parts 1 and 4 of the name form the key, e.g. "TB_Win_Start_HH_TWD" gives "WinTWD",
            ' so all start and stop boxes of one side and currency share one error.
            Dim PropertiesName As String = Tb.Name.Split("_")(1) + Tb.Name.Split("_")(4)
            If Tb.Text = "" Then
                SetErrorShow(PropertiesName, "時間欄位不可空白 !", True)
                Exit Sub
            End If

            ' Stripping non-word characters and underscores changes the text only if it held one,
            ' which is then reported.
            If Regex.Replace(Tb.Text, "[\W_]+", "") <> Tb.Text Then
                SetErrorShow(PropertiesName, "時間欄位不可輸入特殊符號 !", True)
                Exit Sub
            End If

            If Tb.Text = "" Then Exit Sub
            Select Case Tb.Name.Split("_")(3)
                Case "HH"
                    ' The text is compared numerically, e.g. "75" is over 23 and is replaced with
                    ' "23".
                    If Tb.Text > 23 Then
                        Tb.Text = 23
                    End If
                Case "MM"
                    If Tb.Text > 59 Then
                        Tb.Text = 59
                    End If
            End Select

            ' The error is cleared only after every check has passed.
            SetErrorShow(PropertiesName, "", False)
        Catch ex As Exception
            FenriRen.Log_Add("異常", "時間欄位限制-" + ex.Message, True, True)
        End Try
    End Sub
    Private Sub TB_WinStart_HH_TWD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Win_Start_HH_TWD.KeyPress, TB_Win_Start_MM_TWD.KeyPress, TB_Win_Stop_HH_TWD.KeyPress, TB_Win_Stop_MM_TWD.KeyPress,
            TB_Win_Start_HH_USD.KeyPress, TB_Win_Start_MM_USD.KeyPress, TB_Win_Stop_HH_USD.KeyPress, TB_Win_Stop_MM_USD.KeyPress,
            TB_Loss_Start_HH_TWD.KeyPress, TB_Loss_Start_MM_TWD.KeyPress, TB_Loss_Stop_HH_TWD.KeyPress, TB_Loss_Stop_MM_TWD.KeyPress,
            TB_Loss_Start_HH_USD.KeyPress, TB_Loss_Start_MM_USD.KeyPress, TB_Loss_Stop_HH_USD.KeyPress, TB_Loss_Stop_MM_USD.KeyPress
        Dim Tb As Guna.UI2.WinForms.Guna2TextBox = sender
        Dim PropertiesName As String = Tb.Name.Split("_")(1) + Tb.Name.Split("_")(4)
        ' Handled is set before the digit check, so every key, backspace included, is rejected
        ' here.
        If SetErrorShow2(PropertiesName) Then '錯誤中阻擋輸入
            e.Handled = True
        Else
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back)
        End If
    End Sub
    Private Sub TB_WinTarget_TWD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Win_Target_TWD.KeyPress, TB_Win_Target_USD.KeyPress, TB_Loss_Target_TWD.KeyPress, TB_Loss_Target_USD.KeyPress
        Dim Tb As Guna.UI2.WinForms.Guna2TextBox = sender
        ' Target names have four parts, so index 3 is the currency: "TB_Loss_Target_USD" gives
        ' "LossUSD", the same key as that side's time boxes.
        Dim PropertiesName As String = Tb.Name.Split("_")(1) + Tb.Name.Split("_")(3)
        If SetErrorShow2(PropertiesName) Then '錯誤中阻擋輸入
            e.Handled = True
        End If
    End Sub

    Public Function GetUnit(ByVal value As String) As String
        ' Empty text counts as 0.
        Dim Value2 As Decimal = If(value = "", 0, value)
        ' Text with exactly one dot returns the decimal as typed, e.g. "1234.50". Otherwise it
        ' gets thousands separators, e.g. "1234567" becomes "1,234,567".
        Dim Value3 As String = If(value.Split(".").Count = 2, Value2, Value2.ToString("#,0"))
        Return Value3
    End Function
    Public Function GetNullChange(ByVal value As String) As Double
        Return If(value = "", 0, Convert.ToDouble(value))
    End Function
    Private Sub CTMoneymanagement_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        FenriRen.BringToFront()
    End Sub

    Private Sub CTMoneymanagement_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' Repositioning happens only when both ActionGo and MoveStatus are true.
        If Not ActionGo Then Exit Sub
        If Not MoveStatus Then Exit Sub
        ' The screen sits left by the menu width plus 6 and up by the header height plus 3, so the
        ' form stays inside FenriRen's layout.
        CTOpacityScreen.Location = New Point(Me.Location.X - (FenriRen.pnMenu.Width + 6), Me.Location.Y - (FenriRen.pnHeader.Height + 3))
        FenriRen.Location = CTOpacityScreen.Location
    End Sub
    Public Sub SetMoveStatus(value As Boolean)
        MoveStatus = value
    End Sub
End Class
