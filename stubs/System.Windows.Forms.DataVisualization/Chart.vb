' This project's replacement for the chart control of the assembly System.Windows.Forms.DataVisualization,
' which Mono lacks: only what Form1 uses, drawn plainly.

Namespace Charting

    ''' <summary>
    ''' A line chart: the first chart area with its axes, each series as a line through its points with
    ''' markers, and a legend below naming the series.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette() As Color = {Color.DeepSkyBlue, Color.Orange, Color.LimeGreen}

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PlaceAxes()
        End Sub

        ''' <summary>The series are bound through Points.DataBind, so only a repaint is left to do.</summary>
        Public Sub DataBind()
            Invalidate()
        End Sub

        ''' <summary>The point whose marker lies under the pixel (x, y); the series drawn last lies on top.</summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            For s = Series.Count - 1 To 0 Step -1
                Dim serie = Series(s)
                For i = 0 To serie.Points.Count - 1
                    Dim center = ChartAreas(0).PixelOf(serie.Points(i))
                    If (x - center.X) ^ 2 + (y - center.Y) ^ 2 <= (serie.MarkerSize / 2) ^ 2 Then
                        Return New HitTestResult With {.ChartElementType = ChartElementType.DataPoint,
                            .Object = serie.Points(i), .Series = serie, .PointIndex = i}
                    End If
                Next
            Next
            Return New HitTestResult
        End Function

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            PlaceAxes()
        End Sub

        ' The plot leaves room for the Y labels on the left and for the X labels and the legend below.
        Private Sub PlaceAxes()
            For Each area In ChartAreas
                area.AxisX.PixelAtMinimum = 60
                area.AxisX.PixelAtMaximum = Width - 20
                area.AxisY.PixelAtMinimum = Height - 55
                area.AxisY.PixelAtMaximum = 15
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim g = e.Graphics
            Dim area = ChartAreas(0)
            Dim plot = RectangleF.FromLTRB(area.AxisX.PixelAtMinimum, area.AxisY.PixelAtMaximum,
                                           area.AxisX.PixelAtMaximum, area.AxisY.PixelAtMinimum)
            Using back As New SolidBrush(area.BackColor)
                g.FillRectangle(back, plot)
            End Using
            DrawAxis(g, area.AxisX, New PointF(plot.Left, plot.Bottom), New PointF(plot.Right, plot.Bottom),
                     Function(px) New PointF(px, plot.Bottom + 4), New StringFormat With {.Alignment = StringAlignment.Center})
            DrawAxis(g, area.AxisY, New PointF(plot.Left, plot.Bottom), New PointF(plot.Left, plot.Top),
                     Function(py) New PointF(plot.Left - 4, py),
                     New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center})

            Dim above As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Far}
            For s = 0 To Series.Count - 1
                Dim serie = Series(s)
                Dim pixels = serie.Points.Select(Function(p) area.PixelOf(p)).ToArray()
                Dim size = serie.MarkerSize
                Using line As New Pen(Palette(s Mod Palette.Length), serie.BorderWidth),
                      fill As New SolidBrush(serie.MarkerColor),
                      border As New Pen(serie.MarkerBorderColor, serie.MarkerBorderWidth),
                      label As New SolidBrush(serie.LabelForeColor)
                    If pixels.Length > 1 Then g.DrawLines(line, pixels)
                    For i = 0 To pixels.Length - 1
                        Dim marker As New RectangleF(pixels(i).X - size / 2, pixels(i).Y - size / 2, size, size)
                        g.FillEllipse(fill, marker)
                        g.DrawEllipse(border, marker)
                        If serie.Points(i).IsValueShownAsLabel Then
                            g.DrawString(serie.Points(i).YValues(0).ToString(), Font, label, pixels(i).X, marker.Top, above)
                        End If
                    Next
                End Using
            Next
            If Legends.Count > 0 Then DrawLegend(g, Legends(0))
        End Sub

        ' Draws the axis line and a label at each interval; labelAt places the label of an axis pixel.
        Private Shared Sub DrawAxis(g As Graphics, axis As Axis, lineStart As PointF, lineEnd As PointF,
                                    labelAt As Func(Of Single, PointF), format As StringFormat)
            Using line As New Pen(axis.LineColor), label As New SolidBrush(axis.LabelStyle.ForeColor)
                g.DrawLine(line, lineStart, lineEnd)
                Dim stepSize = If(axis.Interval > 0, axis.Interval, (axis.Maximum - axis.Minimum) / 5)
                For value = axis.Minimum To axis.Maximum + stepSize / 2 Step stepSize
                    g.DrawString(value.ToString("0.##"), axis.LabelStyle.Font, label, labelAt(axis.ValueToPixel(value)), format)
                Next
            End Using
        End Sub

        ' One row at the bottom, centred: a stroke of each series' line colour and its name.
        Private Sub DrawLegend(g As Graphics, legend As Legend)
            Dim widths = Series.Select(Function(serie) 34 + g.MeasureString(serie.Name, Font).Width).ToArray()
            Dim x = (Width - widths.Sum()) / 2
            Dim y = Height - 24
            Using back As New SolidBrush(legend.BackColor), text As New SolidBrush(legend.ForeColor)
                g.FillRectangle(back, x, y, widths.Sum(), 20)
                For s = 0 To Series.Count - 1
                    Using stroke As New Pen(Palette(s Mod Palette.Length), 3)
                        g.DrawLine(stroke, x + 4, y + 10, x + 22, y + 10)
                    End Using
                    g.DrawString(Series(s).Name, Font, text, x + 26, y + 3)
                    x += widths(s)
                Next
            End Using
        End Sub

    End Class

End Namespace
