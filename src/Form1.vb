' Lets the user edit two ten-point curves, A and B, by dragging their markers on a chart. GetData
' runs once at load: it builds pointsA and pointsB from pairs of input textboxes and binds each
' list, through its BindingSource, to a chart series, a list box and X/Y textboxes. A left click
' selects a marker, and dragging with the left button held moves it in whole-unit steps. A
' right-button release writes the point back into its list, and ResumeLiaison then refreshes the
' bound controls and restores their current row. A timer copies curve A's current X/Y back into
' the input textboxes for the row named in txtIndexA.
Option Explicit On
Option Infer Off

Public Class Form1

    ''' <summary>
    ''' Each entry is a PointF structure, so a moved point has to be stored back by index; changing
    ''' the chart's DataPoint leaves the list entry as it was.
    ''' </summary>
    Dim pointsA As New List(Of PointF)
    Dim pointsB As New List(Of PointF)
    Dim selectedPointFA As PointF
    ''' <summary>
    ''' Row of the point being dragged. A left click that misses series 0 sets it to -1, and
    ''' ResumeLiaison pushes it into BindingSourceA.Position.
    ''' </summary>
    Dim positionA As Integer = 0
    Dim selectedPointFB As PointF
    Dim positionB As Integer = 0

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    Private Sub GetData()
        '===================================================================================== TRACAGE COURBE A
        'Points A
        pointsA.Add(New PointF(ParaH1_CA.Text, txt_valeur1CA.Text))
        ' Each pair turns textbox strings into Single by Visual Basic's implicit conversion, so
        ' blank or non-numeric text throws InvalidCastException during Load.
        pointsA.Add(New PointF(ParaH2_CA.Text, txt_valeur2CA.Text))
        pointsA.Add(New PointF(ParaH3_CA.Text, txt_valeur3CA.Text))
        pointsA.Add(New PointF(ParaH4_CA.Text, txt_valeur4CA.Text))
        pointsA.Add(New PointF(ParaH5_CA.Text, txt_valeur5CA.Text))
        pointsA.Add(New PointF(ParaH6_CA.Text, txt_valeur6CA.Text))
        pointsA.Add(New PointF(ParaH7_CA.Text, txt_valeur7CA.Text))
        pointsA.Add(New PointF(ParaH8_CA.Text, txt_valeur8CA.Text))
        pointsA.Add(New PointF(ParaH9_CA.Text, txt_valeur9CA.Text))
        pointsA.Add(New PointF(ParaH10_CA.Text, txt_valeur10CA.Text))
        ' The list box and the X/Y textboxes read pointsA through this BindingSource, which is why
        ' ResumeLiaison resets it after each edit.
        BindingSourceA.DataSource = pointsA

        ' propriétés de la commande
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series(0).XValueMember = "X"
        Chart1.Series(0).YValueMembers = "Y"
        Chart1.Series(0).BorderWidth = 2
        Chart1.Series(0).MarkerColor = Color.Blue
        Chart1.Series(0).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
        Chart1.Series(0).MarkerSize = 18
        Chart1.Series(0).Name = "Canal A"
        Chart1.Legends(0).Docking = DataVisualization.Charting.Docking.Bottom
        Chart1.Legends(0).Alignment = StringAlignment.Center
        ' The marker styling is applied before this bind, so it is in place when the points are
        ' created from the BindingSource rows.
        Chart1.Series(0).Points.DataBind(BindingSourceA, "X", "Y", Nothing)
        Me.Chart1.DataBind() ' Actualisation

        ListBoxA.DataSource = BindingSourceA

        ' These textboxes follow BindingSourceA.Position, so they show whichever row ResumeLiaison
        ' restores or the user picks in ListBoxA.
        txtXA.DataBindings.Add("Text", BindingSourceA, "X", True, DataSourceUpdateMode.OnPropertyChanged)
        txtYA.DataBindings.Add("Text", BindingSourceA, "Y", True, DataSourceUpdateMode.OnPropertyChanged)

        '===================================================================================== TRACAGE COURBE B
        ' POINT B
        pointsB.Add(New PointF(ParaH1_CB.Text, txt_valeur1CB.Text))
        pointsB.Add(New PointF(ParaH2_CB.Text, txt_valeur2CB.Text))
        pointsB.Add(New PointF(ParaH3_CB.Text, txt_valeur3CB.Text))
        pointsB.Add(New PointF(ParaH4_CB.Text, txt_valeur4CB.Text))
        pointsB.Add(New PointF(ParaH5_CB.Text, txt_valeur5CB.Text))
        pointsB.Add(New PointF(ParaH6_CB.Text, txt_valeur6CB.Text))
        pointsB.Add(New PointF(ParaH7_CB.Text, txt_valeur7CB.Text))
        pointsB.Add(New PointF(ParaH8_CB.Text, txt_valeur8CB.Text))
        pointsB.Add(New PointF(ParaH9_CB.Text, txt_valeur9CB.Text))
        pointsB.Add(New PointF(ParaH10_CB.Text, txt_valeur10CB.Text))
        ' Curve B repeats curve A's setup on series 1, using its own list, BindingSource and
        ' controls.
        BindingSourceB.DataSource = pointsB

        ' propriétés de la commande
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series(1).XValueMember = "X"
        Chart1.Series(1).YValueMembers = "Y"
        Chart1.Series(1).BorderWidth = 2
        Chart1.Series(1).MarkerColor = Color.Blue
        Chart1.Series(1).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
        Chart1.Series(1).MarkerSize = 18
        Chart1.Series(1).Name = "Canal B"
        Chart1.Series(1).Points.DataBind(BindingSourceB, "X", "Y", Nothing)
        Me.Chart1.DataBind() ' Actualisation

        ListBoxB.DataSource = BindingSourceB
        txtXB.DataBindings.Add("Text", BindingSourceB, "X", True, DataSourceUpdateMode.OnPropertyChanged)
        txtYB.DataBindings.Add("Text", BindingSourceB, "Y", True, DataSourceUpdateMode.OnPropertyChanged)
    End Sub
    'selection de courbe A Ou B
    Dim selectedDataPointA As New DataVisualization.Charting.DataPoint
    ''' <summary>
    ''' Each holds the marker under the cursor, or Nothing when that curve has no drag. MouseMove
    ''' and MouseUp return at once when both are Nothing.
    ''' </summary>
    Dim selectedDataPointB As New DataVisualization.Charting.DataPoint
    Private Sub Chart1_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown

        'sleection de points courbe A
        If e.Button = MouseButtons.Left Then
            ' Each left click clears the previous selection before testing, so clicking empty
            ' chart space drops it.
            selectedDataPointA = Nothing
            positionA = -1
            Dim Resultats As DataVisualization.Charting.HitTestResult
            Resultats = Chart1.HitTest(e.X, e.Y)

            If Resultats Is Nothing Then Exit Sub

            ' Only a hit on a series 0 marker selects A. The B block below likewise needs series
            ' 1, so a single click selects at most one curve.
            If Resultats.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint AndAlso Resultats.Series Is Chart1.Series(0) Then
                selectedDataPointA = Resultats.Object
                ' The value label stays visible until a right-button release hides it.
                selectedDataPointA.IsValueShownAsLabel = True
                positionA = Resultats.PointIndex

                selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))
            End If
        End If

        'sleection de points courbe B
        If e.Button = MouseButtons.Left Then
            selectedDataPointB = Nothing
            positionB = -1
            Dim Resultats As DataVisualization.Charting.HitTestResult
            Resultats = Chart1.HitTest(e.X, e.Y)

            If Resultats Is Nothing Then Exit Sub

            If Resultats.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint AndAlso Resultats.Series Is Chart1.Series(1) Then
                selectedDataPointB = Resultats.Object
                selectedDataPointB.IsValueShownAsLabel = True
                positionB = Resultats.PointIndex
                selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))

            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected marker to the cursor while the left button is held. The same clamping and
    ''' rounding is applied to each curve.
    ''' </summary>
    Private Sub Chart1_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove

        'deplacement de points pour la courbe A
        If selectedDataPointA Is Nothing AndAlso selectedDataPointB Is Nothing Then
            Return
        End If

        If selectedDataPointA IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
            Label11.Text = "A"
            Dim chartArea1 As DataVisualization.Charting.ChartArea = Chart1.ChartAreas(0)
            Dim newX As Double = chartArea1.AxisX.PixelPositionToValue(e.X)
            ' Each axis value is clamped and then rounded with banker's rounding. For example,
            ' 12.6 on an axis running from 0 to 10 becomes 13 after Max and then 10 after Min,
            ' while 3.4 becomes 3 and 2.5 becomes 2.
            newX = Math.Round(Math.Max(newX, chartArea1.AxisX.Minimum), 0)
            newX = Math.Round(Math.Min(newX, chartArea1.AxisX.Maximum), 0)

            Dim newY As Double = chartArea1.AxisY.PixelPositionToValue(e.Y)
            newY = Math.Round(Math.Max(newY, chartArea1.AxisY.Minimum), 0)
            newY = Math.Round(Math.Min(newY, chartArea1.AxisY.Maximum), 0)

            selectedDataPointA.XValue = newX
            selectedDataPointA.YValues(0) = newY

            selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))
            ' This branch does not write into pointsA; pointsA(positionA) is set on the
            ' right-button release.
            ResumeLiaison()
            Chart1.Invalidate()
        End If

        'deplacement de point pour la courbe B
        If selectedDataPointB Is Nothing Then
            Return
        End If

        If e.Button = MouseButtons.Left Then
            Label11.Text = "B"
            Dim chartArea1 As DataVisualization.Charting.ChartArea = Chart1.ChartAreas(0)
            Dim newX As Double = chartArea1.AxisX.PixelPositionToValue(e.X)
            newX = Math.Round(Math.Max(newX, chartArea1.AxisX.Minimum), 0)
            newX = Math.Round(Math.Min(newX, chartArea1.AxisX.Maximum), 0)

            Dim newY As Double = chartArea1.AxisY.PixelPositionToValue(e.Y)
            newY = Math.Round(Math.Max(newY, chartArea1.AxisY.Minimum), 0)
            newY = Math.Round(Math.Min(newY, chartArea1.AxisY.Maximum), 0)

            selectedDataPointB.XValue = newX
            selectedDataPointB.YValues(0) = newY

            selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))
            ' pointsB is written on every move, so after ResumeLiaison ListBoxB and txtXB/txtYB
            ' follow the drag as it happens.
            pointsB(positionB) = selectedPointFB
            ResumeLiaison()
            Chart1.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Releasing the left button keeps the selection. Only a right-button release ends it: it
    ''' stores the marker's current values in its list at the saved position and hides the value
    ''' label.
    ''' </summary>
    Private Sub Chart1_MouseUp(sender As Object, e As MouseEventArgs) Handles Chart1.MouseUp

        'arret de deplacement de points A
        If selectedDataPointA Is Nothing AndAlso selectedDataPointB Is Nothing Then
            Return
        End If
        If selectedDataPointA IsNot Nothing AndAlso e.Button = MouseButtons.Right Then
            selectedDataPointA.IsValueShownAsLabel = False
            selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))
            ' The PointF is rebuilt from the DataPoint, because the list holds copies of the
            ' structure.
            pointsA(positionA) = selectedPointFA
            ResumeLiaison()
            selectedDataPointA = Nothing
            Chart1.Invalidate()
        End If

        'arret de deplacement de points B
        If selectedDataPointB Is Nothing Then
            Return
        End If
        If e.Button = MouseButtons.Right Then
            selectedDataPointB.IsValueShownAsLabel = False
            selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))
            pointsB(positionB) = selectedPointFB
            ResumeLiaison()
            selectedDataPointB = Nothing
            Chart1.Invalidate()
            ' Shows the series name once the B drag ends.
            Label11.Text = Chart1.Series(1).Name
        End If
    End Sub

    ''' <summary>
    ''' ResetBindings(True) makes the list boxes and textboxes reread both lists. The saved rows are
    ''' then reapplied, so the X/Y textboxes show the point that just moved rather than wherever the
    ''' reset left the current row.
    ''' </summary>
    Private Sub ResumeLiaison()
        BindingSourceA.ResetBindings(True)
        BindingSourceA.Position = positionA
        BindingSourceB.ResetBindings(True)
        BindingSourceB.Position = positionB
    End Sub

    ''' <summary>
    ''' txtIndexA records the current row as text, which the timer compares to decide which input
    ''' pair to overwrite.
    ''' </summary>
    Private Sub BindingSourceA_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceA.PositionChanged
        txtIndexA.Text = BindingSourceA.Position.ToString
    End Sub

    Private Sub BindingSourceB_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceB.PositionChanged
        txtIndexB.Text = BindingSourceB.Position.ToString
    End Sub

    ''' <summary>
    ''' On each tick, curve A's current X/Y is copied into the input textboxes of the row named in
    ''' txtIndexA. The checks cover rows 0 to 4 only, so other rows and curve B change nothing here.
    ''' </summary>
    Private Sub Timer_recup_graph_Tick(sender As Object, e As EventArgs) Handles Timer_recup_graph.Tick

        ' For example, "0" writes to the first pair (ParaH1_CA and txt_valeur1CA), and "4" writes
        ' to the fifth.
        If txtIndexA.Text = "0" Then
            ParaH1_CA.Text = txtXA.Text
            txt_valeur1CA.Text = txtYA.Text
        End If

        If txtIndexA.Text = "1" Then
            ParaH2_CA.Text = txtXA.Text
            txt_valeur2CA.Text = txtYA.Text
        End If

        If txtIndexA.Text = "2" Then
            ParaH3_CA.Text = txtXA.Text
            txt_valeur3CA.Text = txtYA.Text
        End If

        If txtIndexA.Text = "3" Then
            ParaH4_CA.Text = txtXA.Text
            txt_valeur4CA.Text = txtYA.Text
        End If

        If txtIndexA.Text = "4" Then
            ParaH5_CA.Text = txtXA.Text
            txt_valeur5CA.Text = txtYA.Text
        End If

    End Sub

End Class
