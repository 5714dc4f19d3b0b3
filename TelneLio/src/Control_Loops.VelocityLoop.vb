' Starts a velocity-loop or position-loop test run from the form. Each Start handler stops the
' motor, writes a mode code to the base register, pushes the tuning values, switches the main form
' to its scope tab and selects channels for the single-axis or two-axis case. When connected with
' scope setup checked, it sizes the capture from a trapezoidal motion profile built from distance,
' speed, acceleration and deceleration. It stores the capture time in mTime and a sample setting
' on the scope track bar. It then arms the scope with EnScope and SCOPE_START_Function before
' writing the start registers. Each method ends in a Trap block that logs any raised error to the
' Modbus text box and disconnects.
Partial Public Class Control_Loops
    Inherits Form

    Private Sub VelocityLoop_Start_Click(sender As Object, e As EventArgs) Handles VelocityLoop_Start.Click
        ' Any run-time error jumps to Trap. The normal path also falls through into Trap, where no
        ' pending error means nothing happens.
        On Error GoTo Trap

        StopMotor()

        ' The mode code -3 reaches the device before the distance entry is checked, so the early
        ' exits below leave the mode already written and mStart already set.
        WriteSingleRegister(m_BaseAddress, -3, MainForm)
        mStart = True
        mMode = -3

        'Check for invalid entries
        If IsNumeric(VelocityLoop_Distance.Text) = False Then
            MsgBox("Distance must be a numeric value")
            Exit Sub
        End If
        ' CLng accepts values up to the Long range, so this catches entries that fit a Long but
        ' not 32 unsigned bits. Text beyond the Long range makes CLng raise an error that goes to
        ' Trap instead.
        If CLng(VelocityLoop_Distance.Text) > 4294967295 Then
            MsgBox("Distance must be a 32bit value")
            Exit Sub
        End If


        ' Writes gains, filters and profile values to the device registers. It writes nothing when
        ' not connected.
        VelocityLoop_APPLY_SUB()


        'Redirect to scope tab
        MainForm.RealTime_Charts.SelectedTab = MainForm.ScopeTabPage

        MainForm.LOAD_SCOPE_DATA()

        'Select standard scope channels
        MainForm.Channel_0.SelectedIndex = 0
        MainForm.Channel_1.SelectedIndex = 1
        MainForm.Channel_2.SelectedIndex = 1
        MainForm.Channel_3.SelectedIndex = 2
        MainForm.Channel_4.SelectedIndex = 2

        ' Channels 5 to 7 are reset only when the scope setup box is checked.
        If VelocityLoop_SetupScopeCheckBox.Checked Then 'If optional channels are checked

            MainForm.Channel5_Value.SelectedIndex = 0
            MainForm.Channel6_Value.SelectedIndex = 0
            MainForm.Channel7_Value.SelectedIndex = 0

        End If


        'Select the type of scope
        Select Case FunctionsAndVariable.Type

            ' Type 1 uses the single-axis signal names and Type 2 the "Axis #2" names. Any other
            ' value leaves the channel items unchanged.
            Case 1 'Single
                If VelocityLoop_SetupScopeCheckBox.Checked Then
                    MainForm.Channel0_Value.SelectedItem = "Actual Position"
                    MainForm.Channel1_Value.SelectedItem = "Iq Demand"
                    MainForm.Channel2_Value.SelectedItem = "Actual Iq"
                    MainForm.Channel3_Value.SelectedItem = "Velocity Demand"
                    MainForm.Channel4_Value.SelectedItem = "Actual Velocity"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Velocity Demand"

                End If


            Case 2 'DUET
                If VelocityLoop_SetupScopeCheckBox.Checked Then
                    MainForm.Channel0_Value.SelectedItem = "Actual Position - Axis #2"
                    MainForm.Channel1_Value.SelectedItem = "Iq Demand - Axis #2"
                    MainForm.Channel2_Value.SelectedItem = "Actual Iq - Axis #2"
                    MainForm.Channel3_Value.SelectedItem = "Velocity Demand - Axis #2"
                    MainForm.Channel4_Value.SelectedItem = "Actual Velocity - Axis #2"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Velocity Demand - Axis #2"

                End If

        End Select

        If m_CONNECTED = True And VelocityLoop_SetupScopeCheckBox.Checked = True Then

            ' The trigger level is a quarter of the entered speed, so a speed of 1000 gives 250.
            MainForm.Scope_TriggerDelay.Text = 3
            MainForm.Scope_TriggerValue.Text = CInt(VelocityLoop_Speed.Text) / 4
            MainForm.Scope_TriggerMode.SelectedValue = 1

            Dim m_Accel, m_Deccel, m_Rate, m_ConstRate, m_Dist_A As Double

            If RotaryLinear_Measures() Then

                ' 6.28 approximates 2π. Distance counts are divided by mResolution and scaled by
                ' 6.28, and per-minute speed and ramp values are divided by 60. In the other
                ' branch the raw entries are used unchanged.
                m_Dist_A = CLng(VelocityLoop_Distance.Text) * 6.28 / mResolution
                m_Rate = CInt(VelocityLoop_Speed.Text) * 6.28 / 60
                m_Accel = CInt(VelocityLoop_Acceleration.Text) * 6.28 / 60
                m_Deccel = CInt(VelocityLoop_Deceleration.Text) * 6.28 / 60
            Else
                m_Dist_A = CLng(VelocityLoop_Distance.Text)
                m_Rate = CInt(VelocityLoop_Speed.Text)
                m_Accel = CInt(VelocityLoop_Acceleration.Text)
                m_Deccel = CInt(VelocityLoop_Deceleration.Text)
            End If

            'Calculate Ramp Up Time
            Dim m_ramp_up_time As Double = (m_Rate / m_Accel)

            'Calculate Ramp Down Time
            Dim m_ramp_down_time As Double = (m_Rate / m_Deccel)

            'Calculate space contributed by RampUp
            Dim m_Dist_RampUp As Double = 0.5 * m_Accel * m_ramp_up_time * m_ramp_up_time

            'Calculate space contributed by RampDn
            Dim m_Dist_RampDn As Double = 0.5 * m_Deccel * m_ramp_down_time * m_ramp_down_time

            'Calculate Constant Rate Time
            If m_Dist_RampUp + m_Dist_RampDn < m_Dist_A Then
                ' Trapezoid case: with rate 100, accel 50 and decel 100, the ramps take 2 s and 1
                ' s and cover 100 and 50. A distance of 400 leaves (400-150)/100 = 2.5 s at
                ' constant rate, 5.5 s in all.
                m_ConstRate = (m_Dist_A - m_Dist_RampUp - m_Dist_RampDn) / m_Rate
            Else
                ' Triangle case, when the two ramps alone reach or exceed the distance: each ramp
                ' time is recomputed from the distance over its own rate of change, and the
                ' constant phase is dropped.
                m_ramp_up_time = Math.Sqrt(m_Dist_A / m_Accel)
                m_ramp_down_time = Math.Sqrt(m_Dist_A / m_Deccel)
                m_ConstRate = 0
            End If

            ' This check runs after the profile math. In Double arithmetic a zero rate gives
            ' infinity or NaN rather than an error, so exiting here keeps those values out of the
            ' scope settings.
            If CDbl(VelocityLoop_Speed.Text) = 0 Then
                MsgBox("Insert a speed value")
                Exit Sub
            End If

            ' The total profile time in ms is doubled, raised by 3%, then divided by 256 and by
            ' mTick/1000. For 5.5 s with mTick 1000 this gives 11330/256 ≈ 44.26, which rounds to
            ' 44 when assigned to Long.
            Dim m_resolution As Long = ((m_ramp_up_time + m_ramp_down_time + m_ConstRate) * 1000) * 2 * 1.03 / 256 / (mTick / 1000)

            ' The capture time is 1 s plus 1.5 times the profile time, for example 1000 + 5.5·1500
            ' = 9250.
            mTime = CInt((1000 + ((m_ramp_up_time + m_ramp_down_time + m_ConstRate) * 1500)))

            'check if custom resolution is enabled
            If VelCustomResEnableCheckBox.Checked And VelCustomResEnableCheckBox.Enabled = True Then
                ' A custom value replaces the computed one only when its check box is both checked
                ' and enabled. mTime then becomes that value plus 1000.
                m_resolution = CInt(VelocityLoop_Resolution.Text)
                mTime = m_resolution + 1000
            End If

            ' The track bar gets the value plus one, capped at its Maximum, so 44 gives 45.
            If m_resolution + 1 > MainForm.Scope_TrackBar.Maximum Then

                MainForm.Scope_TrackBar.Value = MainForm.Scope_TrackBar.Maximum

            Else

                MainForm.Scope_TrackBar.Value = m_resolution + 1
            End If


        Else

            ' Without a connection or scope setup, mTime is derived from the track bar instead.
            ' With value 44 and mTick 1000 it is 45·256 + 1000 = 12520.
            mTime = CInt((((MainForm.Scope_TrackBar.Value + 1) * 256) * (mTick / 1000)) + 1000)

        End If

        'Do not start if the axis is in error state
        Select Case FunctionsAndVariable.Type

            Case 1 'Single
                ' A nonzero output at index 1 stops the run here. By this point the registers and
                ' scope selections are already written, but the scope has not started and no start
                ' register has been written.
                If Axis1_Outputs(1) <> 0 Then

                    MainForm.ModbusTextBox.AppendText("Axis 1 in ERROR State" & Environment.NewLine)
                    Exit Sub
                End If

            Case 2 'Duet
                If Axis2_Outputs(1) <> 0 Then
                    MainForm.ModbusTextBox.AppendText("Axis 2 in ERROR State" & Environment.NewLine)
                    Exit Sub
                End If
        End Select

        ' The scope is armed before the start registers are written, so capture is already running
        ' when they change.
        EnScope = True
        MainForm.SCOPE_START_Function()

        If m_CONNECTED Then

            ' The register at input offset 7 is cleared, offset 6 is set to 1, and offset 7 is
            ' then set to 1. Clearing first means offset 7 sees a 0-to-1 change even if it already
            ' held 1.
            WriteSingleRegister(m_BaseInput + 7, 0, MainForm)

            WriteSingleRegister(m_BaseInput + 6, 1, MainForm)

            If DUETEnable Then
                ' With two axes enabled, the thread waits 100 ms before the final write, which
                ' holds the UI thread for that time.
                Threading.Thread.Sleep(100)
            End If

            WriteSingleRegister(m_BaseInput + 7, 1, MainForm)


        End If


Trap:
        ' Err.GetException returns Nothing when no error occurred, so this branch runs only after
        ' a trapped error.
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)

            Disconnect(MainForm)


        End If

    End Sub

    ''' <summary>
    ''' Pushes the velocity-loop entries to device registers when connected. Each text box is
    ''' converted with CInt or CLng, so non-numeric text raises an error that is logged before
    ''' disconnecting.
    ''' </summary>
    Private Sub VelocityLoop_APPLY_SUB()
        On Error GoTo Trap

        If m_CONNECTED Then

            Dim Data_out_16 As Object = 0

            ' The two-element array read from register 0 serves only as a reusable write buffer.
            ' Its read values are overwritten before each write.
            Data_out_16 = ReadRegisters(0, 2, MainForm) 'REG1

            Data_out_16(0) = CInt(VelocityLoop_Kp.Text)
            WriteSingleRegister(m_BaseAddress + 8, Data_out_16(0), MainForm)

            Data_out_16(0) = CInt(VelocityLoop_Ki.Text)
            WriteSingleRegister(m_BaseAddress + 9, Data_out_16(0), MainForm)

            ' 32-bit values are split into a low word then a high word, so 70000 becomes 4464 and
            ' 1.
            Data_out_16(0) = CLng(VelocityLoop_Distance.Text) And &HFFFF
            Data_out_16(1) = (CLng(VelocityLoop_Distance.Text) And &HFFFF0000) >> 16
            ' The register offset is the text box's TabIndex, so changing the form's tab order
            ' moves where each value is written. Speed is written relative to m_BaseInput, the
            ' others relative to m_BaseAddress.
            WriteMultipleRegisters(m_BaseAddress + VelocityLoop_Distance.TabIndex, Data_out_16, MainForm)

            Data_out_16(0) = CInt(VelocityLoop_Speed.Text) And &HFFFF
            Data_out_16(1) = (CInt(VelocityLoop_Speed.Text) And &HFFFF0000) >> 16
            WriteMultipleRegisters(m_BaseInput + VelocityLoop_Speed.TabIndex, Data_out_16, MainForm)

            Data_out_16(0) = CInt(VelocityLoop_Acceleration.Text) And &HFFFF
            Data_out_16(1) = (CInt(VelocityLoop_Acceleration.Text) And &HFFFF0000) >> 16
            WriteMultipleRegisters(m_BaseAddress + VelocityLoop_Acceleration.TabIndex, Data_out_16, MainForm)

            Data_out_16(0) = CInt(VelocityLoop_Deceleration.Text) And &HFFFF
            Data_out_16(1) = (CInt(VelocityLoop_Deceleration.Text) And &HFFFF0000) >> 16
            WriteMultipleRegisters(m_BaseAddress + VelocityLoop_Deceleration.TabIndex, Data_out_16, MainForm)

            Data_out_16(0) = CInt(VelocityLoop_VelocityFilter.Text)
            WriteSingleRegister(m_BaseAddress + VelocityLoop_VelocityFilter.TabIndex, Data_out_16(0), MainForm)

            Data_out_16(0) = CInt(VelocityLoop_OutputFilter.Text)
            WriteSingleRegister(m_BaseAddress + VelocityLoop_OutputFilter.TabIndex, Data_out_16(0), MainForm)

        End If


Trap:
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)

            Disconnect(MainForm)


        End If

    End Sub

    ''' <summary>
    ''' Follows the velocity handler's flow with mode -1 and a different channel layout. It does no
    ''' distance validation and no axis error-state check before starting.
    ''' </summary>
    Private Sub PositionLoop_Start_Click(sender As Object, e As EventArgs) Handles PositionLoop_Start.Click
        On Error GoTo Trap

        Dim Data_out_16 As Object

        Data_out_16 = 0

        StopMotor()

        WriteSingleRegister(m_BaseAddress, -1, MainForm)
        mStart = True
        mMode = -1

        PositionLoop_APPLY_SUB()

        'Redirect to scope tab
        MainForm.RealTime_Charts.SelectedTab = MainForm.ScopeTabPage

        MainForm.LOAD_SCOPE_DATA()


        'Select standard scope channels
        MainForm.Channel_0.SelectedIndex = 0
        MainForm.Channel_1.SelectedIndex = 0
        MainForm.Channel_2.SelectedIndex = 1
        MainForm.Channel_3.SelectedIndex = 1
        MainForm.Channel_4.SelectedIndex = 2
        MainForm.Channel_5.SelectedIndex = 3
        MainForm.Channel_6.SelectedIndex = 3

        ' Only channel 7 is reset conditionally here. Channels 0 to 6 get fixed indices either
        ' way.
        If PositionLoop_SetupScopeCheckBox.Checked Then 'Conditional

            MainForm.Channel7_Value.SelectedIndex = 0

        End If

        'Select the type of scope
        Select Case FunctionsAndVariable.Type

            Case 1 'Single
                If PositionLoop_SetupScopeCheckBox.Checked Then

                    MainForm.Channel0_Value.SelectedItem = "Iq Demand"
                    MainForm.Channel1_Value.SelectedItem = "Actual Iq"
                    MainForm.Channel2_Value.SelectedItem = "Velocity Demand"
                    MainForm.Channel3_Value.SelectedItem = "Actual Velocity"
                    MainForm.Channel4_Value.SelectedItem = "Position Tracking Error"
                    MainForm.Channel5_Value.SelectedItem = "Position Demand"
                    MainForm.Channel6_Value.SelectedItem = "Actual Position"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Velocity Demand"

                End If


            Case 2 'DUET
                If PositionLoop_SetupScopeCheckBox.Checked Then

                    MainForm.Channel0_Value.SelectedItem = "Iq Demand - Axis #2"
                    MainForm.Channel1_Value.SelectedItem = "Actual Iq - Axis #2"
                    MainForm.Channel2_Value.SelectedItem = "Velocity Demand - Axis #2"
                    MainForm.Channel3_Value.SelectedItem = "Actual Velocity - Axis #2"
                    MainForm.Channel4_Value.SelectedItem = "Position Tracking Error - Axis #2"
                    MainForm.Channel5_Value.SelectedItem = "Position Demand - Axis #2"
                    MainForm.Channel6_Value.SelectedItem = "Actual Position - Axis #2"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Velocity Demand - Axis #2"

                End If

        End Select

        If m_CONNECTED = True And PositionLoop_SetupScopeCheckBox.Checked = True Then

            MainForm.Scope_TriggerDelay.Text = 3
            MainForm.Scope_TriggerValue.Text = CInt(PositionLoop_Speed.Text) / 4
            MainForm.Scope_TriggerMode.SelectedValue = 1

            Dim m_Accel, m_Deccel, m_Rate, m_ConstRate, m_Dist_A As Double

            If RotaryLinear_Measures() Then

                ' Distance is read with CInt here, so entries beyond the Integer range raise an
                ' error that goes to Trap, unlike the CLng used in the velocity handler.
                m_Dist_A = CInt(PositionLoop_Distance.Text) * 6.28 / mResolution
                m_Rate = CInt(PositionLoop_Speed.Text) * 6.28 / 60
                m_Accel = CInt(PositionLoop_Acceleration.Text) * 6.28 / 60
                m_Deccel = CInt(PositionLoop_Deceleration.Text) * 6.28 / 60

            Else
                m_Dist_A = CInt(PositionLoop_Distance.Text)
                m_Rate = CInt(PositionLoop_Speed.Text)
                m_Accel = CInt(PositionLoop_Acceleration.Text)
                m_Deccel = CInt(PositionLoop_Deceleration.Text)
            End If


            'Calculate Ramp Up Time
            Dim m_ramp_up_time As Double = (m_Rate / m_Accel)

            'Calculate Ramp Down Time
            Dim m_ramp_down_time As Double = (m_Rate / m_Deccel)

            'Calculate space contributed by RampUp
            Dim m_Dist_RampUp As Double = 0.5 * m_Accel * m_ramp_up_time * m_ramp_up_time

            'Calculate space contributed by RampDn
            Dim m_Dist_RampDn As Double = 0.5 * m_Deccel * m_ramp_down_time * m_ramp_down_time

            'Calculate Constant Rate Time
            If m_Dist_RampUp + m_Dist_RampDn < m_Dist_A Then
                m_ConstRate = ((m_Dist_A - m_Dist_RampUp - m_Dist_RampDn) / m_Rate)
            Else
                m_ramp_up_time = Math.Sqrt(m_Dist_A / m_Accel)
                m_ramp_down_time = Math.Sqrt(m_Dist_A / m_Deccel)
                m_ConstRate = 0
            End If

            ' As in the velocity handler, this check comes after the Double profile math has
            ' already run.
            If CDbl(PositionLoop_Speed.Text) = 0 Then
                MsgBox("Insert a speed value")
                Exit Sub
            End If

            ' Sizing matches the velocity handler but is stored as Integer, so the rounded result
            ' must fit the Integer range.
            Dim m_resolution As Integer = ((m_ramp_up_time + m_ramp_down_time + m_ConstRate) * 1000) * 2 * 1.03 / 256 / (mTick / 1000)

            mTime = CInt((1000 + ((m_ramp_up_time + m_ramp_down_time + m_ConstRate) * 1500)))

            'check if custom resolution is enabled
            If PosCustomResEnableCheckBox.Checked And PosCustomResEnableCheckBox.Enabled = True Then
                m_resolution = CInt(PositionLoop_Resolution.Text)
                mTime = m_resolution + 1000
            End If

            If m_resolution + 1 > MainForm.Scope_TrackBar.Maximum Then

                MainForm.Scope_TrackBar.Value = MainForm.Scope_TrackBar.Maximum

            Else

                MainForm.Scope_TrackBar.Value = m_resolution + 1
            End If

        Else

            mTime = CInt((((MainForm.Scope_TrackBar.Value + 1) * 256) * (mTick / 1000)) + 1000)

        End If


        EnScope = True
        MainForm.SCOPE_START_Function()

        If m_CONNECTED Then

            ' One register at output offset 2 is read only to obtain a buffer. Its value is
            ' overwritten with 0 before writing, and the write order matches the velocity handler.
            Data_out_16 = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
            Data_out_16(0) = 0
            WriteSingleRegister(m_BaseInput + 7, Data_out_16(0), MainForm)

            Data_out_16(0) = 1
            WriteSingleRegister(m_BaseInput + 6, Data_out_16(0), MainForm)

            If DUETEnable Then
                Threading.Thread.Sleep(100)
            End If

            Data_out_16(0) = 1
            WriteSingleRegister(m_BaseInput + 7, Data_out_16(0), MainForm)


        End If


Trap:
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)

            Disconnect(MainForm)


        End If
    End Sub


End Class
