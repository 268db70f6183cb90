''' <summary>
''' Each test shows Form1 as the program does, raises the chart's mouse events at the pixels of
''' points and reads the form's controls. The tests of one class run one at a time.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the class, and so a new Form1, for each test and calls
    ''' Dispose after it. No test sees the form, points or lists that another test left behind.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches every nested control by name. With no match, indexing the empty result throws, and
    ''' a control of another type fails the CType, so a renamed control fails the test at once.
    ''' </summary>
    Private Function Find(Of T As Control)(name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Showing the form raises its Load event the first time, and the tests read the chart and
    ''' fields only after that, so each test calls this before anything else.
    ''' </summary>
    Private Function Start() As Chart
        form.Show()
        Return Find(Of Chart)("Chart1")
    End Function

    ''' <summary>
    ''' The mouse handlers are Protected on Control, so they are reached by reflection. Invoke
    ''' dispatches virtually, so an override on the chart runs, and the event is raised directly,
    ''' without real mouse input. The handler name must match an On* method of Control, or GetMethod
    ''' returns Nothing and Invoke fails.
    ''' </summary>
    Private Shared Sub Raise(chart As Chart, handler As String, button As MouseButtons, at As Point)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(chart, {New MouseEventArgs(button, 1, at.X, at.Y, 0)})
    End Sub

    ''' <summary>The pixel of a value, inverting the chart's linear pixel-to-value mapping.</summary>
    Private Shared Function PixelOf(chart As Chart, x As Double, y As Double) As Point
        Dim area As ChartArea = chart.ChartAreas(0)
        Return New Point(CInt(Invert(AddressOf area.AxisX.PixelPositionToValue, x)), CInt(Invert(AddressOf area.AxisY.PixelPositionToValue, y)))
    End Function

    ''' <summary>
    ''' PixelPositionToValue is linear, value = a + b·pixel, so toValue(0) gives a and toValue(1000)
    ''' − toValue(0) gives 1000·b. Solving gives pixel = (value − a) / b. For example, with
    ''' toValue(0) = −5 and toValue(1000) = 95, value 11 gives 16 / 100 · 1000 = 160.
    ''' </summary>
    Private Shared Function Invert(toValue As Func(Of Double, Double), value As Double) As Double
        Return (value - toValue(0)) / (toValue(1000) - toValue(0)) * 1000
    End Function

    ''' <summary>
    ''' The press lands on the point's own pixel so that the chart's hit test finds it. The button
    ''' stays down, so the move drags the point, and nothing is released.
    ''' </summary>
    Private Shared Sub PressAndDrag(chart As Chart, row As Integer, target As Point, Optional series As Integer = 0)
        Dim point As DataPoint = chart.Series(series).Points(row)
        Raise(chart, "OnMouseDown", MouseButtons.Left, PixelOf(chart, point.XValue, point.YValues(0)))
        Raise(chart, "OnMouseMove", MouseButtons.Left, target)
    End Sub

    ''' <summary>Drags a point of a series (Canal A by default) to target, releases it and right-clicks there.</summary>
    Private Shared Function DropAt(chart As Chart, row As Integer, target As Point, Optional series As Integer = 0) As DataPoint
        PressAndDrag(chart, row, target, series)
        Raise(chart, "OnMouseUp", MouseButtons.Left, target)
        Raise(chart, "OnMouseDown", MouseButtons.Right, target)
        Raise(chart, "OnMouseUp", MouseButtons.Right, target)
        Return chart.Series(series).Points(row)
    End Function

    <Fact>
    Public Sub StartDrawsTheFieldsOfBothChannels()
        Dim chart As Chart = Start()
        Assert.Equal("Canal A", chart.Series(0).Name)
        Assert.Equal("Canal B", chart.Series(1).Name)
        For Each channel As String In {"A", "B"}
            Dim points As DataPointCollection = chart.Series(If(channel = "A", 0, 1)).Points
            Assert.Equal(10, points.Count)
            For n As Integer = 1 To 10
                Assert.Equal(CDbl(Find(Of TextBox)($"ParaH{n}_C{channel}").Text), points(n - 1).XValue)
                Assert.Equal(CDbl(Find(Of TextBox)($"txt_valeur{n}C{channel}").Text), points(n - 1).YValues(0))
            Next
            Assert.Equal(10, Find(Of ListBox)("ListBox" & channel).Items.Count)
        Next
        Assert.Equal({11.0, 1300.0}, {chart.Series(0).Points(2).XValue, chart.Series(0).Points(2).YValues(0)})
        Assert.Equal("0", Find(Of TextBox)("txtIndexA").Text)
    End Sub

    <Fact>
    Public Sub PressPicksOnlyAPointUnderTheMouse()
        Dim chart As Chart = Start()
        Raise(chart, "OnMouseDown", MouseButtons.Left, PixelOf(chart, 11, 1300))
        Assert.True(chart.Series(0).Points(2).IsValueShownAsLabel)

        ' A press away from point 2 must drop the earlier pick. If point 2 were still held, the
        ' move to (12, 2000) would change it.
        Raise(chart, "OnMouseDown", MouseButtons.Left, PixelOf(chart, 22, 3000))
        Raise(chart, "OnMouseMove", MouseButtons.Left, PixelOf(chart, 12, 2000))
        Assert.Equal({11.0, 1300.0}, {chart.Series(0).Points(2).XValue, chart.Series(0).Points(2).YValues(0)})
    End Sub

    <Fact>
    Public Sub DragMovesThePointToTheRoundedValueWithinTheAxes()
        Dim chart As Chart = Start()
        Dim target As Point = PixelOf(chart, 12.3, 1850)
        PressAndDrag(chart, 2, target)
        ' CInt in PixelOf rounds the target to a whole pixel, which shifts it by up to half a
        ' pixel. So the expected values are read back from that pixel and rounded, not taken as
        ' 12.3 and 1850.
        Dim x As Double = Math.Round(chart.ChartAreas(0).AxisX.PixelPositionToValue(target.X))
        Dim y As Double = Math.Round(chart.ChartAreas(0).AxisY.PixelPositionToValue(target.Y))
        Dim point As DataPoint = chart.Series(0).Points(2)
        Assert.Equal({x, y}, {point.XValue, point.YValues(0)})
        Assert.Equal(New PointF(13, 1300), Find(Of ListBox)("ListBoxB").Items(2))
        Assert.Equal("A", Find(Of Label)("Label11").Text)
        Assert.Equal("2", Find(Of TextBox)("txtIndexA").Text)

        ' The same DataPoint object is read again. A drag past the axes is clamped: (30, 5000)
        ' gives 24 and 4095, and (−3, −500) gives 0 and 0.
        Raise(chart, "OnMouseMove", MouseButtons.Left, PixelOf(chart, 30, 5000))
        Assert.Equal({24.0, 4095.0}, {point.XValue, point.YValues(0)})
        Raise(chart, "OnMouseMove", MouseButtons.Left, PixelOf(chart, -3, -500))
        Assert.Equal({0.0, 0.0}, {point.XValue, point.YValues(0)})
    End Sub

    <Fact>
    Public Sub RightClickDropsThePointIntoTheListOfItsChannel()
        Dim chart As Chart = Start()
        Dim point As DataPoint = DropAt(chart, 2, PixelOf(chart, 12, 1850))
        Assert.False(point.IsValueShownAsLabel)
        Dim dropped As New PointF(point.XValue, point.YValues(0))
        Assert.Equal(dropped, Find(Of ListBox)("ListBoxA").Items(2))

        Dim pointB As DataPoint = DropAt(chart, 2, PixelOf(chart, 13, 2000), 1)
        Assert.False(pointB.IsValueShownAsLabel)
        ' The pixel rounding in PixelOf moves the dropped value slightly, so Y is checked within
        ' 50 of 2000 rather than exactly.
        Assert.InRange(pointB.YValues(0), 1950, 2050)
        Assert.Equal(New PointF(pointB.XValue, pointB.YValues(0)), Find(Of ListBox)("ListBoxB").Items(2))
        ' Dropping Canal B's point must leave Canal A's list row and Canal A's point as they were
        ' after their own drop.
        Assert.Equal(dropped, Find(Of ListBox)("ListBoxA").Items(2))
        Assert.Equal(dropped, New PointF(point.XValue, point.YValues(0)))
    End Sub

    <Fact>
    Public Sub TimerCopiesTheDroppedPointIntoItsFields()
        Dim chart As Chart = Start()
        Dim point As DataPoint = DropAt(chart, 3, PixelOf(chart, 12, 2000))
        Dim fieldX As TextBox = Find(Of TextBox)("ParaH4_CA")
        ' The copy into the fields happens on a timer tick. The ticks arrive only through the
        ' message loop, so DoEvents pumps it until the field matches or five seconds pass, and
        ' then the assertion reports the mismatch.
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' ToString uses the current culture, so the field is expected to hold the value in that
        ' same format.
        Do While fieldX.Text <> point.XValue.ToString() AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        Loop
        Assert.Equal(point.XValue.ToString(), fieldX.Text)
        Assert.Equal(point.YValues(0).ToString(), Find(Of TextBox)("txt_valeur4CA").Text)
    End Sub

    <Fact>
    Public Sub ChoosingARowInListAShowsIt()
        Start()
        ' Setting SelectedIndex raises SelectedIndexChanged at once, so the fields can be read on
        ' the next line without pumping messages.
        Find(Of ListBox)("ListBoxA").SelectedIndex = 3
        Assert.Equal("3", Find(Of TextBox)("txtIndexA").Text)
        Assert.Equal("13", Find(Of TextBox)("txtXA").Text)
        Assert.Equal("2600", Find(Of TextBox)("txtYA").Text)
    End Sub

    <Fact>
    Public Sub AFieldThatIsNotANumberStopsTheLoad()
        ' The field is spoiled before Show, so Load reads "abc" on its first run.
        Find(Of TextBox)("txt_valeur2CA").Text = "abc"
        Dim thrown As Exception = Nothing
        ' The test expects the error from Load to reach Application.ThreadException rather than
        ' escape from Show.
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(sender, e) thrown = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            form.Show()
        Finally
            ' ThreadException is Shared, so the handler is removed in Finally; otherwise it would
            ' stay attached after a failing Show and catch errors meant for other forms.
            RemoveHandler Application.ThreadException, handler
        End Try
        ' CDbl on text that is not a number throws InvalidCastException in Visual Basic. The empty
        ' series shows that no point of Canal A was added.
        Assert.IsType(Of InvalidCastException)(thrown)
        Assert.Empty(Find(Of Chart)("Chart1").Series(0).Points)
    End Sub
End Class
