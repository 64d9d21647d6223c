' Stand-in for LiveCharts.WinForms, which NuGet does not serve here: the chart is declared by the main window
' and draws nothing.
Namespace LiveCharts.WinForms
    Public Class CartesianChart
        Inherits Control
    End Class
End Namespace
