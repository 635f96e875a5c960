' Stand-in for the chart control. Mono's System.Windows.Forms.DataVisualization is not
' implemented (creating a Chart throws NotImplementedException) and no registry serves another
' build, so this small library takes its place. It holds only the members the program uses and
' draws plain line and point series on linear or logarithmic axes, with grid, labels, titles,
' a legend and the two cursor lines. Properties that the drawing does not read are kept only
' so that the program's designer code can set them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartImageAlignmentStyle
        Top
        Center
    End Enum

    <Flags>
    Public Enum AreaAlignmentOrientations
        None = 0
        Vertical = 1
        Horizontal = 2
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum LegendStyle
        Column
    End Enum

    Public Enum SeriesChartType
        Point
        Line
        Spline
    End Enum

    Public Enum MarkerStyle
        None
        Circle
    End Enum

    Public Enum TextStyle
        [Default]
        Frame
    End Enum

    ''' <summary>Anything kept in one of the chart's collections; changes repaint the chart.</summary>
    Public MustInherit Class ChartElement
        Friend Chart As Chart

        Friend Sub Redraw()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    ''' <summary>A list whose changes repaint the chart; items added to the chart's own lists learn their chart.</summary>
    Public Class ChartElementCollection(Of T As ChartElement)
        Inherits Collection(Of T)

        Private ReadOnly _chart As Chart
        Private ReadOnly _changed As Action

        Friend Sub New(chart As Chart, changed As Action)
            _chart = chart
            _changed = changed
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If _chart IsNot Nothing Then item.Chart = _chart
            _changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            If _chart IsNot Nothing Then item.Chart = _chart
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

    ''' <summary>Properties shared by a series and its points.</summary>
    Public Class DataPointCustomProperties
        Inherits ChartElement

        Public Property Color As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property MarkerColor As Color
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStyle As MarkerStyle
        Public Property MarkerBorderWidth As Integer = 1
        Public Property MarkerImageTransparentColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackImageTransparentColor As Color
        Public Property Font As Font
        Public Property LabelBackColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelForeColor As Color
        ''' <summary>
        ''' Stored but never read by the drawing, so no value labels appear, unlike the library,
        ''' which writes each point's value beside it when this is true.
        ''' </summary>
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsVisibleInLegend As Boolean = True
        ''' <summary>
        ''' Ignored by the legend drawing, which always shows the series Name, whereas the library
        ''' shows LegendText in place of the name when it is set.
        ''' </summary>
        Public Property LegendText As String = ""
        Public Property ToolTip As String = ""
    End Class

    Public Class DataPoint
        Inherits DataPointCustomProperties

        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}
        Public Property IsEmpty As Boolean

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits ChartElementCollection(Of DataPoint)

        Friend Sub New(series As Series)
            MyBase.New(Nothing, AddressOf series.Redraw)
        End Sub

        ''' <summary>Adds a point and returns its index.</summary>
        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits DataPointCustomProperties

        Private _name As String = ""

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public ReadOnly Property EmptyPointStyle As New DataPointCustomProperties()
        ''' <summary>
        ''' New series default to Line here, whereas the library's Series starts as Column, so
        ''' designer code that leaves ChartType unset draws a different chart.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
                Redraw()
            End Set
        End Property
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color = Color.Gray
    End Class

    Public Class Axis
        Private ReadOnly _area As ChartArea
        ''' <summary>
        ''' NaN is also the library's default, but there it means the range is worked out from the
        ''' data; here an unset Minimum or Maximum leaves the axis unusable, so no grid, labels,
        ''' series, cursors or legend are drawn until both are set.
        ''' </summary>
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN
        Private _title As String = ""

        Friend Sub New(area As ChartArea)
            _area = area
        End Sub

        Public Property Enabled As AxisEnabled
        Public Property IsLogarithmic As Boolean
        Public Property IsStartedFromZero As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()
        ''' <summary>
        ''' On a linear axis GridValues gives no minor values, so this grid draws nothing even when
        ''' enabled, unlike the library, which spaces minor lines by their own interval; only a
        ''' logarithmic axis shows minor lines here.
        ''' </summary>
        Public ReadOnly Property MinorGrid As New Grid() With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New Grid()

        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                _area.Redraw()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                _area.Redraw()
            End Set
        End Property

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                _area.Redraw()
            End Set
        End Property

        ''' <summary>True when Minimum..Maximum can be mapped (both set, increasing, positive on a log axis).</summary>
        Friend ReadOnly Property IsUsable As Boolean
            Get
                Return Not Double.IsNaN(_minimum) AndAlso Not Double.IsNaN(_maximum) AndAlso
                    _minimum < _maximum AndAlso Not (IsLogarithmic AndAlso _minimum <= 0)
            End Get
        End Property

        Private Function Scale(value As Double) As Double
            Return If(IsLogarithmic, Math.Log10(value), value)
        End Function

        ''' <summary>Where a value lies between Minimum (0) and Maximum (1).</summary>
        Friend Function ToFraction(value As Double) As Double
            Return (Scale(value) - Scale(_minimum)) / (Scale(_maximum) - Scale(_minimum))
        End Function

        Friend Function FromFraction(fraction As Double) As Double
            Dim v = Scale(_minimum) + fraction * (Scale(_maximum) - Scale(_minimum))
            Return If(IsLogarithmic, Math.Pow(10, v), v)
        End Function

        ''' <summary>Whether a value can be placed on this axis at all.</summary>
        Friend Function Accepts(value As Double) As Boolean
            Return Not Double.IsNaN(value) AndAlso Not Double.IsInfinity(value) AndAlso Not (IsLogarithmic AndAlso value <= 0)
        End Function

        ''' <summary>The grid values: powers of ten (major) and 2..9 times them (minor) on a log axis.</summary>
        Friend Function GridValues(major As Boolean) As List(Of Double)
            Dim values As New List(Of Double)
            Dim lo = _minimum - Math.Abs(_minimum) * 0.000000001
            Dim hi = _maximum + Math.Abs(_maximum) * 0.000000001
            If IsLogarithmic Then
                For n = CInt(Math.Floor(Math.Log10(_minimum))) To CInt(Math.Ceiling(Math.Log10(_maximum)))
                    For k = If(major, 1, 2) To If(major, 1, 9)
                        Dim v = k * Math.Pow(10, n)
                        If v >= lo AndAlso v <= hi Then values.Add(v)
                    Next
                Next
            ElseIf major Then
                Dim stepSize = MajorGrid.Interval
                If stepSize <= 0 OrElse (_maximum - _minimum) / stepSize > 50 Then
                    stepSize = Math.Pow(10, Math.Floor(Math.Log10((_maximum - _minimum) / 5)))
                End If
                For i = CLng(Math.Ceiling(_minimum / stepSize)) To CLng(Math.Floor(hi / stepSize))
                    values.Add(i * stepSize)
                Next
            End If
            Return values
        End Function
    End Class

    ''' <summary>A cursor line; SetCursorPixelPosition places it, a pixel outside the plot hides it.</summary>
    Public Class Cursor
        Private ReadOnly _area As ChartArea
        Private ReadOnly _isX As Boolean
        Friend Position As Double = Double.NaN

        Friend Sub New(area As ChartArea, isX As Boolean)
            _area = area
            _isX = isX
        End Sub

        ''' <summary>Kept for the program; the cursor follows the mouse without snapping.</summary>
        Public Property Interval As Double = 1

        ''' <summary>
        ''' roundToBoundary is ignored and a pixel outside the plot hides the cursor, whereas the
        ''' library places the cursor on the edge of the area when that argument is true.
        ''' </summary>
        Public Sub SetCursorPixelPosition(point As Point, roundToBoundary As Boolean)
            Dim chart = _area.Chart
            If chart Is Nothing Then Return
            Dim plot = chart.PlotRectangle(chart.ClientRectangle)
            Dim axis = If(_isX, _area.AxisX, _area.AxisY)
            Dim value = Double.NaN
            If plot.Contains(point) AndAlso axis.IsUsable Then
                value = axis.FromFraction(If(_isX, (point.X - plot.Left) / plot.Width, (plot.Bottom - point.Y) / plot.Height))
            End If
            If value.Equals(Position) Then Return
            Position = value
            chart.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartElement

        Private _backColor As Color

        Public Sub New()
            AxisX = New Axis(Me)
            AxisY = New Axis(Me)
            CursorX = New Cursor(Me, True)
            CursorY = New Cursor(Me, False)
        End Sub

        Public Property Name As String = ""
        Public Property AlignmentOrientation As AreaAlignmentOrientations
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property CursorX As Cursor
        Public ReadOnly Property CursorY As Cursor

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Redraw()
            End Set
        End Property
    End Class

    Public Class Legend
        Inherits ChartElement

        Private _title As String = ""

        Public Property Name As String = ""
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property DockedToChartArea As String = ""
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean = True
        Public Property ItemColumnSpacing As Integer
        Public Property LegendStyle As LegendStyle
        Public Property TitleBackColor As Color
        Public Property TitleFont As Font

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                Redraw()
            End Set
        End Property
    End Class

    ''' <summary>A position in percent of the chart; the stand-in always centres the title above the plot.</summary>
    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Title
        Inherits ChartElement

        Private _text As String = ""

        Public Property Name As String = ""
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property BackColor As Color
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BorderColor As Color
        Public Property DockingOffset As Integer
        Public Property Font As Font
        Public ReadOnly Property Position As New ElementPosition()
        Public Property TextStyle As TextStyle

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Redraw()
            End Set
        End Property
    End Class

    Public Class HitTestResult
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
        Public Property ChartArea As ChartArea
    End Class

    Public Class PrintingManager
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        ''' <summary>Draws the chart into a rectangle of any Graphics.</summary>
        Public Sub PrintPaint(graphics As Graphics, position As Rectangle)
            ' The picture is drawn on a bitmap at three times the size and then copied into the
            ' rectangle: on Mono's printer Graphics, text drawn directly comes out misplaced and too large.
            If position.Width <= 0 OrElse position.Height <= 0 Then Return
            Using picture As New Bitmap(position.Width * 3, position.Height * 3), g = Drawing.Graphics.FromImage(picture)
                g.ScaleTransform(3, 3)
                _chart.PaintChart(g, New Rectangle(0, 0, position.Width, position.Height))
                graphics.DrawImage(picture, position)
            End Using
        End Sub

        ''' <summary>Prints the chart on one page, after a print dialog when asked; a cancelled dialog prints nothing.</summary>
        Public Sub Print(showPrintDialog As Boolean)
            Using document As New PrintDocument()
                AddHandler document.PrintPage, AddressOf PrintPage
                If showPrintDialog Then
                    Using dialog As New PrintDialog()
                        dialog.Document = document
                        If dialog.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                document.Print()
            End Using
        End Sub

        ' The chart keeps its shape and is fitted into the page margins.
        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim m = e.MarginBounds
            Dim w = Math.Max(_chart.Width, 1)
            Dim h = Math.Max(_chart.Height, 1)
            Dim factor = Math.Min(m.Width / w, m.Height / h)
            PrintPaint(e.Graphics, New Rectangle(m.Left, m.Top, CInt(w * factor), CInt(h * factor)))
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {
            Color.DodgerBlue, Color.Red, Color.LimeGreen, Color.Orange, Color.Magenta, Color.Cyan,
            Color.Gold, Color.MediumPurple, Color.Coral, Color.SpringGreen, Color.HotPink, Color.SteelBlue}
        Private Const HitRadius As Integer = 5
        Private ReadOnly _toolTip As New ToolTip()
        Private _toolTipText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            ChartAreas = New ChartElementCollection(Of ChartArea)(Me, AddressOf Invalidate)
            Legends = New ChartElementCollection(Of Legend)(Me, AddressOf Invalidate)
            Series = New ChartElementCollection(Of Series)(Me, AddressOf Invalidate)
            Titles = New ChartElementCollection(Of Title)(Me, AddressOf Invalidate)
            Printing = New PrintingManager(Me)
        End Sub

        ''' <summary>
        ''' These collections can be indexed only by position, unlike the library's named
        ''' collections, which also accept an element's name as the index.
        ''' </summary>
        Public ReadOnly Property ChartAreas As ChartElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartElementCollection(Of Legend)
        Public ReadOnly Property Series As ChartElementCollection(Of Series)
        Public ReadOnly Property Titles As ChartElementCollection(Of Title)
        Public ReadOnly Property Printing As PrintingManager
        Public Property BackImageAlignment As ChartImageAlignmentStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The nearest drawn point within a few pixels of (x, y), PointIndex -1 if none; ChartArea is set when (x, y) is inside the plot.</summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Dim result As New HitTestResult()
            If ChartAreas.Count = 0 Then Return result
            Dim area = ChartAreas(0)
            Dim plot = PlotRectangle(ClientRectangle)
            If Not plot.Contains(x, y) Then Return result
            result.ChartArea = area
            If Not (area.AxisX.IsUsable AndAlso area.AxisY.IsUsable) Then Return result
            Dim best = Double.MaxValue
            For s = 0 To Series.Count - 1
                Dim points = Series(s).Points
                Dim radius = Math.Max(HitRadius, If(Series(s).ChartType = SeriesChartType.Point, Series(s).MarkerSize / 2, 0))
                For i = 0 To points.Count - 1
                    Dim p As PointF
                    If ToPixel(area, points(i), plot, p) AndAlso plot.Contains(Point.Round(p)) Then
                        Dim distance = (p.X - x) ^ 2 + (p.Y - y) ^ 2
                        If distance <= radius ^ 2 AndAlso distance <= best Then
                            best = distance
                            result.Series = Series(s)
                            result.PointIndex = i
                        End If
                    End If
                Next
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            PaintChart(e.Graphics, ClientRectangle)
        End Sub

        ' Shows the series' ToolTip over a point, with #VALX and #VALY (optionally {format}) filled in.
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim hit = HitTest(e.X, e.Y)
            Dim text = ""
            If hit.PointIndex >= 0 AndAlso Not String.IsNullOrEmpty(hit.Series.ToolTip) Then
                Dim p = hit.Series.Points(hit.PointIndex)
                ' Only #VALX and #VALY are replaced here; the library also fills in other keywords
                ' such as #SERIESNAME, which stay as literal text in this control.
                text = Regex.Replace(hit.Series.ToolTip, "#VAL([XY])(?:\{([^}]*)\})?",
                    Function(m) If(m.Groups(1).Value = "X", p.XValue, p.YValues(0)).ToString(m.Groups(2).Value))
            End If
            If text = _toolTipText Then Return
            _toolTipText = text
            If text = "" Then _toolTip.Hide(Me) Else _toolTip.Show(text, Me, e.X + 12, e.Y + 18)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _toolTipText = "" Then Return
            _toolTipText = ""
            _toolTip.Hide(Me)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _toolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The plot inside a drawing rectangle, leaving margins for the title, labels and axis titles.</summary>
        Friend Function PlotRectangle(bounds As Rectangle) As Rectangle
            Return Rectangle.FromLTRB(bounds.Left + 72, bounds.Top + 32, bounds.Right - 36, bounds.Bottom - 48)
        End Function

        Private Shared Function ToPixel(area As ChartArea, point As DataPoint, plot As Rectangle, ByRef pixel As PointF) As Boolean
            If point.IsEmpty OrElse point.YValues Is Nothing OrElse point.YValues.Length = 0 Then Return False
            Dim y = point.YValues(0)
            If Not (area.AxisX.Accepts(point.XValue) AndAlso area.AxisY.Accepts(y)) Then Return False
            Dim fx = Math.Max(-100, Math.Min(100, area.AxisX.ToFraction(point.XValue)))
            Dim fy = Math.Max(-100, Math.Min(100, area.AxisY.ToFraction(y)))
            pixel = New PointF(CSng(plot.Left + fx * plot.Width), CSng(plot.Bottom - fy * plot.Height))
            Return True
        End Function

        Private Function SeriesColor(index As Integer) As Color
            Dim c = Series(index).Color
            Return If(c.IsEmpty, Palette(index Mod Palette.Length), c)
        End Function

        ''' <summary>Draws the whole chart into bounds; used for the screen, DrawToBitmap and printing.</summary>
        Friend Sub PaintChart(g As Graphics, bounds As Rectangle)
            Dim state = g.Save()
            Try
                Using back As New SolidBrush(BackColor)
                    g.FillRectangle(back, bounds)
                End Using
                Dim plot = PlotRectangle(bounds)
                If ChartAreas.Count = 0 OrElse plot.Width < 10 OrElse plot.Height < 10 Then Return
                ' Only the first chart area is drawn, and every series goes into it whatever its
                ' ChartArea property says, unlike the library, which draws each area and places
                ' each series in the area it names.
                Dim area = ChartAreas(0)
                Using back As New SolidBrush(If(area.BackColor.IsEmpty, Color.White, area.BackColor))
                    g.FillRectangle(back, plot)
                End Using
                DrawAxis(g, area.AxisX, plot, True)
                DrawAxis(g, area.AxisY, plot, False)
                Using border As New Pen(ForeColor)
                    g.DrawRectangle(border, plot)
                End Using
                ' Only the first title is drawn, always centred above the plot with the control's
                ' fore colour; its Alignment, BackColor, BorderColor and TextStyle are ignored,
                ' unlike the library.
                If Titles.Count > 0 AndAlso Titles(0).Text <> "" Then
                    DrawText(g, Titles(0).Text, If(Titles(0).Font, Font), ForeColor, plot.Left + plot.Width / 2.0F, (bounds.Top + plot.Top) / 2.0F,
                             StringAlignment.Center, StringAlignment.Center)
                End If
                If area.AxisX.IsUsable AndAlso area.AxisY.IsUsable Then
                    Dim plotState = g.Save()
                    g.IntersectClip(plot)
                    g.SmoothingMode = SmoothingMode.AntiAlias
                    For s = 0 To Series.Count - 1
                        DrawSeries(g, area, s, plot)
                    Next
                    g.SmoothingMode = SmoothingMode.None
                    Using cursorPen As New Pen(Color.Red)
                        If Not Double.IsNaN(area.CursorX.Position) Then
                            Dim x = CSng(plot.Left + area.AxisX.ToFraction(area.CursorX.Position) * plot.Width)
                            g.DrawLine(cursorPen, x, plot.Top, x, plot.Bottom)
                        End If
                        If Not Double.IsNaN(area.CursorY.Position) Then
                            Dim y = CSng(plot.Bottom - area.AxisY.ToFraction(area.CursorY.Position) * plot.Height)
                            g.DrawLine(cursorPen, plot.Left, y, plot.Right, y)
                        End If
                    End Using
                    g.Restore(plotState)
                    DrawLegend(g, plot)
                End If
            Finally
                g.Restore(state)
            End Try
        End Sub

        Private Sub DrawAxis(g As Graphics, axis As Axis, plot As Rectangle, isX As Boolean)
            If axis.IsUsable Then
                For Each major In {False, True}
                    Dim grid = If(major, axis.MajorGrid, axis.MinorGrid)
                    Using pen As New Pen(grid.LineColor) With {.DashStyle = If(major, DashStyle.Solid, DashStyle.Dot)}
                        For Each v In axis.GridValues(major)
                            Dim f = axis.ToFraction(v)
                            Dim px = CSng(plot.Left + f * plot.Width)
                            Dim py = CSng(plot.Bottom - f * plot.Height)
                            If grid.Enabled Then
                                If isX Then g.DrawLine(pen, px, plot.Top, px, plot.Bottom) Else g.DrawLine(pen, plot.Left, py, plot.Right, py)
                            End If
                            If major AndAlso axis.Enabled <> AxisEnabled.False Then
                                Dim label = v.ToString(axis.LabelStyle.Format)
                                If isX Then
                                    DrawText(g, label, Font, ForeColor, px, plot.Bottom + 4, StringAlignment.Center, StringAlignment.Near)
                                Else
                                    DrawText(g, label, Font, ForeColor, plot.Left - 4, py, StringAlignment.Far, StringAlignment.Center)
                                End If
                            End If
                        Next
                    End Using
                Next
            End If
            If axis.Title = "" OrElse axis.Enabled = AxisEnabled.False Then Return
            If isX Then
                DrawText(g, axis.Title, Font, ForeColor, plot.Left + plot.Width / 2.0F, plot.Bottom + 46, StringAlignment.Center, StringAlignment.Far)
            Else
                Dim state = g.Save()
                g.TranslateTransform(plot.Left - 70, plot.Top + plot.Height / 2.0F)
                g.RotateTransform(-90)
                DrawText(g, axis.Title, Font, ForeColor, 0, 0, StringAlignment.Center, StringAlignment.Near)
                g.Restore(state)
            End If
        End Sub

        ' Draws text aligned to the point (x, y).
        Private Shared Sub DrawText(g As Graphics, text As String, font As Font, color As Color, x As Single, y As Single,
                                    alignment As StringAlignment, lineAlignment As StringAlignment)
            Using brush As New SolidBrush(color), format As New StringFormat() With {.Alignment = alignment, .LineAlignment = lineAlignment}
                g.DrawString(text, font, brush, x, y, format)
            End Using
        End Sub

        ' Lines join consecutive drawable points; empty points and points a log axis cannot show break the line.
        Private Sub DrawSeries(g As Graphics, area As ChartArea, index As Integer, plot As Rectangle)
            Dim s = Series(index)
            Dim color = SeriesColor(index)
            Dim isPoint = s.ChartType = SeriesChartType.Point
            Dim run As New List(Of PointF)
            Dim markers As New List(Of PointF)
            Using pen As New Pen(color, Math.Max(1, s.BorderWidth))
                For i = 0 To s.Points.Count
                    Dim p As PointF
                    If i < s.Points.Count AndAlso ToPixel(area, s.Points(i), plot, p) Then
                        run.Add(p)
                        If isPoint OrElse s.MarkerStyle <> MarkerStyle.None Then markers.Add(p)
                    Else
                        ' A Spline series is drawn with the same straight segments as Line, unlike
                        ' the library, which draws a smooth curve through the points.
                        If Not isPoint AndAlso run.Count >= 2 Then g.DrawLines(pen, run.ToArray())
                        run.Clear()
                    End If
                Next
            End Using
            Dim size = Math.Max(1, s.MarkerSize)
            Using brush As New SolidBrush(If(s.MarkerColor.IsEmpty, color, s.MarkerColor))
                For Each p In markers
                    g.FillEllipse(brush, p.X - size / 2.0F, p.Y - size / 2.0F, size, size)
                Next
            End Using
        End Sub

        ' A box at the top right inside the plot: the legend title, then each named series that has points.
        Private Sub DrawLegend(g As Graphics, plot As Rectangle)
            If Legends.Count = 0 Then Return
            ' Only the first legend is drawn, at a fixed place inside the top right of the plot;
            ' DockedToChartArea, LegendStyle, ItemColumnSpacing, IsTextAutoFit and TitleBackColor
            ' are never read, unlike the library.
            Dim legend = Legends(0)
            Dim items As New List(Of Integer)
            For s = 0 To Series.Count - 1
                If Series(s).IsVisibleInLegend AndAlso Series(s).Points.Any(Function(p) Not p.IsEmpty) Then items.Add(s)
            Next
            If items.Count = 0 Then Return
            Dim font = If(legend.Font, Me.Font)
            Dim titleFont = If(legend.TitleFont, Me.Font)
            Dim lineHeight = font.GetHeight(g) + 2
            Dim titleHeight = If(legend.Title = "", 0, titleFont.GetHeight(g) + 4)
            Dim width = g.MeasureString(legend.Title, titleFont).Width
            For Each s In items
                width = Math.Max(width, 28 + g.MeasureString(Series(s).Name, font).Width)
            Next
            Dim box As New RectangleF(plot.Right - width - 14, plot.Top + 6, width + 8, titleHeight + items.Count * lineHeight + 4)
            Using back As New SolidBrush(If(legend.BackColor.IsEmpty, Color.White, legend.BackColor)),
                  border As New Pen(If(legend.BorderColor.IsEmpty, Color.Black, legend.BorderColor))
                g.FillRectangle(back, box)
                g.DrawRectangle(border, box.X, box.Y, box.Width, box.Height)
                If titleHeight > 0 Then
                    DrawText(g, legend.Title, titleFont, ForeColor, box.X + box.Width / 2, box.Y + 2, StringAlignment.Center, StringAlignment.Near)
                    g.DrawLine(border, box.X, box.Y + titleHeight, box.Right, box.Y + titleHeight)
                End If
                Dim y = box.Y + titleHeight + 2
                For Each s In items
                    Dim mid = y + lineHeight / 2
                    Using swatch As New Pen(SeriesColor(s), 3), dot As New SolidBrush(SeriesColor(s))
                        If Series(s).ChartType = SeriesChartType.Point Then
                            g.FillEllipse(dot, box.X + 8, mid - 4, 8, 8)
                        Else
                            g.DrawLine(swatch, box.X + 4, mid, box.X + 22, mid)
                        End If
                    End Using
                    DrawText(g, Series(s).Name, font, ForeColor, box.X + 26, y, StringAlignment.Near, StringAlignment.Near)
                    y += lineHeight
                Next
            End Using
        End Sub
    End Class

End Namespace
