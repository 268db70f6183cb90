' Stand-in for the chart control's elements (chart area, axes, series, data points, legend),
' holding only the members that Form1 and its designer use. Each paints itself for Chart.

Public Class ChartArea
    Friend Property Chart As Chart
    Public ReadOnly Property AxisX As Axis
    Public ReadOnly Property AxisY As Axis
    Public ReadOnly Property AxisX2 As Axis
    Public ReadOnly Property AxisY2 As Axis
    Public Property BackColor As Color
    Public Property BackGradientStyle As GradientStyle
    Public Property BackSecondaryColor As Color
    Public Property BorderColor As Color
    Public Property Name As String

    Public Sub New()
        AxisX = New Axis(Me, True)
        AxisY = New Axis(Me, False)
        AxisX2 = New Axis(Me, True)
        AxisY2 = New Axis(Me, False)
    End Sub

    ''' <summary>The plot rectangle shades from BackColor at the top to BackSecondaryColor at the bottom.</summary>
    Friend Sub Paint(g As Graphics, plot As RectangleF)
        ' BackGradientStyle is ignored and the gradient is always drawn. The real chart area fills
        ' with BackColor alone unless a gradient style is set.
        Using back As New LinearGradientBrush(plot, BackColor, BackSecondaryColor, LinearGradientMode.Vertical), border As New Pen(BorderColor)
            g.FillRectangle(back, plot)
            g.DrawRectangle(border, plot.X, plot.Y, plot.Width, plot.Height)
        End Using
        AxisX.Paint(g, plot)
        AxisY.Paint(g, plot)
    End Sub
End Class

Public Class Axis
    Private ReadOnly area As ChartArea
    Private ReadOnly horizontal As Boolean

    Public Property Interval As Double
    Public Property IsLabelAutoFit As Boolean = True
    Public Property LabelStyle As New LabelStyle
    Public Property LineColor As Color = Color.Black
    ''' <summary>
    ''' This stub draws no grid lines, while the real chart draws the major grid by default.
    ''' </summary>
    Public Property MajorGrid As New Grid
    Public Property MajorTickMark As New TickMark
    ''' <summary>
    ''' Minimum and Maximum start at 0 here and are never worked out from the points. In the real
    ''' Axis, the default NaN makes the chart scale itself.
    ''' </summary>
    Public Property Maximum As Double
    Public Property Minimum As Double
    Public Property ScaleBreakStyle As New AxisScaleBreakStyle
    Public Property TitleForeColor As Color = Color.Black
    Public Property IntervalAutoMode As IntervalAutoMode

    Friend Sub New(area As ChartArea, horizontal As Boolean)
        Me.area = area
        Me.horizontal = horizontal
    End Sub

    ''' <summary>The value at a pixel of the chart (y grows downwards), not clamped to Minimum..Maximum.</summary>
    Public Function PixelPositionToValue(position As Double) As Double
        Dim plot As RectangleF = area.Chart.PlotRectangle()
        If horizontal Then Return Minimum + (position - plot.Left) / plot.Width * (Maximum - Minimum)
        Return Minimum + (plot.Bottom - position) / plot.Height * (Maximum - Minimum)
    End Function

    Friend Function ValueToPixelPosition(value As Double) As Single
        Dim plot As RectangleF = area.Chart.PlotRectangle()
        Dim share As Double = (value - Minimum) / (Maximum - Minimum)
        If horizontal Then Return CSng(plot.Left + share * plot.Width)
        Return CSng(plot.Bottom - share * plot.Height)
    End Function

    ''' <summary>Labels every Interval, or at an even step of about a tenth of the range.</summary>
    Private Function LabelStep() As Double
        If Interval > 0 Then Return Interval
        Dim rough As Double = (Maximum - Minimum) / 10
        Dim unit As Double = Math.Pow(10, Math.Floor(Math.Log10(rough)))
        For Each factor As Double In {1, 2, 5}
            If factor * unit >= rough Then Return factor * unit
        Next
        Return 10 * unit
    End Function

    Friend Sub Paint(g As Graphics, plot As RectangleF)
        Dim stepValue As Double = LabelStep()
        Using line As New Pen(LineColor), text As New SolidBrush(LabelStyle.ForeColor)
            If horizontal Then
                g.DrawLine(line, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            Else
                g.DrawLine(line, plot.Left, plot.Top, plot.Left, plot.Bottom)
            End If
            For i As Integer = 0 To CInt(Math.Floor((Maximum - Minimum) / stepValue + 0.000001))
                Dim value As Double = Minimum + i * stepValue
                Dim label As String = value.ToString()
                Dim size As SizeF = g.MeasureString(label, LabelStyle.Font)
                Dim pixel As Single = ValueToPixelPosition(value)
                If horizontal Then
                    g.DrawLine(line, pixel, plot.Bottom, pixel, plot.Bottom + 4)
                    g.DrawString(label, LabelStyle.Font, text, pixel - size.Width / 2, plot.Bottom + 5)
                Else
                    g.DrawLine(line, plot.Left - 4, pixel, plot.Left, pixel)
                    g.DrawString(label, LabelStyle.Font, text, plot.Left - 5 - size.Width, pixel - size.Height / 2)
                End If
            Next
        End Using
    End Sub
End Class

Public Class LabelStyle
    Public Property Font As Font = SystemFonts.DefaultFont
    Public Property ForeColor As Color = Color.Black
End Class

Public Class Grid
    Public Property IntervalType As DateTimeIntervalType
End Class

Public Class TickMark
    Inherits Grid
End Class

Public Class AxisScaleBreakStyle
    Public Property LineColor As Color
End Class

Public Class Series
    Public Property BorderWidth As Integer = 1
    Public Property ChartArea As String
    Public Property ChartType As SeriesChartType
    Public Property LabelForeColor As Color = Color.Black
    Public Property Legend As String
    Public Property MarkerBorderColor As Color
    Public Property MarkerBorderWidth As Integer = 1
    Public Property MarkerColor As Color
    Public Property MarkerSize As Integer = 5
    Public Property MarkerStyle As MarkerStyle
    Public Property Name As String
    Public Property XValueMember As String
    Public Property YValueMembers As String
    Public ReadOnly Property Points As New DataPointCollection

    Private Function Centre(area As ChartArea, index As Integer) As PointF
        Return New PointF(area.AxisX.ValueToPixelPosition(Points(index).XValue), area.AxisY.ValueToPixelPosition(Points(index).YValues(0)))
    End Function

    ''' <summary>The index of the point whose marker holds (x, y), the last drawn first; else -1.</summary>
    Friend Function MarkerIndexAt(area As ChartArea, x As Integer, y As Integer) As Integer
        For i As Integer = Points.Count - 1 To 0 Step -1
            Dim c As PointF = Centre(area, i)
            If (x - c.X) ^ 2 + (y - c.Y) ^ 2 <= (MarkerSize / 2) ^ 2 Then Return i
        Next
        Return -1
    End Function

    ''' <summary>A line joining the points in order, a marker on each, and the values shown as labels.</summary>
    Friend Sub Paint(g As Graphics, area As ChartArea, lineColor As Color, font As Font)
        ' ChartType is ignored and every series is drawn as a line. The real Series draws
        ' according to its ChartType.
        Dim centres(Points.Count - 1) As PointF
        For i As Integer = 0 To Points.Count - 1
            centres(i) = Centre(area, i)
        Next
        If Points.Count > 1 Then
            Using line As New Pen(lineColor, BorderWidth)
                g.DrawLines(line, centres)
            End Using
        End If
        Using fill As New SolidBrush(MarkerColor), border As New Pen(MarkerBorderColor, MarkerBorderWidth), text As New SolidBrush(LabelForeColor)
            For i As Integer = 0 To Points.Count - 1
                Dim c As PointF = centres(i)
                Dim box As New RectangleF(c.X - MarkerSize / 2.0F, c.Y - MarkerSize / 2.0F, MarkerSize, MarkerSize)
                If MarkerStyle = MarkerStyle.Circle Then
                    g.FillEllipse(fill, box)
                    g.DrawEllipse(border, box)
                End If
                If Points(i).IsValueShownAsLabel Then
                    g.DrawString(Points(i).YValues(0).ToString(), font, text, box.Right, box.Top - font.Height)
                End If
            Next
        End Using
    End Sub
End Class

Public Class DataPoint
    Public Property XValue As Double
    Public Property YValues As Double() = {0.0}
    Public Property IsValueShownAsLabel As Boolean
End Class

Public Class DataPointCollection
    Inherits Collection(Of DataPoint)

    ''' <summary>Replaces the points with one for each item of dataSource, reading its fields by name.</summary>
    Public Sub DataBind(dataSource As Object, xField As String, yFields As String, otherFields As String)
        Clear()
        For Each item As Object In CType(dataSource, IEnumerable)
            Dim fields As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
            Dim point As New DataPoint
            point.XValue = Convert.ToDouble(fields(xField).GetValue(item))
            ' Only one Y field is read and otherFields is ignored. The real DataBind takes a
            ' comma-separated list of Y fields and also binds the other fields.
            point.YValues(0) = Convert.ToDouble(fields(yFields).GetValue(item))
            Add(point)
        Next
    End Sub
End Class

Public Class Legend
    Public Property BackColor As Color
    Public Property ForeColor As Color = Color.Black
    Public Property Name As String
    Public Property Docking As Docking
    Public Property Alignment As StringAlignment

    ''' <summary>Docked at the bottom of the chart and centred: each series' line colour, then its name.</summary>
    Friend Sub Paint(g As Graphics, chart As Chart)
        Const swatch As Integer = 24, gap As Integer = 12
        Dim font As Font = chart.Font
        Dim entries(chart.Series.Count - 1) As Single
        Dim width As Single = gap
        For i As Integer = 0 To chart.Series.Count - 1
            entries(i) = swatch + 4 + g.MeasureString(chart.Series(i).Name, font).Width + gap
            width += entries(i)
        Next
        ' Docking and Alignment are ignored, and the legend always sits centred at the bottom. The
        ' real Legend is placed according to them.
        Dim box As New RectangleF((chart.Width - width) / 2, chart.Height - font.Height - 14, width, font.Height + 8)
        Using back As New SolidBrush(BackColor), text As New SolidBrush(ForeColor)
            g.FillRectangle(back, box)
            Dim x As Single = box.Left + gap
            For i As Integer = 0 To chart.Series.Count - 1
                Using line As New Pen(chart.SeriesColor(i), 2)
                    g.DrawLine(line, x, box.Top + box.Height / 2, x + swatch, box.Top + box.Height / 2)
                End Using
                g.DrawString(chart.Series(i).Name, font, text, x + swatch + 4, box.Top + 4)
                x += entries(i)
            Next
        End Using
    End Sub
End Class
