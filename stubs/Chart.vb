' Stand-in for the Chart control of System.Windows.Forms.DataVisualization.Charting, compiled into
' the program on non-Windows builds only. Under Mono that assembly is an empty shell (BeginInit,
' EndInit, ChartAreas/Series/Legends.Add and Points.AddY throw NotImplementedException and nothing
' is painted), so the graph forms' own code could not run. This Chart keeps the points the forms
' add and paints every enabled series as a plain line on its primary or secondary Y axis, between
' the axis Minimum and Maximum (from the data where they are not set), with the legend's series
' names. Members that only style the drawing keep their value. The enums (SeriesChartType,
' ChartDashStyle, Docking, AxisType, ...) are still the framework's.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)(Me)
        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series)(Me)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)(Me)

        Public Property SuppressExceptions As Boolean

        ' Look of the chart's border and background; kept only.
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property BorderlineColor As Color
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BackSecondaryColor As Color

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        ' The elements take effect when painted, so there is nothing to defer between these two.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim g As Graphics = e.Graphics
            Dim area As ChartArea = ChartAreas(0)       ' every chart of the program has one area
            Dim shown As List(Of Series) = Series.Where(Function(s) s.Enabled).ToList()
            Dim plot As Rectangle = ClientRectangle
            plot.Inflate(-2, -2)
            If Legends.Count > 0 AndAlso Legends(0).Enabled AndAlso shown.Count > 0 Then
                plot = PaintLegend(g, Legends(0), shown, plot)
            End If

            ' Scale of the primary (0) and secondary (1) Y axis, and the room their labels and title take.
            Dim axes() As Axis = {area.AxisY, area.AxisY2}
            Dim lo(1), hi(1) As Double
            Dim used(1) As Boolean
            Dim margin() As Integer = {4, 4}
            For k As Integer = 0 To 1
                Dim secondary As Boolean = (k = 1)
                Dim onAxis As List(Of Series) = shown.Where(Function(s) (s.YAxisType = AxisType.Secondary) = secondary).ToList()
                Dim ys As List(Of Double) = onAxis.SelectMany(Function(s) s.Points).Where(Function(p) Not p.IsEmpty).Select(Function(p) p.YValues(0)).ToList()
                Dim ax As Axis = axes(k)
                used(k) = onAxis.Count > 0
                lo(k) = ax.Minimum
                hi(k) = ax.Maximum
                ' Ends taken from the data keep a twentieth of its range (1 for a flat line) free, so no line
                ' runs on the plot's border (invented margin).
                Dim pad As Double = If(ys.Count > 0 AndAlso ys.Max() > ys.Min(), (ys.Max() - ys.Min()) / 20, 1)
                If Double.IsNaN(lo(k)) Then lo(k) = If(ys.Count > 0, ys.Min() - pad, 0)
                If Double.IsNaN(hi(k)) Then hi(k) = If(ys.Count > 0, ys.Max() + pad, 1)
                If ax.IsStartedFromZero AndAlso Double.IsNaN(ax.Minimum) Then lo(k) = Math.Min(lo(k), 0)
                If ax.IsStartedFromZero AndAlso Double.IsNaN(ax.Maximum) Then hi(k) = Math.Max(hi(k), 0)
                If hi(k) <= lo(k) Then hi(k) = lo(k) + 1
                If used(k) Then margin(k) += CInt(AxisLabelWidth(g, ax, lo(k), hi(k)))
                If used(k) AndAlso ax.Title <> "" Then
                    margin(k) += If(ax.TextOrientation = TextOrientation.Horizontal, CInt(g.MeasureString(ax.Title, Font).Width), Font.Height)
                End If
            Next
            plot = Rectangle.FromLTRB(plot.Left + margin(0), plot.Top + Font.Height \ 2, plot.Right - margin(1), plot.Bottom - Font.Height \ 2)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return

            Using back As New SolidBrush(area.BackColor)
                g.FillRectangle(back, plot)
            End Using
            g.DrawRectangle(Pens.Gray, plot)
            For k As Integer = 0 To 1
                If used(k) Then PaintAxis(g, axes(k), k = 1, lo(k), hi(k), plot)
            Next

            Dim n As Integer = shown.Select(Function(s) s.Points.Count).DefaultIfEmpty().Max()
            g.SetClip(plot)
            For Each s As Series In shown
                Dim k As Integer = If(s.YAxisType = AxisType.Secondary, 1, 0)
                Using pen As New Pen(s.Color, s.BorderWidth)
                    ' ChartDashStyle Dash..Dot have the numbers of DashStyle Dash..Dot.
                    If s.BorderDashStyle >= ChartDashStyle.Dash AndAlso s.BorderDashStyle <= ChartDashStyle.Dot Then
                        pen.DashStyle = CType(CInt(s.BorderDashStyle), Drawing2D.DashStyle)
                    End If
                    ' Runs of points between empty ones; the pass one past the end draws the last run.
                    Dim run As New List(Of PointF)
                    For i As Integer = 0 To s.Points.Count
                        If i < s.Points.Count AndAlso Not s.Points(i).IsEmpty Then
                            run.Add(New PointF(CSng(plot.Left + i * plot.Width / Math.Max(n - 1, 1)),
                                               CSng(plot.Bottom - (s.Points(i).YValues(0) - lo(k)) * plot.Height / (hi(k) - lo(k)))))
                        Else
                            If run.Count > 1 Then g.DrawLines(pen, run.ToArray())
                            run.Clear()
                        End If
                    Next
                End Using
            Next
            g.ResetClip()
        End Sub

        Private Function AxisLabelWidth(ByVal g As Graphics, ByVal ax As Axis, ByVal lo As Double, ByVal hi As Double) As Single
            If Not ax.LabelStyle.Enabled Then Return 0
            Dim f As Font = If(ax.LabelStyle.Font, Font)
            Return Math.Max(g.MeasureString(hi.ToString("G6"), f).Width, g.MeasureString(lo.ToString("G6"), f).Width)
        End Function

        ' Minimum and Maximum at the bottom and top of the axis, and its title beside them.
        Private Sub PaintAxis(ByVal g As Graphics, ByVal ax As Axis, ByVal secondary As Boolean, ByVal lo As Double, ByVal hi As Double, ByVal plot As Rectangle)
            Dim h As Integer = Font.Height
            Dim labelWidth As Single = AxisLabelWidth(g, ax, lo, hi)
            If ax.LabelStyle.Enabled Then
                Dim x As Single = If(secondary, plot.Right + 2, plot.Left - 2 - labelWidth)
                Using brush As New SolidBrush(ax.LabelStyle.ForeColor)
                    g.DrawString(hi.ToString("G6"), If(ax.LabelStyle.Font, Font), brush, x, plot.Top - h \ 2)
                    g.DrawString(lo.ToString("G6"), If(ax.LabelStyle.Font, Font), brush, x, plot.Bottom - h \ 2)
                End Using
            End If
            If ax.Title = "" Then Return
            Dim horizontal As Boolean = (ax.TextOrientation = TextOrientation.Horizontal)
            Dim w As Single = If(horizontal, g.MeasureString(ax.Title, Font).Width, h)
            Dim box As New RectangleF(If(secondary, plot.Right + 2 + labelWidth, plot.Left - 2 - labelWidth - w), plot.Top, w, plot.Height)
            Using brush As New SolidBrush(ax.TitleForeColor), format As New StringFormat
                format.Alignment = StringAlignment.Center
                format.LineAlignment = StringAlignment.Center
                If horizontal Then
                    g.DrawString(ax.Title, Font, brush, box, format)
                Else
                    ' Turned to read upwards beside the primary axis and downwards beside the secondary.
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.TranslateTransform(box.X + box.Width / 2, box.Y + box.Height / 2)
                    g.RotateTransform(If(secondary, 90, -90))
                    g.DrawString(ax.Title, Font, brush, New RectangleF(-box.Height / 2, -box.Width / 2, box.Height, box.Width), format)
                    g.Restore(state)
                End If
            End Using
        End Sub

        ' Draws the series names (or legend texts) with their colours at the legend's docking side and returns what is left.
        Private Function PaintLegend(ByVal g As Graphics, ByVal lg As Legend, ByVal shown As List(Of Series), ByVal r As Rectangle) As Rectangle
            Dim h As Integer = Font.Height
            Dim names As List(Of String) = shown.Select(Function(s) If(s.LegendText <> "", s.LegendText, s.Name)).ToList()
            Dim widths As List(Of Integer) = names.Select(Function(t) CInt(g.MeasureString(t, Font).Width) + h + 4).ToList()
            Dim vertical As Boolean = (lg.Docking = Docking.Left OrElse lg.Docking = Docking.Right)
            Dim box As Rectangle
            If vertical Then
                box = New Rectangle(If(lg.Docking = Docking.Left, r.Left, r.Right - widths.Max()), r.Top, widths.Max(), h * shown.Count)
            Else
                box = New Rectangle(r.Left, If(lg.Docking = Docking.Top, r.Top, r.Bottom - h), widths.Sum(), h)
            End If
            Using back As New SolidBrush(lg.BackColor)
                g.FillRectangle(back, box)
            End Using
            Dim x As Integer = box.Left
            Dim y As Integer = box.Top
            For i As Integer = 0 To shown.Count - 1
                Using swatch As New SolidBrush(shown(i).Color)
                    g.FillRectangle(swatch, x + 2, y + h \ 4, h - 2, h \ 2)
                End Using
                g.DrawString(names(i), Font, Brushes.Black, x + h + 2, y)
                If vertical Then y += h Else x += widths(i)
            Next
            Select Case lg.Docking
                Case Docking.Left
                    Return Rectangle.FromLTRB(box.Right, r.Top, r.Right, r.Bottom)
                Case Docking.Right
                    Return Rectangle.FromLTRB(r.Left, r.Top, box.Left, r.Bottom)
                Case Docking.Top
                    Return Rectangle.FromLTRB(r.Left, box.Bottom, r.Right, r.Bottom)
                Case Else
                    Return Rectangle.FromLTRB(r.Left, r.Top, r.Right, box.Top)
            End Select
        End Function
    End Class

    Public Class ChartNamedElement
        Public Property Name As String = ""
        Friend Owner As Chart
    End Class

    ' The chart's areas, series and legends, found by index or by name.
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly chart As Chart

        Friend Sub New(ByVal owner As Chart)
            chart = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element is named '" & name & "'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Owner = chart
            MyBase.InsertItem(index, item)
            chart.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public Property BackColor As Color

        ' Look and mouse cursors of the area; kept only.
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property ShadowColor As Color
        Public Property ShadowOffset As Integer
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property IsStartedFromZero As Boolean = True
        Public Property Title As String = ""
        Public Property TitleForeColor As Color = Color.Black
        Public Property TextOrientation As TextOrientation
        Public ReadOnly Property LabelStyle As New LabelStyle

        ' Intervals, grid, tick marks and look of the axis; kept only.
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property Crossing As Double = Double.NaN
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
        Public Property InterlacedColor As Color
        Public Property TitleAlignment As StringAlignment
        Public Property LabelAutoFitStyle As LabelAutoFitStyles
        Public Property LabelAutoFitMinFontSize As Integer
        Public Property ToolTip As String
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark
        Public ReadOnly Property ScrollBar As New AxisScrollBar
        Public ReadOnly Property ScaleBreakStyle As New AxisScaleBreakStyle
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font
        Public Property Interval As Double
        Public Property IsStaggered As Boolean
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Inherits Grid
        Public Property Size As Single
    End Class

    Public Class AxisScrollBar
        Public Property BackColor As Color
        Public Property ButtonColor As Color
        Public Property IsPositionedInside As Boolean
    End Class

    Public Class AxisScaleBreakStyle
        Public Property Enabled As Boolean
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
        Public Property SelectionColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class ChartArea3DStyle
        Public Property LightStyle As LightStyle
    End Class

    Public Class BorderSkin
        Public Property BorderColor As Color
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Enabled As Boolean = True
        Public Property Docking As Docking = Docking.Right
        Public Property BackColor As Color

        ' Placement details and look; kept only.
        Public Property Alignment As StringAlignment
        Public Property DockedToChartArea As String
        Public Property LegendStyle As LegendStyle
        Public Property IsEquallySpacedItems As Boolean
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public ReadOnly Property Points As DataPointCollection
        Public Property Enabled As Boolean = True
        Public Property YAxisType As AxisType = AxisType.Primary
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property LegendText As String = ""

        ' Every chart has one area and one legend, which hold all its series; names kept only.
        Public Property ChartArea As String
        Public Property Legend As String
        ' Every series is drawn as a plain line; the type and the look of labels and markers are kept only.
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property LabelToolTip As String
        Public Property LabelAngle As Integer
        Public Property LabelBackColor As Color
        Public Property LabelForeColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelBorderWidth As Integer
        Public Property MarkerColor As Color

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class DataPoint
        Public Property YValues As Double()
        Public Property IsEmpty As Boolean
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly series As Series

        Friend Sub New(ByVal owner As Series)
            series = owner
        End Sub

        ' Text that is no number (e.g. "NC") gives an empty point, a gap in the line, where the chart
        ' suppresses exceptions, as every chart of the program does.
        Public Function AddY(ByVal yValue As Object) As Integer
            Dim point As New DataPoint With {.YValues = {0.0}}
            If TypeOf yValue Is String AndAlso Not IsNumeric(yValue) Then
                If series.Owner Is Nothing OrElse Not series.Owner.SuppressExceptions Then
                    Throw New ArgumentException("The Y value '" & CStr(yValue) & "' is not a number.")
                End If
                point.IsEmpty = True
            Else
                point.YValues(0) = CDbl(yValue)
            End If
            Add(point)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            series.Owner?.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            series.Owner?.Invalidate()
        End Sub
    End Class

End Namespace
