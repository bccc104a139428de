' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart (.NET Framework): Mono's copy of
' that assembly throws NotImplementedException from ISupportInitialize.BeginInit/EndInit, which the
' module window's designer code calls. BelsaVel only places the chart (Chart1, Chart2) on the module
' window with its colour, place and size; it adds no chart areas or series, so the control paints its
' background and nothing else. src/BelsaVel.vbproj no longer references the framework assembly.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>Layout and painting wait until EndInit, as in the framework chart.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
            Invalidate()
        End Sub
    End Class

End Namespace
