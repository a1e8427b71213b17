' Stand-in for Microsoft's chart control, System.Windows.Forms.DataVisualization.Charting.Chart
' (assembly System.Windows.Forms.DataVisualization), whose Mono build is an unimplemented shell.
' Only what the program's designers and code use: the Chart control with its chart areas,
' series, legends and titles, painted plainly (lines, columns, axis labels, legend, titles).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _chartAreas As ChartNamedElementCollection(Of ChartArea)
        Private ReadOnly _series As ChartNamedElementCollection(Of Series)
        Private ReadOnly _legends As ChartNamedElementCollection(Of Legend)
        Private ReadOnly _titles As ChartNamedElementCollection(Of Title)

        Public Sub New()
            _chartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            _series = New ChartNamedElementCollection(Of Series)(Me)
            _legends = New ChartNamedElementCollection(Of Legend)(Me)
            _titles = New ChartNamedElementCollection(Of Title)(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
            Get
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
            Get
                Return _series
            End Get
        End Property

        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
            Get
                Return _legends
            End Get
        End Property

        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
            Get
                Return _titles
            End Get
        End Property

        Public Property BackImageWrapMode As ChartImageWrapMode = ChartImageWrapMode.Tile

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim bounds As RectangleF = New RectangleF(2, 2, ClientSize.Width - 4, ClientSize.Height - 4)

            ' Titles are docked at the top, one line each.
            For Each t As Title In _titles
                ' Every title here uses the chart's own Font and ForeColor and is always placed at
                ' the top. The library's Title class has its own Font, ForeColor and Docking
                ' settings, which this stub does not read.
                Dim size As SizeF = g.MeasureString(t.Text, Font)
                Using brush As New SolidBrush(ForeColor)
                    g.DrawString(t.Text, Font, brush, bounds.Left + (bounds.Width - size.Width) / 2, bounds.Top)
                End Using
                bounds.Y += size.Height + 2
                bounds.Height -= size.Height + 2
            Next

            ' Legends are docked at the right, listing the series that name them.
            For Each l As Legend In _legends
                Dim entries As New List(Of Series)
                For Each s As Series In _series
                    If s.Legend = l.Name AndAlso s.IsVisibleInLegend Then entries.Add(s)
                Next
                If entries.Count = 0 Then Continue For
                Dim lineHeight As Single = Font.GetHeight(g) + 2
                Dim textWidth As Single = 0
                For Each s As Series In entries
                    textWidth = Math.Max(textWidth, g.MeasureString(s.LegendEntryText, Font).Width)
                Next
                Dim box As New RectangleF(bounds.Right - textWidth - 22, bounds.Top, textWidth + 22, lineHeight * entries.Count + 4)
                Dim y As Single = box.Top + 2
                For Each s As Series In entries
                    Using brush As New SolidBrush(s.Color)
                        g.FillRectangle(brush, box.Left + 3, y + lineHeight / 2 - 4, 12, 8)
                    End Using
                    Using brush As New SolidBrush(ForeColor)
                        g.DrawString(s.LegendEntryText, Font, brush, box.Left + 18, y)
                    End Using
                    y += lineHeight
                Next
                If Not l.BorderColor.IsEmpty Then
                    Using pen As New Pen(l.BorderColor)
                        g.DrawRectangle(pen, box.Left, box.Top, box.Width - 1, box.Height - 1)
                    End Using
                End If
                bounds.Width -= box.Width + 2
            Next

            ' Chart areas are stacked from top to bottom.
            If _chartAreas.Count = 0 Then Return
            Dim areaHeight As Single = bounds.Height / _chartAreas.Count
            For i As Integer = 0 To _chartAreas.Count - 1
                PaintArea(g, _chartAreas(i), New RectangleF(bounds.Left, bounds.Top + i * areaHeight, bounds.Width, areaHeight))
            Next
        End Sub

        Private Sub PaintArea(ByVal g As Graphics, ByVal area As ChartArea, ByVal rect As RectangleF)
            Dim areaSeries As New List(Of Series)
            For Each s As Series In _series
                If s.ChartArea = area.Name OrElse (s.ChartArea = "" AndAlso area Is _chartAreas(0)) Then areaSeries.Add(s)
            Next

            ' X values given as text (categories) are plotted by their position in the series.
            Dim indexed As Boolean = False
            Dim pointCount As Integer = 0
            Dim columnCount As Integer = 0
            Dim xMin As Double = Double.MaxValue, xMax As Double = Double.MinValue
            Dim yMin As Double = Double.MaxValue, yMax As Double = Double.MinValue
            For Each s As Series In areaSeries
                If s.ChartType = SeriesChartType.Column Then columnCount += 1
                pointCount = Math.Max(pointCount, s.Points.Count)
                For Each p As DataPoint In s.Points
                    If p.AxisLabel <> "" Then indexed = True
                    xMin = Math.Min(xMin, p.XValue) : xMax = Math.Max(xMax, p.XValue)
                    If Not Double.IsNaN(p.YValues(0)) Then yMin = Math.Min(yMin, p.YValues(0)) : yMax = Math.Max(yMax, p.YValues(0))
                Next
            Next
            If indexed Then xMin = 0.5 : xMax = pointCount + 0.5
            If xMin > xMax Then xMin = 0 : xMax = 1
            If yMin > yMax Then yMin = 0 : yMax = 1
            If columnCount > 0 Then yMin = Math.Min(yMin, 0) : yMax = Math.Max(yMax, 0)
            Dim xRange As Double() = area.AxisX.Range(xMin, xMax, Not indexed)
            Dim yRange As Double() = area.AxisY.Range(yMin, yMax, True)
            xMin = xRange(0) : xMax = xRange(1)
            yMin = yRange(0) : yMax = yRange(1)

            ' Axis labels: text per category, or evenly spaced values.
            Dim yTicks As List(Of Double) = Axis.Ticks(yMin, yMax)
            Dim xTicks As List(Of Double)
            Dim xLabels As New List(Of String)
            If indexed Then
                xTicks = New List(Of Double)
                For i As Integer = 0 To pointCount - 1
                    xTicks.Add(i + 1)
                    Dim text As String = ""
                    For Each s As Series In areaSeries
                        If i < s.Points.Count Then text = s.Points(i).AxisLabel : Exit For
                    Next
                    xLabels.Add(text)
                Next
            Else
                xTicks = Axis.Ticks(xMin, xMax)
                For Each x As Double In xTicks
                    xLabels.Add(Axis.FormatValue(x, area.AxisX.LabelStyle.Format))
                Next
            End If
            Dim yLabels As New List(Of String)
            For Each y As Double In yTicks
                yLabels.Add(Axis.FormatValue(y, area.AxisY.LabelStyle.Format))
            Next

            Dim plot As RectangleF = rect
            plot.Inflate(-4, -4)
            Dim showX As Boolean = area.AxisX.Enabled <> AxisEnabled.False
            Dim showY As Boolean = area.AxisY.Enabled <> AxisEnabled.False
            If showY Then
                Dim width As Single = 0
                For Each text As String In yLabels
                    width = Math.Max(width, g.MeasureString(text, Font).Width)
                Next
                plot.X += width + 4 : plot.Width -= width + 4
            End If
            If showX Then
                Dim height As Single = 0
                For Each text As String In xLabels
                    Dim size As SizeF = g.MeasureString(text, Font)
                    height = Math.Max(height, If(area.AxisX.LabelStyle.Angle <> 0, size.Width, size.Height))
                Next
                plot.Height -= height + 4
            End If
            If plot.Width < 1 OrElse plot.Height < 1 Then Return

            Dim toX As Func(Of Double, Single) = Function(x) CSng(If(area.AxisX.IsReversed, plot.Right - (x - xMin) / (xMax - xMin) * plot.Width, plot.Left + (x - xMin) / (xMax - xMin) * plot.Width))
            Dim toY As Func(Of Double, Single) = Function(y) CSng(If(area.AxisY.IsReversed, plot.Top + (y - yMin) / (yMax - yMin) * plot.Height, plot.Bottom - (y - yMin) / (yMax - yMin) * plot.Height))

            Using textBrush As New SolidBrush(ForeColor)
                If showY Then
                    Using gridPen As Pen = area.AxisY.MajorGrid.CreatePen()
                        For i As Integer = 0 To yTicks.Count - 1
                            Dim y As Single = toY(yTicks(i))
                            If area.AxisY.MajorGrid.Enabled Then g.DrawLine(gridPen, plot.Left, y, plot.Right, y)
                            Dim size As SizeF = g.MeasureString(yLabels(i), Font)
                            g.DrawString(yLabels(i), Font, textBrush, plot.Left - size.Width - 2, y - size.Height / 2)
                        Next
                    End Using
                    Using axisPen As New Pen(area.AxisY.LineColor)
                        g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                    End Using
                End If
                If showX Then
                    Using gridPen As Pen = area.AxisX.MajorGrid.CreatePen()
                        For i As Integer = 0 To xTicks.Count - 1
                            Dim x As Single = toX(xTicks(i))
                            If area.AxisX.MajorGrid.Enabled Then g.DrawLine(gridPen, x, plot.Top, x, plot.Bottom)
                            Dim size As SizeF = g.MeasureString(xLabels(i), Font)
                            If area.AxisX.LabelStyle.Angle <> 0 Then
                                Dim state As GraphicsState = g.Save()
                                g.TranslateTransform(x, plot.Bottom + 2)
                                g.RotateTransform(area.AxisX.LabelStyle.Angle)
                                g.DrawString(xLabels(i), Font, textBrush, -size.Width, -size.Height / 2)
                                g.Restore(state)
                            Else
                                g.DrawString(xLabels(i), Font, textBrush, x - size.Width / 2, plot.Bottom + 2)
                            End If
                        Next
                    End Using
                    Using axisPen As New Pen(area.AxisX.LineColor)
                        g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                    End Using
                End If
            End Using

            ' Series: lines joining their points, columns side by side within each category.
            Dim columnIndex As Integer = 0
            Dim slot As Single = CSng(plot.Width / Math.Max(1, (xMax - xMin)))
            Dim barWidth As Single = slot * 0.8F / Math.Max(1, columnCount)
            For Each s As Series In areaSeries
                Dim positions As New List(Of PointF)
                For i As Integer = 0 To s.Points.Count - 1
                    Dim p As DataPoint = s.Points(i)
                    If Not Double.IsNaN(p.YValues(0)) Then positions.Add(New PointF(toX(If(indexed, i + 1, p.XValue)), toY(p.YValues(0))))
                Next
                g.SetClip(plot)
                ' In this stub, any series that is not a Line is painted as columns. A Point, Bar
                ' or Pie series, for example, comes out as vertical bars. The library instead
                ' draws each chart type in its own way.
                If s.ChartType = SeriesChartType.Line Then
                    Using pen As New Pen(s.Color)
                        If positions.Count > 1 Then g.DrawLines(pen, positions.ToArray())
                        If positions.Count = 1 Then g.DrawRectangle(pen, positions(0).X - 1, positions(0).Y - 1, 2, 2)
                    End Using
                Else
                    Dim baseY As Single = toY(Math.Max(yMin, Math.Min(yMax, 0)))
                    ' Only the DiagonalCross hatch style is honoured in this stub, and every other
                    ' hatch style is filled with a solid colour. The library draws each
                    ' ChartHatchStyle as its own pattern.
                    Using fill As Brush = If(s.BackHatchStyle = ChartHatchStyle.DiagonalCross, CType(New HatchBrush(HatchStyle.DiagonalCross, s.BackSecondaryColor, s.Color), Brush), New SolidBrush(s.Color)),
                          border As New Pen(If(s.BorderColor.IsEmpty, s.Color, s.BorderColor))
                        For Each pos As PointF In positions
                            Dim bar As New RectangleF(pos.X - slot * 0.4F + columnIndex * barWidth, Math.Min(pos.Y, baseY), barWidth, Math.Abs(baseY - pos.Y))
                            g.FillRectangle(fill, bar)
                            g.DrawRectangle(border, bar.X, bar.Y, bar.Width, bar.Height)
                        Next
                    End Using
                End If
                g.ResetClip()

                ' Point labels, written from the top of each point (upwards when rotated).
                If s.IsValueShownAsLabel OrElse s.Label <> "" Then
                    Using brush As New SolidBrush(If(s.LabelForeColor.IsEmpty, ForeColor, s.LabelForeColor))
                        Dim n As Integer = 0
                        For i As Integer = 0 To s.Points.Count - 1
                            If Double.IsNaN(s.Points(i).YValues(0)) Then Continue For
                            Dim pos As PointF = positions(n)
                            n += 1
                            If s.ChartType = SeriesChartType.Column Then pos.X += -slot * 0.4F + (columnIndex + 0.5F) * barWidth
                            Dim text As String = s.PointLabel(s.Points(i).YValues(0))
                            Dim size As SizeF = g.MeasureString(text, Font)
                            Dim state As GraphicsState = g.Save()
                            g.TranslateTransform(pos.X, pos.Y - 2)
                            g.RotateTransform(s.LabelAngle)
                            If s.LabelAngle <> 0 Then
                                g.DrawString(text, Font, brush, 0, -size.Height / 2)
                            Else
                                g.DrawString(text, Font, brush, -size.Width / 2, -size.Height)
                            End If
                            g.Restore(state)
                        Next
                    End Using
                End If
                If s.ChartType = SeriesChartType.Column Then columnIndex += 1
            Next
        End Sub

    End Class

    ''' <summary>Base of the elements that the chart's collections find by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Property Chart As Chart
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property

        ''' <summary>
        ''' This stub adds an element whose name is already in the collection and gives no error.
        ''' The Item lookup then returns the first element with that name. The library instead
        ''' throws an ArgumentException when an element with an existing name is added.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Chart = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub
    End Class

End Namespace
