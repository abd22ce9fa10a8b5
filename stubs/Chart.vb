' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's assembly throws
' NotImplementedException as soon as a series or area is added). Only the members the project's
' files call: Chart with Series, ChartAreas, Titles and Legends; Series with Points.AddXY; DataPoint;
' ChartArea.AxisX (LineWidth, MajorGrid.Enabled, Interval); SeriesChartType Column and Pie.
' It keeps the series and points in memory and draws plain bars or pie slices with System.Drawing.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only Column and Pie exist in this stub, at the same values as in the real enum, which
    ''' defines many more chart types.
    ''' </summary>
    Public Enum SeriesChartType
        Column = 10
        Pie = 17
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _series As SeriesCollection
        Private ReadOnly _chartAreas As New ChartAreaCollection()
        Private ReadOnly _titles As New TitleCollection()
        Private ReadOnly _legends As New LegendCollection()

        Private Shared ReadOnly DefaultColors As Color() = {Color.SteelBlue, Color.Crimson, Color.Orange, Color.SeaGreen,
            Color.MediumPurple, Color.Goldenrod, Color.SkyBlue, Color.DarkGray, Color.MediumAquamarine, Color.Sienna}

        Public Sub New()
            _series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Public ReadOnly Property ChartAreas As ChartAreaCollection
            Get
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Titles As TitleCollection
            Get
                Return _titles
            End Get
        End Property

        Public ReadOnly Property Legends As LegendCollection
            Get
                Return _legends
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Friend Sub Changed()
            If IsHandleCreated Then
                If InvokeRequired Then
                    BeginInvoke(New MethodInvoker(AddressOf Invalidate))
                Else
                    Invalidate()
                End If
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim area As New Rectangle(4, 4, Math.Max(1, ClientSize.Width - 8), Math.Max(1, ClientSize.Height - 8))

            For Each t As Title In _titles
                If Not String.IsNullOrEmpty(t.Text) Then
                    Dim f As Font = If(t.Font, Font)
                    Dim sz As SizeF = g.MeasureString(t.Text, f, area.Width)
                    Using b As New SolidBrush(Color.Black)
                        g.DrawString(t.Text, f, b, New RectangleF(area.X, area.Y, area.Width, sz.Height), New StringFormat With {.Alignment = StringAlignment.Center})
                    End Using
                    area.Y += CInt(Math.Ceiling(sz.Height)) + 2
                    area.Height -= CInt(Math.Ceiling(sz.Height)) + 2
                End If
            Next
            If _series.Count = 0 OrElse area.Height < 10 Then Return

            ' Only the first series is drawn here, and only as a pie or columns. The real chart
            ' draws every series in the collection.
            Dim s As Series = _series(0)
            If s.Points.Count = 0 Then Return
            If s.ChartType = SeriesChartType.Pie Then
                DrawPie(g, s, area)
            Else
                DrawColumns(g, s, area)
            End If
        End Sub

        Private Function PointColor(s As Series, i As Integer) As Color
            Dim p As DataPoint = s.Points(i)
            If Not p.Color.IsEmpty Then Return p.Color
            If s.ChartType <> SeriesChartType.Pie AndAlso Not s.Color.IsEmpty Then Return s.Color
            ' In this stub, a column series with no color gets a different default color for each
            ' point. The real chart gives all points of such a series one palette color.
            Return DefaultColors(i Mod DefaultColors.Length)
        End Function

        Private Sub DrawPie(g As Graphics, s As Series, area As Rectangle)
            Dim total As Double = 0
            For Each p As DataPoint In s.Points
                total += Math.Max(0, p.YValue)
            Next
            ' In this stub a legend is drawn only for pie series, and only when Legends is not
            ' empty. The real chart also shows legends for other chart types.
            Dim legendWidth As Integer = If(_legends.Count > 0, Math.Min(area.Width \ 2, 140), 0)
            Dim d As Integer = Math.Max(1, Math.Min(area.Width - legendWidth - 8, area.Height - 4))
            Dim pieRect As New Rectangle(area.X + 2, area.Y + (area.Height - d) \ 2, d, d)
            Dim start As Single = -90
            For i As Integer = 0 To s.Points.Count - 1
                Dim p As DataPoint = s.Points(i)
                Dim sweep As Single = If(total > 0, CSng(360.0 * Math.Max(0, p.YValue) / total), 0)
                Using b As New SolidBrush(PointColor(s, i))
                    If sweep > 0 Then g.FillPie(b, pieRect, start, sweep)
                End Using
                If s.IsValueShownAsLabel AndAlso sweep > 0 Then
                    Dim mid As Double = (start + sweep / 2) * Math.PI / 180
                    Dim text As String = s.FormatLabel(p, total)
                    Dim sz As SizeF = g.MeasureString(text, Font)
                    Dim cx As Single = CSng(pieRect.X + d / 2 + Math.Cos(mid) * d / 3 - sz.Width / 2)
                    Dim cy As Single = CSng(pieRect.Y + d / 2 + Math.Sin(mid) * d / 3 - sz.Height / 2)
                    g.DrawString(text, Font, Brushes.Black, cx, cy)
                End If
                start += sweep
            Next
            If legendWidth > 0 Then
                Dim y As Integer = area.Y + 2
                For i As Integer = 0 To s.Points.Count - 1
                    Using b As New SolidBrush(PointColor(s, i))
                        g.FillRectangle(b, area.Right - legendWidth, y + 2, 10, 10)
                    End Using
                    g.DrawString(s.FormatLegend(s.Points(i)), Font, Brushes.Black, area.Right - legendWidth + 14, y)
                    y += Font.Height + 2
                Next
            End If
        End Sub

        Private Sub DrawColumns(g As Graphics, s As Series, area As Rectangle)
            Dim max As Double = 0
            For Each p As DataPoint In s.Points
                max = Math.Max(max, p.YValue)
            Next
            If max <= 0 Then max = 1
            Dim labelHeight As Integer = Font.Height + 2
            Dim plot As New Rectangle(area.X + 2, area.Y + labelHeight, area.Width - 4, area.Height - 2 * labelHeight)
            If plot.Height < 2 Then Return
            Dim slot As Single = CSng(plot.Width / s.Points.Count)
            Using axisPen As New Pen(Color.Gray)
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End Using
            For i As Integer = 0 To s.Points.Count - 1
                Dim p As DataPoint = s.Points(i)
                Dim h As Single = CSng(plot.Height * Math.Max(0, p.YValue) / max)
                Dim x As Single = plot.X + i * slot + slot * 0.15F
                Using b As New SolidBrush(PointColor(s, i))
                    g.FillRectangle(b, x, plot.Bottom - h, slot * 0.7F, h)
                End Using
                Dim sf As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(p.AxisLabel, Font, Brushes.Black, New RectangleF(plot.X + i * slot, plot.Bottom + 1, slot, labelHeight), sf)
                If s.IsValueShownAsLabel Then
                    g.DrawString(s.FormatLabel(p, 0), Font, Brushes.Black, New RectangleF(plot.X + i * slot, plot.Bottom - h - labelHeight, slot, labelHeight), sf)
                End If
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Owner = _chart
            MyBase.InsertItem(index, item)
            _chart.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Changed()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)
    End Class

    Public Class Series
        Private ReadOnly _points As DataPointCollection

        Public Sub New()
            _points = New DataPointCollection(Me)
        End Sub

        Friend Property Owner As Chart
        Public Property Name As String = String.Empty
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = String.Empty
        Public Property Legend As String = String.Empty
        Public Property IsValueShownAsLabel As Boolean
        Public Property Label As String = String.Empty
        Public Property LegendText As String = String.Empty
        Public Property Color As Color = Color.Empty

        Public ReadOnly Property Points As DataPointCollection
            Get
                Return _points
            End Get
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Changed()
        End Sub

        ' Keywords the files use: #VALX, #VALY and #PERCENT{P0}.
        Friend Function FormatLabel(p As DataPoint, total As Double) As String
            Dim text As String = Label
            If String.IsNullOrEmpty(text) Then text = "#VALY"
            Return Expand(text, p, total)
        End Function

        Friend Function FormatLegend(p As DataPoint) As String
            Dim text As String = If(String.IsNullOrEmpty(LegendText), "#VALX", LegendText)
            Return Expand(text, p, 0)
        End Function

        ''' <summary>
        ''' Only #PERCENT, #PERCENT{P0}, #VALX and #VALY are replaced here. Any other keyword the
        ''' real chart would expand stays as literal text.
        ''' </summary>
        Private Shared Function Expand(text As String, p As DataPoint, total As Double) As String
            Dim percent As Double = If(total > 0, p.YValue / total, 0)
            text = text.Replace("#PERCENT{P0}", percent.ToString("P0")).Replace("#PERCENT", percent.ToString("P2"))
            text = text.Replace("#VALX", p.AxisLabel).Replace("#VALY", p.YValue.ToString())
            Return text
        End Function
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Adds a point; a text X value becomes the point's axis label, as in the real chart.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint()
            If TypeOf xValue Is String Then
                p.AxisLabel = CStr(xValue)
            Else
                p.XValue = Convert.ToDouble(xValue)
                p.AxisLabel = p.XValue.ToString()
            End If
            Dim ys(yValue.Length - 1) As Double
            For i As Integer = 0 To yValue.Length - 1
                ys(i) = Convert.ToDouble(yValue(i))
            Next
            p.YValues = ys
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            item.Owner = _series
            MyBase.InsertItem(index, item)
            _series.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Changed()
        End Sub
    End Class

    Public Class DataPoint
        Private _color As Color = Color.Empty

        Friend Property Owner As Series
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = String.Empty
        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                If Owner IsNot Nothing Then Owner.Changed()
            End Set
        End Property

        Friend ReadOnly Property YValue As Double
            Get
                Return If(YValues IsNot Nothing AndAlso YValues.Length > 0, YValues(0), 0)
            End Get
        End Property
    End Class

    Public Class ChartArea
        Public Property Name As String = String.Empty
        Public ReadOnly Property AxisX As New Axis()
    End Class

    ''' <summary>
    ''' LineWidth, Interval and MajorGrid.Enabled are only stored in this stub, and no grid lines
    ''' are drawn. The real chart applies these settings to the axis.
    ''' </summary>
    Public Class Axis
        Public Property LineWidth As Integer = 1
        Public Property Interval As Double
        Public ReadOnly Property MajorGrid As New Grid()
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Title
        Public Property Name As String = String.Empty
        Public Property Text As String = String.Empty
        Public Property Font As Font
    End Class

    Public Class Legend
        Public Property Name As String = String.Empty
    End Class

End Namespace
