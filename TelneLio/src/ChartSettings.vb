' A settings dialog that applies the user's chart choices to the charts on MainForm, choosing the
' AX1 or AX2 chart pair from MainForm.ChartTabControl.SelectedIndex (0 or 1). Load copies the
' current AX1 sampling delay into the form and only then sets SettingActive, which makes the
' time-period and sampling-time handlers ignore the change raised during loading. A new sampling
' time pauses that tab's chart updating, writes the value to the chart delay and gauge timer,
' clears the charts and resumes updating. The close button hides the form instead of disposing it.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ChartSettings
    ''' <summary>
    ''' Stays False until Load has filled the controls, so value changes raised by that filling do
    ''' nothing.
    ''' </summary>
    Private SettingActive As Boolean = False
    Private Sub ChartSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SamplingTime_Chart.Value = MainForm.AX1_ChartDelay
        ' Set after the assignment above, so that assignment does not stop and restart the AX1
        ' chart task.
        SettingActive = True
    End Sub
    Private Sub ChartSettingClosing(sender As Object, e As EventArgs) Handles RTC_CloseButton.Click
        ' Hiding keeps this instance and its control values, and Load does not run again when it
        ' is shown next time.
        Hide()
    End Sub
    Private Sub EnableCursor_CheckedChanged(sender As Object, e As EventArgs) Handles EnableXCursor.CheckedChanged
        If EnableXCursor.Checked = True Then
            ' Only RealTimeValue_Chart is changed here, whatever tab is selected.
            MainForm.RealTimeValue_Chart.ChartAreas(0).CursorX.IsUserEnabled = True
        Else
            MainForm.RealTimeValue_Chart.ChartAreas(0).CursorX.IsUserEnabled = False
        End If
    End Sub

    Private Sub EnableYCursor_CheckedChanged(sender As Object, e As EventArgs) Handles EnableYCursor.CheckedChanged
        If EnableYCursor.Checked = True Then
            MainForm.RealTimeValue_Chart.ChartAreas(0).CursorY.IsUserEnabled = True
        Else
            MainForm.RealTimeValue_Chart.ChartAreas(0).CursorY.IsUserEnabled = False
        End If
    End Sub

    Private Sub TimePeriod_ValueChanged(sender As Object, e As EventArgs) Handles TimePeriod.ValueChanged
        If SettingActive Then
            ' For a TimePeriod of 30, both axis titles below become "Time[ 0s - 30s]".
            ChartPeriod = Convert.ToDouble(TimePeriod.Value)
            ' Any index other than 0 or 1 leaves the charts untouched.
            Select Case MainForm.ChartTabControl.SelectedIndex
                Case 0
                    ClearChartAX1()
                    MainForm.RealTimeValue_Chart.ChartAreas(0).AxisX.Title = "Time[ 0s - " & ChartPeriod.ToString + "s]"
                    MainForm.RealTimeValue_Chart2.ChartAreas(0).AxisX.Title = "Time[ 0s - " & ChartPeriod.ToString + "s]"
                Case 1
                    ClearChartAX2()
                    MainForm.RealTimeValue_ChartAX2.ChartAreas(0).AxisX.Title = "Time[ 0s - " & ChartPeriod.ToString + "s]"
                    MainForm.RealTimeValue_Chart2AX2.ChartAreas(0).AxisX.Title = "Time[ 0s - " & ChartPeriod.ToString + "s]"
            End Select
        End If
    End Sub

    Private Sub SamplingTime_Chart_ValueChanged(sender As Object, e As EventArgs) Handles SamplingTime_Chart.ValueChanged
        'Se la form non è ancora caricata non aggiornare il valore -> Evita crash in loading form
        If SettingActive Then
            Select Case MainForm.ChartTabControl.SelectedIndex
                Case 0
                    ' The task is stopped before the delay changes and restarted last, so it runs
                    ' again with the new delay.
                    MainForm.StopAX1_ChartsTask()
                    MainForm.AX1_ChartDelay = Convert.ToInt32(SamplingTime_Chart.Value)
                    Axis1Run.Gauge_Timer.Interval = Convert.ToInt32(SamplingTime_Chart.Value)
                    ClearChartAX1()
                    MainForm.Start_AX1_Charts()
                Case 1
                    'METTERE SUBITO A FALSE QUANDO VIENE CLICKATO -> ALTRIMENTI RESTA ATTIVO E CREA ECCEZIONE
                    MainForm.Charts_TimerAX2.Enabled = False
                    ' For a value of 100, the chart timer, AX2_ChartDelay and the gauge timer all
                    ' tick every 100 ms; a value below 1 would make the Interval assignment throw.
                    MainForm.Charts_TimerAX2.Interval = Convert.ToInt32(SamplingTime_Chart.Value)
                    MainForm.AX2_ChartDelay = Convert.ToInt32(SamplingTime_Chart.Value)
                    Axis2Run.Gauge_Timer.Interval = Convert.ToInt32(SamplingTime_Chart.Value)
                    ClearChartAX2()
                    MainForm.Charts_TimerAX2.Enabled = True
            End Select

        End If
    End Sub

    Private Sub EnCPointsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EnCPointsCheckBox.CheckedChanged
        ' This handler has no SettingActive guard and sets labels on series 0 of both charts for
        ' the current tab.
        Select Case MainForm.ChartTabControl.SelectedIndex
            Case 0
                If EnCPointsCheckBox.Checked = True Then
                    MainForm.RealTimeValue_Chart.Series(0).IsValueShownAsLabel = True
                    MainForm.RealTimeValue_Chart2.Series(0).IsValueShownAsLabel = True
                Else
                    MainForm.RealTimeValue_Chart.Series(0).IsValueShownAsLabel = False
                    MainForm.RealTimeValue_Chart2.Series(0).IsValueShownAsLabel = False
                End If
            Case 1
                If EnCPointsCheckBox.Checked = True Then
                    MainForm.RealTimeValue_ChartAX2.Series(0).IsValueShownAsLabel = True
                    MainForm.RealTimeValue_Chart2AX2.Series(0).IsValueShownAsLabel = True
                Else
                    MainForm.RealTimeValue_ChartAX2.Series(0).IsValueShownAsLabel = False
                    MainForm.RealTimeValue_Chart2AX2.Series(0).IsValueShownAsLabel = False
                End If
        End Select

    End Sub
End Class
