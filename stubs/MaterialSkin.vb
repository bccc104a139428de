' Stand-in for MaterialSkin (not served by any registry): only the members BelsaVel calls.
Imports System.Drawing.Drawing2D

Namespace MaterialSkin
    Public Enum MouseState
        HOVER
        DOWN
        OUT
    End Enum

    ''' <summary>BelsaVel only declares a field of this type; the stand-in has no theme to manage.</summary>
    Public Class MaterialSkinManager
    End Class
End Namespace

Namespace MaterialSkin.Controls

    ''' <summary>CheckBox drawn as an on/off switch followed by its Text.</summary>
    Public Class MaterialSwitch
        Inherits CheckBox

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Opaque, False)
        End Sub

        Public Property Depth As Integer
        Public Property MouseLocation As Point
        Public Property MouseState As MouseState = MouseState.OUT
        ''' <summary>
        ''' Depth, MouseState, MouseLocation and Ripple are only stored here, and OnPaint never
        ''' reads them. In MaterialSkin, Ripple turns the click ripple animation on or off.
        ''' </summary>
        Public Property Ripple As Boolean

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim text = TextRenderer.MeasureText(Me.Text, Font)
            Return New Size(48 + text.Width, Math.Max(28, text.Height))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, y = (Height - 14) \ 2
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim onColor = If(Enabled, Color.FromArgb(0, 150, 136), Color.Silver)
            Using track As New GraphicsPath(), b As New SolidBrush(If(Checked, Color.FromArgb(128, onColor), Color.FromArgb(90, Color.Gray)))
                track.AddArc(4, y, 14, 14, 90, 180)
                track.AddArc(26, y, 14, 14, 270, 180)
                track.CloseFigure()
                g.FillPath(b, track)
            End Using
            Using knob As New SolidBrush(If(Checked, onColor, Color.WhiteSmoke)), rim As New Pen(Color.FromArgb(60, Color.Black))
                Dim x = If(Checked, 22, 0)
                g.FillEllipse(knob, x, y - 3, 20, 20)
                g.DrawEllipse(rim, x, y - 3, 20, 20)
            End Using
            TextRenderer.DrawText(g, Text, Font, New Rectangle(46, 0, Width - 46, Height), If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MouseState = MouseState.HOVER
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MouseState = MouseState.OUT
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MouseState = MouseState.DOWN
            MouseLocation = e.Location
            MyBase.OnMouseDown(e)
        End Sub
    End Class
End Namespace
