Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Edits two channels, A and B, each with ten hour/PWM points. Each channel keeps its values in a
''' list, a chart series and a binding source, and drag code must write to all three.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the points of series 0 in chart order, so a chart PointIndex can be used as an index
    ''' into this list.
    ''' </summary>
    Dim pointsA As New List(Of PointF)
    Dim pointsB As New List(Of PointF)
    Dim selectedPointFA As PointF = New PointF
    Dim positionA As Integer = 0
    Dim selectedPointFB As PointF = New PointF
    Dim positionB As Integer = 0
    Dim selectedDataPointA As DataPoint
    Dim selectedDataPointB As DataPoint
    Dim position As Integer = 0
    Dim selectedSerie As Series = Nothing

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    ''' <summary>
    ''' Must run only once. A second call would append ten more points per list and add a second
    ''' Text binding to txtXA/txtYA, which throws.
    ''' </summary>
    Private Sub GetData()

        ' Canal A 

        '*** METHODE 1 - BINDINGSOURCE ***

        ' Create binding list
        pointsA.Add(New PointF(CSng(ParaH1_CA.Text), CSng(txt_valeur1CA.Text)))
        ' CSng throws on text that isn't a number in the current culture, so every hour and PWM
        ' box must hold a number when the form loads.
        pointsA.Add(New PointF(CSng(ParaH2_CA.Text), CSng(txt_valeur2CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH3_CA.Text), CSng(txt_valeur3CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH4_CA.Text), CSng(txt_valeur4CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH5_CA.Text), CSng(txt_valeur5CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH6_CA.Text), CSng(txt_valeur6CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH7_CA.Text), CSng(txt_valeur7CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH8_CA.Text), CSng(txt_valeur8CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH9_CA.Text), CSng(txt_valeur9CA.Text)))
        pointsA.Add(New PointF(CSng(ParaH10_CA.Text), CSng(txt_valeur10CA.Text)))
        ' List(Of PointF) raises no change events, so later edits reach the bound controls only
        ' through ResetBindings in ResumeLiaison.
        BindingSourceA.DataSource = pointsA

        'Sets the chartType to line
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
        ' "X" and "Y" are the PointF property names.
        Chart1.Series(0).XValueMember = "X"
        Chart1.Series(0).YValueMembers = "Y"
        'Sets the BorderWidth 
        Chart1.Series(0).BorderWidth = 2
        'Sets the marker size
        Chart1.Series(0).MarkerSize = 18
        'Set series member name
        Chart1.Series(0).Name = "Canal A"

        'Place the legend at the bottom, centered
        Chart1.Legends(0).Docking = Docking.Bottom
        Chart1.Legends(0).Alignment = StringAlignment.Center

        'Bind the data to the series
        Chart1.Series(0).Points.DataBind(BindingSourceA, "X", "Y", Nothing)
        'Bind data series
        Chart1.DataBind()

        'Display binding list in listbox
        ListBoxA.DataSource = BindingSourceA

        'Bind data  to textbox AX/AY
        txtXA.DataBindings.Add("Text", BindingSourceA, "X", True, DataSourceUpdateMode.OnPropertyChanged)
        txtYA.DataBindings.Add("Text", BindingSourceA, "Y", True, DataSourceUpdateMode.OnPropertyChanged)


        'Canal B

        '*** METHODE 1 - BINDINGSOURCE ***

        ' Create binding list
        pointsB.Add(New PointF(CSng(ParaH1_CB.Text), CSng(txt_valeur1CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH2_CB.Text), CSng(txt_valeur2CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH3_CB.Text), CSng(txt_valeur3CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH4_CB.Text), CSng(txt_valeur4CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH5_CB.Text), CSng(txt_valeur5CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH6_CB.Text), CSng(txt_valeur6CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH7_CB.Text), CSng(txt_valeur7CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH8_CB.Text), CSng(txt_valeur8CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH9_CB.Text), CSng(txt_valeur9CB.Text)))
        pointsB.Add(New PointF(CSng(ParaH10_CB.Text), CSng(txt_valeur10CB.Text)))
        BindingSourceB.DataSource = pointsB

        'Sets the chartType to line
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series(1).XValueMember = "X"
        Chart1.Series(1).YValueMembers = "Y"
        'Sets the BorderWidth 
        Chart1.Series(1).BorderWidth = 2
        'Sets the marker size
        Chart1.Series(1).MarkerSize = 20
        'Set series member name
        Chart1.Series(1).Name = "Canal B"

        'Bind to series
        Chart1.Series(1).Points.DataBind(BindingSourceB, "X", "Y", Nothing)
        'Bind data series
        Chart1.DataBind()

        'Display binding list in listbox
        ListBoxB.DataSource = BindingSourceB

        'Bind data  to textbox BX/BY
        txtXB.DataBindings.Add("Text", BindingSourceB, "X", True, DataSourceUpdateMode.OnPropertyChanged)
        txtYB.DataBindings.Add("Text", BindingSourceB, "Y", True, DataSourceUpdateMode.OnPropertyChanged)

    End Sub


    Private Sub Chart1_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown
        '*** METHODE 1 et 2 ***
        ' A right press keeps the selection for MouseUp to commit.
        If e.Button = MouseButtons.Right Then Exit Sub

        'CANAL A (PointA)
        ''''''''''''''''''''

        'Initialize variables datapointA and positionA
        selectedDataPointA = Nothing
        positionA = -1

        'Make sure the left mouse button was pressed
        If e.Button = MouseButtons.Left Then
            'Call the HitTest function. 
            Dim resultA As HitTestResult = Chart1.HitTest(e.X, e.Y)

            'Check for canvas
            If resultA Is Nothing Then
                Exit Sub
            End If

            'Check for dataPoint (point) click
            If resultA.ChartElementType = ChartElementType.DataPoint AndAlso resultA.Series Is Chart1.Series(0) Then
                'Retrieve selected datapoint and corresponding position 
                selectedDataPointA = CType(resultA.Object, DataPoint)
                ' Must be set before BindControls, which reads it.
                selectedSerie = resultA.Series
                BindControls()

                'This label is hidden, show it when mouse is on datapoint
                selectedDataPointA.IsValueShownAsLabel = True
                ' This matches the pointsA index because the series was bound from pointsA in list
                ' order.
                positionA = resultA.PointIndex
                selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))
            End If
        End If

        ' CANAL B (PointB)
        ''''''''''''''''''''

        'Initialize variables datapointB and positionB
        selectedDataPointB = Nothing
        positionB = -1

        'Make sure the left mouse button was pressed
        If e.Button = MouseButtons.Left Then
            'Call the HitTest function. 
            Dim resultB As HitTestResult = Chart1.HitTest(e.X, e.Y)

            'Check for canvas
            If resultB Is Nothing Then
                Exit Sub
            End If

            'Check for dataPoint (point) click
            If resultB.ChartElementType = ChartElementType.DataPoint AndAlso resultB.Series Is Chart1.Series(1) Then
                'Retrieve selected datapoint and corresponding position 
                selectedDataPointB = CType(resultB.Object, DataPoint)
                selectedSerie = resultB.Series
                BindControls()
                'This label is hidden, show it when mouse is on datapoint
                selectedDataPointB.IsValueShownAsLabel = True
                positionB = resultB.PointIndex

                Try
                    selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))
                Catch ex As Exception

                End Try
            End If
        End If

    End Sub

    Private Sub Chart1_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove
        Try
            'Move selected datapoint with mouse
            'Calculate value coordinates from pixel coordinates 

            '*CANAL A*
            ' Retrieve X and Y values from the mouse position

            ' A drag only happens after MouseDown has picked a point.
            ' A left release keeps the selection, but nothing moves without the left button held,
            ' and each left press picks again.
            If selectedDataPointA IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                Dim X As Double = Chart1.ChartAreas(0).AxisX.PixelPositionToValue(e.X)
                ' Clamps X to the designer axis range 0..24 and rounds to a whole hour. For
                ' example, 25.3 becomes 25 and then 24.
                X = Math.Round(Math.Max(X, Chart1.ChartAreas(0).AxisX.Minimum), 0)
                X = Math.Round(Math.Min(X, Chart1.ChartAreas(0).AxisX.Maximum), 0)
                Dim Y As Double = Chart1.ChartAreas(0).AxisY.PixelPositionToValue(e.Y)
                ' Clamps Y to 0..4095 and rounds. For example, -12.6 becomes 0, and 1300.4 becomes
                ' 1300.
                Y = Math.Round(Math.Max(Y, Chart1.ChartAreas(0).AxisY.Minimum), 0)
                Y = Math.Round(Math.Min(Y, Chart1.ChartAreas(0).AxisY.Maximum), 0)
                selectedDataPointA.XValue = X
                selectedDataPointA.YValues(0) = Y
                selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))

                ' PointF is a structure, so the list element is replaced whole. positionA must be
                ' 0..9 here.
                pointsA(positionA) = selectedPointFA

                ' Re-reads both lists into their bound controls and moves the dragged channel's
                ' binding source to the dragged index, which also refreshes its index box.
                ResumeLiaison()
                ' Changing a DataPoint alone does not repaint the chart.
                Chart1.Invalidate()
            End If

            '*CANAL B*

            If selectedDataPointB Is Nothing Then
                Exit Sub
            End If

            If e.Button = MouseButtons.Left Then
                Dim X As Double = Chart1.ChartAreas(0).AxisX.PixelPositionToValue(e.X)
                X = Math.Round(Math.Max(X, Chart1.ChartAreas(0).AxisX.Minimum), 0)
                X = Math.Round(Math.Min(X, Chart1.ChartAreas(0).AxisX.Maximum), 0)
                Dim Y As Double = Chart1.ChartAreas(0).AxisY.PixelPositionToValue(e.Y)
                Y = Math.Round(Math.Max(Y, Chart1.ChartAreas(0).AxisY.Minimum), 0)
                Y = Math.Round(Math.Min(Y, Chart1.ChartAreas(0).AxisY.Maximum), 0)
                selectedDataPointB.XValue = X
                selectedDataPointB.YValues(0) = Y
                selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))


                pointsB(positionB) = selectedPointFB

                ResumeLiaison()
                Chart1.Invalidate()
            End If

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' The selection is committed and cleared only when the right button is released.
    ''' </summary>
    Private Sub Chart1_MouseUp(sender As Object, e As MouseEventArgs) Handles Chart1.MouseUp
        '*** METHODE 1 et 2 ***
        If selectedDataPointA IsNot Nothing AndAlso e.Button = MouseButtons.Right Then
            selectedDataPointA.IsValueShownAsLabel = True

            'Set the array equal to the datapoint at given position
            selectedPointFA = New PointF(selectedDataPointA.XValue, selectedDataPointA.YValues(0))
            'Set list equal to selected point
            pointsA(positionA) = selectedPointFA
            ResumeLiaison()

            'Set selected datapoint equal to nothing
            selectedDataPointA = Nothing
            Chart1.Invalidate()
        End If

        If selectedDataPointB Is Nothing Then Exit Sub

        If e.Button = MouseButtons.Right Then
            selectedDataPointB.IsValueShownAsLabel = True

            'Set the array equal to the datapoint at given position
            selectedPointFB = New PointF(selectedDataPointB.XValue, selectedDataPointB.YValues(0))
            'Set list equal to selected point
            pointsB(positionB) = selectedPointFB
            ResumeLiaison()

            'Set selected datapoint equal to nothing
            selectedDataPointB = Nothing
            Chart1.Invalidate()
        End If
    End Sub

    Private Sub BindControls()
        ' Compared by reference. selectedSerie is only set after a hit on a DataPoint.
        If selectedSerie Is Chart1.Series(0) Then
            BindingSourceA.DataSource = pointsA
        ElseIf selectedSerie Is Chart1.Series(1) Then
            BindingSourceB.DataSource = pointsB
        End If
        ' The series names were set to "Canal A" and "Canal B" in GetData.
        Label_Canal.Text = "Selected = " & selectedSerie.Name

        'Display binding list in listbox
        ListBoxA.DataSource = BindingSourceA

        'Clear bindings
        txtXA.DataBindings.Clear()
        ' Clearing is required because adding a second binding to the same Text property throws.
        txtYA.DataBindings.Clear()

        'Bind data
        txtXA.DataBindings.Add("Text", BindingSourceA, "X", True, DataSourceUpdateMode.OnPropertyChanged)
        txtYA.DataBindings.Add("Text", BindingSourceA, "Y", True, DataSourceUpdateMode.OnPropertyChanged)

    End Sub
    Private Sub ResumeLiaison()
        'Resume binding
        BindingSourceA.ResetBindings(True)
        'Set position in binding source
        If positionA >= 0 Then BindingSourceA.Position = positionA

        BindingSourceB.ResetBindings(True)
        'Set position in binding source
        If positionB >= 0 Then BindingSourceB.Position = positionB

    End Sub
   
    Private Sub BindingSourceA_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceA.PositionChanged
        ' Raised both by list selection and by the Position set in ResumeLiaison.
        txtIndexA.Text = BindingSourceA.Position.ToString()
    End Sub

    Private Sub BindingSourceB_PositionChanged(sender As Object, e As EventArgs) Handles BindingSourceB.PositionChanged
        txtIndexB.Text = BindingSourceB.Position.ToString()
    End Sub

End Class
