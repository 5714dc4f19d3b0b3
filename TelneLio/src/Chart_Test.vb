' Shows a two-series chart and keeps its X axis scrolled to the newest data with a background
' loop. The loop runs under Task.Run and hands each update to the UI thread through Invoke. It
' then waits the given interval, using a token from the shared token source. Showing the form or
' pressing Start (re)starts the loop. Hiding the form, or pressing Stop while the first chart tab
' is selected, cancels it. Start and Stop pass the per-axis work to helpers chosen by the main
' form's selected chart tab.
Imports System.Threading
Imports DevExpress.XtraCharts

Public Class Chart_Test

    Dim chartUpdateTask As Task
    ''' <summary>
    ''' Nothing whenever no update loop is running; StopChartUpdateTask resets it so later calls do
    ''' nothing.
    ''' </summary>
    Dim chartUpdateTokenSource As CancellationTokenSource

    Private Sub Chart_Test_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Charts options
        Dim diagram_axioX As XYDiagram = TryCast(ChartControl1.Diagram, XYDiagram)
        ' Lets the Y axis range follow only the points inside the visible X range.
        diagram_axioX.DependentAxesYRange = DevExpress.Utils.DefaultBoolean.True
        diagram_axioX.AxisX.StickToEdge = True
        diagram_axioX.AxisX.WholeRange.SideMarginsValue = 2
    End Sub

    Private Sub StartChartUpdateTask(interval As Integer)
        ' Cancels any earlier loop first, so only one loop keeps moving the axis.
        StopChartUpdateTask()
        chartUpdateTokenSource = New CancellationTokenSource()
        Dim token As CancellationToken = chartUpdateTokenSource.Token
        ' The token is also passed to Task.Run, so a loop cancelled before it is scheduled never
        ' starts.
        chartUpdateTask = Task.Run(Async Function()
                                       While Not token.IsCancellationRequested
                                           ' Invoke blocks this worker until the UI thread has run
                                           ' the update, because chart controls belong to the UI
                                           ' thread.
                                           Invoke(Sub()
                                                      Try
                                                          Dim diagram_axioX As XYDiagram = TryCast(ChartControl1.Diagram, XYDiagram)
                                                          ' Shows the last 10 X units, e.g. whole max 50 gives
                                                          ' a visible range of 40 to 50. An empty or
                                                          ' non-numeric axis throws, and the empty Catch keeps
                                                          ' the loop alive.
                                                          If Not VisualRange_CheckEdit.Checked Then diagram_axioX.AxisX.VisualRange.SetMinMaxValues(CDbl(diagram_axioX.AxisX.WholeRange.MaxValue) - 10, diagram_axioX.AxisX.WholeRange.MaxValue)
                                                      Catch ex As Exception
                                                      End Try
                                                  End Sub)
                                           ' Cancelling during the wait throws
                                           ' TaskCanceledException, which ends the task.
                                           Await Task.Delay(interval, token)
                                       End While
                                   End Function, token)
    End Sub

    Public Sub StopChartUpdateTask()
        If chartUpdateTokenSource IsNot Nothing Then
            chartUpdateTokenSource.Cancel()
            chartUpdateTokenSource.Dispose()
            chartUpdateTokenSource = Nothing
        End If
    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ClearCharts()
    End Sub

    Public Sub ClearCharts()
        ' Expects the chart to hold at least two series.
        ChartControl1.Series(0).Points.Clear()
        ChartControl1.Series(1).Points.Clear()
    End Sub

    Private Sub Chart_Test_visible(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            StartChartUpdateTask(MainForm.AX1_ChartDelay)
        Else
            StopChartUpdateTask()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub StopButton_Click(sender As Object, e As EventArgs) Handles StopButton.Click
        If MainForm.ChartTabControl.SelectedIndex = 0 Then  'Deselect chart of axis 1
            StopChart_FunctionAX1()
            StopChartUpdateTask()
        Else    'Deselect chart of axis 2
            StopChart_FunctionAX2()
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        If MainForm.ChartTabControl.SelectedIndex = 0 Then  'Axis 1 is selected
            If Axis1_Outputs(Run.MoOp_Display.TabIndex) = 3 Then 'ONLY CLEARS THE CHART IF THE SWITCH FROM ANOTHER CONTROL MODE
                ClearChartAX1() 'clear Chart
                Setting_ChartsAX1_VelMode()   'reSet Chart Mode 
            End If
            Axis1Run.Chart_AxisSelection()  'Make another chart appear is its not (according to the new plot declared)
            ' The restart uses axis 1's delay; the axis 2 branch uses AX2_ChartDelay.
            StartChartUpdateTask(MainForm.AX1_ChartDelay)
        Else
            If Axis2_Outputs(Run.MoOp_Display.TabIndex) = 3 Then 'ONLY CLEARS THE CHART IF THE SWITCH FROM ANOTHER CONTROL MODE
                ClearChartAX2() 'clear Chart
                Setting_ChartsAX2_VelMode()   'reSet Chart Mode 
            End If
            Axis2Run.Chart_AxisSelection()  'Make another chart appear is its not (according to the new plot declared)
            StartChartUpdateTask(MainForm.AX2_ChartDelay)
        End If
    End Sub

End Class
