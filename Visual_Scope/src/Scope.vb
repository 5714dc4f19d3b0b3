' Plots sampled signals held by the MDI parent form as spline series and measures them with two
' vertical cursor lines, CL_1 and CL_2. A three-row list shows each cursor's time and its
' interpolated value for each series, and the third row holds CL_2 minus CL_1. Add_Series fills a
' chart from one of eight parent arrays. Scope_Load sizes the list and caches the series count
' that Cursor_Movement uses for its column loops. When the parent's sync item is checked, cursor
' positions, zoom and scroll are copied to the other Scope children instead of being handled
' locally.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraCharts

Public Class Scope
    Private Series_Count As Integer

    Private Sub Scope_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ChartControl_Scope.Series("S_1").Visible = False
        ' A splitter distance equal to the full height collapses the second panel at start.
        Scope_SplitC.SplitterDistance = Scope_SplitC.Size.Height
        PopUpDataGridView.Visible = False

        Dim diagram As XYDiagram = ChartControl_Scope.Diagram

        ' Both cursor lines start hidden; the synchronised branch of Cursor_Movement copies
        ' positions only while the first line is visible.
        diagram.AxisX.ConstantLines(0).Visible = False
        diagram.AxisX.ConstantLines(1).Visible = False

        ' List columns come in X/Y pairs, one pair per series from index 1 up, with column 0 left
        ' for the row label. The pair for series 1 must already be present, so pairs are added
        ' from index 2. With 4 series this adds X2, Y2, X3 and Y3, and each of the three rows gets
        ' a "0" in every new cell.
        If ChartControl_Scope.Series.Count > 2 Then
            For iii As Integer = 2 To ChartControl_Scope.Series.Count - 1

                CursorsVal_ListView.Columns.Add("X" & iii.ToString & ":")
                CursorsVal_ListView.Columns.Add("Y" & iii.ToString & ":")

                CursorsVal_ListView.Items(0).SubItems.Add("0")
                CursorsVal_ListView.Items(0).SubItems.Add("0")
                CursorsVal_ListView.Items(1).SubItems.Add("0")
                CursorsVal_ListView.Items(1).SubItems.Add("0")
                CursorsVal_ListView.Items(2).SubItems.Add("0")
                CursorsVal_ListView.Items(2).SubItems.Add("0")
            Next
        End If

        ' Cached once here; later changes to the chart's series do not resize the column loops in
        ' Cursor_Movement.
        Series_Count = ChartControl_Scope.Series.Count

    End Sub

    ''' <summary>
    ''' Builds the series on the chart of the Scope passed in, not necessarily on this instance. An
    ''' index outside 1 to 8 matches no case, so the series is added with no points.
    ''' </summary>
    Public Sub Add_Series(Scope As Scope, index As Integer, ind As Integer)

        ' The data come from the main window that holds the chart, the one Open_FL read the file into.
        Dim MainForm As MainForm = Scope.MdiParent
        Dim series_ As Series
        ' The series name is taken from the parent's Functions entry at ind.
        series_ = New Series(MainForm.Functions(ind), ViewType.Spline)
        CType(series_.View, SplineSeriesView).LineTensionPercent = 50

        ' Samples 0 to 255 are read, so the chosen array needs at least 256 entries. X is the
        ' sample number times Sample_Time: with Sample_Time 0.001, sample 10 sits at 0.01.
        For i As Integer = 0 To 255
            Select Case index
                Case 1
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_1(i))
                Case 2
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_2(i))
                Case 3
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_3(i))
                Case 4
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_4(i))
                Case 5
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_5(i))
                Case 6
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_6(i))
                Case 7
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_7(i))
                Case 8
                    series_.Points.AddPoint((i * MainForm.Sample_Time), MainForm.DataArray_8(i))
            End Select
        Next
        Scope.ChartControl_Scope.Series.Add(series_)

    End Sub

    Public Sub Cursor_Movement(ByVal sender As Object, ByVal e As ConstantLineMovedEventArgs) Handles ChartControl_Scope.ConstantLineMoved

        Dim MainForm As MainForm = Me.MdiParent
        ' Unsynchronised, only the moved line's row and the difference row are updated on this
        ' form.
        If Not MainForm.SyncBarItem.Checked Then

            If e.ConstantLine.Name = "CL_1" Then

                ' Odd subitems hold X values. Every series shares the cursor time, rounded to 4
                ' places: CL_1 at 0.12345 shows 0.1235, and if CL_2 shows 0.5 the difference row
                ' gets 0.3765.
                For ii As Integer = 1 To (Series_Count - 1) * 2 Step 2
                    CursorsVal_ListView.Items(0).SubItems(ii).Text = Math.Round(e.ConstantLine.AxisValue, 4).ToString
                    CursorsVal_ListView.Items(2).SubItems(ii).Text = CDbl(CursorsVal_ListView.Items(1).SubItems(ii).Text) - Math.Round(e.ConstantLine.AxisValue, 4)
                Next

                For ii As Integer = 1 To Series_Count - 1

                    ' Even subitem ii*2 holds series ii's value at the cursor. Series 0 is never
                    ' read. The difference cell re-parses both displayed texts with CDbl, so they
                    ' must stay numeric.
                    CursorsVal_ListView.Items(0).SubItems(ii * 2).Text = YEvaluation(ChartControl_Scope.Series(ii).Points, e.ConstantLine.AxisValue)

                    CursorsVal_ListView.Items(2).SubItems(ii * 2).Text = CDbl(CursorsVal_ListView.Items(1).SubItems(ii * 2).Text) - CDbl(CursorsVal_ListView.Items(0).SubItems(ii * 2).Text)

                Next

                Functions.ScopeInfo_Calc(Me)

            ElseIf e.ConstantLine.Name = "CL_2" Then

                For ii As Integer = 1 To (Series_Count - 1) * 2 Step 2
                    CursorsVal_ListView.Items(1).SubItems(ii).Text = Math.Round(e.ConstantLine.AxisValue, 4).ToString
                    ' The operands are the reverse of the CL_1 branch, so the third row is always
                    ' CL_2 minus CL_1.
                    CursorsVal_ListView.Items(2).SubItems(ii).Text = Math.Round(e.ConstantLine.AxisValue, 4) - CDbl(CursorsVal_ListView.Items(0).SubItems(ii).Text)
                Next

                For ii As Integer = 1 To Series_Count - 1

                    CursorsVal_ListView.Items(1).SubItems(ii * 2).Text = YEvaluation(ChartControl_Scope.Series(ii).Points, e.ConstantLine.AxisValue)
                    CursorsVal_ListView.Items(2).SubItems(ii * 2).Text = CDbl(CursorsVal_ListView.Items(1).SubItems(ii * 2).Text) - CDbl(CursorsVal_ListView.Items(0).SubItems(ii * 2).Text)

                Next

                Functions.ScopeInfo_Calc(Me)

            End If
        Else
            Dim Diagram As XYDiagram
            ' Positions are read from the active child's diagram, not from the sender, and are
            ' then pushed to every child.
            Diagram = CType(CType(MainForm.ActiveMdiChild, Scope).ChartControl_Scope.Diagram, XYDiagram)

            Dim axisValue_1 As Double = 0
            Dim axisValue_2 As Double = 0

            If Diagram.AxisX.ConstantLines(0).Visible = True Then

                axisValue_1 = CDbl(Diagram.AxisX.ConstantLines(0).AxisValue)
                axisValue_2 = CDbl(Diagram.AxisX.ConstantLines(1).AxisValue)

                ' Each MDI child is cast to Scope, so every child is expected to be one. CL_Moving
                ' then refills each child's list for the new positions.
                For Each childForm As Scope In MainForm.MdiChildren

                    Dim DiagramX As XYDiagram
                    DiagramX = CType(childForm.ChartControl_Scope.Diagram, XYDiagram)

                    DiagramX.AxisX.ConstantLines(0).AxisValue = axisValue_1
                    CL_Moving(DiagramX.AxisX.ConstantLines(0), childForm)
                    DiagramX.AxisX.ConstantLines(1).AxisValue = axisValue_2
                    CL_Moving(DiagramX.AxisX.ConstantLines(1), childForm)

                    Functions.ScopeInfo_Calc(childForm)

                Next

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns the point arguments (X) or numeric values (Y) in collection order. Any other
    ''' axisVALarray string matches no case, and the function returns Nothing.
    ''' </summary>
    Public Function SeriesPointArray_CALC(ByVal Points As SeriesPointCollection, axisVALarray As String) As Double()
        Dim DataSource As List(Of DevExpress.Charts.Native.IDataPoint) = Points.ToList()
        Select Case axisVALarray
            Case "X"
                ' The anonymous type wraps each point, but only its converted value is kept in the
                ' array.
                Dim years As Double() = DataSource.AsEnumerable() _
                           .Select(Function(row) New With {
                                .BaseValue = row,
                                .autoComplete = Convert.ToDouble(row.Argument)
                            }).Select(Function(e) e.autoComplete).ToArray()
                Return years
            Case "Y"
                Dim years = DataSource.AsEnumerable() _
                           .Select(Function(row) New With {
                                .BaseValue = row,
                                .autoComplete = row.NumericalValue
                            }).Select(Function(e) e.autoComplete).ToArray()
                Return years
        End Select
    End Function

    ''' <summary>
    ''' Maps data linearly from the range minimum–maximum onto size_begin–size_end. For example,
    ''' data 1.5 between x 1 and 2, with y 10 and 20, gives 10 + 10 / 1 × 0.5 = 15.
    ''' </summary>
    Private Function Position_In_Size(data As Double, minimum_value As Double, maximum_value As Double, size_begin As Double, size_end As Double) As Double
        Return size_begin + (size_end - size_begin) / (maximum_value - minimum_value) * (data - minimum_value)
    End Function

    ''' <summary>
    ''' Linear interpolation of a series at time data, returned as text for the list. The scan
    ''' depends on X rising with index, as it does for points built by Add_Series.
    ''' </summary>
    Private Function YEvaluation(ByVal Points As SeriesPointCollection, data As Double) As String
        Dim arrayX As Double() = SeriesPointArray_CALC(Points, "X")
        Dim arrayY As Double() = SeriesPointArray_CALC(Points, "Y")

        Dim I0 As Integer
        Dim I1 As Integer

        ' Leaves I0 at the last sample whose time is at or before the cursor and I1 at the next
        ' one. Index 255 is the last of the 256 samples Add_Series creates, so I1 is held there. A
        ' cursor before the first sample leaves both at 0. Where both are the same sample, its
        ' value is read.
        For i As Integer = 0 To arrayX.Length - 1
            If arrayX(i) <= data Then
                I0 = i
                I1 = i + 1
                If i = 255 Then
                    I1 = 255
                End If
            End If
        Next

        ' A cursor past the last sample leaves I0 and I1 both at 255, so that sample's value is
        ' shown unchanged.
        Return If(I0 = I1, arrayY(I0), Position_In_Size(data, arrayX(I0), arrayX(I1), arrayY(I0), arrayY(I1))).ToString
    End Function

    ''' <summary>
    ''' Repeats the per-line list update of Cursor_Movement for another form's chart and list, but
    ''' rounds times to 3 places rather than 4.
    ''' </summary>
    Public Sub CL_Moving(ByVal ConstantLine As ConstantLine, ByVal scope As Scope)

        ' A local count of the target form's series, so this form's own Series_Count, which
        ' Cursor_Movement reads, stays as Scope_Load set it.
        Dim Series_Count As Integer = scope.ChartControl_Scope.Series.Count

        If ConstantLine.Name = "CL_1" Then

            For ii As Integer = 1 To (Series_Count - 1) * 2 Step 2
                scope.CursorsVal_ListView.Items(0).SubItems(ii).Text = Math.Round(ConstantLine.AxisValue, 3).ToString
                scope.CursorsVal_ListView.Items(2).SubItems(ii).Text = CDbl(scope.CursorsVal_ListView.Items(1).SubItems(ii).Text) - Math.Round(ConstantLine.AxisValue, 3)
            Next

            For ii As Integer = 1 To Series_Count - 1

                scope.CursorsVal_ListView.Items(0).SubItems(ii * 2).Text = YEvaluation(scope.ChartControl_Scope.Series(ii).Points, ConstantLine.AxisValue)

                scope.CursorsVal_ListView.Items(2).SubItems(ii * 2).Text = CDbl(scope.CursorsVal_ListView.Items(1).SubItems(ii * 2).Text) - CDbl(scope.CursorsVal_ListView.Items(0).SubItems(ii * 2).Text)

            Next

        ElseIf ConstantLine.Name = "CL_2" Then

            For ii As Integer = 1 To (Series_Count - 1) * 2 Step 2
                scope.CursorsVal_ListView.Items(1).SubItems(ii).Text = Math.Round(ConstantLine.AxisValue, 3).ToString
                ' Keeps the third row as CL_2 minus CL_1, matching the CL_1 branch.
                scope.CursorsVal_ListView.Items(2).SubItems(ii).Text = Math.Round(ConstantLine.AxisValue, 3) - CDbl(scope.CursorsVal_ListView.Items(0).SubItems(ii).Text)
            Next

            For ii As Integer = 1 To Series_Count - 1

                scope.CursorsVal_ListView.Items(1).SubItems(ii * 2).Text = YEvaluation(scope.ChartControl_Scope.Series(ii).Points, ConstantLine.AxisValue)
                scope.CursorsVal_ListView.Items(2).SubItems(ii * 2).Text = CDbl(scope.CursorsVal_ListView.Items(1).SubItems(ii * 2).Text) - CDbl(scope.CursorsVal_ListView.Items(0).SubItems(ii * 2).Text)

            Next

        End If

    End Sub

    Private Sub chartControl_Zoom(sender As Object, e As ChartZoomEventArgs) Handles ChartControl_Scope.Zoom
        Dim MainForm As MainForm = Me.MdiParent
        ' Zoom is only forwarded while syncing; otherwise the chart zooms alone.
        If MainForm.SyncBarItem.Checked Then
            SyncZoomAndScroll(CType(sender, ChartControl), e.NewXRange, e.NewYRange)
        End If
    End Sub

    ' Handle Scroll event to sync scroll with other forms
    Private Sub chartControl_Scroll(sender As Object, e As ChartScrollEventArgs) Handles ChartControl_Scope.Scroll
        Dim MainForm As MainForm = Me.MdiParent
        If MainForm.SyncBarItem.Checked Then
            SyncZoomAndScroll(CType(sender, ChartControl), e.NewXRange, e.NewYRange)
        End If
    End Sub

    ' Synchronize zoom and scroll across all child forms
    Private Sub SyncZoomAndScroll(ByVal sourceChart As ChartControl, ByVal newXRange As DevExpress.XtraCharts.RangeInfo, ByVal newYRange As DevExpress.XtraCharts.RangeInfo)
        Dim MainForm As MainForm = Me.MdiParent

        ' Use OfType to take only Scope instances from MdiChildren
        For Each targetChart As DevExpress.XtraCharts.ChartControl In MainForm.MdiChildren.OfType(Of Scope)().Select(Function(sc) sc.ChartControl_Scope).ToArray()

            ' The chart that raised the event already has the new range, so it is skipped.
            If targetChart IsNot sourceChart Then

                Dim ForDiagram As XYDiagram
                ForDiagram = targetChart.Diagram

                ' Both axes are set, so targets take on the source's Y range as well as its time
                ' range.
                ForDiagram.AxisX.VisualRange.SetMinMaxValues(newXRange.MinValue, newXRange.MaxValue)
                ForDiagram.AxisY.VisualRange.SetMinMaxValues(newYRange.MinValue, newYRange.MaxValue)
            End If

        Next

    End Sub

    Public Sub Update_AllSCOPEValues()

    End Sub

End Class
