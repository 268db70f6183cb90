' Stand-in for the Windows Forms chart control, whose Mono copy throws NotImplementedException.
' It holds only what Form1 uses: it paints one chart area, its line series and a legend, maps
' pixels to axis values and finds the data point under the mouse.

Public Class Chart
    Inherits Control
    Implements ISupportInitialize

    Private Shared ReadOnly Palette() As Color = {Color.Gold, Color.LightGreen, Color.Orange, Color.Cyan}

    Public ReadOnly Property ChartAreas As New ChartAreaCollection(Me)
    Public ReadOnly Property Legends As New Collection(Of Legend)
    Public ReadOnly Property Series As New Collection(Of Series)

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    ''' <summary>No DataSource is bound to the chart itself, so binding only redraws it.</summary>
    Public Sub DataBind()
        Invalidate()
    End Sub

    ''' <summary>The data point whose marker holds (x, y), the series drawn last tried first.</summary>
    Public Function HitTest(x As Integer, y As Integer) As HitTestResult
        Dim result As New HitTestResult
        If ChartAreas.Count = 0 Then Return result
        For s As Integer = Series.Count - 1 To 0 Step -1
            Dim index As Integer = Series(s).MarkerIndexAt(ChartAreas(0), x, y)
            If index >= 0 Then
                result.ChartElementType = ChartElementType.DataPoint
                result.Series = Series(s)
                result.Object = Series(s).Points(index)
                result.PointIndex = index
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>The plot rectangle of the chart area, shared by painting and pixel mapping.</summary>
    Friend Function PlotRectangle() As RectangleF
        Return New RectangleF(50, 15, Math.Max(Width - 70, 1), Math.Max(Height - 80, 1))
    End Function

    Friend Function SeriesColor(index As Integer) As Color
        Return Palette(index Mod Palette.Length)
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        If ChartAreas.Count = 0 Then Return
        ChartAreas(0).Paint(e.Graphics, PlotRectangle())
        For i As Integer = 0 To Series.Count - 1
            Series(i).Paint(e.Graphics, ChartAreas(0), SeriesColor(i), Font)
        Next
        For Each legend As Legend In Legends
            legend.Paint(e.Graphics, Me)
        Next
    End Sub
End Class

Public Class ChartAreaCollection
    Inherits Collection(Of ChartArea)

    Private ReadOnly owner As Chart

    Friend Sub New(owner As Chart)
        Me.owner = owner
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As ChartArea)
        item.Chart = owner
        MyBase.InsertItem(index, item)
    End Sub
End Class

Public Class HitTestResult
    Public Property ChartElementType As ChartElementType
    Public Property [Object] As Object
    Public Property Series As Series
    Public Property PointIndex As Integer = -1
End Class

Public Enum ChartElementType
    [Nothing]
    DataPoint
End Enum

Public Enum SeriesChartType
    Line
End Enum

Public Enum MarkerStyle
    None
    Circle
End Enum

Public Enum Docking
    Bottom
End Enum

Public Enum DateTimeIntervalType
    Auto
End Enum

Public Enum IntervalAutoMode
    VariableCount
End Enum

Public Enum GradientStyle
    TopBottom
End Enum
