' Shows drive and motor temperatures on two DevExpress linear gauges and refreshes them from a
' background loop while the control is visible. Becoming visible with the Modbus link connected
' starts the loop, and hiding the control cancels it. Each cycle waits the main form timer's
' interval and, while connected, runs Temperature_Timer_Tick on the UI thread, which reads the
' shared output arrays and writes the labels and gauge values. Clicking a gauge toggles its unit
' flag between Celsius and Fahrenheit and rescales its range, and the tick reads that same flag to
' decide whether to convert.
Imports System.Threading
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win

Public Class Temperature_control

    ''' <summary>
    ''' Unit flag shared by the click handler and the tick: 0 shows Celsius, 1 shows Fahrenheit.
    ''' </summary>
    Private Drive_Unit As Integer = 0
    ''' <summary>
    ''' Same 0/1 convention for the motor gauge.
    ''' </summary>
    Private Motor_Unit As Integer = 0
    ''' <summary>
    ''' Stays Nothing while no loop runs; its non-Nothing state is what keeps StartTemperatureTask
    ''' from launching a second loop.
    ''' </summary>
    Private TemperatureTaskCts As CancellationTokenSource

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Creates one loop per token source. The delay takes the token, so cancelling ends a pending
    ''' wait instead of running out the full interval; a cycle while disconnected skips the refresh
    ''' and keeps looping.
    ''' </summary>
    Private Sub StartTemperatureTask()

        If TemperatureTaskCts Is Nothing Then
            TemperatureTaskCts = New CancellationTokenSource()
            Dim token = TemperatureTaskCts.Token

            Task.Run(Async Function()
                         While Not token.IsCancellationRequested
                             Await Task.Delay(MainForm.Timer.Interval, token)

                             If ModbusRTU.m_CONNECTED Then

                                 ' Invoke runs the refresh synchronously on the UI thread, since
                                 ' the labels and gauges may only be touched there, and the loop
                                 ' waits for it before the next delay.
                                 Me.Invoke(Sub()
                                               Temperature_Timer_Tick()
                                           End Sub)
                             End If
                         End While
                     End Function, token)
        End If
    End Sub

    ''' <summary>
    ''' Cancels, disposes and clears the source so the next start builds a fresh one; with no loop
    ''' running it does nothing.
    ''' </summary>
    Public Sub StopTemperatureTask()

        If TemperatureTaskCts IsNot Nothing Then
            TemperatureTaskCts.Cancel()
            TemperatureTaskCts.Dispose()
            TemperatureTaskCts = Nothing
        End If
    End Sub

    Private Sub Visible_Change(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible = True Then

            ' If the link is down when the control is shown, no loop starts until visibility
            ' changes again.
            If ModbusRTU.m_CONNECTED Then
                StartTemperatureTask()
            End If
        Else
            StopTemperatureTask()
        End If
    End Sub

    Private Sub Drive_GaugeControl_Click(sender As Object, e As EventArgs) Handles Drive_GaugeControl.Click

        ' Toggles 0 to 1 and back; for example, the -40 to 125 °C range becomes -40 to 257 °F.
        Select Case Drive_Unit

            Case 0

                Drive_UnitLabel.Text = "°F"
                Me.LinearScaleComponent1.MaxValue = Fahrenheit_Conversion(125)
                Me.LinearScaleComponent1.MinValue = Fahrenheit_Conversion(-40)
                Drive_Unit += 1

            Case 1
                Drive_UnitLabel.Text = "°C"
                Me.LinearScaleComponent1.MaxValue = 125
                Me.LinearScaleComponent1.MinValue = -40
                Drive_Unit = 0

        End Select

    End Sub


    Private Sub Motor_GaugeControl_Click(sender As Object, e As EventArgs) Handles Motor_GaugeControl.Click

        ' Same toggle for the motor gauge, whose 135 °C top becomes 275 °F.
        Select Case Motor_Unit

            Case 0

                Motor_UnitLabel.Text = "°F"
                Me.LinearScaleComponent2.MaxValue = Fahrenheit_Conversion(135)
                Me.LinearScaleComponent2.MinValue = Fahrenheit_Conversion(-40)
                Motor_Unit += 1

            Case 1
                Motor_UnitLabel.Text = "°C"
                Me.LinearScaleComponent2.MaxValue = 135
                Me.LinearScaleComponent2.MinValue = -40
                Motor_Unit = 0

        End Select

    End Sub

    Private Function Fahrenheit_Conversion(Deg_Val As Decimal) As Decimal

        ' Multiplies before dividing; with Decimal input, 37 gives 333 / 5 + 32 = 98.6.
        Fahrenheit_Conversion = ((Deg_Val * 9) / 5) + 32

    End Function

    Private Function Kelvin_Conversion(Deg_Val As Decimal) As Decimal

        Kelvin_Conversion = Deg_Val + 273.15

    End Function

    ''' <summary>
    ''' The drive reading is Generic_Outputs(22) divided by 100, so a raw 2550 shows 25.5 °C or 77.9
    ''' °F. The motor reading is index 48 of the axis array chosen by FunctionsAndVariable.Type,
    ''' used without scaling.
    ''' </summary>
    Private Sub Temperature_Timer_Tick()

        Dim TempVal As Decimal

        Select Case Drive_Unit

            Case 0

                DriveTemperature.Text = Generic_Outputs(22) / 100
                Me.LinearScaleComponent1.Value = Generic_Outputs(22) / 100

            Case 1

                TempVal = Fahrenheit_Conversion(Generic_Outputs(22) / 100)
                DriveTemperature.Text = TempVal
                Me.LinearScaleComponent1.Value = TempVal

        End Select

        Select Case Motor_Unit

            Case 0

                ' Type 2 selects axis 2; any other value, including 1, falls back to axis 1.
                Select Case FunctionsAndVariable.Type

                    Case 1
                        Motor_Label.Text = "Axis #1 Temperature"
                        MotorTemperature.Text = Axis1_Outputs(48)
                        Me.LinearScaleComponent2.Value = Axis1_Outputs(48)
                    Case 2
                        Motor_Label.Text = "Axis #2 Temperature"
                        MotorTemperature.Text = Axis2_Outputs(48)
                        Me.LinearScaleComponent2.Value = Axis2_Outputs(48)
                    Case Else
                        Motor_Label.Text = "Axis #1 Temperature"
                        MotorTemperature.Text = Axis1_Outputs(48)
                        Me.LinearScaleComponent2.Value = Axis1_Outputs(48)

                End Select

            Case 1

                Select Case FunctionsAndVariable.Type

                    Case 1
                        Motor_Label.Text = "Axis #1 Temperature"
                        Dim MotorTempVal As Decimal = Fahrenheit_Conversion(Axis1_Outputs(48))
                        MotorTemperature.Text = MotorTempVal
                        Me.LinearScaleComponent2.Value = MotorTempVal
                    Case 2
                        Motor_Label.Text = "Axis #2 Temperature"
                        Dim MotorTempVal As Decimal = Fahrenheit_Conversion(Axis2_Outputs(48))
                        MotorTemperature.Text = MotorTempVal
                        Me.LinearScaleComponent2.Value = MotorTempVal
                    Case Else
                        Motor_Label.Text = "Axis #1 Temperature"
                        Dim MotorTempVal As Decimal = Fahrenheit_Conversion(Axis1_Outputs(48))
                        MotorTemperature.Text = MotorTempVal
                        Me.LinearScaleComponent2.Value = MotorTempVal
                End Select

        End Select

    End Sub

End Class
