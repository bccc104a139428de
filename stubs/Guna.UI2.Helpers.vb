' Stand-in for Guna.UI2.WinForms.Helpers (not served by any registry): binds a Guna2 scroll bar to a panel or grid.
' Guna2VScrollBar derives from Guna2HScrollBar, so a parameter of that type takes either bar.
Imports System.Linq
Imports System.Reflection
Namespace Guna.UI2.WinForms.Helpers

    ''' <summary>Scrolls a panel with a separate scroll bar; a vertical bar scrolls up/down, a horizontal one sideways.</summary>
    Public Class PanelScrollHelper
        Private ReadOnly panel As ScrollableControl, bar As Guna2HScrollBar, autoHide As Boolean
        Private syncing As Boolean

        Public Sub New(panel As ScrollableControl, scrollBar As Guna2HScrollBar, autoHide As Boolean)
            Me.panel = panel
            Me.bar = scrollBar
            Me.autoHide = autoHide
            panel.AutoScroll = True
            AddHandler bar.ValueChanged, AddressOf BarMoved
            AddHandler panel.Scroll, Sub() SyncBar()
            AddHandler panel.MouseWheel, Sub() SyncBar()
            AddHandler panel.Resize, Sub() UpdateScrollBar()
            UpdateScrollBar()
        End Sub

        Private ReadOnly Property Vertical As Boolean
            Get
                Return TypeOf bar Is Guna2VScrollBar
            End Get
        End Property

        Public Sub UpdateScrollBar()
            Dim content = If(Vertical, panel.DisplayRectangle.Height, panel.DisplayRectangle.Width)
            Dim view = If(Vertical, panel.ClientSize.Height, panel.ClientSize.Width)
            syncing = True
            bar.Minimum = 0
            bar.Maximum = Math.Max(0, content - 1)
            bar.LargeChange = Math.Max(1, view)
            bar.SmallChange = Math.Max(1, view \ 10)
            bar.Visible = content > view OrElse Not autoHide
            syncing = False
            SyncBar()
        End Sub

        Private Sub SyncBar()
            Dim pos = If(Vertical, -panel.AutoScrollPosition.Y, -panel.AutoScrollPosition.X)
            syncing = True
            bar.Value = Math.Max(bar.Minimum, Math.Min(pos, Math.Max(bar.Minimum, bar.Maximum - bar.LargeChange + 1)))
            syncing = False
        End Sub

        Private Sub BarMoved(sender As Object, e As EventArgs)
            If syncing Then Return
            Dim pos = panel.AutoScrollPosition
            panel.AutoScrollPosition = If(Vertical, New Point(-pos.X, bar.Value), New Point(bar.Value, -pos.Y))
        End Sub
    End Class

    ''' <summary>Scrolls a DataGridView with a separate scroll bar: rows for a vertical bar, pixels sideways for a horizontal one.</summary>
    Public Class DataGridViewScrollHelper
        Private ReadOnly grid As DataGridView, bar As Guna2HScrollBar, autoHide As Boolean
        Private syncing As Boolean

        Public Sub New(grid As DataGridView, scrollBar As Guna2HScrollBar, autoHide As Boolean)
            Me.grid = grid
            Me.bar = scrollBar
            Me.autoHide = autoHide
            AddHandler bar.ValueChanged, AddressOf BarMoved
            AddHandler grid.Scroll, Sub() SyncBar()
            AddHandler grid.RowsAdded, Sub() UpdateScrollBar()
            AddHandler grid.RowsRemoved, Sub() UpdateScrollBar()
            AddHandler grid.DataBindingComplete, Sub() UpdateScrollBar()
            AddHandler grid.Resize, Sub() UpdateScrollBar()
            UpdateScrollBar()
        End Sub

        Private ReadOnly Property Vertical As Boolean
            Get
                Return TypeOf bar Is Guna2VScrollBar
            End Get
        End Property

        Public Sub UpdateScrollBar()
            Dim total, view As Integer
            If Vertical Then
                total = grid.Rows.GetRowCount(DataGridViewElementStates.Visible)
                view = Math.Max(1, grid.DisplayedRowCount(False))
            Else
                total = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width) + If(grid.RowHeadersVisible, grid.RowHeadersWidth, 0)
                view = Math.Max(1, grid.DisplayRectangle.Width)
            End If
            syncing = True
            bar.Minimum = 0
            bar.Maximum = Math.Max(0, total - 1)
            bar.LargeChange = view
            bar.SmallChange = If(Vertical, 1, Math.Max(1, view \ 10))
            bar.Visible = total > view OrElse Not autoHide
            syncing = False
            SyncBar()
        End Sub

        Private Sub SyncBar()
            Dim pos = If(Vertical, Math.Max(0, grid.FirstDisplayedScrollingRowIndex), grid.HorizontalScrollingOffset)
            syncing = True
            bar.Value = Math.Max(bar.Minimum, Math.Min(pos, Math.Max(bar.Minimum, bar.Maximum - bar.LargeChange + 1)))
            syncing = False
        End Sub

        Private Sub BarMoved(sender As Object, e As EventArgs)
            If syncing Then Return
            If Not Vertical Then
                grid.HorizontalScrollingOffset = bar.Value
                MonoScroll(Of HScrollBar)(bar.Value)
                Return
            End If
            ' The bar counts visible rows; find the row that many visible rows down.
            Dim index = grid.Rows.GetFirstRow(DataGridViewElementStates.Visible), offset = 0
            For i = 1 To bar.Value
                If index < 0 Then Exit For
                offset += grid.Rows(index).Height
                index = grid.Rows.GetNextRow(index, DataGridViewElementStates.Visible)
            Next
            If index < 0 Then Return
            grid.FirstDisplayedScrollingRowIndex = index
            MonoScroll(Of VScrollBar)(offset)
        End Sub

        ''' <summary>
        ''' Mono's DataGridView only stores FirstDisplayedScrollingRowIndex / HorizontalScrollingOffset and scrolls when its own
        ''' scroll bar raises Scroll, so there the helper raises that event with the wanted pixel offset.
        ''' </summary>
        Private Sub MonoScroll(Of T As ScrollBar)(offset As Integer)
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            Dim own = grid.Controls.OfType(Of T)().FirstOrDefault()
            If own Is Nothing Then Return
            If offset >= own.Minimum AndAlso offset <= own.Maximum Then own.Value = offset
            GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(own, {New ScrollEventArgs(ScrollEventType.ThumbPosition, offset)})
        End Sub
    End Class
End Namespace
