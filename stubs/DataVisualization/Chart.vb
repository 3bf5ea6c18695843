' Stand-in for the chart library (System.Windows.Forms.DataVisualization.Charting), because
' Mono's assembly of that name is not implemented. The Chart control: it keeps its chart
' areas, legends and series, and paints each Line/FastLine series as a polyline scaled to the
' data's min/max inside its chart area, with the axis titles and min/max value labels.

Imports System.ComponentModel
Imports System.Drawing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Keeps the chart areas, legends and series, and paints each area's Line and FastLine series
    ''' into an equal horizontal band of the control. A series reports its changes to its chart,
    ''' which then repaints through Invalidate. Painting is skipped between BeginInit and EndInit.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly LineColors As Color() = {Color.Blue, Color.Red, Color.Green, Color.DarkOrange, Color.Purple}

        Private ReadOnly _series As SeriesCollection
        Private _initializing As Boolean

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public Property BorderlineColor As Color = Color.Empty
        Public Property BorderlineWidth As Integer = 1
        ' Kept only; the lines take their colours from one fixed list.
        Public Property Palette As ChartColorPalette = ChartColorPalette.Bright

        Public Sub New()
            _series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Invalidate()
        End Sub

        ''' <summary>
        ''' Legends are never drawn and no grid lines are painted here, unlike the library, which
        ''' draws the legends and, by default, major grid lines.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _initializing Then Return
            Dim g As Graphics = e.Graphics
            Dim inset As Integer = 0
            If BorderlineWidth > 0 AndAlso Not BorderlineColor.IsEmpty Then
                Using pen As New Pen(BorderlineColor, BorderlineWidth)
                    Dim half As Single = BorderlineWidth / 2.0F
                    g.DrawRectangle(pen, half, half, Width - BorderlineWidth, Height - BorderlineWidth)
                End Using
                inset = BorderlineWidth
            End If
            If ChartAreas.Count = 0 Then Return
            ' The chart areas share the height equally, one above the other.
            Dim inner As Rectangle = Rectangle.Inflate(ClientRectangle, -(inset + 6), -(inset + 6))
            Dim bandHeight As Integer = inner.Height \ ChartAreas.Count
            For i As Integer = 0 To ChartAreas.Count - 1
                Dim band As New Rectangle(inner.Left, inner.Top + i * bandHeight, inner.Width, bandHeight)
                PaintArea(g, ChartAreas(i), band)
            Next
        End Sub

        ' The series drawn in an area: those naming it, and those naming none when it is the first.
        Private Function SeriesOf(area As ChartArea) As List(Of Series)
            Dim list As New List(Of Series)
            For Each s As Series In _series
                If s.ChartArea = area.Name OrElse (s.ChartArea = "" AndAlso area Is ChartAreas(0)) Then
                    If s.ChartType = SeriesChartType.Line OrElse s.ChartType = SeriesChartType.FastLine Then list.Add(s)
                End If
            Next
            Return list
        End Function

        Private Shared Function IsNumber(v As Double) As Boolean
            Return Not (Double.IsNaN(v) OrElse Double.IsInfinity(v))
        End Function

        Private Shared Function ValueText(v As Double) As String
            Return v.ToString("#,##0.##")
        End Function

        Private Sub PaintArea(g As Graphics, area As ChartArea, band As Rectangle)
            Dim drawn As List(Of Series) = SeriesOf(area)
            ' Range of the data: X runs over point numbers, Y over the values.
            Dim count As Integer = 0
            Dim yLow As Double = Double.MaxValue
            Dim yHigh As Double = Double.MinValue
            For Each s As Series In drawn
                count = Math.Max(count, s.Points.Count)
                For Each v As Double In s.Points.YValues
                    If IsNumber(v) Then
                        yLow = Math.Min(yLow, v)
                        yHigh = Math.Max(yHigh, v)
                    End If
                Next
            Next
            Dim hasData As Boolean = yLow <= yHigh

            Dim labelFont As Font = Font
            Dim xTitleFont As Font = If(area.AxisX.TitleFont, Font)
            Dim yTitleFont As Font = If(area.AxisY.TitleFont, Font)
            Dim showX As Boolean = area.AxisX.Enabled = AxisEnabled.True
            Dim showY As Boolean = area.AxisY.Enabled = AxisEnabled.True
            Dim labelHeight As Integer = CInt(g.MeasureString("0", labelFont).Height)
            Dim yLowText As String = If(hasData, ValueText(yLow), "")
            Dim yHighText As String = If(hasData, ValueText(yHigh), "")
            Dim xHighText As String = count.ToString("#,##0")

            ' Room around the plot for the titles and labels.
            Dim left As Integer = band.Left
            Dim bottom As Integer = band.Bottom
            If showY Then
                If area.AxisY.Title <> "" Then left += CInt(g.MeasureString(area.AxisY.Title, yTitleFont).Height) + 4
                left += CInt(Math.Max(g.MeasureString(yLowText, labelFont).Width, g.MeasureString(yHighText, labelFont).Width)) + 4
            End If
            If showX Then
                If area.AxisX.Title <> "" Then bottom -= CInt(g.MeasureString(area.AxisX.Title, xTitleFont).Height) + 2
                bottom -= labelHeight + 2
            End If
            Dim right As Integer = band.Right - CInt(g.MeasureString(xHighText, labelFont).Width / 2) - 4
            Dim plot As Rectangle = Rectangle.FromLTRB(left, band.Top + labelHeight \ 2 + 2, right, bottom)
            If plot.Width < 4 OrElse plot.Height < 4 Then Return

            If Not area.BackColor.IsEmpty Then
                Using brush As New SolidBrush(area.BackColor)
                    g.FillRectangle(brush, plot)
                End Using
            End If

            ' Scales: a margin of one point number on each side when IsMarginVisible, and a
            ' twentieth of the value range above and below.
            Dim xLow As Double = If(area.AxisX.IsMarginVisible, 0, 1)
            Dim xHigh As Double = If(area.AxisX.IsMarginVisible, count + 1, count)
            If xHigh <= xLow Then xLow -= 1 : xHigh += 1
            ' Axis.IsStartedFromZero is not read, so the value scale starts at the data's minimum
            ' even where the library would take it down to zero.
            Dim yMin As Double = yLow
            Dim yMax As Double = yHigh
            If Not hasData Then yMin = 0 : yMax = 1
            If yMax = yMin Then yMin -= 1 : yMax += 1
            Dim pad As Double = (yMax - yMin) / 20
            yMin -= pad : yMax += pad

            Dim clip As Region = g.Clip
            g.SetClip(plot)
            For i As Integer = 0 To drawn.Count - 1
                Dim s As Series = drawn(i)
                Dim pts As List(Of PointF) = LinePoints(s.Points.YValues, plot, xLow, xHigh, yMin, yMax)
                Using pen As New Pen(LineColors(_series.IndexOf(s) Mod LineColors.Length), 1)
                    If pts.Count >= 2 Then
                        g.DrawLines(pen, pts.ToArray())
                    ElseIf pts.Count = 1 Then
                        g.FillEllipse(pen.Brush, pts(0).X - 2, pts(0).Y - 2, 4, 4)
                    End If
                End Using
            Next
            g.Clip = clip

            ' The frame is always black and solid, whatever the area's BorderDashStyle holds.
            Using pen As New Pen(Color.Black, Math.Max(1, area.BorderWidth))
                g.DrawRectangle(pen, plot)
            End Using

            ' Min/max value labels and the axis titles.
            Dim sf As New StringFormat With {.Alignment = StringAlignment.Center}
            ' Only the lowest and highest values are labelled, and on X only 1 and the point
            ' count; the library labels the axes at intervals, which LabelStyle's settings do not
            ' drive here.
            If showY AndAlso hasData Then
                Dim highY As Single = CSng(plot.Bottom - (yHigh - yMin) * plot.Height / (yMax - yMin))
                Dim lowY As Single = CSng(plot.Bottom - (yLow - yMin) * plot.Height / (yMax - yMin))
                DrawRightAligned(g, yHighText, labelFont, plot.Left - 3, highY - labelHeight / 2.0F)
                If yLow <> yHigh Then DrawRightAligned(g, yLowText, labelFont, plot.Left - 3, lowY - labelHeight / 2.0F)
            End If
            If showX AndAlso hasData Then
                Dim firstX As Single = CSng(plot.Left + (1 - xLow) * plot.Width / (xHigh - xLow))
                Dim lastX As Single = CSng(plot.Left + (count - xLow) * plot.Width / (xHigh - xLow))
                g.DrawString("1", labelFont, Brushes.Black, firstX, plot.Bottom + 2, sf)
                If count > 1 Then g.DrawString(xHighText, labelFont, Brushes.Black, lastX, plot.Bottom + 2, sf)
            End If
            If showX AndAlso area.AxisX.Title <> "" Then
                g.DrawString(area.AxisX.Title, xTitleFont, Brushes.Black, plot.Left + plot.Width / 2.0F, plot.Bottom + labelHeight + 4, sf)
            End If
            If showY AndAlso area.AxisY.Title <> "" Then
                Dim size As SizeF = g.MeasureString(area.AxisY.Title, yTitleFont)
                If area.AxisY.TextOrientation = TextOrientation.Horizontal Then
                    g.DrawString(area.AxisY.Title, yTitleFont, Brushes.Black, band.Left, plot.Top + plot.Height / 2.0F - size.Height / 2)
                Else
                    ' Turned a quarter left, to read from bottom to top.
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.TranslateTransform(band.Left, plot.Top + plot.Height / 2.0F + size.Width / 2)
                    g.RotateTransform(-90)
                    g.DrawString(area.AxisY.Title, yTitleFont, Brushes.Black, 0, 0)
                    g.Restore(state)
                End If
            End If
        End Sub

        Private Shared Sub DrawRightAligned(g As Graphics, text As String, font As Font, rightX As Single, y As Single)
            Dim w As Single = g.MeasureString(text, font).Width
            g.DrawString(text, font, Brushes.Black, rightX - w, y)
        End Sub

        ' The polyline of one series in pixels. Points that fall in the same pixel column are
        ' joined into one vertical stroke: first, lowest, highest and last value of the column.
        Private Shared Function LinePoints(values As List(Of Double), plot As Rectangle, xLow As Double, xHigh As Double, yMin As Double, yMax As Double) As List(Of PointF)
            Dim pts As New List(Of PointF)
            Dim column As Integer = Integer.MinValue
            Dim inColumn As Integer = 0
            Dim colX, first, last, low, high As Single
            For i As Integer = 0 To values.Count - 1
                Dim v As Double = values(i)
                If Not IsNumber(v) Then Continue For
                Dim px As Single = CSng(plot.Left + (i + 1 - xLow) * plot.Width / (xHigh - xLow))
                Dim py As Single = CSng(plot.Bottom - (v - yMin) * plot.Height / (yMax - yMin))
                Dim c As Integer = CInt(Math.Floor(px))
                If c <> column Then
                    AddColumn(pts, inColumn, colX, first, low, high, last)
                    column = c : inColumn = 0 : colX = px
                    first = py : low = py : high = py
                End If
                inColumn += 1
                low = Math.Min(low, py)
                high = Math.Max(high, py)
                last = py
            Next
            AddColumn(pts, inColumn, colX, first, low, high, last)
            Return pts
        End Function

        Private Shared Sub AddColumn(pts As List(Of PointF), inColumn As Integer, x As Single, first As Single, low As Single, high As Single, last As Single)
            If inColumn = 0 Then Return
            pts.Add(New PointF(x, first))
            If inColumn > 1 Then
                pts.Add(New PointF(x, low))
                pts.Add(New PointF(x, high))
                pts.Add(New PointF(x, last))
            End If
        End Sub

    End Class

End Namespace
