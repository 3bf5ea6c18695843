' Stand-in for the chart library (System.Windows.Forms.DataVisualization.Charting), because
' Mono's assembly of that name is not implemented. These are the enums the program's forms
' name, each with only the members used.

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        [True]
        [False]
    End Enum

    Public Enum DateTimeIntervalType
        Number
    End Enum

    Public Enum TextOrientation
        Horizontal
        Rotated270
    End Enum

    Public Enum ChartDashStyle
        Solid
    End Enum

    Public Enum ChartColorPalette
        Bright
    End Enum

    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

End Namespace
