' Drives a form for tuning an axis's control loops through register reads and writes. On load it
' picks the register bases for the axis given by Type, reads the tick and PWM resolution when
' connected, and hooks Enter-key handling onto the tuning fields. Pressing Enter in a field
' converts its text and writes it to a register chosen from the field's TabIndex, and some values
' are also kept in shared arrays. The current-loop Start button stops the motor, sets mode -4,
' configures and starts the main form's scope, and then drives the start inputs. Stop_loop clears
' those inputs according to mMode. The base addresses used by every handler are set only in Load,
' and only for Type 1 or 2.
Partial Public Class Control_Loops
    Inherits System.Windows.Forms.Form

    Private Sub Control_Loops_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first error jumps straight to the label and skips the KeyDown hookups below. A failed
        ' register read is logged and gives Nothing, which is not indexed, so the hookups still run.
        On Error GoTo Control_Loops_Err_Load_Handler
        'controls resize
        CurrentLoopSplitContainer2.SplitterDistance = 550
        SplitContainer1.SplitterDistance = 550
        SplitContainer2.SplitterDistance = 550

        ' The start flag stays cleared until the current-loop Start button sets it.
        mStart = False
        ' Each axis has its own parameter, output and input register bases, and handlers add
        ' offsets to these. Any other Type leaves the bases unchanged.
        Select Case Type
            Case 1
                m_BaseAddress = 128
                m_BaseOutput = &H29C
                m_BaseInput = &H21C
            Case 2
                m_BaseAddress = &H140
                m_BaseOutput = &H2CE
                m_BaseInput = &H24E
        End Select

        ' Lets the form see key events before the focused control does.
        Me.KeyPreview = True
        'Setup controls
        CurrentLoop_SetupScopeCheckBox.Checked = True
        VelocityLoop_SetupScopeCheckBox.Checked = True
        PositionLoop_SetupScopeCheckBox.Checked = True
        If m_CONNECTED Then
            Dim bArr, bExf
            bArr = 0
            bExf = 0
            ' One register at &H7C9 gives the tick. If the read gives Nothing, mTick keeps its
            ' earlier value.
            bArr = ReadRegisters(&H7C9, 1, MainForm)
            If bArr IsNot Nothing Then mTick = bArr(0)
            ' A zero tick becomes 1 because the Start handler divides by mTick / 1000 when it
            ' sizes the scope window.
            If mTick = 0 Then
                mTick = 1
            End If
            'Read PWM Resolution
            bExf = ReadRegisters(m_BaseAddress + &H14, 2, MainForm)
            ' The two 16-bit words are joined low word first and then multiplied by 4, so words
            ' {10, 1} give (10 + 65536) * 4 = 262184.
            If bExf IsNot Nothing Then mResolution = (bExf(0) + (65536 * bExf(1))) * 4
        End If

        LoopsMetroTabControl.SelectedTab = CurrentLoopTabPage
        ' Every control in these panels gets the handler, not just text boxes. DetectValueChange
        ' casts the sender to TextEdit, so an Enter press on any other control type raises a cast
        ' error, and that error is logged.
        For Each txt As Control In CurrentLoopTableLayoutPanel1.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In CurrentLoopTableLayoutPanel4.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In VelocityLoopTableLayoutPanel3.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In PositionLoopTableLayoutPanel4.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In VelocityLoopTableLayoutPanel.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In PosLoopSplitContainer1.Panel1.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next
        For Each txt As Control In PositionLoopTableLayoutPanel.Controls
            AddHandler txt.KeyDown, AddressOf DetectValueChange
        Next

' Normal completion also reaches this label, but Err.GetException is then Nothing, so nothing is
' logged.
Control_Loops_Err_Load_Handler:
        If Not Err.GetException() Is Nothing Then
            With Err.GetException()
                MainForm.ModbusTextBox.AppendText(.Message + Environment.NewLine)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Acts only when connected and the key is Enter. The field's TabIndex serves both as the case
    ''' selector and as the register offset.
    ''' </summary>
    Private Sub DetectValueChange(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        On Error GoTo DetectValueChange_Err_Load_Handler
        'TextBoxes Change Events
        If m_CONNECTED Then
            If e.KeyCode = Keys.Enter Then
                Dim txt As DevExpress.XtraEditors.TextEdit, dbArr
                txt = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
                'clears the buffer
                dbArr = ReadRegisters(0, 2, MainForm)
                Select Case Type
                    Case 1
                        ' These indexes hold 32-bit values, sent as low then high word to two
                        ' consecutive registers. For example, 70000 becomes words 4464 and 1.
                        If txt.TabIndex = 26 Or txt.TabIndex = 28 Or txt.TabIndex = 32 Or txt.TabIndex = 86 Then
                            dbArr(0) = CInt(txt.Text) And 65535
                            dbArr(1) = CInt(txt.Text) >> 16
                            WriteMultipleRegisters(m_BaseAddress + txt.TabIndex, dbArr, MainForm)
                        ElseIf txt.TabIndex = 13 Then
                            dbArr(0) = CInt(txt.Text) And 65535
                            dbArr(1) = CInt(txt.Text) >> 16
                            WriteMultipleRegisters(m_BaseInput + txt.TabIndex, dbArr, MainForm)
                            Axis1_Inputs(txt.TabIndex) = dbArr(0)
                            Axis1_Inputs(txt.TabIndex + 1) = dbArr(1)
                        ElseIf txt.TabIndex = 94 Then
                            dbArr(0) = CDec(txt.Text) * Generic_ParametersScaler(txt.TabIndex)
                            WriteSingleRegister(txt.TabIndex, Convert.ToInt16(dbArr(0)), MainForm)
                            Generic_Parameters(txt.TabIndex) = dbArr(0)
                        Else
                            ' Any other field is scaled by its per-index axis factor before
                            ' SignedValue and the 16-bit conversion.
                            dbArr(0) = CDec(txt.Text) * Axis1_ParametersScaler(txt.TabIndex)
                            WriteSingleRegister(m_BaseAddress + txt.TabIndex, Convert.ToInt16(SignedValue(dbArr(0))), MainForm)
                        End If
                        ' Selects the text after the write, so the next typing replaces it.
                        txt.Select(0, txt.Text.Length + 2)
                    Case 2
                        If txt.TabIndex = 26 Or txt.TabIndex = 28 Or txt.TabIndex = 32 Or txt.TabIndex = 86 Then
                            dbArr(0) = CInt(txt.Text) And 65535
                            dbArr(1) = CInt(txt.Text) >> 16
                            WriteMultipleRegisters(m_BaseAddress + txt.TabIndex, dbArr, MainForm)
                            ' After the two-word write, the index and words are also passed to
                            ' RefreshArray_Parameters32Bit.
                            RefreshArray_Parameters32Bit(txt.TabIndex, dbArr)
                        ElseIf txt.TabIndex = &H85 Or txt.TabIndex = 11 Then
                            dbArr(0) = CDec(txt.Text) * Axis2_ParametersScaler(txt.TabIndex)
                            WriteSingleRegister(m_BaseAddress + txt.TabIndex, Convert.ToInt16(dbArr(0)), MainForm)
                            Axis2_Parameters(txt.TabIndex) = dbArr(0)
                        ElseIf txt.TabIndex = 13 Then
                            dbArr(0) = CInt(txt.Text) And 65535
                            dbArr(1) = CInt(txt.Text) >> 16
                            WriteMultipleRegisters(m_BaseInput + txt.TabIndex, dbArr, MainForm)
                            Axis2_Inputs(txt.TabIndex) = dbArr(0)
                            Axis2_Inputs(txt.TabIndex + 1) = dbArr(1)
                        Else
                            ' The mask gives 0..65535, and SignedValue the signed 16-bit form of the
                            ' same 16 bits, so 40000 goes as -25536 and -1 as -1.
                            dbArr(0) = CInt(txt.Text) And 65535
                            WriteSingleRegister(m_BaseAddress + txt.TabIndex, Convert.ToInt16(SignedValue(dbArr(0))), MainForm)
                            Axis2_Parameters(txt.TabIndex) = dbArr(0)
                        End If
                        txt.Select(0, txt.Text.ToString.Length + 2)
                End Select
            End If
        End If

' The same logging pattern as in Load: a failed parse, conversion or write ends the handler here.
DetectValueChange_Err_Load_Handler:
        If Not Err.GetException() Is Nothing Then
            With Err.GetException()
                MainForm.ModbusTextBox.AppendText(.Message + Environment.NewLine)
            End With
        End If
    End Sub

    Private Sub CurrentLoopStart_Click(sender As Object, e As EventArgs) Handles CurrentLoop_Start.Click

        On Error GoTo CurrentLoopStart_Err_Load_Handler
        Dim bArr As Object = 0

        ' Stops the motor before anything else. The base register then gets -4, and mMode keeps -4
        ' so that Stop_loop later knows to clear input +6.
        StopMotor()

        WriteSingleRegister(m_BaseAddress, -4, MainForm)
        mStart = True
        mMode = -4
        CurrentLoop_APPLY_SUB()

        MainForm.RealTime_Charts.SelectedTab = MainForm.ScopeTabPage
        'Set Scope ComboBoX
        MainForm.Channel_0.SelectedIndex = 0
        MainForm.Channel_1.SelectedIndex = 1
        MainForm.Channel_2.SelectedIndex = 1
        ' Channels 3 to 7 are reset only when scope setup is checked. Channels 0 to 2 are set on
        ' every start.
        If CurrentLoop_SetupScopeCheckBox.Checked Then
            MainForm.Channel3_Value.SelectedIndex = 0
            MainForm.Channel4_Value.SelectedIndex = 0
            MainForm.Channel5_Value.SelectedIndex = 0
            MainForm.Channel6_Value.SelectedIndex = 0
            MainForm.Channel7_Value.SelectedIndex = 0
        End If
        ' Type 2 uses the same signal names with an "- Axis #2" suffix.
        Select Case Type
            Case 1
                If CurrentLoop_SetupScopeCheckBox.Checked Then
                    MainForm.Channel0_Value.SelectedItem = "Actual Velocity"
                    MainForm.Channel1_Value.SelectedItem = "Id Demand"
                    MainForm.Channel2_Value.SelectedItem = "Actual Id"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Id Demand"
                End If
            Case 2
                If CurrentLoop_SetupScopeCheckBox.Checked Then
                    MainForm.Channel0_Value.SelectedItem = "Actual Velocity - Axis #2"
                    MainForm.Channel1_Value.SelectedItem = "Id Demand - Axis #2"
                    MainForm.Channel2_Value.SelectedItem = "Actual Id - Axis #2"
                    MainForm.Scope_TriggerChannel.SelectedItem = "Id Demand - Axis #2"
                End If
        End Select

        If m_CONNECTED And CurrentLoop_SetupScopeCheckBox.Checked Then
            MainForm.Scope_TriggerDelay.Text = 3
            bArr = ReadRegisters(m_BaseAddress + 14, 1, MainForm)
            ' The trigger level is register base+14 divided by 4000, so a reading of 2000 gives
            ' 0.5.
            MainForm.Scope_TriggerValue.Text = bArr(0) / 4000
            MainForm.Scope_TriggerMode.SelectedValue = 1  'TriggerRising
            ' The window spans one period plus the duty share, the trigger delay and the loop
            ' delay, in 256-sample blocks of mTick/1000. For duty 50, frequency 10, delay 0 and
            ' mTick 1, this gives (1500/10 + 3 + 0) / 256 / 0.001 = 597.66, rounded to 598 and
            ' reduced by 1 to 597. A value outside the trackbar range throws, and the jump to the
            ' handler skips the scope start and the writes below.
            MainForm.Scope_TrackBar.Value = CInt(((1000 + (1000 * CDec(CurrentLoop_DutyCycle.Text) / 100)) / CDec(CurrentLoop_Frequency.Text) + CInt(MainForm.Scope_TriggerDelay.Text) + CDec(CurrentLoop_Delay.Text)) / 256 / (mTick / 1000.0)) - 1
        End If

        'Enables scope settings
        EnScope = True
        ' EnScope is set before the scope is started.
        MainForm.SCOPE_START_Function()

        If m_CONNECTED Then
            ' The read only supplies an array, and its value is overwritten. Input +7 goes to 0,
            ' then +6 is set to 1, with an optional 100 ms pause when DUETEnable is set, and then
            ' +7 goes to 1. The result is a 0-to-1 change on +7 after +6 is already 1.
            bArr = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
            bArr(0) = 0
            WriteSingleRegister(m_BaseInput + 7, bArr(0), MainForm)
            bArr(0) = 1
            WriteSingleRegister(m_BaseInput + 6, bArr(0), MainForm)
            If DUETEnable Then
                Threading.Thread.Sleep(100)
            End If
            bArr(0) = 1
            WriteSingleRegister(m_BaseInput + 7, bArr(0), MainForm)
            mTime = 1000
        End If

CurrentLoopStart_Err_Load_Handler:
        If Not Err.GetException() Is Nothing Then
            With Err.GetException()
                MainForm.ModbusTextBox.AppendText(.Message + Environment.NewLine)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Turns the main timer off while the stop writes run and back on at the end. Each write's
    ''' exceptions are caught here, so that re-enable is reached after a failed write too.
    ''' </summary>
    Public Sub Stop_loop()
        MainForm.Timer.Enabled = False
        ' Stop & disable the timer controlling the main () 
        If m_CONNECTED Then
            ' Mode -4 comes from the current-loop Start button and is cleared through input +6.
            If mMode = -4 Then
                Try
                    WriteSingleRegister(m_BaseInput + 6, 0, MainForm)
                Catch ex As Exception
                    ' A retry happens only on this exact message. Any other exception, and a
                    ' failed retry, is logged, so mMode is still reset and the timer re-enabled.
                    If ex.Message = "No Response from Modbus Slave" Then
                        MainForm.ModbusTextBox.AppendText("WARNING !!!!!!! No Response from Modbus Slave" + Environment.NewLine)
                        Threading.Thread.Sleep(100)
                        Try
                            WriteSingleRegister(m_BaseInput + 6, 0, MainForm)
                        Catch retryEx As Exception
                            MainForm.ModbusTextBox.AppendText(retryEx.Message + Environment.NewLine)
                        End Try
                    Else
                        MainForm.ModbusTextBox.AppendText(ex.Message + Environment.NewLine)
                    End If
                End Try
            End If
            ' Modes -1 and -3 are cleared through input +7.
            If mMode = -1 Or mMode = -3 Then
                Try
                    WriteSingleRegister(m_BaseInput + 7, 0, MainForm)
                    ' Input +6 is cleared for modes -1 and -3 only when WELVINIALightEnable is set.
                    If WELVINIALightEnable Then
                        WriteSingleRegister(m_BaseInput + 6, 0, MainForm)
                    End If
                Catch ex As Exception
                    If ex.Message = "No Response from Modbus Slave" Then
                        MainForm.ModbusTextBox.AppendText("WARNING !!!!!!! No Response from Modbus Slave" + Environment.NewLine)
                        Threading.Thread.Sleep(100)
                        Try
                            WriteSingleRegister(m_BaseInput + 7, 0, MainForm)
                            If WELVINIALightEnable Then
                                WriteSingleRegister(m_BaseInput + 6, 0, MainForm)
                            End If
                        Catch retryEx As Exception
                            MainForm.ModbusTextBox.AppendText(retryEx.Message + Environment.NewLine)
                        End Try
                    Else
                        MainForm.ModbusTextBox.AppendText(ex.Message + Environment.NewLine)
                    End If
                End Try
            End If
        End If
        ' Mode and start flag reset even when not connected.
        mMode = 0
        mStart = False
        MainForm.Timer.Enabled = True
    End Sub

    Private Function GetIndex(I As Integer) As UInt16
        If I < 64 Then
            GetIndex = aVal0(I)
        End If
        If 63 < I And I < 128 Then
            GetIndex = aVal1(I - 64)
        End If
    End Function

End Class
