' Tile and check-box handlers on the Run form drive a motor drive over Modbus through
' ReadRegisters, WriteSingleRegister and WriteMultipleRegisters. FunctionsAndVariable.Type picks
' the register set: 1 uses 546 to 549, 551 and 153, and 2 uses 596 to 599, 601 and 345; any other
' value writes nothing. Commands go out as a 0-then-1 pulse on a control register, and most
' handlers return at once unless m_CONNECTED is True. A leading ReadRegisters call fills R, which
' later writes reuse as a scratch buffer. After enabling, Chart_AxisSelection maps the mode text
' shown in MoOp_Display to a clear-then-configure pair of chart calls for that axis.
Imports DevExpress.XtraEditors

Partial Public Class Run
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enable sends a 0-then-1 pulse on 546 (type 1) or 596 (type 2). If ReadRegisters returns
    ''' Nothing, indexing R raises an error, and the handler below catches it and logs the message.
    ''' </summary>
    Private Sub EnableTile_Click(sender As Object, e As EventArgs) Handles EnableTile.Click
        On Error GoTo Error_Handler
        Dim R As Object

        If m_CONNECTED = True Then

            ' Only R(0) is used afterwards, and each write sets it first, so the values read here
            ' are never sent.
            R = ReadRegisters(0, 2, MainForm)

            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R(0) = 0
                    WriteSingleRegister(546, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(546, R(0), MainForm)
                    ' ActiveAxis changes only while it is 0, so a value that is already set
                    ' survives an enable of the other type.
                    If FunctionsAndVariable.ActiveAxis = 0 Then
                        FunctionsAndVariable.ActiveAxis = 1
                    End If
                Case 2 'AXIS
                    R(0) = 0
                    WriteSingleRegister(596, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(596, R(0), MainForm)
                    If FunctionsAndVariable.ActiveAxis = 0 Then
                        FunctionsAndVariable.ActiveAxis = 2
                    End If
            End Select

            'insert here the automatic chart configuration
            If MoOp_Display.Text = "Profile Velocity Mode" Then
                ' Chart_AxisSelection has no branch for "Profile Velocity Mode", so this block is
                ' the only place that mode gets its velocity chart setup on enable.
                Select Case FunctionsAndVariable.Type
                    Case 1 'AXII
                        Call ClearChartAX1()
                        Call Setting_ChartsAX1_VelMode()

                    Case 2 'AXIS
                        Call ClearChartAX2()
                        Call Setting_ChartsAX2_VelMode()
                End Select
            End If

            ' Runs for every mode text. For "Profile Velocity Mode" it matches nothing and leaves
            ' the chart set above in place.
            Call Chart_AxisSelection()

        End If
Error_Handler_Exit:
        On Error GoTo 0
        Exit Sub

Error_Handler:
        ' The message of the caught exception is appended to MainForm's ModbusTextBox. Resume then
        ' jumps to the exit label, which clears the handler and leaves the Sub.
        If TypeOf Err.GetException Is Exception Then
            Dim x As Exception
            x = Err.GetException
            MainForm.ModbusTextBox.AppendText(x.Message & Environment.NewLine)
        End If


        Resume Error_Handler_Exit
    End Sub

    ''' <summary>
    ''' Begin writes the setup values first and pulses last. A checked AbsRelCheckBox writes 0 and
    ''' an unchecked one writes 1 to 551/601, the profiler flag goes to 153/345, and then 547/597
    ''' gets 0 then 1. That order puts the settings in place before the pulse.
    ''' </summary>
    Private Sub BeginTile_Click(sender As Object, e As EventArgs) Handles BeginTile.Click
        On Error GoTo Error_Handler
        Dim R As Object

        If m_CONNECTED = True Then
            R = ReadRegisters(&H0, 4, MainForm)


            ' Check if the active axis is 1 or 2
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    If AbsRelCheckBox.Checked = True Then
                        R(0) = 0
                    Else
                        R(0) = 1
                    End If

                    WriteSingleRegister(551, R(0), MainForm)

                    If ProfilerCheckBox.Checked = True Then
                        R(0) = 1
                    Else
                        R(0) = 0
                    End If

                    ' &H99 is register 153. For type 2 the matching write goes to 345.
                    WriteSingleRegister(&H99, R(0), MainForm)
                    R(0) = 0
                    WriteSingleRegister(547, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(547, R(0), MainForm)

                Case 2 'AXIS
                    If AbsRelCheckBox.Checked = True Then
                        R(0) = 0
                    Else
                        R(0) = 1
                    End If

                    WriteSingleRegister(601, R(0), MainForm)

                    If ProfilerCheckBox.Checked = True Then
                        R(0) = 1
                    Else
                        R(0) = 0
                    End If

                    WriteSingleRegister(345, R(0), MainForm)
                    R(0) = 0
                    WriteSingleRegister(597, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(597, R(0), MainForm)
            End Select

        End If

Error_Handler_Exit:
        On Error GoTo 0
        Exit Sub

Error_Handler:
        If TypeOf Err.GetException Is Exception Then
            Dim x As Exception
            x = Err.GetException
            MainForm.ModbusTextBox.AppendText(x.Message & Environment.NewLine)
        End If


        Resume Error_Handler_Exit
    End Sub

    ''' <summary>
    ''' The mode is matched on the exact display text, so a text that matches no branch leaves the
    ''' charts untouched. Current and tuning-current modes get the current setup. Stepper and
    ''' tuning-velocity modes get the velocity setup. Position, tuning position, homing and cyclic
    ''' synchronous position get the position setup. For example, "Homing Mode" with Type 2 calls
    ''' ClearChartAX2 and then Setting_ChartsAX2_PosMode.
    ''' </summary>
    Public Sub Chart_AxisSelection()
        If MoOp_Display.Text = "Current Mode" Then 'Current Mode
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_CurrMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_CurrMode()
            End Select
        ElseIf MoOp_Display.Text = "Profile Position Mode" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_PosMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_PosMode()
            End Select
            '===========================Mode Velocity===========================================================
        ElseIf MoOp_Display.Text = "Stepper Mode" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_VelMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_VelMode()
            End Select
        ElseIf MoOp_Display.Text = "Tuning Velocity" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_VelMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_VelMode()
            End Select
            '============================Mode Current==========================================================
        ElseIf MoOp_Display.Text = "Tuning Current" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_CurrMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_CurrMode()
            End Select
            '============================Mode Position=========================================================
        ElseIf MoOp_Display.Text = "Tuning Position" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_PosMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_PosMode()
            End Select
            '=============================Mode Homing========================================================
        ElseIf MoOp_Display.Text = "Homing Mode" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_PosMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_PosMode()
            End Select
        ElseIf MoOp_Display.Text = "Cyclic Syncronous Position Mode" Then
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    Call ClearChartAX1()
                    Call Setting_ChartsAX1_PosMode()

                Case 2 'AXIS
                    Call ClearChartAX2()
                    Call Setting_ChartsAX2_PosMode()
            End Select
        End If

    End Sub


    ''' <summary>
    ''' Disable writes a single 0 to the enable register (546/596), with no pulse, and then stops
    ''' that axis's chart. There is no error handler, so a failed write surfaces to the caller,
    ''' while a Nothing read simply returns.
    ''' </summary>
    Private Sub DisableTile_Click(sender As Object, e As EventArgs) Handles DisableTile.Click
        Dim R As Object
        If m_CONNECTED = True Then
            R = ReadRegisters(&H0, 2, MainForm)
            If R Is Nothing Then Exit Sub

            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R(0) = 0
                    WriteSingleRegister(546, R(0), MainForm)
                    Call StopChart_FunctionAX1()
                Case 2 'AXIS
                    R(0) = 0
                    WriteSingleRegister(596, R(0), MainForm)
                    Call StopChart_FunctionAX2()
            End Select

        End If
    End Sub


    ''' <summary>
    ''' Fault reset sends a 0-then-1 pulse on 548/598 and then stops that axis's chart, so it has to
    ''' be enabled again afterwards.
    ''' </summary>
    Private Sub FaultResetTile_Click(sender As Object, e As EventArgs) Handles FaultResetTile.Click
        Dim R As Object

        If m_CONNECTED = True Then
            R = ReadRegisters(&H0, 2, MainForm)
            If R Is Nothing Then Exit Sub

            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R(0) = 0
                    WriteSingleRegister(548, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(548, R(0), MainForm)
                    Call StopChart_FunctionAX1()
                Case 2 'AXIS
                    R(0) = 0
                    WriteSingleRegister(598, R(0), MainForm)
                    R(0) = 1
                    WriteSingleRegister(598, R(0), MainForm)
                    Call StopChart_FunctionAX2()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Halt toggles the halt register by reading its current value first. &amp;H225 is 549 and
    ''' &amp;H257 is 599, the same registers written below. Example: a read of 1 writes 0 and turns
    ''' the tile Brown; any other value writes 1 and turns it Silver.
    ''' </summary>
    Private Sub HaltTile_Click(sender As Object, e As EventArgs) Handles HaltTile.Click
        Dim R As Object 'Holds data to be written

        If m_CONNECTED = True Then

            ' This result is replaced in both Case branches before use.
            R = ReadRegisters(&H0, 2, MainForm)
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R = ReadRegisters(&H225, 1, MainForm)
                    If R Is Nothing Then Exit Sub
                    If R(0) = 1 Then
                        R(0) = 0
                        HaltTile.Appearance.BackColor = Color.Brown
                    Else
                        R(0) = 1
                        HaltTile.Appearance.BackColor = Color.Silver
                    End If
                    WriteSingleRegister(549, R(0), MainForm)

                Case 2 'AXIS
                    R = ReadRegisters(&H257, 1, MainForm)
                    If R Is Nothing Then Exit Sub
                    If R(0) = 1 Then
                        R(0) = 0
                        HaltTile.Appearance.BackColor = Color.Brown
                    Else
                        R(0) = 1
                        HaltTile.Appearance.BackColor = Color.Silver
                    End If
                    WriteSingleRegister(599, R(0), MainForm)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' This runs on MouseDown, not Click. A positive jog value is negated and sent before the
    ''' pulse, and SpeedSetPointNumericUpDown then mirrors the value last written. Empty or
    ''' non-numeric text makes CInt throw; the error message goes to ModbusTextBox.
    ''' </summary>
    Private Sub NegativeJogTile_Click(sender As Object, e As EventArgs) Handles NegativeJogTile.MouseDown
        On Error GoTo Error_Handler
        Dim R As Object

        If m_CONNECTED = False Then Exit Sub
        R = ReadRegisters(&H0, 2, MainForm)
        Dim NJ As Integer

        ' A positive jog is flipped before the pulse. Example: text "500" gives NJ = -500; R(0) =
        ' -500 And &HFFFF = 65036; R(1) is -1, because &HFFFF0000 is an Integer literal and >> on
        ' Integer keeps the sign.
        If CInt(JogNumericUpDown.Text) > 0 Then
            NJ = CInt(JogNumericUpDown.Text) * (-1)
            R(0) = NJ And &HFFFF
            R(1) = (NJ And &HFFFF0000) >> 16
            ' The target register is JogNumericUpDown.TabIndex plus AddressOffesetIn, so changing
            ' the control's tab order moves the address written.
            WriteMultipleRegisters(JogNumericUpDown.TabIndex + AddressOffesetIn, R, MainForm)
            ' The box now holds the negative value. The next PositiveJog press flips it back
            ' through the matching branch there.
            JogNumericUpDown.Text = NJ
            SpeedSetPointNumericUpDown.Text = JogNumericUpDown.Text

        End If

        ' This covers a jog value that is already negative but differs from the last set point.
        ' Example: jog -300 with set point 200 rewrites -300 as two words and updates the set
        ' point. If they are equal, nothing is written.
        If CInt(JogNumericUpDown.Text) <> CInt(SpeedSetPointNumericUpDown.Text) Then
            R(0) = CInt(JogNumericUpDown.Text) And &HFFFF
            R(1) = (CInt(JogNumericUpDown.Text) And &HFFFF0000) >> 16
            WriteMultipleRegisters(JogNumericUpDown.TabIndex + AddressOffesetIn, R, MainForm)
            SpeedSetPointNumericUpDown.Text = JogNumericUpDown.Text
        End If

        ' For type 1 the jog start is a 0-then-1 pulse on 546, the same register Enable uses; type
        ' 2 pulses 596 the same way.
        Select Case FunctionsAndVariable.Type
            Case 1 'AXII
                R(0) = 0
                WriteSingleRegister(546, R(0), MainForm)
                R(0) = 1
                WriteSingleRegister(546, R(0), MainForm)
            Case 2 'AXIS
                R(0) = 0
                WriteSingleRegister(596, R(0), MainForm)
                R(0) = 1
                WriteSingleRegister(596, R(0), MainForm)
        End Select

Error_Handler_Exit:
        On Error GoTo 0
        Exit Sub

Error_Handler:
        If TypeOf Err.GetException Is Exception Then
            Dim x As Exception
            x = Err.GetException
            MainForm.ModbusTextBox.AppendText(x.Message & Environment.NewLine)
        End If


        Resume Error_Handler_Exit
    End Sub
    ''' <summary>
    ''' MouseUp writes 0 to 546/596, ending the jog pulse left high by MouseDown. A Nothing read
    ''' returns without writing, and there is no error handler here.
    ''' </summary>
    Private Sub NegativeJogTile_NotClick(sender As Object, e As EventArgs) Handles NegativeJogTile.MouseUp
        Dim R As Object

        If m_CONNECTED = True Then
            R = ReadRegisters(&H0, 2, MainForm)
            If R Is Nothing Then Exit Sub
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R(0) = 0
                    WriteSingleRegister(546, R(0), MainForm)
                Case 2 'AXIS
                    R(0) = 0
                    WriteSingleRegister(596, R(0), MainForm)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' The mirror of the negative jog: a negative value is made positive before the pulse. Example:
    ''' "-500" gives PJ = 500, so R(0) = 500 and R(1) = 0. Empty or non-numeric text makes CInt
    ''' throw, and the message goes to ModbusTextBox.
    ''' </summary>
    Private Sub PositiveJogTile_Click(sender As Object, e As EventArgs) Handles PositiveJogTile.MouseDown
        On Error GoTo Error_Handler
        Dim R As Object

        If m_CONNECTED = False Then Exit Sub
        R = ReadRegisters(&H0, 2, MainForm)
        Dim PJ As Integer

        If CInt(JogNumericUpDown.Text) < 0 Then
            PJ = CInt(JogNumericUpDown.Text) * (-1)
            R(0) = PJ And &HFFFF
            R(1) = (PJ And &HFFFF0000) >> 16
            ' Uses the same TabIndex-based address as the negative jog, so both directions write
            ' one register pair.
            WriteMultipleRegisters(JogNumericUpDown.TabIndex + AddressOffesetIn, R, MainForm)
            JogNumericUpDown.Text = PJ
            SpeedSetPointNumericUpDown.Text = JogNumericUpDown.Text
        End If

        ' Same set-point check as the negative jog. Example: jog 300 with set point -200 rewrites
        ' 300 and copies it to SpeedSetPointNumericUpDown.
        If CInt(JogNumericUpDown.Text) <> CInt(SpeedSetPointNumericUpDown.Text) Then
            R(0) = CInt(JogNumericUpDown.Text) And &HFFFF
            R(1) = (CInt(JogNumericUpDown.Text) And &HFFFF0000) >> 16
            WriteMultipleRegisters(JogNumericUpDown.TabIndex + AddressOffesetIn, R, MainForm)
            SpeedSetPointNumericUpDown.Text = JogNumericUpDown.Text
        End If

        Select Case FunctionsAndVariable.Type
            Case 1 'AXII
                R(0) = 0
                WriteSingleRegister(546, R(0), MainForm)
                R(0) = 1
                WriteSingleRegister(546, R(0), MainForm)
            Case 2 'AXIS
                R(0) = 0
                WriteSingleRegister(596, R(0), MainForm)
                R(0) = 1
                WriteSingleRegister(596, R(0), MainForm)
        End Select

Error_Handler_Exit:
        On Error GoTo 0
        Exit Sub

Error_Handler:
        If TypeOf Err.GetException Is Exception Then
            Dim x As Exception
            x = Err.GetException
            MainForm.ModbusTextBox.AppendText(x.Message & Environment.NewLine)
        End If


        Resume Error_Handler_Exit
    End Sub
    ''' <summary>
    ''' Releasing the positive tile writes 0 to the same enable/jog register, so either jog tile's
    ''' MouseUp stops motion.
    ''' </summary>
    Private Sub PositiveJogTile_NotClick(sender As Object, e As EventArgs) Handles PositiveJogTile.MouseUp
        Dim R As Object

        If m_CONNECTED = True Then
            R = ReadRegisters(&H0, 2, MainForm)
            If R Is Nothing Then Exit Sub
            Select Case FunctionsAndVariable.Type
                Case 1 'AXII
                    R(0) = 0
                    WriteSingleRegister(546, R(0), MainForm)
                Case 2 'AXIS
                    R(0) = 0
                    WriteSingleRegister(596, R(0), MainForm)
            End Select

        End If
    End Sub


    ''' <summary>
    ''' Checking selects "Profile_Velocity_Mode", and if that changes the selection,
    ''' SelectedIndexChanged runs Change_ModeofOperation, which writes the mode to the drive.
    ''' Unchecking only disables the jog controls and leaves the mode as it is.
    ''' </summary>
    Private Sub EnJogCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EnJogCheckBox.CheckedChanged
        If EnJogCheckBox.Checked = True Then
            ModeOfOperationsMetroComboBox.SelectedItem = "Profile_Velocity_Mode"
            PositiveJogTile.Enabled = True
            NegativeJogTile.Enabled = True
            JogNumericUpDown.Enabled = True
        Else
            PositiveJogTile.Enabled = False
            NegativeJogTile.Enabled = False
            JogNumericUpDown.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' RunTimer is switched off while the mode register (128 for type 1, 320 for type 2) is
    ''' written, and it is switched on again afterwards whatever its earlier state.
    ''' Combobox_ChangeModeofOperation turns the selected item into the value written. This handler
    ''' has no m_CONNECTED check.
    ''' </summary>
    Private Sub Change_ModeofOperation(sender As Object, e As EventArgs) Handles ModeOfOperationsMetroComboBox.SelectedIndexChanged
        RunTimer.Enabled = False

        Select Case FunctionsAndVariable.Type
            Case 1 'AXII
                WriteSingleRegister(128, Combobox_ChangeModeofOperation(ModeOfOperationsMetroComboBox.SelectedItem), MainForm)

            Case 2 'AXIS
                WriteSingleRegister(320, Combobox_ChangeModeofOperation(ModeOfOperationsMetroComboBox.SelectedItem), MainForm)

        End Select

        RunTimer.Enabled = True
    End Sub

End Class
