' Stand-in for HZH_Controls (not served by any registry): Windows Forms controls with only the members BelsaVel calls.
Imports System.Drawing.Drawing2D

Namespace HZH_Controls.Controls

    ''' <summary>TabControl whose tab headers are drawn in HeaderBackColor / HeadSelectedBackColor.</summary>
    Public Class TabControlExt
        Inherits TabControl

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
            SizeMode = TabSizeMode.Fixed
        End Sub

        Public Property BorderColor As Color = Color.Gainsboro
        Public Property CloseBtnColor As Color = Color.Gray
        Public Property HeadSelectedBackColor As Color = Color.White
        Public Property HeadSelectedBorderColor As Color = Color.Gainsboro
        Public Property HeaderBackColor As Color = SystemColors.Control
        ''' <summary>Close buttons are not drawn; the stand-in keeps the setting.</summary>
        Public Property IsShowCloseBtn As Boolean
        Public Property UncloseTabIndexs As Integer()

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim selected = e.Index = SelectedIndex
            Using b As New SolidBrush(If(selected, HeadSelectedBackColor, HeaderBackColor)), p As New Pen(If(selected, HeadSelectedBorderColor, BorderColor))
                e.Graphics.FillRectangle(b, e.Bounds)
                e.Graphics.DrawRectangle(p, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>Slider from MinValue to MaxValue: a line, its filled part in ValueColor, a knob and an optional value tip.</summary>
    Public Class UCTrackBar
        Inherits Control

        Private _value As Single

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property DcimalDigits As Integer
        Public Property IsShowTips As Boolean
        Public Property LineColor As Color = Color.LightGray
        Public Property LineWidth As Single = 4
        Public Property MaxValue As Single = 100
        Public Property MinValue As Single
        Public Property TipsFormat As String
        Public Property ValueColor As Color = Color.FromArgb(255, 77, 59)
        Public Event ValueChanged As EventHandler

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(value As Single)
                Dim NewValue = CSng(Math.Round(Math.Max(MinValue, Math.Min(MaxValue, value)), Math.Max(0, DcimalDigits)))
                If NewValue = _value Then Exit Property
                _value = NewValue
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private ReadOnly Property Knob As Single
            Get
                Dim span = MaxValue - MinValue
                Return 8 + (Width - 16) * If(span > 0, (Value - MinValue) / span, 0)
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, y = Height - 10.0F
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using line As New Pen(LineColor, LineWidth) With {.StartCap = LineCap.Round, .EndCap = LineCap.Round},
                  done As New Pen(ValueColor, LineWidth) With {.StartCap = LineCap.Round, .EndCap = LineCap.Round},
                  b As New SolidBrush(ValueColor)
                g.DrawLine(line, 8, y, Width - 8, y)
                g.DrawLine(done, 8, y, Knob, y)
                g.FillEllipse(b, Knob - 7, y - 7, 14, 14)
            End Using
            If IsShowTips Then
                Dim tip = If(String.IsNullOrEmpty(TipsFormat), Value.ToString("F" & Math.Max(0, DcimalDigits)), String.Format(TipsFormat, Value))
                Dim size = TextRenderer.MeasureText(tip, Font)
                TextRenderer.DrawText(g, tip, Font, New Point(CInt(Knob - size.Width / 2), CInt(y - 10 - size.Height)), ForeColor)
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then SetFromX(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then SetFromX(e.X)
        End Sub

        Private Sub SetFromX(x As Integer)
            If Width > 16 Then Value = MinValue + (MaxValue - MinValue) * (x - 8) / (Width - 16)
        End Sub
    End Class
End Namespace
