' Shows and applies servo loop settings for one of two axes over a Modbus RTU link.
' c_ParametersLoad copies cached parameter words into the form's text boxes. It uses each box's
' TabIndex as its index into the axis array chosen by FunctionsAndVariable.Type, so tab order and
' parameter layout must stay aligned. CurrentLoop_APPLY_SUB writes the current-loop boxes back as
' single registers offset from m_BaseAddress, and the stop handler pulses command registers offset
' from m_BaseInput. Both link routines share one error path that logs the exception text to
' MainForm's ModbusTextBox and disconnects.
Partial Public Class Control_Loops
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the boxes from the cached arrays only and does no link I/O. Type 1 reads
    ''' Axis1_Parameters plus the two global gains from Generic_Parameters. Type 2 reads
    ''' Axis2_Parameters and leaves the global gain boxes as they were. Any other Type changes
    ''' nothing.
    ''' </summary>
    Private Sub c_ParametersLoad()
        Select Case FunctionsAndVariable.Type
            Case 1
                'CurrentLoop
                CurrentLoop_Ki.Text = Axis1_Parameters(CurrentLoop_Ki.TabIndex)
                CurrentLoop_Kp.Text = Axis1_Parameters(CurrentLoop_Kp.TabIndex)
                CurrentLoop_CurrentFilter.Text = Axis1_Parameters(CurrentLoop_CurrentFilter.TabIndex)
                CurrentLoop_Frequency.Text = Axis1_Parameters(CurrentLoop_Frequency.TabIndex)
                CurrentLoop_DutyCycle.Text = Axis1_Parameters(CurrentLoop_DutyCycle.TabIndex)
                CurrentLoop_Delay.Text = Axis1_Parameters(CurrentLoop_Delay.TabIndex)
                'VelocityLoop
                VelocityLoop_Ki.Text = Axis1_Parameters(VelocityLoop_Ki.TabIndex)
                VelocityLoop_Kp.Text = Axis1_Parameters(VelocityLoop_Kp.TabIndex)
                VelocityLoop_Friction.Text = Axis1_Parameters(VelocityLoop_Friction.TabIndex)
                VelocityLoop_OutputFilter.Text = Axis1_Parameters(VelocityLoop_OutputFilter.TabIndex)
                VelocityLoop_VelocityFilter.Text = Axis1_Parameters(VelocityLoop_VelocityFilter.TabIndex)
                ' A 32-bit value takes two consecutive entries, at TabIndex and TabIndex + 1.
                ' Build32 combines them and SignedValueLong formats the result, so no other box
                ' may use TabIndex + 1 as its own index.
                VelocityLoop_Distance.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis1_Parameters(VelocityLoop_Distance.TabIndex), Axis1_Parameters(VelocityLoop_Distance.TabIndex + 1)))
                VelocityLoop_Speed.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis1_Parameters(VelocityLoop_Speed.TabIndex), Axis1_Parameters(VelocityLoop_Speed.TabIndex + 1)))
                ' Acceleration and deceleration are built with no sign handling. Each word is
                ' masked to its low 16 bits and the second is shifted up 16. With words 16 and 2
                ' the box shows 16 + 131072 = 131088, and a stored low word of -1 contributes
                ' 65535.
                VelocityLoop_Acceleration.Text = (Axis1_Parameters(VelocityLoop_Acceleration.TabIndex) And &HFFFF) + ((Axis1_Parameters(VelocityLoop_Acceleration.TabIndex + 1) And &HFFFF) << 16)
                VelocityLoop_Deceleration.Text = (Axis1_Parameters(VelocityLoop_Deceleration.TabIndex) And &HFFFF) + ((Axis1_Parameters(VelocityLoop_Deceleration.TabIndex + 1) And &HFFFF) << 16)
                ' Shows the raw word divided by the scaler at the same index; for example, 2500
                ' with a scaler of 1000 shows 2.5.
                VelocityLoop_LoadInertia.Text = Axis1_Parameters(VelocityLoop_LoadInertia.TabIndex) / Axis1_ParametersScaler(VelocityLoop_LoadInertia.TabIndex)
                'PosotionLoop
                PositionLoop_VelocityFeedForward.Text = Axis1_Parameters(PositionLoop_VelocityFeedForward.TabIndex) / 1000
                PositionLoop_Kp.Text = Axis1_Parameters(PositionLoop_Kp.TabIndex)
                PositionLoop_Distance.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis1_Parameters(PositionLoop_Distance.TabIndex), Axis1_Parameters(PositionLoop_Distance.TabIndex + 1)))
                PositionLoop_Speed.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis1_Parameters(PositionLoop_Speed.TabIndex), Axis1_Parameters(PositionLoop_Speed.TabIndex + 1)))
                PositionLoop_Acceleration.Text = (Axis1_Parameters(PositionLoop_Acceleration.TabIndex) And &HFFFF) + ((Axis1_Parameters(PositionLoop_Acceleration.TabIndex + 1) And &HFFFF) << 16)
                PositionLoop_Deceleration.Text = (Axis1_Parameters(PositionLoop_Deceleration.TabIndex) And &HFFFF) + ((Axis1_Parameters(PositionLoop_Deceleration.TabIndex + 1) And &HFFFF) << 16)
                PositionLoop_LoadInertia.Text = Axis1_Parameters(PositionLoop_LoadInertia.TabIndex) / Axis1_ParametersScaler(PositionLoop_LoadInertia.TabIndex)
                'Generic
                VelocityLoop_GlobalGain.Text = Generic_Parameters(VelocityLoop_GlobalGain.TabIndex) / Generic_ParametersScaler(VelocityLoop_GlobalGain.TabIndex)
                PositionLoop_GlobalGain.Text = Generic_Parameters(PositionLoop_GlobalGain.TabIndex) / Generic_ParametersScaler(PositionLoop_GlobalGain.TabIndex)
            ' Mirrors case 1 against Axis2_Parameters and Axis2_ParametersScaler, with the same
            ' TabIndex layout and the same two-entry 32-bit fields.
            Case 2
                'CurrentLoop
                CurrentLoop_Ki.Text = Axis2_Parameters(CurrentLoop_Ki.TabIndex)
                CurrentLoop_Kp.Text = Axis2_Parameters(CurrentLoop_Kp.TabIndex)
                CurrentLoop_CurrentFilter.Text = Axis2_Parameters(CurrentLoop_CurrentFilter.TabIndex)
                CurrentLoop_Frequency.Text = Axis2_Parameters(CurrentLoop_Frequency.TabIndex)
                CurrentLoop_DutyCycle.Text = Axis2_Parameters(CurrentLoop_DutyCycle.TabIndex)
                CurrentLoop_Delay.Text = Axis2_Parameters(CurrentLoop_Delay.TabIndex)
                'VelocityLoop
                VelocityLoop_Ki.Text = Axis2_Parameters(VelocityLoop_Ki.TabIndex)
                VelocityLoop_Kp.Text = Axis2_Parameters(VelocityLoop_Kp.TabIndex)
                VelocityLoop_Friction.Text = Axis2_Parameters(VelocityLoop_Friction.TabIndex)
                VelocityLoop_OutputFilter.Text = Axis2_Parameters(VelocityLoop_OutputFilter.TabIndex)
                VelocityLoop_VelocityFilter.Text = Axis2_Parameters(VelocityLoop_VelocityFilter.TabIndex)
                VelocityLoop_Distance.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis2_Parameters(VelocityLoop_Distance.TabIndex), Axis2_Parameters(VelocityLoop_Distance.TabIndex + 1)))
                VelocityLoop_Speed.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis2_Parameters(VelocityLoop_Speed.TabIndex), Axis2_Parameters(VelocityLoop_Speed.TabIndex + 1)))
                VelocityLoop_Acceleration.Text = (Axis2_Parameters(VelocityLoop_Acceleration.TabIndex) And &HFFFF) + ((Axis2_Parameters(VelocityLoop_Acceleration.TabIndex + 1) And &HFFFF) << 16)
                VelocityLoop_Deceleration.Text = (Axis2_Parameters(VelocityLoop_Deceleration.TabIndex) And &HFFFF) + ((Axis2_Parameters(VelocityLoop_Deceleration.TabIndex + 1) And &HFFFF) << 16)
                VelocityLoop_LoadInertia.Text = Axis2_Parameters(VelocityLoop_LoadInertia.TabIndex) / Axis2_ParametersScaler(VelocityLoop_LoadInertia.TabIndex)
                'PosotionLoop
                PositionLoop_VelocityFeedForward.Text = Axis2_Parameters(PositionLoop_VelocityFeedForward.TabIndex) / 1000
                PositionLoop_Kp.Text = Axis2_Parameters(PositionLoop_Kp.TabIndex)
                PositionLoop_Distance.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis2_Parameters(PositionLoop_Distance.TabIndex), Axis2_Parameters(PositionLoop_Distance.TabIndex + 1)))
                PositionLoop_Speed.Text = SignedValueLong(FunctionsAndVariable.Build32(Axis2_Parameters(PositionLoop_Speed.TabIndex), Axis2_Parameters(PositionLoop_Speed.TabIndex + 1)))
                PositionLoop_Acceleration.Text = (Axis2_Parameters(PositionLoop_Acceleration.TabIndex) And &HFFFF) + ((Axis2_Parameters(PositionLoop_Acceleration.TabIndex + 1) And &HFFFF) << 16)
                PositionLoop_Deceleration.Text = (Axis2_Parameters(PositionLoop_Deceleration.TabIndex) And &HFFFF) + ((Axis2_Parameters(PositionLoop_Deceleration.TabIndex + 1) And &HFFFF) << 16)
                PositionLoop_LoadInertia.Text = Axis2_Parameters(PositionLoop_LoadInertia.TabIndex) / Axis2_ParametersScaler(PositionLoop_LoadInertia.TabIndex)
        End Select
    End Sub

    ''' <summary>
    ''' Sends the current-loop boxes to the drive only while connected. If a box's text cannot
    ''' convert to Integer, the error jumps to ErrHandler. Writes already sent stay on the drive and
    ''' the later ones are skipped.
    ''' </summary>
    Private Sub CurrentLoop_APPLY_SUB()
        On Error GoTo ErrHandler
        If ModbusRTU.m_CONNECTED Then
            Dim m_Parameters As Object = 0
            ' The read value is overwritten before each write, so this call only supplies the
            ' one-element array reused as the write buffer.
            m_Parameters = FunctionsAndVariable.ReadRegisters(0, 1, MainForm)
            'CurrentLoop
            m_Parameters(0) = CType(CurrentLoop_Kp.Text, Integer)
            ' A value of -1 skips the Kp write, and likewise the Ki write below, leaving that
            ' register unchanged on the drive. Frequency, duty cycle and delay are always written.
            If CType(CurrentLoop_Kp.Text, Integer) <> -1 Then FunctionsAndVariable.WriteSingleRegister(m_BaseAddress + 6, m_Parameters(0), MainForm)
            m_Parameters(0) = CType(CurrentLoop_Ki.Text, Integer)
            If CType(CurrentLoop_Ki.Text, Integer) <> -1 Then FunctionsAndVariable.WriteSingleRegister(m_BaseAddress + 7, m_Parameters(0), MainForm)
            m_Parameters(0) = CType(CurrentLoop_Frequency.Text, Integer)
            ' Relative to m_BaseAddress, the registers are written in the order 83, 85, 84.
            FunctionsAndVariable.WriteSingleRegister(m_BaseAddress + 83, m_Parameters(0), MainForm)
            m_Parameters(0) = CType(CurrentLoop_DutyCycle.Text, Integer)
            FunctionsAndVariable.WriteSingleRegister(m_BaseAddress + 85, m_Parameters(0), MainForm)
            m_Parameters(0) = CType(CurrentLoop_Delay.Text, Integer)
            FunctionsAndVariable.WriteSingleRegister(m_BaseAddress + 84, m_Parameters(0), MainForm)
        End If
' Execution also falls through to here after a normal run. Err.GetException is Nothing then, so
' the TypeOf test fails and the link stays up.
ErrHandler:  'Error handling routine.
        If TypeOf (Err.GetException) Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & System.Environment.NewLine)
            ModbusRTU.Disconnect(MainForm)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the three stop buttons. It writes 0 to m_BaseInput + 8 and + 6, waits, then writes
    ''' 1 back to + 8. This gives a low-then-high pulse on the first register while the second stays
    ''' cleared.
    ''' </summary>
    Private Sub CurrentLoop_Stop_Click(sender As Object, e As EventArgs) Handles CurrentLoop_Stop.Click, PositionLoop_Stop.Click, VelocityLoop_Stop.Click
        On Error GoTo ErrHandler
        Dim m_Command As Object = 0
        If ModbusRTU.m_CONNECTED Then
            ' As in the apply routine, this read only provides the buffer, and its value is
            ' replaced by 0 at once.
            m_Command = FunctionsAndVariable.ReadRegisters(m_BaseOutput + 2, 1, MainForm)
            m_Command(0) = 0
            FunctionsAndVariable.WriteSingleRegister(m_BaseInput + 8, m_Command(0), MainForm)
            FunctionsAndVariable.WriteSingleRegister(m_BaseInput + 6, m_Command(0), MainForm)
            ' Keeps 0 on m_BaseInput + 8 for at least 10 ms before it returns to 1.
            System.Threading.Thread.Sleep(10)
            m_Command(0) = 1
            FunctionsAndVariable.WriteSingleRegister(m_BaseInput + 8, m_Command(0), MainForm)
            ' mStart is cleared only after every write has succeeded on a connected link.
            mStart = False
        End If
' Follows the same fall-through rule as CurrentLoop_APPLY_SUB. A failed read or write logs its
' message and disconnects, and mStart keeps its old value.
ErrHandler:  'Error handling routine.
        If TypeOf (Err.GetException) Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & System.Environment.NewLine)
            ModbusRTU.Disconnect(MainForm)
        End If
    End Sub
End Class
