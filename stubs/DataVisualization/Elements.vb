' Stand-in for the chart library (System.Windows.Forms.DataVisualization.Charting), because
' Mono's assembly of that name is not implemented. These are the parts a Chart holds: chart
' areas with their axes, legends, series with their points, and the collections of them.

Imports System.Collections.ObjectModel
Imports System.Drawing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Holds the settings and data a Chart reads when painting. A Series tells the chart it was
    ''' inserted into to repaint when its points or chart type change; SeriesCollection sets that
    ''' chart on insertion.
    ''' </summary>
    Public Class LabelStyle
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalOffsetType As DateTimeIntervalType = DateTimeIntervalType.Number
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Number
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled = AxisEnabled.True
        Public Property IsMarginVisible As Boolean = True
        Public Property IsStartedFromZero As Boolean = True
        ''' <summary>
        ''' These auto-fit sizes are kept only; the labels are always drawn in the chart's Font,
        ''' unlike the library, which fits the label font between them.
        ''' </summary>
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public Property LabelAutoFitMinFontSize As Integer = 6
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property TextOrientation As TextOrientation = TextOrientation.Horizontal
        Public Property Title As String = ""
        ' Nothing means the chart's own Font.
        Public Property TitleFont As Font
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis With {.TextOrientation = TextOrientation.Rotated270}
        Public ReadOnly Property AxisY2 As New Axis With {.TextOrientation = TextOrientation.Rotated270}
        Public Property BackColor As Color = Color.White
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BorderWidth As Integer = 1
        ''' <summary>
        ''' Kept only; the chart reads no axis font sizes from it.
        ''' </summary>
        Public Property IsSameFontSizeForAllAxes As Boolean
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class Series
        Public Property Name As String = ""
        ' Name of the chart area the series is drawn in; empty means the first one.
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As DataPointCollection
        ' The chart this series was added to, told to repaint when the series changes.
        Friend Owner As Chart

        Private _chartType As SeriesChartType = SeriesChartType.Line

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    ' The points of a series. Only Y values are added; a point's X is its number, from 1.
    Public Class DataPointCollection
        Private ReadOnly _series As Series
        Friend ReadOnly YValues As New List(Of Double)

        Friend Sub New(series As Series)
            _series = series
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return YValues.Count
            End Get
        End Property

        ' Adds a point with this Y value and returns its index.
        Public Function AddY(yValue As Double) As Integer
            YValues.Add(yValue)
            _series.Changed()
            Return YValues.Count - 1
        End Function

        Public Sub Clear()
            YValues.Clear()
            _series.Changed()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)

        Default Public Overloads ReadOnly Property Item(name As String) As ChartArea
            Get
                For Each area As ChartArea In Me
                    If area.Name = name Then Return area
                Next
                Throw New ArgumentException("No chart area is named '" & name & "'.")
            End Get
        End Property
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)

        Default Public Overloads ReadOnly Property Item(name As String) As Legend
            Get
                For Each one As Legend In Me
                    If one.Name = name Then Return one
                Next
                Throw New ArgumentException("No legend is named '" & name & "'.")
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each one As Series In Me
                    If one.Name = name Then Return one
                Next
                Throw New ArgumentException("No series is named '" & name & "'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Owner = _chart
            _chart.Invalidate()
        End Sub
    End Class

End Namespace
