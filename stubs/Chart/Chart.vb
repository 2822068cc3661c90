' Stand-in for the chart control (System.Windows.Forms.DataVisualization.Charting.Chart). Mono's copy
' of that assembly is an unfinished skeleton (BeginInit, ChartAreas.Add, Series.Add and HitTest throw),
' so WeldingDataManagement builds against this plain control instead. It has only what FrmMigGraphic,
' FrmTigGraphic and their designers use, and does the plain work behind them with GDI+ in OnPaint:
' - areas are stacked top to bottom; each paints its line series from their points against AxisX,
'   AxisY and (when a series uses it) AxisY2, with Minimum / Maximum / Interval where set and the
'   data's range otherwise, grid lines, axis labels and titles, point labels and markers, then the
'   annotations;
' - each axis paints only its ScaleView (Position, Size; ZoomReset shows it all again);
' - with CursorX / CursorY.IsUserEnabled a press (any button) moves the cursor's Position to the
'   value under the mouse and a drag keeps it there (with IsUserSelectionEnabled the dragged span
'   is shaded), before MouseDown / MouseMove / MouseUp are raised; a drag on a Zoomable axis zooms
'   its ScaleView to the span on release and raises AxisViewChanged;
' - HitTest(x, y) answers from the last painted geometry.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartElementType
        [Nothing] = 0
        PlottingArea = 3
        DataPoint = 16
    End Enum

    ''' <summary>What HitTest found: a DataPoint (with Series and PointIndex), the PlottingArea of an
    ''' area, or Nothing (Series Nothing, PointIndex -1).</summary>
    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType = ChartElementType.Nothing
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
    End Class

    ''' <summary>Raised with AxisViewChanged after a mouse drag zoomed an axis.</summary>
    Public Class ViewEventArgs
        Inherits EventArgs

        Friend Sub New()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private _layoutDirty As Boolean = True
        Private _paintPending As Boolean
        Private _dragArea As ChartArea

        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderlineColor As Color = Color.Black
        ''' <summary>NotSet (the default) draws no border.</summary>
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Annotations As AnnotationCollection
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Images As New Collection(Of NamedImage)

        Public Event AxisViewChanged As EventHandler(Of ViewEventArgs)

        Public Sub New()
            ChartAreas = New ChartAreaCollection(Me)
            Series = New SeriesCollection(Me)
            Annotations = New AnnotationCollection(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Something shown changed: lay out again and repaint.</summary>
        Friend Sub Touch()
            _layoutDirty = True
            If Not _paintPending Then
                _paintPending = True
                Invalidate()
            End If
        End Sub

        ' ================================================================ layout

        Private Function SeriesOf(area As ChartArea) As List(Of Series)
            Dim first = If(ChartAreas.Count > 0, ChartAreas(0), Nothing)
            Dim list As New List(Of Series)
            For Each s In Series
                Dim own = ChartAreas.FirstOrDefault(Function(a) a.Name = s.ChartArea)
                If own Is area OrElse (own Is Nothing AndAlso area Is first) Then list.Add(s)
            Next
            Return list
        End Function

        Private Shared Function XOf(s As Series, indexed As Boolean, i As Integer) As Double
            Return If(indexed, i + 1, s.Points(i).XValue)
        End Function

        Private Shared Function NiceStep(range As Double, parts As Integer) As Double
            If Double.IsNaN(range) OrElse range <= 0 Then Return 1
            Dim raw = range / parts
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim f = raw / mag
            Return mag * If(f < 1.5, 1, If(f < 3, 2, If(f < 7, 5, 10)))
        End Function

        Private Shared Function StepOf(ax As Axis) As Double
            Dim iv = ax.Interval
            If Double.IsNaN(iv) OrElse iv <= 0 Then iv = NiceStep(ax.ViewMax - ax.ViewMin, 6)
            ' At most 1000 ticks, whatever step was asked for.
            Dim n = (ax.ViewMax - ax.ViewMin) / iv
            If n > 1000 Then iv *= Math.Ceiling(n / 1000)
            Return iv
        End Function

        ''' <summary>Full range from Minimum / Maximum or the data, then the ScaleView part of it.</summary>
        Private Shared Sub SetRange(ax As Axis, dataMin As Double, dataMax As Double, indexed As Boolean)
            Dim lo, hi As Double
            If dataMin > dataMax Then
                lo = 0 : hi = 1
            ElseIf indexed Then
                lo = 0 : hi = dataMax + 1
            ElseIf ax.IsVertical Then
                If dataMin = dataMax Then dataMin -= 1 : dataMax += 1
                Dim st = NiceStep(dataMax - dataMin, 5)
                lo = Math.Floor(dataMin / st) * st
                hi = Math.Ceiling(dataMax / st) * st
            Else
                lo = dataMin : hi = dataMax
                If lo = hi Then lo -= 1 : hi += 1
            End If
            If Not Double.IsNaN(ax.Minimum) Then lo = ax.Minimum
            If Not Double.IsNaN(ax.Maximum) Then hi = ax.Maximum
            If Not hi > lo Then hi = lo + 1
            ax.Indexed = indexed
            ax.AxisMin = lo : ax.AxisMax = hi
            ax.ViewMin = lo : ax.ViewMax = hi
            Dim sv = ax.ScaleView
            If sv.IsZoomed() Then
                Dim size = Math.Min(sv.Size, hi - lo)
                Dim start = If(Double.IsNaN(sv.Position), lo, sv.Position)
                start = Math.Max(lo, Math.Min(start, hi - size))
                ax.ViewMin = start : ax.ViewMax = start + size
            End If
        End Sub

        Private Sub MakeTicks(ax As Axis, series As List(Of Series))
            ax.TickValues.Clear() : ax.TickLabels.Clear()
            Dim iv = StepOf(ax)
            Dim origin = If(ax.Indexed, 1.0, 0.0)
            Dim k = Math.Ceiling((ax.ViewMin - origin) / iv - 0.000000001)
            Do
                Dim v = origin + k * iv
                If v > ax.ViewMax + iv * 0.000000001 Then Exit Do
                ax.TickValues.Add(v)
                ax.TickLabels.Add(LabelFor(ax, v, series))
                k += 1
            Loop
        End Sub

        Private Shared Function LabelFor(ax As Axis, v As Double, series As List(Of Series)) As String
            If ax.Indexed Then
                Dim i = CInt(Math.Round(v)) - 1
                If Math.Abs(v - Math.Round(v)) > 0.000001 OrElse i < 0 Then Return ""
                For Each s In series
                    If i < s.Points.Count AndAlso s.Points(i).AxisLabel <> "" Then Return s.Points(i).AxisLabel
                Next
                If Not series.Any(Function(s) i < s.Points.Count) Then Return ""
            End If
            Dim r = Math.Round(v, 9)
            If ax.LabelStyle.Format <> "" Then
                Try
                    Return r.ToString(ax.LabelStyle.Format)
                Catch ex As FormatException
                End Try
            End If
            Return r.ToString()
        End Function

        Private Sub LayoutAll(g As Graphics)
            Dim n = ChartAreas.Count
            For i = 0 To n - 1
                Dim h = CSng(ClientSize.Height / n)
                LayoutArea(g, ChartAreas(i), New RectangleF(0, i * h, ClientSize.Width, h))
            Next
            _layoutDirty = False
        End Sub

        ''' <summary>Lays out again only if something changed since the last paint, measuring on this
        ''' control's own surface so the geometry matches what the paint computes.</summary>
        Private Sub EnsureLayout()
            If Not _layoutDirty Then Return
            If IsHandleCreated Then
                Using g = CreateGraphics()
                    LayoutAll(g)
                End Using
            Else
                Using bmp As New Bitmap(1, 1), g = Graphics.FromImage(bmp)
                    LayoutAll(g)
                End Using
            End If
        End Sub

        Private Sub LayoutArea(g As Graphics, area As ChartArea, outer As RectangleF)
            area.OuterRect = outer
            Dim all = SeriesOf(area)
            Dim indexed = all.Any(Function(s) s.Points.Count > 0 AndAlso s.IsIndexed())
            ' X range over every series of the area; Y and Y2 over their own series.
            Dim xMin = Double.MaxValue, xMax = Double.MinValue
            Dim yMin(1), yMax(1) As Double
            yMin(0) = Double.MaxValue : yMin(1) = Double.MaxValue
            yMax(0) = Double.MinValue : yMax(1) = Double.MinValue
            area.ShowY2 = all.Any(Function(s) s.YAxisType = AxisType.Secondary)
            For Each s In all
                Dim k = CInt(s.YAxisType)
                Dim idx = s.IsIndexed()
                For i = 0 To s.Points.Count - 1
                    Dim x = XOf(s, idx, i)
                    Dim y = s.Points(i).YValues(0)
                    xMin = Math.Min(xMin, x) : xMax = Math.Max(xMax, x)
                    yMin(k) = Math.Min(yMin(k), y) : yMax(k) = Math.Max(yMax(k), y)
                Next
            Next
            SetRange(area.AxisX, xMin, xMax, indexed)
            SetRange(area.AxisY, yMin(0), yMax(0), False)
            SetRange(area.AxisY2, yMin(1), yMax(1), False)
            MakeTicks(area.AxisX, all)
            MakeTicks(area.AxisY, all)
            If area.ShowY2 Then MakeTicks(area.AxisY2, all)

            ' Margins from the labels and titles.
            Dim left = 8.0F + TitleRoom(g, area.AxisY) + LabelWidth(g, area.AxisY) + 6
            Dim right = If(area.ShowY2, 8.0F + TitleRoom(g, area.AxisY2) + LabelWidth(g, area.AxisY2) + 6, 20.0F)
            Dim ax = area.AxisX
            Dim rad = ax.LabelStyle.Angle * Math.PI / 180
            Dim labelH = 0.0F
            For Each t In ax.TickLabels
                Dim sz = g.MeasureString(t, ax.LabelStyle.Font)
                labelH = Math.Max(labelH, CSng(Math.Abs(sz.Width * Math.Sin(rad)) + Math.Abs(sz.Height * Math.Cos(rad))))
            Next
            Dim bottom = 6.0F + labelH + 4 + TitleRoom(g, ax) + 4
            Dim top = 10.0F
            area.PlotRect = New RectangleF(outer.Left + left, outer.Top + top,
                                           Math.Max(10, outer.Width - left - right), Math.Max(10, outer.Height - top - bottom))
        End Sub

        Private Shared Function TitleRoom(g As Graphics, ax As Axis) As Single
            If ax.Title = "" Then Return 0
            Return g.MeasureString(ax.Title, ax.TitleFont).Height + 4
        End Function

        Private Shared Function LabelWidth(g As Graphics, ax As Axis) As Single
            Dim w = 0.0F
            For Each t In ax.TickLabels
                w = Math.Max(w, g.MeasureString(t, ax.LabelStyle.Font).Width)
            Next
            Return w
        End Function

        ' ================================================================ painting

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            _paintPending = False
            Dim g = e.Graphics
            g.Clear(BackColor)
            g.SmoothingMode = SmoothingMode.AntiAlias
            LayoutAll(g)
            For Each area In ChartAreas
                PaintArea(g, area)
            Next
            Dim clip = g.Clip
            For Each a In Annotations
                If Not a.Visible Then Continue For
                Dim target = ChartAreas.FirstOrDefault(Function(c) c.Name = a.ClipToChartArea AndAlso a.ClipToChartArea <> "")
                If target IsNot Nothing Then g.SetClip(target.PlotRect) Else g.ResetClip()
                a.Paint(g, Me)
            Next
            g.Clip = clip
            If BorderlineDashStyle <> ChartDashStyle.NotSet Then
                Using pen As New Pen(BorderlineColor)
                    If BorderlineDashStyle = ChartDashStyle.Dash Then pen.DashStyle = DashStyle.Dash
                    g.DrawRectangle(pen, 0, 0, ClientSize.Width - 1, ClientSize.Height - 1)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintArea(g As Graphics, area As ChartArea)
            Dim r = area.PlotRect
            If Not area.BackColor.IsEmpty Then
                Using b As New SolidBrush(area.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            ' Grid lines.
            For Each ax In {area.AxisX, area.AxisY, area.AxisY2}
                If Not ax.MajorGrid.Enabled OrElse (ax Is area.AxisY2 AndAlso Not area.ShowY2) Then Continue For
                Using pen As New Pen(ax.MajorGrid.LineColor)
                    For Each v In ax.TickValues
                        Dim p = ax.ValueToPixel(v)
                        If ax.IsVertical Then g.DrawLine(pen, r.Left, p, r.Right, p) Else g.DrawLine(pen, p, r.Top, p, r.Bottom)
                    Next
                End Using
            Next
            ' Series, clipped to the plot.
            Dim all = SeriesOf(area)
            Dim clip = g.Clip
            g.SetClip(RectangleF.Inflate(r, 1, 1))
            For si = 0 To all.Count - 1
                PaintSeries(g, area, all(si), SeriesColor(all(si)))
            Next
            g.Clip = clip
            ' Axis lines, labels and titles.
            g.DrawLine(Pens.Black, r.Left, r.Bottom, r.Right, r.Bottom)
            g.DrawLine(Pens.Black, r.Left, r.Top, r.Left, r.Bottom)
            If area.ShowY2 Then g.DrawLine(Pens.Black, r.Right, r.Top, r.Right, r.Bottom)
            PaintXLabels(g, area.AxisX)
            PaintYLabels(g, area.AxisY, False)
            If area.ShowY2 Then PaintYLabels(g, area.AxisY2, True)
            ' Point labels on top of every line, within the area.
            g.SetClip(area.OuterRect)
            For Each s In all
                PaintPointLabels(g, area, s)
            Next
            g.Clip = clip
            ' Cursors and the dragged selection.
            For Each c In {area.CursorX, area.CursorY}
                If Not c.IsUserEnabled Then Continue For
                Dim vertical = c.Axis.IsVertical
                If c.IsUserSelectionEnabled AndAlso Not Double.IsNaN(c.SelectionStart) AndAlso c.SelectionEnd <> c.SelectionStart Then
                    Dim p1 = c.Axis.ValueToPixel(c.SelectionStart), p2 = c.Axis.ValueToPixel(c.SelectionEnd)
                    Dim band = If(vertical, RectangleF.FromLTRB(r.Left, Math.Min(p1, p2), r.Right, Math.Max(p1, p2)),
                                            RectangleF.FromLTRB(Math.Min(p1, p2), r.Top, Math.Max(p1, p2), r.Bottom))
                    band.Intersect(r)
                    Using b As New SolidBrush(Color.FromArgb(70, Color.Gray))
                        g.FillRectangle(b, band)
                    End Using
                End If
                If Not Double.IsNaN(c.Position) Then
                    Dim p = c.Axis.ValueToPixel(c.Position)
                    If vertical Then
                        If p >= r.Top AndAlso p <= r.Bottom Then g.DrawLine(Pens.Red, r.Left, p, r.Right, p)
                    ElseIf p >= r.Left AndAlso p <= r.Right Then
                        g.DrawLine(Pens.Red, p, r.Top, p, r.Bottom)
                    End If
                End If
            Next
        End Sub

        Private Function SeriesColor(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return Defaults.Palette(Math.Max(0, Series.IndexOf(s)) Mod Defaults.Palette.Length)
        End Function

        ''' <summary>Indexes of the points that can show in the X view (one more each side for the line).</summary>
        Private Shared Sub VisibleRange(area As ChartArea, s As Series, ByRef first As Integer, ByRef last As Integer)
            first = 0 : last = s.Points.Count - 1
            If s.IsIndexed() Then
                first = Math.Max(0, CInt(Math.Floor(area.AxisX.ViewMin)) - 2)
                last = Math.Min(last, CInt(Math.Ceiling(area.AxisX.ViewMax)))
            End If
        End Sub

        Private Shared Function PointPixel(area As ChartArea, s As Series, indexed As Boolean, i As Integer) As PointF
            Dim ay = If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
            Return New PointF(area.AxisX.ValueToPixel(XOf(s, indexed, i)), ay.ValueToPixel(s.Points(i).YValues(0)))
        End Function

        Private Sub PaintSeries(g As Graphics, area As ChartArea, s As Series, color As Color)
            Dim first, last As Integer
            VisibleRange(area, s, first, last)
            If last < first Then Return
            Dim indexed = s.IsIndexed()
            Dim pts(last - first) As PointF
            For i = first To last
                pts(i - first) = PointPixel(area, s, indexed, i)
            Next
            If pts.Length > 1 AndAlso s.BorderWidth > 0 AndAlso s.BorderDashStyle <> ChartDashStyle.NotSet Then
                Using pen As New Pen(color, s.BorderWidth)
                    pen.LineJoin = LineJoin.Round
                    If s.BorderDashStyle = ChartDashStyle.Dash Then pen.DashStyle = DashStyle.Dash
                    g.DrawLines(pen, pts)
                End Using
            End If
            Using b As New SolidBrush(color)
                For i = first To last
                    Dim style = s.Points(i).MarkerStyle
                    If style = MarkerStyle.None OrElse s.MarkerSize <= 0 Then Continue For
                    PaintMarker(g, b, style, pts(i - first), s.MarkerSize)
                Next
            End Using
        End Sub

        Private Shared Sub PaintMarker(g As Graphics, b As Brush, style As MarkerStyle, p As PointF, size As Integer)
            Dim rOut = size / 2.0F
            If style = MarkerStyle.Star10 Then
                ' A ten-pointed star, drawn a little larger than a circle of the same size.
                rOut = size * 0.9F
                Dim poly(19) As PointF
                For k = 0 To 19
                    Dim rr = If(k Mod 2 = 0, rOut, rOut * 0.5F)
                    Dim ang = -Math.PI / 2 + k * Math.PI / 10
                    poly(k) = New PointF(CSng(p.X + rr * Math.Cos(ang)), CSng(p.Y + rr * Math.Sin(ang)))
                Next
                g.FillPolygon(b, poly)
            Else
                g.FillEllipse(b, p.X - rOut, p.Y - rOut, 2 * rOut, 2 * rOut)
            End If
        End Sub

        Private Sub PaintPointLabels(g As Graphics, area As ChartArea, s As Series)
            Dim first, last As Integer
            VisibleRange(area, s, first, last)
            Dim indexed = s.IsIndexed()
            Dim r = area.PlotRect
            For i = first To last
                Dim dp = s.Points(i)
                If dp.Label = "" Then Continue For
                Dim p = PointPixel(area, s, indexed, i)
                If Not r.Contains(p) Then Continue For
                Dim sz = g.MeasureString(dp.Label, dp.Font)
                Dim gap = s.MarkerSize + 4
                Dim box As New RectangleF(p.X - sz.Width / 2, p.Y - gap - sz.Height, sz.Width, sz.Height)
                If box.Top < r.Top Then box.Y = p.Y + gap
                box.X = Math.Max(r.Left, Math.Min(box.X, r.Right - box.Width))
                If Not dp.LabelBackColor.IsEmpty Then
                    Using bb As New SolidBrush(dp.LabelBackColor)
                        g.FillRectangle(bb, box)
                    End Using
                End If
                Using fb As New SolidBrush(dp.LabelForeColor)
                    g.DrawString(dp.Label, dp.Font, fb, box.Location)
                End Using
            Next
        End Sub

        Private Shared Sub PaintXLabels(g As Graphics, ax As Axis)
            Dim r = ax.Area.PlotRect
            Dim angle = ax.LabelStyle.Angle
            Dim maxH = 0.0F
            Using fb As New SolidBrush(ax.LabelStyle.ForeColor)
                For i = 0 To ax.TickValues.Count - 1
                    Dim x = ax.ValueToPixel(ax.TickValues(i))
                    Dim t = ax.TickLabels(i)
                    g.DrawLine(Pens.Black, x, r.Bottom, x, r.Bottom + 4)
                    Dim sz = g.MeasureString(t, ax.LabelStyle.Font)
                    Dim state = g.Save()
                    g.TranslateTransform(x, r.Bottom + 6)
                    If angle = 0 Then
                        g.DrawString(t, ax.LabelStyle.Font, fb, -sz.Width / 2, 0)
                        maxH = Math.Max(maxH, sz.Height)
                    Else
                        ' Rotated about the tick; a negative angle ends the text at the tick.
                        g.RotateTransform(angle)
                        g.DrawString(t, ax.LabelStyle.Font, fb, If(angle < 0, -sz.Width, 0), -sz.Height / 2)
                        Dim rad = angle * Math.PI / 180
                        maxH = Math.Max(maxH, CSng(Math.Abs(sz.Width * Math.Sin(rad)) + Math.Abs(sz.Height * Math.Cos(rad))))
                    End If
                    g.Restore(state)
                Next
            End Using
            If ax.Title <> "" Then
                Dim sz = g.MeasureString(ax.Title, ax.TitleFont)
                Using tb As New SolidBrush(ax.TitleForeColor)
                    g.DrawString(ax.Title, ax.TitleFont, tb, r.Left + (r.Width - sz.Width) / 2, r.Bottom + 6 + maxH + 4)
                End Using
            End If
        End Sub

        Private Shared Sub PaintYLabels(g As Graphics, ax As Axis, onRight As Boolean)
            Dim r = ax.Area.PlotRect
            Dim edge = If(onRight, r.Right, r.Left)
            Dim maxW = 0.0F
            Using fb As New SolidBrush(ax.LabelStyle.ForeColor)
                For i = 0 To ax.TickValues.Count - 1
                    Dim y = ax.ValueToPixel(ax.TickValues(i))
                    Dim t = ax.TickLabels(i)
                    Dim sz = g.MeasureString(t, ax.LabelStyle.Font)
                    maxW = Math.Max(maxW, sz.Width)
                    g.DrawLine(Pens.Black, edge, y, edge + If(onRight, 4, -4), y)
                    g.DrawString(t, ax.LabelStyle.Font, fb, If(onRight, edge + 6, edge - 6 - sz.Width), y - sz.Height / 2)
                Next
            End Using
            If ax.Title <> "" Then
                Dim sz = g.MeasureString(ax.Title, ax.TitleFont)
                Dim state = g.Save()
                ' Turned a quarter: the text's height runs outward from x, away from the labels.
                Dim x = If(onRight, edge + 6 + maxW + 4, edge - 6 - maxW - 4 - sz.Height)
                g.TranslateTransform(x, r.Top + r.Height / 2)
                g.RotateTransform(If(onRight, 90, -90))
                Using tb As New SolidBrush(ax.TitleForeColor)
                    g.DrawString(ax.Title, ax.TitleFont, tb, -sz.Width / 2, If(onRight, -sz.Height, 0))
                End Using
                g.Restore(state)
            End If
        End Sub

        ' ================================================================ hit test

        ''' <summary>The data point drawn nearest to (x, y) within its marker (at least 4 px), searched
        ''' in the areas' plots as last painted; else the PlottingArea under (x, y); else Nothing.</summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            EnsureLayout()
            Dim result As New HitTestResult
            For Each area In ChartAreas
                Dim r = area.PlotRect
                If Not RectangleF.Inflate(r, 4, 4).Contains(x, y) Then Continue For
                Dim best = Double.MaxValue
                For Each s In SeriesOf(area)
                    Dim radius = Math.Max(4.0, Math.Max(s.MarkerSize / 2.0 + 2, s.BorderWidth / 2.0 + 1))
                    Dim indexed = s.IsIndexed()
                    Dim first, last As Integer
                    VisibleRange(area, s, first, last)
                    If indexed Then
                        ' Point i sits at X = i + 1: look only near the mouse.
                        Dim v1 = area.AxisX.PixelToValue(CSng(x - radius)), v2 = area.AxisX.PixelToValue(CSng(x + radius))
                        first = Math.Max(first, CInt(Math.Floor(Math.Min(v1, v2))) - 2)
                        last = Math.Min(last, CInt(Math.Ceiling(Math.Max(v1, v2))))
                    End If
                    For i = first To last
                        Dim p = PointPixel(area, s, indexed, i)
                        If Not RectangleF.Inflate(r, 1, 1).Contains(p) Then Continue For
                        Dim d = (p.X - x) ^ 2 + (p.Y - y) ^ 2
                        If d <= radius * radius AndAlso d <= best Then
                            best = d
                            result.ChartElementType = ChartElementType.DataPoint
                            result.Series = s
                            result.PointIndex = i
                        End If
                    Next
                Next
                If result.Series Is Nothing AndAlso r.Contains(x, y) Then result.ChartElementType = ChartElementType.PlottingArea
                If result.ChartElementType <> ChartElementType.Nothing Then Return result
            Next
            Return result
        End Function

        ' ================================================================ cursors, selection, zoom

        Private Function AreaAt(p As Point) As ChartArea
            For Each a In ChartAreas
                If a.OuterRect.Contains(p) Then Return a
            Next
            Return Nothing
        End Function

        ''' <summary>The cursor's axis value under the mouse: whole units, within the visible range.</summary>
        Private Shared Function CursorValue(c As Cursor, p As Point) As Double
            Dim ax = c.Axis
            Dim v = ax.PixelToValue(If(ax.IsVertical, p.Y, p.X))
            v = Math.Max(ax.ViewMin, Math.Min(ax.ViewMax, v))
            Dim w = Math.Round(v)
            If w < ax.ViewMin Then w = Math.Ceiling(ax.ViewMin)
            If w > ax.ViewMax Then w = Math.Floor(ax.ViewMax)
            Return w
        End Function

        Private Sub MoveCursors(area As ChartArea, p As Point, starting As Boolean)
            For Each c In {area.CursorX, area.CursorY}
                If Not c.IsUserEnabled Then Continue For
                Dim v = CursorValue(c, p)
                c.Position = v
                If c.IsUserSelectionEnabled Then
                    If starting Then c.SelectionStart = v
                    c.SelectionEnd = v
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            ' Any button, so Position is set whenever the screens' MouseDown handler reads it.
            EnsureLayout()
            _dragArea = AreaAt(e.Location)
            If _dragArea IsNot Nothing Then MoveCursors(_dragArea, e.Location, True)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            If _dragArea IsNot Nothing AndAlso _dragArea.Owner Is Me AndAlso e.Button <> MouseButtons.None Then
                MoveCursors(_dragArea, e.Location, False)
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            Dim area = _dragArea
            _dragArea = Nothing
            If area IsNot Nothing AndAlso area.Owner Is Me Then
                MoveCursors(area, e.Location, False)
                Dim zoomed = False
                For Each c In {area.CursorX, area.CursorY}
                    If Not (c.IsUserEnabled AndAlso c.IsUserSelectionEnabled AndAlso c.Axis.ScaleView.Zoomable) Then Continue For
                    Dim a = Math.Min(c.SelectionStart, c.SelectionEnd), b = Math.Max(c.SelectionStart, c.SelectionEnd)
                    c.SelectionStart = Double.NaN
                    c.SelectionEnd = Double.NaN
                    If b > a Then
                        c.Axis.ScaleView.Position = a
                        c.Axis.ScaleView.Size = b - a
                        zoomed = True
                    End If
                Next
                If zoomed Then RaiseEvent AxisViewChanged(Me, New ViewEventArgs())
            End If
            MyBase.OnMouseUp(e)
        End Sub

    End Class

End Namespace
