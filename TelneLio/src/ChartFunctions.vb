''' <summary>
''' Drives the live plots for two drive axes. Each Refresh function polls a fixed set of Modbus
''' registers for one axis into RealTimeParametersAX1 or RealTimeParametersAX2. Each DataChart call
''' then turns those stored values into one new point per series at an advancing time value. A
''' Setting_ routine raises one mode flag, which chooses which quantities go on which chart, and
''' starts the capture; the StopChart routines lower all three flags. Each axis has two charts on
''' MainForm plus two MaxAX windows that receive the same points, and ChartPeriod is shared by both
''' axes as the width of the visible window.
''' </summary>
Module ChartFunctions
    ''' <summary>
    ''' Width of the visible x window, in the seconds the axis titles show. Both axes read it when
    ''' clearing, titling and deciding when to scroll, so changing it affects AX1 and AX2 alike.
    ''' ClearChart and CallChart must run again before a new value reaches the axis limits and
    ''' titles.
    ''' </summary>
    Public ChartPeriod As Double

    ''' <summary>
    ''' Restarts the AX1 plots: time goes back to 0, both series on both MainForm charts and both
    ''' MaxAX1 windows are emptied, and the x range returns to 0..ChartPeriod, undoing any scrolling
    ''' DataChartAX1 applied. Run it before a new capture so new points start at the left edge.
    ''' </summary>
    Public Sub ClearChartAX1()
        Chart_Time = 0
        MainForm.RealTimeValue_Chart.Series(0).Points.Clear()
        MainForm.RealTimeValue_Chart.Series(1).Points.Clear()
        MainForm.RealTimeValue_Chart2.Series(0).Points.Clear()
        MainForm.RealTimeValue_Chart2.Series(1).Points.Clear()
        MaxAX1_Chart.ClearCharts()
        MaxAX1_Chart2.ClearCharts()
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Minimum = 0
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Maximum = ChartPeriod
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Minimum = 0
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Maximum = ChartPeriod
    End Sub

    ''' <summary>
    ''' Same reset for AX2, using Chart_Time2 and the AX2 charts; the window width still comes from
    ''' the shared ChartPeriod.
    ''' </summary>
    Public Sub ClearChartAX2()
        Chart_Time2 = 0
        MainForm.RealTimeValue_ChartAX2.Series(0).Points.Clear()
        MainForm.RealTimeValue_ChartAX2.Series(1).Points.Clear()
        MainForm.RealTimeValue_Chart2AX2.Series(0).Points.Clear()
        MainForm.RealTimeValue_Chart2AX2.Series(1).Points.Clear()
        MaxAX2_Chart.ClearCharts()
        MaxAX2_Chart2.ClearCharts()
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Minimum = 0
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Maximum = ChartPeriod
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Minimum = 0
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Maximum = ChartPeriod
    End Sub

    ''' <summary>
    ''' Styles all four MainForm charts in the same way: series 0 and 1 are shown, value labels are
    ''' off and colours are fixed. The x-axis title is built from ChartPeriod at call time, so it
    ''' does not follow later changes to ChartPeriod. The series 0 name set here is replaced by
    ''' whichever Setting_ routine runs next.
    ''' </summary>
    Public Sub CallChart() 'chart input parameter
        MainForm.RealTimeValue_Chart.Series(0).Name = "Real Time Values"
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Title = "Time[ 0s - " + ChartPeriod.ToString + "s]"
        MainForm.RealTimeValue_Chart.Series(0).Enabled = True
        MainForm.RealTimeValue_Chart.Series(1).Enabled = True
        MainForm.RealTimeValue_Chart.Series(0).Color = Color.DimGray
        MainForm.RealTimeValue_Chart.Series(1).Color = Color.Firebrick
        MainForm.RealTimeValue_Chart.Series(0).IsValueShownAsLabel = False
        ' With indexing off, each point is placed at its actual X value, so the plot shows the
        ' spacing built up in Chart_Time rather than one slot per point.
        MainForm.RealTimeValue_Chart.Series(0).IsXValueIndexed = False
        MainForm.RealTimeValue_Chart.Series(1).IsValueShownAsLabel = False

        MainForm.RealTimeValue_Chart2.Series(0).Name = "Real Time Values"
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Title = "Time[ 0s - " + ChartPeriod.ToString + "s]"
        MainForm.RealTimeValue_Chart2.Series(0).Enabled = True
        MainForm.RealTimeValue_Chart2.Series(1).Enabled = True
        MainForm.RealTimeValue_Chart2.Series(0).Color = Color.DimGray
        MainForm.RealTimeValue_Chart2.Series(1).Color = Color.Firebrick
        MainForm.RealTimeValue_Chart2.Series(0).IsValueShownAsLabel = False
        MainForm.RealTimeValue_Chart2.Series(0).IsXValueIndexed = False
        MainForm.RealTimeValue_Chart2.Series(1).IsValueShownAsLabel = False

        MainForm.RealTimeValue_ChartAX2.Series(0).Name = "Real Time Values"
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Title = "Time[ 0s - " + ChartPeriod.ToString + "s]"
        MainForm.RealTimeValue_ChartAX2.Series(0).Enabled = True
        MainForm.RealTimeValue_ChartAX2.Series(1).Enabled = True
        MainForm.RealTimeValue_ChartAX2.Series(0).Color = Color.DimGray
        MainForm.RealTimeValue_ChartAX2.Series(1).Color = Color.Firebrick
        MainForm.RealTimeValue_ChartAX2.Series(0).IsValueShownAsLabel = False
        MainForm.RealTimeValue_ChartAX2.Series(0).IsXValueIndexed = False
        MainForm.RealTimeValue_ChartAX2.Series(1).IsValueShownAsLabel = False

        MainForm.RealTimeValue_Chart2AX2.Series(0).Name = "Real Time Values"
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Title = "Time[ 0s - " + ChartPeriod.ToString + "s]"
        MainForm.RealTimeValue_Chart2AX2.Series(0).Enabled = True
        MainForm.RealTimeValue_Chart2AX2.Series(1).Enabled = True
        MainForm.RealTimeValue_Chart2AX2.Series(0).Color = Color.DimGray
        MainForm.RealTimeValue_Chart2AX2.Series(1).Color = Color.Firebrick
        MainForm.RealTimeValue_Chart2AX2.Series(0).IsValueShownAsLabel = False
        MainForm.RealTimeValue_Chart2AX2.Series(0).IsXValueIndexed = False
        MainForm.RealTimeValue_Chart2AX2.Series(1).IsValueShownAsLabel = False
    End Sub

    Public Sub CaptureDataforRealTimeChart(Time As Integer)

    End Sub

    ''' <summary>
    ''' Appends one sample per series for AX1 from the values last stored by
    ''' Refresh_RealTimeParametersAX1; it does not read the drive itself, so the refresh must run
    ''' first for fresh data. The flags are tested in the order Id, Speed, Position and only the
    ''' first true one is used, so if more than one is set the earlier one wins. With no flag set,
    ''' nothing is added and Chart_Time does not move.
    ''' </summary>
    Public Sub DataChartAX1(Time As Integer)
        If ActualId_ChartEn = True Then 'check charts enable sign
            ' Time is divided by 1000 because the axis is labelled in seconds. The '/' operator
            ' gives a Double, so Time = 100 adds 0.1 rather than 0.
            Chart_Time = Chart_Time + Time / 1000
            ' Current mode: the primary chart plots entries 1 and 2 divided by
            ' Axis1_OutputScaler(6). If SignedValue returns 1500 and the scaler is 100, the point
            ' sits at 15. The MaxAX1 window gets the identical value via AddPoint.
            MainForm.RealTimeValue_Chart.Series(0).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MainForm.RealTimeValue_Chart.Series(1).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))
            MaxAX1_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MaxAX1_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))

            ' The secondary chart gets two 32-bit values. Each is built by Build32 from a pair of
            ' stored 16-bit words (3,4 and 5,6) and passed through SignedValueLong, then plotted
            ' without scaling.
            MainForm.RealTimeValue_Chart2.Series(0).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(3), RealTimeParametersAX1(4))))
            MainForm.RealTimeValue_Chart2.Series(1).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(5), RealTimeParametersAX1(6))))
            MaxAX1_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(3), RealTimeParametersAX1(4))))
            MaxAX1_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(5), RealTimeParametersAX1(6))))

        ElseIf ActualSpeed_ChartEn = True Then 'check charts enable sign
            Chart_Time = Chart_Time + Time / 1000
            ' Speed mode swaps the two charts relative to current mode: the word pairs go on the
            ' primary chart and the scaled entries 1 and 2 go on the secondary one.
            MainForm.RealTimeValue_Chart.Series(0).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(3), RealTimeParametersAX1(4))))
            MainForm.RealTimeValue_Chart.Series(1).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(5), RealTimeParametersAX1(6))))
            MaxAX1_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(3), RealTimeParametersAX1(4))))
            MaxAX1_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(5), RealTimeParametersAX1(6))))

            MainForm.RealTimeValue_Chart2.Series(0).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MainForm.RealTimeValue_Chart2.Series(1).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))
            MaxAX1_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MaxAX1_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))

        ElseIf ActualPosition_ChartEn = True Then 'check charts enable sign
            Chart_Time = Chart_Time + Time / 1000
            ' Position mode plots the pairs 7,8 and 9,10 on the primary chart; the secondary chart
            ' keeps the scaled entries 1 and 2, as in speed mode.
            MainForm.RealTimeValue_Chart.Series(0).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            MainForm.RealTimeValue_Chart.Series(1).Points.AddXY(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(9), RealTimeParametersAX1(10))))
            MaxAX1_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            MaxAX1_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValueLong(Build32(RealTimeParametersAX1(9), RealTimeParametersAX1(10))))

            MainForm.RealTimeValue_Chart2.Series(0).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MainForm.RealTimeValue_Chart2.Series(1).Points.AddXY(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))
            MaxAX1_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(1)) / Axis1_OutputScaler(6))
            MaxAX1_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time, SignedValue(RealTimeParametersAX1(2)) / Axis1_OutputScaler(6))

        End If

        ' Scrolling: once Chart_Time passes ChartPeriod, both limits move by the same step as the
        ' time. The window therefore keeps width ChartPeriod and its right edge tracks the newest
        ' point. For example, with ChartPeriod 10 and Time 100, the sample at about 10.1 s shifts
        ' the range from 0..10 to 0.1..10.1. Only the MainForm charts scroll; the MaxAX1 windows
        ' are not touched here.
        If Chart_Time > ChartPeriod Then
            'check real time chart amplitude
            MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Maximum = MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Maximum + Time / 1000
            MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Minimum = MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Minimum + Time / 1000
            MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Maximum = MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Maximum + Time / 1000
            MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Minimum = MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Minimum + Time / 1000
        End If
    End Sub

    ''' <summary>
    ''' AX2 counterpart of DataChartAX1, with the same flag precedence, index layout and scaling. It
    ''' reads RealTimeParametersAX2, scales by Axis2_OutputScaler(6), advances Chart_Time2 and
    ''' writes to the AX2 charts and MaxAX2 windows.
    ''' </summary>
    Public Sub DataChartAX2(Time As Integer)
        If ActualId_ChartEn2 = True Then 'check charts enable sign
            Chart_Time2 = Chart_Time2 + Time / 1000
            MainForm.RealTimeValue_ChartAX2.Series(0).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MainForm.RealTimeValue_ChartAX2.Series(1).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))
            MaxAX2_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MaxAX2_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))

            MainForm.RealTimeValue_Chart2AX2.Series(0).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(3), RealTimeParametersAX2(4))))
            MainForm.RealTimeValue_Chart2AX2.Series(1).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(5), RealTimeParametersAX2(6))))
            MaxAX2_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(3), RealTimeParametersAX2(4))))
            MaxAX2_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(5), RealTimeParametersAX2(6))))

        ElseIf ActualSpeed_ChartEn2 = True Then 'check charts enable sign
            Chart_Time2 = Chart_Time2 + Time / 1000
            MainForm.RealTimeValue_ChartAX2.Series(0).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(3), RealTimeParametersAX2(4))))
            MainForm.RealTimeValue_ChartAX2.Series(1).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(5), RealTimeParametersAX2(6))))
            MaxAX2_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(3), RealTimeParametersAX2(4))))
            MaxAX2_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(5), RealTimeParametersAX2(6))))

            MainForm.RealTimeValue_Chart2AX2.Series(0).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MainForm.RealTimeValue_Chart2AX2.Series(1).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))
            MaxAX2_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MaxAX2_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))

        ElseIf ActualPosition_ChartEn2 = True Then 'check charts enable sign
            Chart_Time2 = Chart_Time2 + Time / 1000
            MainForm.RealTimeValue_ChartAX2.Series(0).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            MainForm.RealTimeValue_ChartAX2.Series(1).Points.AddXY(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(9), RealTimeParametersAX2(10))))
            MaxAX2_Chart.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            MaxAX2_Chart.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValueLong(Build32(RealTimeParametersAX2(9), RealTimeParametersAX2(10))))

            MainForm.RealTimeValue_Chart2AX2.Series(0).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MainForm.RealTimeValue_Chart2AX2.Series(1).Points.AddXY(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))
            MaxAX2_Chart2.ChartControl1.Series(0).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(1)) / Axis2_OutputScaler(6))
            MaxAX2_Chart2.ChartControl1.Series(1).Points.AddPoint(Chart_Time2, SignedValue(RealTimeParametersAX2(2)) / Axis2_OutputScaler(6))

        End If

        ' Compared against the same ChartPeriod as AX1, so both axes scroll with equal window
        ' widths.
        If Chart_Time2 > ChartPeriod Then
            'check real time chart amplitude
            MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Maximum = MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Maximum + Time / 1000
            MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Minimum = MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Minimum + Time / 1000
            MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Maximum = MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Maximum + Time / 1000
            MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Minimum = MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Minimum + Time / 1000
        End If
    End Sub

    ''' <summary>
    ''' Ends AX1 capture. All three mode flags go False, so a later DataChartAX1 adds nothing and
    ''' the next Setting_ call starts from a single flag. Chart_Time restarts at 0, but points and
    ''' axis limits stay as they are; ClearChartAX1 resets those. ActiveAxis is set to 0, a value
    ''' the AX2 stop also writes.
    ''' </summary>
    Public Sub StopChart_FunctionAX1()
        Chart_Time = 0
        ActualId_ChartEn = False
        ActualPosition_ChartEn = False
        ActualSpeed_ChartEn = False
        ActiveAxis = 0
        MainForm.StopAX1_ChartsTask() 'stop the chart data capturing
        MaxAX1_Chart.ChartTest_Timer.Enabled = False
        MaxAX1_Chart2.ChartTest_Timer.Enabled = False

    End Sub

    ''' <summary>
    ''' Lowers the three AX2 flags so DataChartAX2 adds nothing further, restarts Chart_Time2 at 0,
    ''' sets ActiveAxis to 0 and disables the ChartTest_Timer of both MaxAX2 windows.
    ''' </summary>
    Public Sub StopChart_FunctionAX2()
        Chart_Time2 = 0
        ActualId_ChartEn2 = False
        ActualPosition_ChartEn2 = False
        ActualSpeed_ChartEn2 = False
        ActiveAxis = 0
        MaxAX2_Chart.ChartTest_Timer.Enabled = False
        MaxAX2_Chart2.ChartTest_Timer.Enabled = False
    End Sub

    ''' <summary>
    ''' Only raises the speed flag and never lowers the other two, so StopChart_FunctionAX1 must run
    ''' before switching modes. Otherwise a current-mode flag still set would keep priority in
    ''' DataChartAX1. The series names follow the speed-mode layout: speed on the primary chart, IQ
    ''' on the secondary.
    ''' </summary>
    Public Sub Setting_ChartsAX1_VelMode()
        ActualSpeed_ChartEn = True
        MainForm.Start_AX1_Charts() 'start the chart data capturing
        MainForm.RealTimeValue_Chart.Series(0).Name = "Actual Speed"
        MainForm.RealTimeValue_Chart.Series(1).Name = "Speed Demand"
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisY.Title = "Actual Speed & Speed Demand"
        MainForm.RealTimeValue_Chart2.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_Chart2.Series(1).Name = "IQ Demand"
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisY.Title = "Actual IQ & IQ Demand"
    End Sub

    ''' <summary>
    ''' Current-mode layout: IQ on the primary chart and speed on the secondary, matching the Id
    ''' branch of DataChartAX1. That branch is tested first, so it wins over any other flag still
    ''' set.
    ''' </summary>
    Public Sub Setting_ChartsAX1_CurrMode()
        ActualId_ChartEn = True
        MainForm.Start_AX1_Charts() 'start the chart data capturing
        MainForm.RealTimeValue_Chart.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_Chart.Series(1).Name = "IQ Target"
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisY.Title = "Actual IQ [A] & Actual IQ[A]"
        MainForm.RealTimeValue_Chart2.Series(0).Name = "Actual Speed"
        MainForm.RealTimeValue_Chart2.Series(1).Name = "Speed Demand"
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisY.Title = "Actual Speed & Speed Demand"
    End Sub

    ''' <summary>
    ''' Position-mode layout: position on the primary chart, IQ on the secondary. This flag is
    ''' tested last in DataChartAX1, so it takes effect only when the Id and speed flags are False.
    ''' </summary>
    Public Sub Setting_ChartsAX1_PosMode()
        ActualPosition_ChartEn = True
        MainForm.Start_AX1_Charts() 'start the chart data capturing
        MainForm.RealTimeValue_Chart.Series(0).Name = "Actual Position"
        MainForm.RealTimeValue_Chart.Series(1).Name = "Position Demand"
        MainForm.RealTimeValue_Chart.ChartAreas(0).AxisY.Title = "Actual Position & Position Demand"
        MainForm.RealTimeValue_Chart2.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_Chart2.Series(1).Name = "IQ Demand"
        MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisY.Title = "Actual IQ & IQ Demand"
    End Sub

    ''' <summary>
    ''' AX2 capture is started by enabling MainForm.Charts_TimerAX2. As with AX1,
    ''' StopChart_FunctionAX2 must clear earlier flags before a mode change, since this routine only
    ''' raises one.
    ''' </summary>
    Public Sub Setting_ChartsAX2_VelMode()
        ActualSpeed_ChartEn2 = True
        MainForm.Charts_TimerAX2.Enabled = True
        MainForm.RealTimeValue_ChartAX2.Series(0).Name = "Actual Speed"
        MainForm.RealTimeValue_ChartAX2.Series(1).Name = "Speed Demand"
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisY.Title = "Actual Speed & Speed Demand"
        MainForm.RealTimeValue_Chart2AX2.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_Chart2AX2.Series(1).Name = "IQ Demand"
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisY.Title = "Actual IQ & IQ Demand"
    End Sub
    ''' <summary>
    ''' Current-mode layout for AX2, mirroring Setting_ChartsAX1_CurrMode; its flag is tested first
    ''' in DataChartAX2.
    ''' </summary>
    Public Sub Setting_ChartsAX2_CurrMode()
        ActualId_ChartEn2 = True
        MainForm.Charts_TimerAX2.Enabled = True
        MainForm.RealTimeValue_ChartAX2.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_ChartAX2.Series(1).Name = "IQ Target"
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisY.Title = "Actual IQ [A] & Actual IQ[A]"
        MainForm.RealTimeValue_Chart2AX2.Series(0).Name = "Actual Speed"
        MainForm.RealTimeValue_Chart2AX2.Series(1).Name = "Speed Demand"
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisY.Title = "Actual Speed & Speed Demand"
    End Sub

    ''' <summary>
    ''' Position-mode layout for AX2; it takes effect only while the AX2 Id and speed flags are
    ''' False.
    ''' </summary>
    Public Sub Setting_ChartsAX2_PosMode()
        ActualPosition_ChartEn2 = True
        MainForm.Charts_TimerAX2.Enabled = True
        MainForm.RealTimeValue_ChartAX2.Series(0).Name = "Actual Position"
        MainForm.RealTimeValue_ChartAX2.Series(1).Name = "Position Demand"
        MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisY.Title = "Actual Position & Position Demand"
        MainForm.RealTimeValue_Chart2AX2.Series(0).Name = "Actual IQ"
        MainForm.RealTimeValue_Chart2AX2.Series(1).Name = "IQ Demand"
        MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisY.Title = "Actual IQ & IQ Demand"
    End Sub

    ''' <summary>
    ''' Polls the AX1 live registers and stores them in RealTimeParametersAX1 for DataChartAX1. It
    ''' returns False when a read throws or any read yields Nothing, and the array then keeps its
    ''' earlier values. Otherwise it returns True, including when not connected, in which case
    ''' nothing is read and the array is unchanged.
    ''' </summary>
    Public Function Refresh_RealTimeParametersAX1() As Boolean
        'refresh the real time parameters for chart capture
        Dim RealTimeParAX1 As Object
        Dim RealTimeParAX1_3 As Object
        Dim RealTimeParAX1_7 As Object
        Dim RealTimeParAX1_12 As Object
        Dim RealTimeParAX1_14 As Object

        If TelneLio.ModbusRTU.m_CONNECTED = True Then
            'request for latest parameters
            Try
                ' Five reads at fixed offsets from the per-axis base: 4 words at +5, then 2 words
                ' each at +E, +12, +18 and +1C. If Axis1AddressOut were &H100, the first read
                ' would cover &H105 to &H108. All five reads happen before anything is stored.
                RealTimeParAX1 = ReadRegisters(&H5 + Axis1AddressOut, 4, TelneLio.MainForm)
                RealTimeParAX1_3 = ReadRegisters(&HE + Axis1AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX1_7 = ReadRegisters(&H12 + Axis1AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX1_12 = ReadRegisters(&H18 + Axis1AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX1_14 = ReadRegisters(&H1C + Axis1AddressOut, 2, TelneLio.MainForm)
            Catch ex As Exception
                ' Exact-text match: only this message from the Modbus layer shows a blocking
                ' message box, and any other exception text is appended to the Modbus log box
                ' instead. Either way the function returns False without touching the array.
                If ex.Message = "No Response from Modbus Slave" Then
                    MsgBox("Connection to drive lost")
                Else
                    MainForm.ModbusTextBox.AppendText(ex.Message + Environment.NewLine)
                End If
                Refresh_RealTimeParametersAX1 = False
                Exit Function
            End Try
            ' A read that returned Nothing without throwing also counts as a failed poll, and the
            ' array is left as it was.
            If IsNothing(RealTimeParAX1) Or IsNothing(RealTimeParAX1_3) Or IsNothing(RealTimeParAX1_7) Or IsNothing(RealTimeParAX1_12) Or IsNothing(RealTimeParAX1_14) Then
                Refresh_RealTimeParametersAX1 = False
                Exit Function
            Else
                ' An exception while copying is caught and ignored. Entries stored before it keep
                ' their new values, and the function still returns True.
                Try
                    ' Entries 0 to 2 come from the 4-word read, each through SignedValue: words 0
                    ' and 1 go to entries 0 and 1, and word 3 goes to entry 2. Entry 2 therefore
                    ' holds the word at offset +8.
                    RealTimeParametersAX1(0) = SignedValue(RealTimeParAX1(0))
                    RealTimeParametersAX1(1) = SignedValue(RealTimeParAX1(1))
                    RealTimeParametersAX1(2) = SignedValue(RealTimeParAX1(3))
                    ' Entries 3 to 10 are four word pairs from the 2-word reads, masked with
                    ' &HFFFF to keep the low 16 bits; a value of &H1FFFF would be stored as
                    ' &HFFFF. DataChart later joins each pair (3,4), (5,6), (7,8), (9,10) with
                    ' Build32, so the order within a pair must stay as read.
                    RealTimeParametersAX1(3) = RealTimeParAX1_3(0) And &HFFFF
                    RealTimeParametersAX1(4) = RealTimeParAX1_3(1) And &HFFFF
                    RealTimeParametersAX1(5) = RealTimeParAX1_7(0) And &HFFFF
                    RealTimeParametersAX1(6) = RealTimeParAX1_7(1) And &HFFFF
                    RealTimeParametersAX1(7) = RealTimeParAX1_12(0) And &HFFFF
                    RealTimeParametersAX1(8) = RealTimeParAX1_12(1) And &HFFFF
                    RealTimeParametersAX1(9) = RealTimeParAX1_14(0) And &HFFFF
                    RealTimeParametersAX1(10) = RealTimeParAX1_14(1) And &HFFFF

                Catch ex As Exception
                End Try
            End If
        End If
        Refresh_RealTimeParametersAX1 = True
    End Function

    ''' <summary>
    ''' AX2 counterpart of Refresh_RealTimeParametersAX1, with the same offsets, error handling and
    ''' index layout. It reads relative to Axis2AddressOut and stores into RealTimeParametersAX2 for
    ''' DataChartAX2.
    ''' </summary>
    Public Function Refresh_RealTimeParametersAX2() As Boolean
        'refresh the real time parameters for chart capture
        Dim RealTimeParAX2 As Object
        Dim RealTimeParAX2_3 As Object
        Dim RealTimeParAX2_7 As Object
        Dim RealTimeParAX2_12 As Object
        Dim RealTimeParAX2_14 As Object

        If TelneLio.ModbusRTU.m_CONNECTED = True Then
            'request for latest parameters
            Try
                ' Same five offsets as AX1, so the two axes differ only by their base address.
                RealTimeParAX2 = ReadRegisters(&H5 + Axis2AddressOut, 4, TelneLio.MainForm)
                RealTimeParAX2_3 = ReadRegisters(&HE + Axis2AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX2_7 = ReadRegisters(&H12 + Axis2AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX2_12 = ReadRegisters(&H18 + Axis2AddressOut, 2, TelneLio.MainForm)
                RealTimeParAX2_14 = ReadRegisters(&H1C + Axis2AddressOut, 2, TelneLio.MainForm)
            Catch ex As Exception
                If ex.Message = "No Response from Modbus Slave" Then
                    MsgBox("Connection to drive lost")
                Else
                    MainForm.ModbusTextBox.AppendText(ex.Message + Environment.NewLine)
                End If
                Refresh_RealTimeParametersAX2 = False
                Exit Function
            End Try
            If IsNothing(RealTimeParAX2) Or IsNothing(RealTimeParAX2_3) Or IsNothing(RealTimeParAX2_7) Or IsNothing(RealTimeParAX2_12) Or IsNothing(RealTimeParAX2_14) Then
                Refresh_RealTimeParametersAX2 = False
                Exit Function
            Else
                Try
                    RealTimeParametersAX2(0) = SignedValue(RealTimeParAX2(0))
                    RealTimeParametersAX2(1) = SignedValue(RealTimeParAX2(1))
                    RealTimeParametersAX2(2) = SignedValue(RealTimeParAX2(3))
                    RealTimeParametersAX2(3) = RealTimeParAX2_3(0) And &HFFFF
                    RealTimeParametersAX2(4) = RealTimeParAX2_3(1) And &HFFFF
                    RealTimeParametersAX2(5) = RealTimeParAX2_7(0) And &HFFFF
                    RealTimeParametersAX2(6) = RealTimeParAX2_7(1) And &HFFFF
                    RealTimeParametersAX2(7) = RealTimeParAX2_12(0) And &HFFFF
                    RealTimeParametersAX2(8) = RealTimeParAX2_12(1) And &HFFFF
                    RealTimeParametersAX2(9) = RealTimeParAX2_14(0) And &HFFFF
                    RealTimeParametersAX2(10) = RealTimeParAX2_14(1) And &HFFFF

                Catch ex As Exception
                End Try
            End If
        End If
        Refresh_RealTimeParametersAX2 = True
    End Function
End Module
