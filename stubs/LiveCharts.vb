' Stand-in for LiveCharts.WinForms (not served by any registry): BelsaVel only places the chart control on its forms.
Namespace LiveCharts.WinForms
    Public Class CartesianChart
        Inherits UserControl
    End Class
End Namespace
