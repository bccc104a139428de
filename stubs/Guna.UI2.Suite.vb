' Stand-in for the enums, state objects and animator of Guna.UI2.WinForms (not served by any registry):
' only the members BelsaVel calls; the controls in Guna.UI2.WinForms.vb read them when they paint.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Enums

Namespace Guna.UI2.WinForms.Enums
    Public Enum ButtonMode
        DefaultButton
        RadioButton
        ToggleButton
        ToogleButton = ToggleButton
        CheckBox
    End Enum

    Public Enum ShadowMode
        Square
        Circle
        Dropped
    End Enum

    Public Enum ThumbStyle
        [Default]
        Inset
        Modern
        Rounded
        Slider
        Theme
    End Enum

    Public Enum FlipOrientation
        Normal
        Horizontal
        Vertical
    End Enum

    Public Enum TextBoxStyle
        [Default]
        Material
    End Enum

    Public Enum CustomContentAlignment
        TopLeft
    End Enum

    Public Enum BrushMode
        Solid
        Gradient
    End Enum

    Public Enum ControlBoxType
        CloseBox
        MinimizeBox
        MaximizeBox
    End Enum
End Namespace

Namespace Guna.UI2.WinForms.Suite
    Public Class CustomizableEdges
        Public Property TopLeft As Boolean = True
        Public Property TopRight As Boolean = True
        Public Property BottomLeft As Boolean = True
        Public Property BottomRight As Boolean = True
    End Class

    ''' <summary>Shadow settings; stored only, the stand-in controls draw no shadow.</summary>
    Public Class ShadowDecoration
        Public Property Enabled As Boolean
        Public Property Shadow As Padding
        Public Property BorderRadius As Integer
        Public Property Depth As Integer
        Public Property Mode As ShadowMode
        Public Property Color As Color = Color.Black
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
    End Class

    ''' <summary>Look of a button while hovered, checked, pressed or disabled; Empty/Nothing means "as normal".</summary>
    Public Class ButtonState
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ImageOffset As Point
        Public Property ImageFlip As FlipOrientation
        Public Property ImageRotate As Single
    End Class

    ''' <summary>Look of an input control or scroll bar in a given state.</summary>
    Public Class ControlState
        Public Property FillColor As Color
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property PlaceholderForeColor As Color
        Public Property ThumbColor As Color
        Public Property UpDownButtonFillColor As Color
        Public Property UpDownButtonForeColor As Color
    End Class

    ''' <summary>Look of the box of a check box or radio button.</summary>
    Public Class CheckMarkState
        Public Property FillColor As Color
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer = 1
        Public Property InnerColor As Color
        Public Property InnerOffset As Integer
    End Class

    Public Class ItemsAppearance
        Public Property BackColor As Color = Color.White
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font
        Public Property SelectedBackColor As Color = SystemColors.Highlight
        Public Property SelectedForeColor As Color = SystemColors.HighlightText
        Public Property SelectedFont As Font
    End Class

    ''' <summary>Sets the scroll bar's own Maximum (the place where BelsaVel copies a panel's range).</summary>
    Public Class ScrollRange
        Private ReadOnly bar As Guna2HScrollBar

        Friend Sub New(bar As Guna2HScrollBar)
            Me.bar = bar
        End Sub

        Public Property Maximum As Integer
            Get
                Return bar.Maximum
            End Get
            Set(value As Integer)
                bar.Maximum = value
            End Set
        End Property
    End Class

    ''' <summary>Theme of a Guna2DataGridView; stored only (the grid's own cell styles do the painting).</summary>
    Public Class DataGridViewTheme
        Public Property BackColor As Color
        Public Property GridColor As Color
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property HeaderStyle As New HeaderStyle
        Public ReadOnly Property RowsStyle As New RowsStyle
        Public ReadOnly Property AlternatingRowsStyle As New RowsStyle
    End Class

    Public Class HeaderStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property BorderStyle As DataGridViewHeaderBorderStyle
        Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode
        Public Property Height As Integer
    End Class

    Public Class RowsStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
        Public Property BorderStyle As DataGridViewCellBorderStyle
        Public Property Height As Integer
    End Class

    ''' <summary>Renderer of a Guna2ContextMenuStrip: selection, text, arrow, separator and border colours.</summary>
    Public Class MenuRenderStyle
        Inherits ToolStripProfessionalRenderer

        Public Property ArrowColor As Color = Color.Black
        Public Property BorderColor As Color = Color.Gainsboro
        Public Shadows Property ColorTable As ProfessionalColorTable
        Public Property SelectionArrowColor As Color = Color.White
        Public Property SelectionBackColor As Color = SystemColors.Highlight
        Public Property SelectionForeColor As Color = Color.White
        Public Property SeparatorColor As Color = Color.Gainsboro
        Public Property TextRenderingHint As TextRenderingHint

        Protected Overrides Sub OnRenderMenuItemBackground(e As ToolStripItemRenderEventArgs)
            If e.Item.Selected AndAlso e.Item.Enabled Then
                Using b As New SolidBrush(SelectionBackColor)
                    e.Graphics.FillRectangle(b, New Rectangle(2, 0, e.Item.Width - 4, e.Item.Height))
                End Using
            Else
                MyBase.OnRenderMenuItemBackground(e)
            End If
        End Sub

        Protected Overrides Sub OnRenderItemText(e As ToolStripItemTextRenderEventArgs)
            If e.Item.Selected AndAlso e.Item.Enabled Then e.TextColor = SelectionForeColor
            e.Graphics.TextRenderingHint = TextRenderingHint
            MyBase.OnRenderItemText(e)
        End Sub

        Protected Overrides Sub OnRenderArrow(e As ToolStripArrowRenderEventArgs)
            e.ArrowColor = If(e.Item IsNot Nothing AndAlso e.Item.Selected, SelectionArrowColor, ArrowColor)
            MyBase.OnRenderArrow(e)
        End Sub

        Protected Overrides Sub OnRenderSeparator(e As ToolStripSeparatorRenderEventArgs)
            Using p As New Pen(SeparatorColor)
                Dim y = e.Item.Height \ 2
                e.Graphics.DrawLine(p, 4, y, e.Item.Width - 4, y)
            End Using
        End Sub

        Protected Overrides Sub OnRenderToolStripBorder(e As ToolStripRenderEventArgs)
            Using p As New Pen(BorderColor)
                e.Graphics.DrawRectangle(p, 0, 0, e.ToolStrip.Width - 1, e.ToolStrip.Height - 1)
            End Using
        End Sub
    End Class
End Namespace

Namespace Guna.UI2.AnimatorNS
    Public Enum DecorationType
        None
    End Enum

    Public Enum AnimationType
        Transparent
        VertSlide
        Scale
    End Enum

    ''' <summary>Tuning of an animation; stored only.</summary>
    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    ''' <summary>Shows and hides controls; the stand-in does so at once, without animation.</summary>
    Public Class Animator
        Inherits Component

        Public Property AnimationType As AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As Animation

        Public Sub SetDecoration(control As Control, decoration As DecorationType)
        End Sub

        ''' <summary>
        ''' The library's ShowSync plays the animation (the one passed in, else DefaultAnimation)
        ''' and returns only when it ends. This stub ignores both parallel and animation, sets
        ''' Visible at once and returns straight away, so any code run after the call sees the
        ''' control already shown.
        ''' </summary>
        Public Sub ShowSync(control As Control, Optional parallel As Boolean = False, Optional animation As Animation = Nothing)
            control.Visible = True
        End Sub

        ''' <summary>
        ''' HideSync ignores its arguments the same way: the control is hidden at once, and any code
        ''' after the call runs with no animation before it.
        ''' </summary>
        Public Sub HideSync(control As Control, Optional parallel As Boolean = False, Optional animation As Animation = Nothing)
            control.Visible = False
        End Sub
    End Class
End Namespace

''' <summary>BelsaVel's designer code also writes control.SetDecoration(transition, type); it does nothing, like Animator.SetDecoration.</summary>
Public Module GunaTransitionExtensions
    <Runtime.CompilerServices.Extension>
    Public Sub SetDecoration(control As Control, animator As Guna.UI2.AnimatorNS.Animator, decoration As Guna.UI2.AnimatorNS.DecorationType)
        animator.SetDecoration(control, decoration)
    End Sub
End Module
