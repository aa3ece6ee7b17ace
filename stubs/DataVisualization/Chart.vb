' Stand-in for System.Windows.Forms.DataVisualization (not implemented by Mono): a control that draws each
' enabled series as lines (point types as dots) in its area, stacked areas, axis titles and a simple legend.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As NamedCollection(Of ChartArea)
        Public ReadOnly Property Series As NamedCollection(Of Series)
        Public ReadOnly Property Legends As NamedCollection(Of Legend)
        Private ReadOnly LegendItems As New List(Of (Box As Rectangle, Series As Series))
        ''' <summary>
        ''' Series without their own color take these eight colors in turn by series index. They
        ''' differ from the library's default palette, so colors will not match the real Chart.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.RoyalBlue, Color.OrangeRed, Color.ForestGreen, Color.DarkOrchid,
                                                      Color.Goldenrod, Color.Teal, Color.Crimson, Color.SaddleBrown}

        Public Sub New()
            ChartAreas = New NamedCollection(Of ChartArea)(Me)
            Series = New NamedCollection(Of Series)(Me)
            Legends = New NamedCollection(Of Legend)(Me)
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>Mono's Dock setter puts the bounds kept for undocking in place without resizing the window or client
        ''' area, and a later size equal to either is ignored (reports after the first drew the docked chart, which
        ''' then kept the page size in the window): take the real bounds again.</summary>
        Protected Overrides Sub OnDockChanged(e As EventArgs)
            If IsHandleCreated Then UpdateBounds() Else UpdateBounds(Left, Top, Width, Height)
            MyBase.OnDockChanged(e)
        End Sub

        Private Function AreaOf(s As Series) As ChartArea
            Return If(ChartAreas.FirstOrDefault(Function(a) a.Name = s.ChartArea), ChartAreas.FirstOrDefault)
        End Function

        Private Function Shown(a As ChartArea) As List(Of Series)
            Return Series.Where(Function(s) s.Enabled AndAlso AreaOf(s) Is a).ToList
        End Function

        Private Function YAxisOf(s As Series) As Axis
            Return If(s.YAxisType = AxisType.Secondary, AreaOf(s).AxisY2, AreaOf(s).AxisY)
        End Function

        Private Function ColorOf(s As Series) As Color
            Return If(s.Color.IsEmpty, Palette(Series.IndexOf(s) Mod Palette.Length), s.Color)
        End Function

        Private Function TextWidth(text As String) As Integer
            Return TextRenderer.MeasureText(text, Font).Width
        End Function

        Private Function LabelWidth(ax As Axis) As Integer
            Return ax.Ticks.DefaultIfEmpty(0).Max(Function(t) TextWidth(t.ToString("G4")))
        End Function

        ''' <summary>Places the legends along their edges, splits the rest among the areas from top to bottom
        ''' and scales every axis to its data, so painting, HitTest and PixelPositionToValue agree.</summary>
        Friend Sub Arrange()
            Dim r As Rectangle = ClientRectangle
            Dim h As Integer = Font.Height
            LegendItems.Clear()
            For Each lg In Legends
                Dim items = Series.Where(Function(s) s.Enabled AndAlso s.IsVisibleInLegend AndAlso
                                             (s.Legend = lg.Name OrElse (s.Legend = "" AndAlso lg Is Legends(0)))).ToList
                If items.Count = 0 Then Continue For
                Dim vertical As Boolean = lg.Docking = Docking.Left OrElse lg.Docking = Docking.Right
                Dim stripW As Integer = If(vertical, items.Max(Function(s) TextWidth(s.Name)) + 40, r.Width)
                Dim x As Integer = 5, y As Integer = 5
                Dim boxes As New List(Of (Box As Rectangle, Series As Series))
                For Each s In items
                    Dim w As Integer = TextWidth(s.Name) + 30
                    If Not vertical AndAlso x > 5 AndAlso x + w > stripW Then x = 5 : y += h + 4
                    boxes.Add((New Rectangle(x, y, w, h + 2), s))
                    If vertical Then y += h + 4 Else x += w + 5
                Next
                Dim stripH As Integer = If(vertical, y, y + h + 6)
                Dim origin As Point
                Select Case lg.Docking
                    Case Docking.Top
                        origin = r.Location
                        r = Rectangle.FromLTRB(r.Left, r.Top + stripH, r.Right, r.Bottom)
                    Case Docking.Bottom
                        origin = New Point(r.Left, r.Bottom - stripH)
                        r.Height -= stripH
                    Case Docking.Left
                        origin = r.Location
                        r = Rectangle.FromLTRB(r.Left + stripW, r.Top, r.Right, r.Bottom)
                    Case Else
                        origin = New Point(r.Right - stripW, r.Top)
                        r.Width -= stripW
                End Select
                For Each b In boxes
                    b.Box.Offset(origin)
                    LegendItems.Add(b)
                Next
            Next
            For i = 0 To ChartAreas.Count - 1
                Dim a As ChartArea = ChartAreas(i)
                Dim ss = Shown(a)
                a.Box = New Rectangle(r.X, r.Y + r.Height * i \ ChartAreas.Count, r.Width, r.Height \ ChartAreas.Count)
                a.AxisX.Scale(ss.SelectMany(Function(s) s.Points.Select(Function(d) d.XValue)))
                a.AxisY.Scale(ss.Where(Function(s) s.YAxisType = AxisType.Primary).SelectMany(Function(s) s.Points.Select(Function(d) d.YValues(0))))
                a.AxisY2.Scale(ss.Where(Function(s) s.YAxisType = AxisType.Secondary).SelectMany(Function(s) s.Points.Select(Function(d) d.YValues(0))))
                a.HasY2 = ss.Any(Function(s) s.YAxisType = AxisType.Secondary) OrElse a.AxisY2.Title <> ""
                Dim left As Integer = a.Box.Left + If(a.AxisY.Title = "", 0, h + 2) + LabelWidth(a.AxisY) + 8
                Dim right As Integer = a.Box.Right - If(a.HasY2, If(a.AxisY2.Title = "", 0, h + 2) + LabelWidth(a.AxisY2) + 8, 15)
                Dim top As Integer = a.Box.Top + h
                Dim bottom As Integer = a.Box.Bottom - h - 8 - If(a.AxisX.Title = "", 0, h + 2)
                a.Plot = Rectangle.FromLTRB(left, top, Math.Max(left + 1, right), Math.Max(top + 1, bottom))
                a.AxisX.P0 = a.Plot.Left
                a.AxisX.P1 = a.Plot.Right
                For Each ax In {a.AxisY, a.AxisY2}
                    ax.P0 = a.Plot.Bottom
                    ax.P1 = a.Plot.Top
                Next
            Next
        End Sub

        Private Sub DrawText(g As Graphics, s As String, x As Single, y As Single, horizontal As StringAlignment, vertical As StringAlignment, Optional angle As Single = 0)
            Dim state = g.Save()
            g.TranslateTransform(x, y)
            g.RotateTransform(angle)
            Using f As New StringFormat With {.Alignment = horizontal, .LineAlignment = vertical}, b As New SolidBrush(ForeColor)
                g.DrawString(s, Font, b, 0, 0, f)
            End Using
            g.Restore(state)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Arrange()
            Dim g As Graphics = e.Graphics
            Dim h As Integer = Font.Height
            Dim near = StringAlignment.Near, mid = StringAlignment.Center, far = StringAlignment.Far
            For Each a In ChartAreas
                Dim p As Rectangle = a.Plot
                For Each t In a.AxisX.Ticks
                    g.DrawLine(Pens.Gainsboro, a.AxisX.ToPixel(t), p.Top, a.AxisX.ToPixel(t), p.Bottom)
                    DrawText(g, t.ToString("G4"), a.AxisX.ToPixel(t), p.Bottom + 3, mid, near)
                Next
                For Each t In a.AxisY.Ticks
                    g.DrawLine(Pens.Gainsboro, p.Left, a.AxisY.ToPixel(t), p.Right, a.AxisY.ToPixel(t))
                    DrawText(g, t.ToString("G4"), p.Left - 3, a.AxisY.ToPixel(t), far, mid)
                Next
                If a.HasY2 Then
                    For Each t In a.AxisY2.Ticks
                        DrawText(g, t.ToString("G4"), p.Right + 3, a.AxisY2.ToPixel(t), near, mid)
                    Next
                    DrawText(g, a.AxisY2.Title, a.Box.Right - h \ 2 - 1, (p.Top + p.Bottom) \ 2, mid, mid, 90)
                End If
                DrawText(g, a.AxisX.Title, (p.Left + p.Right) \ 2, p.Bottom + h + 6, mid, near)
                DrawText(g, a.AxisY.Title, a.Box.Left + h \ 2 + 1, (p.Top + p.Bottom) \ 2, mid, mid, -90)
                g.DrawRectangle(Pens.Gray, p)
                Dim state = g.Save()
                g.IntersectClip(Rectangle.Inflate(p, 1, 1))
                For Each s In Shown(a)
                    Dim ya As Axis = YAxisOf(s)
                    Dim pts = s.Points.Select(Function(d) New PointF(a.AxisX.ToPixel(d.XValue), ya.ToPixel(d.YValues(0)))).ToArray
                    ' Only the two point types and StepLine get their own drawing. Every other
                    ' chart type, such as columns, bars or areas, is drawn here as a plain
                    ' polyline, unlike the library, which draws each type in its own form.
                    If s.ChartType = SeriesChartType.Point OrElse s.ChartType = SeriesChartType.FastPoint Then
                        Using b As New SolidBrush(ColorOf(s))
                            For Each q In pts
                                g.FillEllipse(b, q.X - 3, q.Y - 3, 7, 7)
                            Next
                        End Using
                    ElseIf pts.Length > 1 AndAlso s.BorderWidth > 0 Then
                        If s.ChartType = SeriesChartType.StepLine Then
                            pts = pts.SelectMany(Function(q, k) If(k = 0, {q}, {New PointF(q.X, pts(k - 1).Y), q})).ToArray
                        End If
                        Using pen As New Pen(ColorOf(s), s.BorderWidth)
                            g.DrawLines(pen, pts)
                        End Using
                    End If
                Next
                g.Restore(state)
                For Each s In Shown(a)
                    For Each d In s.Points.Where(Function(v) v.Label <> "")
                        ' Each labelled point gets a white box with a gray border, clamped inside
                        ' the control's width. The library by default draws point labels with no
                        ' border or background.
                        Dim size As SizeF = g.MeasureString(d.Label, Font) + New SizeF(6, 0)
                        Dim x As Single = Math.Max(0, Math.Min(Width - size.Width - 1, a.AxisX.ToPixel(d.XValue) - size.Width / 2))
                        Dim box As New RectangleF(x, YAxisOf(s).ToPixel(d.YValues(0)) - size.Height - 4, size.Width, size.Height)
                        g.FillRectangle(Brushes.White, box)
                        g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
                        DrawText(g, d.Label, box.X + 3, box.Y, near, near)
                    Next
                Next
            Next
            For Each it In LegendItems
                Dim y As Integer = it.Box.Top + it.Box.Height \ 2
                Using pen As New Pen(ColorOf(it.Series), 3)
                    g.DrawLine(pen, it.Box.Left, y, it.Box.Left + 20, y)
                End Using
                DrawText(g, it.Series.Name, it.Box.Left + 25, y, near, mid)
            Next
        End Sub

        ''' <summary>A legend entry under (x, y), else the nearest shown point within 8 pixels.</summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            ' Only legend items and data points are reported, and a point counts when it lies
            ' within 8 pixels of (x, y). The library hit-tests the drawn shapes and also reports
            ' axes, plot areas, titles and other elements. In this stub, any position that hits
            ' none of these gives a result with default values.
            Arrange()
            For Each it In LegendItems
                If it.Box.Contains(x, y) Then Return New HitTestResult With {.ChartElementType = ChartElementType.LegendItem, .Series = it.Series}
            Next
            Dim result As New HitTestResult
            Dim best As Double = 8
            For Each a In ChartAreas
                For Each s In Shown(a)
                    For i = 0 To s.Points.Count - 1
                        Dim dx As Double = a.AxisX.ToPixel(s.Points(i).XValue) - x
                        Dim dy As Double = YAxisOf(s).ToPixel(s.Points(i).YValues(0)) - y
                        If Math.Sqrt(dx * dx + dy * dy) <= best Then
                            best = Math.Sqrt(dx * dx + dy * dy)
                            result = New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .Series = s, .PointIndex = i}
                        End If
                    Next
                Next
            Next
            Return result
        End Function

    End Class

End Namespace
