' Stand-in for Guna.UI2.WinForms (not served by any registry): Windows Forms controls with only the members BelsaVel calls.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Net
Imports System.Text.RegularExpressions
Imports Guna.UI2.AnimatorNS
Imports Guna.UI2.WinForms.Enums
Imports Guna.UI2.WinForms.Suite

Namespace Guna.UI2.WinForms

    Friend Module Gfx
        ''' <summary>Rectangle with rounded corners; a corner whose edge flag is False stays square.</summary>
        Function RoundRect(r As RectangleF, radius As Single, Optional edges As CustomizableEdges = Nothing) As GraphicsPath
            Dim p As New GraphicsPath()
            Dim d = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                p.AddRectangle(r)
                Return p
            End If
            If edges Is Nothing Then edges = New CustomizableEdges()
            If edges.TopLeft Then p.AddArc(r.X, r.Y, d, d, 180, 90) Else p.AddLine(r.X, r.Y, r.X, r.Y)
            If edges.TopRight Then p.AddArc(r.Right - d, r.Y, d, d, 270, 90) Else p.AddLine(r.Right, r.Y, r.Right, r.Y)
            If edges.BottomRight Then p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90) Else p.AddLine(r.Right, r.Bottom, r.Right, r.Bottom)
            If edges.BottomLeft Then p.AddArc(r.X, r.Bottom - d, d, d, 90, 90) Else p.AddLine(r.X, r.Bottom, r.X, r.Bottom)
            p.CloseFigure()
            Return p
        End Function

        ''' <summary>The text an HTML fragment shows: &lt;br&gt; and &lt;p&gt; become line breaks, other tags go.</summary>
        Function PlainText(html As String) As String
            If String.IsNullOrEmpty(html) OrElse (html.IndexOf("<"c) < 0 AndAlso html.IndexOf("&"c) < 0) Then Return html
            Dim s = Regex.Replace(html, "<\s*(br|p)\b[^>]*>", vbLf, RegexOptions.IgnoreCase)
            Return WebUtility.HtmlDecode(Regex.Replace(s, "<[^>]*>", "")).Trim(ChrW(10))
        End Function

        Function Flags(a As ContentAlignment) As TextFormatFlags
            Dim f = TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix
            If (a And (ContentAlignment.TopCenter Or ContentAlignment.MiddleCenter Or ContentAlignment.BottomCenter)) <> 0 Then f = f Or TextFormatFlags.HorizontalCenter
            If (a And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then f = f Or TextFormatFlags.Right
            If (a And (ContentAlignment.MiddleLeft Or ContentAlignment.MiddleCenter Or ContentAlignment.MiddleRight)) <> 0 Then f = f Or TextFormatFlags.VerticalCenter
            If (a And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then f = f Or TextFormatFlags.Bottom
            Return f
        End Function

        Function Flags(a As HorizontalAlignment) As TextFormatFlags
            Dim f = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix
            If a = HorizontalAlignment.Center Then Return f Or TextFormatFlags.HorizontalCenter
            Return If(a = HorizontalAlignment.Right, f Or TextFormatFlags.Right, f)
        End Function

        ''' <summary>First colour that is set (not Empty).</summary>
        Function Pick(ParamArray colors As Color()) As Color
            For Each c In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Sub Fill(g As Graphics, path As GraphicsPath, c As Color)
            If c.A = 0 Then Return
            Using b As New SolidBrush(c)
                g.FillPath(b, path)
            End Using
        End Sub

        Sub Outline(g As Graphics, path As GraphicsPath, c As Color, width As Integer, Optional style As DashStyle = DashStyle.Solid)
            If width <= 0 OrElse c.A = 0 Then Return
            Using p As New Pen(c, width) With {.DashStyle = style}
                g.DrawPath(p, path)
            End Using
        End Sub

        Sub DrawLayout(g As Graphics, img As Image, layout As ImageLayout, r As Rectangle)
            Select Case layout
                Case ImageLayout.None : g.DrawImage(img, r.X, r.Y, img.Width, img.Height)
                Case ImageLayout.Center : g.DrawImage(img, r.X + (r.Width - img.Width) \ 2, r.Y + (r.Height - img.Height) \ 2, img.Width, img.Height)
                Case ImageLayout.Stretch : g.DrawImage(img, r)
                Case ImageLayout.Zoom
                    Dim k = Math.Min(r.Width / img.Width, r.Height / img.Height)
                    Dim w = CInt(img.Width * k), h = CInt(img.Height * k)
                    g.DrawImage(img, r.X + (r.Width - w) \ 2, r.Y + (r.Height - h) \ 2, w, h)
                Case Else
                    Using b As New TextureBrush(img)
                        g.FillRectangle(b, r)
                    End Using
            End Select
        End Sub
    End Module

    ''' <summary>Common part of the Guna2 buttons: fill, border, image and text by state; toggle/radio/check modes.</summary>
    Public MustInherit Class GunaButton
        Inherits Button

        Private _fill As Color = Color.FromArgb(94, 148, 255), _border As Color = Color.DarkGray, _checked As Boolean
        Private hover, pressed As Boolean
        Private ReadOnly normalState As New ButtonState

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Opaque, False)
            ForeColor = Color.White
        End Sub

        Public ReadOnly Property CheckedState As New ButtonState
        Public ReadOnly Property HoverState As New ButtonState
        Public ReadOnly Property DisabledState As New ButtonState
        ''' <summary>
        ''' ShadowDecoration and Animated are held but never read. This holds for every control in
        ''' this stub that has a ShadowDecoration. So an enabled shadow draws nothing and state
        ''' colours switch at once, unlike Guna, which paints the shadow and animates between state
        ''' colours.
        ''' </summary>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property CustomBorderColor As Color
        Public Property FocusedColor As Color
        Public Property PressedColor As Color
        Public Property PressedDepth As Integer = 60
        Public Property Animated As Boolean
        Public Property AnimatedGIF As Boolean
        Public Property AutoRoundedCorners As Boolean
        Public Property ButtonMode As ButtonMode
        Public Property ImageOffset As Point
        Public Property ImageSize As New Size(20, 20)
        Public Property TextOffset As Point
        Public Shadows Property ImageAlign As HorizontalAlignment = HorizontalAlignment.Center
        Public Shadows Property TextAlign As HorizontalAlignment = HorizontalAlignment.Center

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value
                Invalidate()
            End Set
        End Property

        Public Property UseTransparentBackground As Boolean
            Get
                Return BackColor = Color.Transparent
            End Get
            Set(value As Boolean)
                If value Then BackColor = Color.Transparent
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                If value AndAlso ButtonMode = ButtonMode.RadioButton AndAlso Parent IsNot Nothing Then
                    For Each other In Parent.Controls.OfType(Of GunaButton)()
                        If other IsNot Me AndAlso other.ButtonMode = ButtonMode.RadioButton Then other.Checked = False
                    Next
                End If
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Select Case ButtonMode
                Case ButtonMode.ToggleButton, ButtonMode.CheckBox : Checked = Not Checked
                Case ButtonMode.RadioButton : Checked = True
            End Select
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hover = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hover = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            pressed = e.Button = MouseButtons.Left
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>The state whose colours apply now (an empty state for the normal look).</summary>
        Protected ReadOnly Property CurrentState As ButtonState
            Get
                If Not Enabled Then Return DisabledState
                If Checked Then Return CheckedState
                Return If(hover, HoverState, normalState)
            End Get
        End Property

        Protected Overridable Function Shape(r As RectangleF) As GraphicsPath
            Dim radius = If(AutoRoundedCorners, Math.Min(r.Width, r.Height) / 2, BorderRadius)
            Return RoundRect(r, radius, CustomizableEdges)
        End Function

        Protected Overridable Function FillBrush(r As RectangleF, st As ButtonState) As Brush
            Return New SolidBrush(Pick(st.FillColor, FillColor))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, st = CurrentState
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As New RectangleF(0, 0, Width - 1, Height - 1)
            Using path = Shape(r)
                Using b = FillBrush(r, st)
                    g.FillPath(b, path)
                End Using
                If pressed AndAlso PressedColor.A > 0 Then Fill(g, path, Color.FromArgb(Math.Min(255, Math.Max(0, PressedDepth)), PressedColor))
                Outline(g, path, Pick(st.BorderColor, BorderColor), BorderThickness)
            End Using
            Dim img = If(st.Image, Image)
            Dim imgSize = If(st.ImageSize.IsEmpty, ImageSize, st.ImageSize)
            Dim font = If(st.Font, Me.Font)
            Dim textSize = If(Text = "", Size.Empty, TextRenderer.MeasureText(g, Text, font))
            If img IsNot Nothing Then
                Dim x As Integer
                Select Case ImageAlign
                    Case HorizontalAlignment.Left : x = 8
                    Case HorizontalAlignment.Right : x = Width - imgSize.Width - 8
                    Case Else : x = (Width - imgSize.Width - If(textSize.Width > 0, textSize.Width + 4, 0)) \ 2
                End Select
                Dim off = If(st.ImageOffset.IsEmpty, ImageOffset, st.ImageOffset)
                g.DrawImage(img, New Rectangle(x + off.X, (Height - imgSize.Height) \ 2 + off.Y, imgSize.Width, imgSize.Height))
                If ImageAlign = HorizontalAlignment.Center AndAlso textSize.Width > 0 Then
                    DrawText(g, font, st, New Rectangle(x + imgSize.Width + 4, 0, Width, Height), HorizontalAlignment.Left)
                    Return
                End If
            End If
            DrawText(g, font, st, New Rectangle(4, 0, Width - 8, Height), TextAlign)
        End Sub

        Private Sub DrawText(g As Graphics, font As Font, st As ButtonState, r As Rectangle, align As HorizontalAlignment)
            If Text = "" Then Return
            r.Offset(TextOffset)
            TextRenderer.DrawText(g, Text, font, r, Pick(st.ForeColor, ForeColor), Flags(align))
        End Sub
    End Class

    Public Class Guna2Button
        Inherits GunaButton
    End Class

    Public Class Guna2CircleButton
        Inherits GunaButton

        Protected Overrides Function Shape(r As RectangleF) As GraphicsPath
            Dim p As New GraphicsPath()
            p.AddEllipse(r)
            Return p
        End Function
    End Class

    Public Class Guna2GradientButton
        Inherits GunaButton

        Public Property FillColor2 As Color = Color.FromArgb(255, 77, 165)
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Protected Overrides Function FillBrush(r As RectangleF, st As ButtonState) As Brush
            Dim c1 = Pick(st.FillColor, FillColor), c2 = Pick(st.FillColor2, FillColor2)
            If c2.IsEmpty OrElse r.Width < 1 OrElse r.Height < 1 Then Return New SolidBrush(c1)
            Return New LinearGradientBrush(r, c1, c2, GradientMode)
        End Function
    End Class

    Public Class Guna2GradientCircleButton
        Inherits Guna2GradientButton

        Protected Overrides Function Shape(r As RectangleF) As GraphicsPath
            Dim p As New GraphicsPath()
            p.AddEllipse(r)
            Return p
        End Function
    End Class

    ''' <summary>Button that shows only its image, sized by the state it is in.</summary>
    Public Class Guna2ImageButton
        Inherits GunaButton

        Public Sub New()
            FillColor = Color.Transparent
        End Sub

        ''' <summary>
        ''' PressedState is never read, because CurrentState picks only the disabled, checked, hover
        ''' or normal state. So the image size Guna applies while this button is held has no effect
        ''' here. ImageRotate is likewise stored but ignored.
        ''' </summary>
        Public ReadOnly Property PressedState As New ButtonState
        Public Property ImageRotate As Single
    End Class

    ''' <summary>Close (or minimize/maximize) box: draws its glyph or image and acts on its form when clicked.</summary>
    Public Class Guna2ControlBox
        Inherits GunaButton

        Public Sub New()
            FillColor = Color.Transparent
        End Sub

        Public Property ControlBoxType As ControlBoxType

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Image IsNot Nothing Then Return
            Dim cx = Width \ 2, cy = Height \ 2
            Using p As New Pen(ForeColor, 1.5F)
                Select Case ControlBoxType
                    Case ControlBoxType.CloseBox
                        e.Graphics.DrawLine(p, cx - 5, cy - 5, cx + 5, cy + 5)
                        e.Graphics.DrawLine(p, cx - 5, cy + 5, cx + 5, cy - 5)
                    Case ControlBoxType.MinimizeBox : e.Graphics.DrawLine(p, cx - 5, cy, cx + 5, cy)
                    Case Else : e.Graphics.DrawRectangle(p, cx - 5, cy - 5, 10, 10)
                End Select
            End Using
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim form = FindForm()
            If form Is Nothing Then Return
            Select Case ControlBoxType
                Case ControlBoxType.CloseBox : form.Close()
                Case ControlBoxType.MinimizeBox : form.WindowState = FormWindowState.Minimized
                Case Else : form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
            End Select
        End Sub
    End Class

    ''' <summary>Panel with a rounded fill, border and per-edge custom border.</summary>
    Public Class Guna2Panel
        Inherits Panel

        Private _fill As Color = Color.Transparent, _border As Color = Color.Black

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Shadows Property BorderStyle As DashStyle
        Public Property CustomBorderColor As Color
        Public Property CustomBorderThickness As Padding

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value
                Invalidate()
            End Set
        End Property

        Public Property UseTransparentBackground As Boolean
            Get
                Return BackColor = Color.Transparent
            End Get
            Set(value As Boolean)
                If value Then BackColor = Color.Transparent
            End Set
        End Property

        Private Function Shape() As GraphicsPath
            Dim r As New RectangleF(0, 0, Width - 1, Height - 1)
            Return RoundRect(r, If(AutoRoundedCorners, Math.Min(r.Width, r.Height) / 2, BorderRadius), CustomizableEdges)
        End Function

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using path = Shape()
                Fill(g, path, FillColor)
                Dim c = CustomBorderThickness
                If CustomBorderColor.A > 0 AndAlso c <> Padding.Empty Then
                    Dim clip = g.Clip
                    g.SetClip(path, CombineMode.Intersect)
                    Using b As New SolidBrush(CustomBorderColor)
                        g.FillRectangle(b, 0, 0, Width, c.Top)
                        g.FillRectangle(b, 0, Height - c.Bottom, Width, c.Bottom)
                        g.FillRectangle(b, 0, 0, c.Left, Height)
                        g.FillRectangle(b, Width - c.Right, 0, c.Right, Height)
                    End Using
                    g.Clip = clip
                End If
                If BackgroundImage IsNot Nothing Then DrawLayout(g, BackgroundImage, BackgroundImageLayout, ClientRectangle)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path = Shape()
                Outline(e.Graphics, path, BorderColor, BorderThickness, BorderStyle)
            End Using
        End Sub
    End Class

    ''' <summary>Panel whose top custom-border band shows the group's Text.</summary>
    Public Class Guna2GroupBox
        Inherits Guna2Panel

        Public Sub New()
            CustomBorderThickness = New Padding(0, 40, 0, 0)
            CustomBorderColor = Color.FromArgb(225, 225, 225)
            FillColor = Color.White
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(10, 0, Width - 20, Math.Max(CustomBorderThickness.Top, Font.Height)),
                                  ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Label that shows the plain text of its HTML Text.</summary>
    Public Class Guna2HtmlLabel
        Inherits Label

        Private _align As ContentAlignment = ContentAlignment.TopLeft

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property IsContextMenuEnabled As Boolean = True
        Public Property IsSelectionEnabled As Boolean = True
        Public Property TextRenderingHint As TextRenderingHint = TextRenderingHint.SystemDefault

        Public Property TextAlignment As ContentAlignment
            Get
                Return _align
            End Get
            Set(value As ContentAlignment)
                _align = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.TextRenderingHint = TextRenderingHint
            ' Tags are stripped before drawing, so bold, colour, font and link markup that Guna
            ' renders all show as plain text in one ForeColor here. IsSelectionEnabled and
            ' IsContextMenuEnabled are stored but change nothing.
            TextRenderer.DrawText(e.Graphics, PlainText(Text), Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), Flags(TextAlignment))
        End Sub

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Return TextRenderer.MeasureText(PlainText(Text), Font) + Padding.Size
        End Function
    End Class

    ''' <summary>TextBox with Guna's colour names; FillColor is its BackColor, PlaceholderText shows while it is empty.</summary>
    Public Class Guna2TextBox
        Inherits TextBox

        Public Sub New()
            AutoSize = False
            MyBase.BorderStyle = Global.System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Shadows Property BorderStyle As DashStyle
        Public Property BorderThickness As Integer = 1
        ''' <summary>
        ''' IconLeft, IconRight and their cursors and offset are stored but never drawn, whereas
        ''' Guna shows them as icons inside the box. BorderRadius, BorderColor, BorderThickness and
        ''' Style are also unread, so the border is the plain single line set in the constructor.
        ''' </summary>
        Public Property IconLeft As Image
        Public Property IconLeftCursor As Cursor
        Public Property IconRight As Image
        Public Property IconRightCursor As Cursor
        Public Property IconRightOffset As Point
        Public Property PlaceholderForeColor As Color = Color.Gray
        Public Property Style As TextBoxStyle
        Public Property TextOffset As Point

        Private _placeholder As String = ""
        Public Property PlaceholderText As String
            Get
                Return _placeholder
            End Get
            Set(value As String)
                _placeholder = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        ''' <summary>A TextBox cannot be see-through: transparent colours are ignored.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso TextLength = 0 AndAlso Not Focused AndAlso PlaceholderText <> "" Then
                Using g = CreateGraphics()
                    TextRenderer.DrawText(g, PlaceholderText, Font, ClientRectangle, PlaceholderForeColor, BackColor,
                                          Flags(TextAlign) And Not TextFormatFlags.VerticalCenter)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If TextLength = 0 Then Invalidate()
        End Sub
    End Class

    ''' <summary>ComboBox that draws its items with ItemsAppearance colours; FillColor is its BackColor.</summary>
    Public Class Guna2ComboBox
        Inherits ComboBox

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ItemsAppearance As New ItemsAppearance
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        Public Property Animated As Boolean
        ''' <summary>
        ''' BorderColor, BorderRadius, BorderThickness and FocusedColor are never read here. The box
        ''' keeps the platform ComboBox frame rather than Guna's rounded, coloured border.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer = 1
        Public Property FocusedColor As Color
        Public Property TextAlign As HorizontalAlignment

        Public Property StartIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                If value < Items.Count Then SelectedIndex = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 Then Return
            Dim selected = (e.State And DrawItemState.Selected) <> 0 AndAlso (e.State And DrawItemState.ComboBoxEdit) = 0
            Dim ia = ItemsAppearance
            Dim back = If(selected, ia.SelectedBackColor, If((e.State And DrawItemState.ComboBoxEdit) <> 0, FillColor, ia.BackColor))
            Using b As New SolidBrush(If(back.A = 255, back, BackColor))
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            Dim edit = (e.State And DrawItemState.ComboBoxEdit) <> 0
            Dim font = If(edit, Me.Font, If(If(selected, ia.SelectedFont, ia.Font), Me.Font))
            Dim fore = If(edit, ForeColor, If(selected, ia.SelectedForeColor, ia.ForeColor))
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), font, e.Bounds, fore, Flags(TextAlign) And Not TextFormatFlags.WordBreak)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class Guna2NumericUpDown
        Inherits NumericUpDown

        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property TextOffset As Point
        ''' <summary>
        ''' UpDownButtonFillColor, BorderColor and BorderRadius are stored only. The spin buttons
        ''' and frame keep the platform look instead of Guna's coloured, rounded one.
        ''' </summary>
        Public Property UpDownButtonFillColor As Color

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        ''' <summary>
        ''' BorderColor, BorderRadius, BorderThickness, TextAlign and Animated are stored only. The
        ''' picker keeps the platform frame and text layout rather than Guna's rounded, coloured
        ''' one.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property TextAlign As HorizontalAlignment
        Public Property UseTransparentBackground As Boolean

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>CheckBox drawn as a coloured box with a tick, by Checked/Unchecked state.</summary>
    Public Class Guna2CheckBox
        Inherits CheckBox

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Opaque, False)
            CheckedState.FillColor = Color.FromArgb(94, 148, 255)
            CheckedState.BorderColor = CheckedState.FillColor
            UncheckedState.BorderColor = Color.Gray
        End Sub

        Public ReadOnly Property CheckedState As New CheckMarkState
        Public ReadOnly Property UncheckedState As New CheckMarkState
        Public Property Animated As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, st = If(Checked, CheckedState, UncheckedState)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim box As New Rectangle(0, (Height - 15) \ 2, 15, 15)
            Using path = RoundRect(box, st.BorderRadius)
                Fill(g, path, st.FillColor)
                Outline(g, path, st.BorderColor, st.BorderThickness)
            End Using
            If Checked Then
                Using p As New Pen(Color.White, 2)
                    g.DrawLines(p, {New Point(box.X + 3, box.Y + 8), New Point(box.X + 6, box.Y + 11), New Point(box.X + 12, box.Y + 4)})
                End Using
            End If
            TextRenderer.DrawText(g, Text, Font, New Rectangle(20, 0, Width - 20, Height), If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    ''' <summary>RadioButton drawn as a ring with an inner dot, by Checked/Unchecked state.</summary>
    Public Class Guna2RadioButton
        Inherits RadioButton

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Opaque, False)
            CheckedState.BorderColor = Color.FromArgb(94, 148, 255)
            CheckedState.InnerColor = CheckedState.BorderColor
            CheckedState.InnerOffset = -4
            UncheckedState.BorderColor = Color.Gray
        End Sub

        Public ReadOnly Property CheckedState As New CheckMarkState
        Public ReadOnly Property UncheckedState As New CheckMarkState
        Public Property Animated As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, st = If(Checked, CheckedState, UncheckedState)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim ring As New Rectangle(1, (Height - 16) \ 2, 15, 15)
            Using path As New GraphicsPath()
                path.AddEllipse(ring)
                Fill(g, path, st.FillColor)
                Outline(g, path, st.BorderColor, st.BorderThickness)
            End Using
            Dim inner = Rectangle.Inflate(ring, st.InnerOffset, st.InnerOffset)
            If st.InnerColor.A > 0 AndAlso inner.Width > 0 Then
                Using b As New SolidBrush(st.InnerColor)
                    g.FillEllipse(b, inner)
                End Using
            End If
            TextRenderer.DrawText(g, Text, Font, New Rectangle(20, 0, Width - 20, Height), If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    ''' <summary>PictureBox clipped to a rounded rectangle over FillColor.</summary>
    Public Class Guna2PictureBox
        Inherits PictureBox

        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        Public Property BorderRadius As Integer
        Public Property FillColor As Color = Color.Transparent
        Public Property ImageRotate As Single

        Protected Overridable Function Shape() As GraphicsPath
            Return RoundRect(New RectangleF(0, 0, Width, Height), BorderRadius, CustomizableEdges)
        End Function

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path = Shape()
                pe.Graphics.SetClip(path)
                Fill(pe.Graphics, path, FillColor)
            End Using
            MyBase.OnPaint(pe)
        End Sub
    End Class

    Public Class Guna2CirclePictureBox
        Inherits Guna2PictureBox

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Protected Overrides Function Shape() As GraphicsPath
            Dim p As New GraphicsPath()
            p.AddEllipse(0, 0, Width, Height)
            Return p
        End Function
    End Class

    ''' <summary>Line across the middle of the control (vertical when it is taller than wide).</summary>
    Public Class Guna2Separator
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Public Property FillColor As Color = Color.Silver
        Public Property FillStyle As DashStyle
        Public Property UseTransparentBackground As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using p As New Pen(FillColor) With {.DashStyle = FillStyle}
                If Height > Width Then
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    Public Class Guna2VSeparator
        Inherits Guna2Separator
    End Class

    ''' <summary>
    ''' Scroll bar drawn by the stand-in: a FillColor track and a ThumbColor thumb (HoverState.ThumbColor under the mouse).
    ''' Not a WinForms ScrollBar: BelsaVel's designer code casts a Guna2VScrollBar to Guna2HScrollBar, so the vertical bar
    ''' derives from the horizontal one.
    ''' </summary>
    Public Class Guna2HScrollBar
        Inherits Control

        Private _min, _value As Integer, _max As Integer = 100, _large As Integer = 10
        Private dragOffset As Integer = -1, hover As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property HoverState As New ControlState
        Public Property BorderRadius As Integer
        Public Property FillColor As Color = Color.FromArgb(240, 240, 240)
        Public Property HighlightOnWheel As Boolean
        Public Property InUpdate As Boolean
        Public Property ScrollbarSize As Integer
        Public Property SmallChange As Integer = 1
        Public Property ThumbColor As Color = Color.DarkGray
        Public Property ThumbStyle As ThumbStyle

        Protected Overridable ReadOnly Property Vertical As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                Me.Value = _value
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                Me.Value = _value
                Invalidate()
            End Set
        End Property

        Public Property LargeChange As Integer
            Get
                Return _large
            End Get
            Set(value As Integer)
                _large = Math.Max(1, value)
                Me.Value = _value
                Invalidate()
            End Set
        End Property

        ''' <summary>Kept between Minimum and Maximum - LargeChange + 1, the top of the last full page.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                value = Math.Max(_min, Math.Min(value, _max - _large + 1))
                If value = _value Then Return
                _value = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private ReadOnly Property Length As Integer
            Get
                Return If(Vertical, Height, Width)
            End Get
        End Property

        Private Function ThumbRect() As Rectangle
            Dim size = Math.Max(16, Math.Min(Length, CInt(CLng(Length) * _large \ Math.Max(1, _max - _min + 1))))
            Dim range = _max - _large + 1 - _min
            Dim pos = If(range > 0, CInt(CLng(Length - size) * (_value - _min) \ range), 0)
            Return If(Vertical, New Rectangle(0, pos, Width, size), New Rectangle(pos, 0, size, Height))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using track = RoundRect(New RectangleF(0, 0, Width - 1, Height - 1), BorderRadius), thumb = RoundRect(ThumbRect(), BorderRadius)
                Fill(e.Graphics, track, FillColor)
                Fill(e.Graphics, thumb, If(hover, Pick(HoverState.ThumbColor, ThumbColor), ThumbColor))
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim t = ThumbRect(), p = If(Vertical, e.Y, e.X), start = If(Vertical, t.Y, t.X)
            If t.Contains(e.Location) Then dragOffset = p - start Else Value += If(p < start, -_large, _large)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim t = ThumbRect(), over = dragOffset >= 0 OrElse t.Contains(e.Location)
            If over <> hover Then
                hover = over
                Invalidate()
            End If
            Dim free = Length - If(Vertical, t.Height, t.Width)
            If dragOffset >= 0 AndAlso free > 0 Then Value = _min + CInt((If(Vertical, e.Y, e.X) - dragOffset) * CLng(_max - _large + 1 - _min) \ free)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragOffset = -1
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            hover = dragOffset >= 0
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Value -= Math.Sign(e.Delta) * SmallChange
        End Sub
    End Class

    Public Class Guna2VScrollBar
        Inherits Guna2HScrollBar

        Public Sub New()
            VerticalScroll = New ScrollRange(Me)
        End Sub

        Public ReadOnly Property VerticalScroll As ScrollRange

        Protected Overrides ReadOnly Property Vertical As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>ProgressBar painted as a rounded bar in ProgressColor (to ProgressColor2 in gradient mode).</summary>
    Public Class Guna2ProgressBar
        Inherits ProgressBar

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property BorderRadius As Integer
        Public Property FillColor As Color = Color.FromArgb(200, 213, 218)
        Public Property ProgressBrushMode As BrushMode
        Public Property ProgressColor As Color = Color.FromArgb(94, 148, 255)
        Public Property ProgressColor2 As Color = Color.FromArgb(255, 77, 165)
        Public Property TextRenderingHint As TextRenderingHint

        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                MyBase.Value = value
                Invalidate()
            End Set
        End Property

        Protected ReadOnly Property Fraction As Single
            Get
                Return If(Maximum > Minimum, CSng(Value - Minimum) / (Maximum - Minimum), 0F)
            End Get
        End Property

        ''' <summary>Paints over whatever the platform drew for the plain ProgressBar.</summary>
        Protected Sub ClearBack(g As Graphics)
            g.Clear(If(BackColor.A = 255 OrElse Parent Is Nothing, BackColor, Parent.BackColor))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            ClearBack(g)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using track = RoundRect(New RectangleF(0, 0, Width - 1, Height - 1), BorderRadius)
                Fill(g, track, FillColor)
            End Using
            Dim r As New RectangleF(0, 0, (Width - 1) * Fraction, Height - 1)
            If r.Width < 1 Then Return
            Using bar = RoundRect(r, BorderRadius), b As Brush = If(ProgressBrushMode = BrushMode.Gradient,
                New LinearGradientBrush(New RectangleF(0, 0, Width, Height), ProgressColor, ProgressColor2, LinearGradientMode.Horizontal),
                New SolidBrush(ProgressColor))
                g.FillPath(b, bar)
            End Using
        End Sub
    End Class

    ''' <summary>Progress shown as an arc with the percentage in the middle.</summary>
    Public Class Guna2CircleProgressBar
        Inherits Guna2ProgressBar

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, t = Math.Max(2, Math.Min(Width, Height) \ 10)
            ClearBack(g)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As New Rectangle(t, t, Math.Min(Width, Height) - 2 * t - 1, Math.Min(Width, Height) - 2 * t - 1)
            If r.Width <= 0 Then Return
            Using back As New Pen(FillColor, t), front As New Pen(ProgressColor, t)
                g.DrawEllipse(back, r)
                If Fraction > 0 Then g.DrawArc(front, r, -90, 360 * Fraction)
            End Using
            TextRenderer.DrawText(g, CInt(Fraction * 100) & "%", Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>Busy indicator: a ring of dots with one highlighted, moving while visible.</summary>
    Public Class Guna2WinProgressIndicator
        Inherits Control

        Private ReadOnly timer As New Timer With {.Interval = 100}
        Private stepIndex As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            AddHandler timer.Tick, Sub()
                                       stepIndex += 1
                                       Invalidate()
                                   End Sub
        End Sub

        Public Property CircleSize As Single = 1.0F
        Public Property NumberOfCircles As Integer = 8
        Public Property ProgressColor As Color = Color.FromArgb(94, 148, 255)

        Public Property AnimationSpeed As Integer
            Get
                Return timer.Interval
            End Get
            Set(value As Integer)
                timer.Interval = Math.Max(1, value)
            End Set
        End Property

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            timer.Enabled = Visible
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim n = Math.Max(1, NumberOfCircles), radius = Math.Min(Width, Height) / 2.0F
            Dim dot = radius / 4 * CircleSize
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For i = 0 To n - 1
                Dim a = 2 * Math.PI * i / n
                Dim alpha = 255 - ((stepIndex - i + n * 1000) Mod n) * 200 \ n
                Using b As New SolidBrush(Color.FromArgb(alpha, ProgressColor))
                    e.Graphics.FillEllipse(b, CSng(Width / 2 + (radius - dot) * Math.Cos(a) - dot / 2), CSng(Height / 2 + (radius - dot) * Math.Sin(a) - dot / 2), dot, dot)
                End Using
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Five stars, filled in RatingColor up to Value.</summary>
    Public Class Guna2RatingStar
        Inherits Control

        Private _value As Single

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Public Property RatingColor As Color = Color.FromArgb(255, 193, 7)

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(value As Single)
                _value = Math.Max(0, Math.Min(5, value))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, s = Math.Min(Width / 5.0F, Height)
            g.SmoothingMode = SmoothingMode.AntiAlias
            For i = 0 To 4
                Using star As New GraphicsPath()
                    Dim pts(9) As PointF
                    For k = 0 To 9
                        Dim rr = If(k Mod 2 = 0, s / 2, s / 5), a = Math.PI * (k / 5.0 - 0.5)
                        pts(k) = New PointF(CSng(i * s + s / 2 + rr * Math.Cos(a)), CSng(Height / 2 + rr * Math.Sin(a)))
                    Next
                    star.AddPolygon(pts)
                    Fill(g, star, Color.LightGray)
                    Dim part = Math.Max(0, Math.Min(1, Value - i))
                    If part > 0 Then
                        g.SetClip(New RectangleF(i * s, 0, s * part, Height))
                        Fill(g, star, RatingColor)
                        g.ResetClip()
                    End If
                End Using
            Next
        End Sub
    End Class

    ''' <summary>
    ''' This is the platform TrackBar unchanged. It paints as the system control and has none of
    ''' Guna's thumb and track colour properties.
    ''' </summary>
    Public Class Guna2TrackBar
        Inherits TrackBar
    End Class

    ''' <summary>DataGridView with a Guna theme object (stored; the grid's own cell styles paint it).</summary>
    Public Class Guna2DataGridView
        Inherits DataGridView

        Public ReadOnly Property ThemeStyle As New DataGridViewTheme

        ''' <summary>An image cell bound to DBNull shows its style's NullValue, as on .NET (Mono's grid throws converting DBNull while painting).</summary>
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If TypeOf e.Value Is DBNull AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
                e.Value = TryCast(e.CellStyle.NullValue, Image)
                e.FormattingApplied = True
            End If
        End Sub
    End Class

    Public Class Guna2ContextMenuStrip
        Inherits ContextMenuStrip

        Public Sub New()
            Renderer = RenderStyle
        End Sub

        Public ReadOnly Property RenderStyle As New MenuRenderStyle
    End Class

    ''' <summary>ToolTip that shows the plain text of HTML tips, framed in BorderColor.</summary>
    Public Class Guna2HtmlToolTip
        Inherits ToolTip

        Public Sub New()
            OwnerDraw = True
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
            OwnerDraw = True
        End Sub

        Public Property AllowLinksHandling As Boolean
        Public Property BorderColor As Color = Color.Gray
        Public Property MaximumSize As Size

        Private Sub OnPopupTip(sender As Object, e As PopupEventArgs) Handles Me.Popup
            Dim width = If(MaximumSize.Width > 0, MaximumSize.Width, 600)
            e.ToolTipSize = TextRenderer.MeasureText(PlainText(GetToolTip(e.AssociatedControl)), SystemFonts.StatusFont,
                                                     New Size(width, 0), TextFormatFlags.WordBreak) + New Size(12, 8)
        End Sub

        Private Sub OnDrawTip(sender As Object, e As DrawToolTipEventArgs) Handles Me.Draw
            Using b As New SolidBrush(BackColor), p As New Pen(BorderColor)
                e.Graphics.FillRectangle(b, e.Bounds)
                e.Graphics.DrawRectangle(p, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1)
            End Using
            ' Markup is reduced to plain text in the status font, so formatting that Guna renders
            ' in the tip is lost. AllowLinksHandling has no effect.
            TextRenderer.DrawText(e.Graphics, PlainText(e.ToolTipText), SystemFonts.StatusFont, Rectangle.Inflate(e.Bounds, -6, -4), ForeColor,
                                  TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    ''' <summary>Badge painted over TargetControl at Location (its size from the text when Size is not set).</summary>
    Public Class Guna2NotificationPaint
        Inherits Component

        Private _target As Control, _text As String = "", _visible As Boolean = True

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Alignment As CustomContentAlignment
        Public Property BorderColor As Color = Color.White
        Public Property BorderRadius As Integer = 8
        Public Property FillColor As Color = Color.Red
        Public Property Font As Font = SystemFonts.DefaultFont
        Public Property ForeColor As Color = Color.White
        Public Property Location As Point
        Public Property Offset As Point
        Public Property Size As Size

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.Paint, AddressOf PaintBadge
                _target = value
                If _target IsNot Nothing Then AddHandler _target.Paint, AddressOf PaintBadge
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                _target?.Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _target?.Invalidate()
            End Set
        End Property

        Private Sub PaintBadge(sender As Object, e As PaintEventArgs)
            If Not Visible Then Return
            Dim sz = If(Size.IsEmpty, TextRenderer.MeasureText(Text, Font) + New Size(8, 2), Size)
            Dim r As New Rectangle(Location, sz)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path = RoundRect(r, BorderRadius)
                Fill(e.Graphics, path, FillColor)
                Outline(e.Graphics, path, BorderColor, 1)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    ''' <summary>Lets the user drag the form by pressing the mouse on TargetControl.</summary>
    Public Class Guna2DragControl
        Inherits Component

        Private _target As Control, grab As Point?

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As Form
        Public Property DockIndicatorTransparencyValue As Double
        ''' <summary>
        ''' TransparentWhileDrag and DockIndicatorTransparencyValue are stored only. The form keeps
        ''' full opacity while dragged, unlike Guna, which can fade it during the drag.
        ''' </summary>
        Public Property TransparentWhileDrag As Boolean

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf OnDown
                    RemoveHandler _target.MouseMove, AddressOf OnMove
                    RemoveHandler _target.MouseUp, AddressOf OnUp
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.MouseDown, AddressOf OnDown
                    AddHandler _target.MouseMove, AddressOf OnMove
                    AddHandler _target.MouseUp, AddressOf OnUp
                End If
            End Set
        End Property

        Private Sub OnDown(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then grab = Control.MousePosition
        End Sub

        Private Sub OnMove(sender As Object, e As MouseEventArgs)
            Dim form = If(ContainerControl, _target.FindForm())
            If grab Is Nothing OrElse form Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            Dim now = Control.MousePosition
            form.Location += New Size(now.X - grab.Value.X, now.Y - grab.Value.Y)
            grab = now
        End Sub

        Private Sub OnUp(sender As Object, e As MouseEventArgs)
            grab = Nothing
        End Sub
    End Class

    ''' <summary>Rounded-corner settings for a form; stored only.</summary>
    Public Class Guna2Elipse
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BorderRadius As Integer
        Public Property TargetControl As Control
    End Class

    ''' <summary>Makes ContainerControl a form without the system border; the other settings are stored.</summary>
    Public Class Guna2BorderlessForm
        Inherits Component

        Private _form As Form

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AnimateWindow As Boolean
        Public Property AnimationInterval As Integer
        Public Property BorderRadius As Integer
        Public Property DockIndicatorTransparencyValue As Double
        Public Property DragForm As Boolean
        Public Property DragStartTransparencyValue As Double
        Public Property HasFormShadow As Boolean
        Public Property TransparentWhileDrag As Boolean

        Public Property ContainerControl As Form
            Get
                Return _form
            End Get
            Set(value As Form)
                _form = value
                If value IsNot Nothing Then value.FormBorderStyle = FormBorderStyle.None
            End Set
        End Property
    End Class

    Public Class Guna2Transition
        Inherits Animator

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
