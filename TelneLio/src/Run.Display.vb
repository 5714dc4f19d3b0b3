' Maps operation-mode names to drive codes, reads one axis's set points, profile limits and halt
' state over Modbus into the form's controls, and draws the actual position on a circular gauge.
' Showing the form while connected starts the run task, enables Gauge_Timer and does one refresh,
' while hiding it stops the run task. Each Gauge_Timer tick checks the CAN line when CAN is in use
' and refreshes the real-time parameters of the axis chosen by AxisVal. It then passes the 32-bit
' position from words 7 and 8 to the count or degree view picked by M_PosDisplay. Update_window
' picks its axis from Type, whereas the gauge path uses AxisVal, and toggling the
' absolute/relative box writes back to the same register Update_window reads it from.
Imports DevExpress.XtraGauges
Imports System.Math
Imports Ixxat.Vci4
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Model.Fonts
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core
Imports DevExpress.XtraGauges.Win.Gauges
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports Ixxat.Vci4.Bal.Can

Partial Public Class Run
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a mode name to its integer code by exact string match. Mode is untyped, so any value
    ''' that is none of the listed names falls to Case Else and gives 3, the same code as
    ''' Profile_Velocity_Mode.
    ''' </summary>
    Public Function Combobox_ChangeModeofOperation(Mode) As Integer
        Select Case Mode
            Case "Current_Mode"
                Combobox_ChangeModeofOperation = 4

            Case "Profile_Velocity_Mode"
                Combobox_ChangeModeofOperation = 3

            Case "Profile_Position_Mode"
                Combobox_ChangeModeofOperation = 1

            Case "CSPM"
                Combobox_ChangeModeofOperation = 8

            Case "IP_Mode"
                Combobox_ChangeModeofOperation = 7

            Case "Homing_Mode"
                Combobox_ChangeModeofOperation = 6

            Case "Tuning_Position"
                Combobox_ChangeModeofOperation = -1

            Case "Tuning_Velocity"
                Combobox_ChangeModeofOperation = -3

            Case "Tuning_Current"
                Combobox_ChangeModeofOperation = -4

            Case "Position_Gearing_Mode"
                Combobox_ChangeModeofOperation = 11

            Case "Velocity_Gearing_Mode"
                Combobox_ChangeModeofOperation = 33

            Case "Current_Gearing_Mode"
                Combobox_ChangeModeofOperation = 44

            Case "Stepper_Mode"
                Combobox_ChangeModeofOperation = -5

            Case Else
                Combobox_ChangeModeofOperation = 3

        End Select

    End Function

    ''' <summary>
    ''' Reads the set points of the axis chosen by Type from three register blocks and writes them
    ''' into the form's controls; a Type other than 1 or 2 does nothing. Axis 1 blocks start at 551,
    ''' 153 and 549, axis 2 blocks at 601, 345 and 599. Each 32-bit value is two words, low first,
    ''' each masked to 16 bits before combining: low 16 and high 1 give 16 + 65536 = 65552, which
    ''' SignedValueLong then converts.
    ''' </summary>
    Private Sub Update_window()
        Dim data As Object
        Dim DM550Current As Double
        If Me.Visible Then

            If (m_CONNECTED) Then

                Select Case Type
                    Case 1

                        ' These offsets stay set to this axis after the refresh, even when a read
                        ' below fails.
                        AddressOffesetIn = Axis1AddressIn
                        AddressOffesetPar = Axis1AddressPar

                        If (m_CONNECTED) Then
                            Try
                                ' A failed read is logged by ReadRegisters and gives Nothing, which
                                ' ends the refresh here and after each read below. An exception
                                ' with a missing reply is only logged; any other also disconnects.
                                data = ReadRegisters(551, 15, MainForm)
                            Catch ex As Exception
                                If ex.Message = "No Response from Modbus Slave" Then
                                    MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
                                Else
                                    MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
                                    Disconnect(MainForm)
                                End If
                                Exit Sub
                            End Try
                            If data Is Nothing Then Exit Sub

                            ' Register value 1 unchecks AbsRelCheckBox and any other value checks
                            ' it, the inverse of what AbsRelCheckBox_CheckedChanged writes.
                            ' Setting Checked raises CheckedChanged only when the state changes,
                            ' and that handler then writes the same value back if RunTimer is
                            ' enabled.
                            If data(0) = 1 Then
                                AbsRelCheckBox.Checked = False

                            Else
                                AbsRelCheckBox.Checked = True

                            End If

                            ' The current is in thousandths for WELVINIA550, PALLET and WELVINIALight. DUET
                            ' uses its own scaler. If none of these is enabled, the current stays
                            ' 0.
                            If WELVINIA550Enable Or PALLETEnable Or WELVINIALightEnable = True Then
                                DM550Current = SignedValue(data(1) And 65535) / 1000
                            ElseIf DUETEnable = True Then
                                DM550Current = SignedValue(data(1) And 65535) / Axis1_InputScaler(12)
                            End If

                            CurrentSetPointNumericUpDown.Text = DM550Current
                            ' Words 2 and 3 form the speed set point and words 4 and 5 the
                            ' position target, each low word first.
                            SpeedSetPointNumericUpDown.Text = SignedValueLong((data(2) And 65535) + (65536 * (data(3) And 65535)))
                            PositionTargetNumericUpDown.Text = SignedValueLong((data(4) And 65535) + (65536 * (data(5) And 65535)))
                            ' Second block: word 0 is the profiler flag and words 1 to 8 hold four
                            ' 32-bit values in the pairs (1,2), (3,4), (5,6) and (7,8).
                            data = ReadRegisters(153, 10, MainForm)
                            If data Is Nothing Then Exit Sub
                            If data(0) = 1 Then
                                ProfilerCheckBox.Checked = True
                            Else
                                ProfilerCheckBox.Checked = False
                            End If
                            AccelerationNumericUpDown.Text = SignedValueLong((data(1) And 65535) + (65536 * (data(2) And 65535)))
                            DecelerationNumericUpDown.Text = SignedValueLong((data(3) And 65535) + (65536 * (data(4) And 65535)))
                            StopDecelerationNumericUpDown.Text = SignedValueLong((data(5) And 65535) + (65536 * (data(6) And 65535)))
                            MaxSpeedNumericUpDown.Text = SignedValueLong((data(7) And 65535) + (65536 * (data(8) And 65535)))
                            data = ReadRegisters(549, 1, MainForm)
                            If data Is Nothing Then Exit Sub
                            ' Halt register value 1 shows the tile silver; any other value shows
                            ' it brown.
                            If data(0) = 1 Then
                                HaltTile.Appearance.BackColor = Color.Silver
                            Else
                                HaltTile.Appearance.BackColor = Color.Brown
                            End If
                        End If
                    Case 2

                        AddressOffesetIn = Axis2AddressIn
                        AddressOffesetPar = Axis2AddressPar

                        If (m_CONNECTED) Then
                            Try
                                data = ReadRegisters(601, 15, MainForm)
                            Catch ex As Exception
                                If ex.Message = "No Response from Modbus Slave" Then
                                    MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
                                End If
                                Exit Sub
                            End Try
                            If data Is Nothing Then Exit Sub

                            If data(0) = 1 Then
                                AbsRelCheckBox.Checked = False
                            Else
                                AbsRelCheckBox.Checked = True
                            End If
                            ' Axis 2 always divides the current by 1000, whatever drive flags are
                            ' set.
                            DM550Current = SignedValue(data(1) And 65535) / 1000
                            CurrentSetPointNumericUpDown.Text = DM550Current
                            SpeedSetPointNumericUpDown.Text = SignedValueLong((data(2) And 65535) + (65536 * (data(3) And 65535)))
                            PositionTargetNumericUpDown.Text = SignedValueLong((data(4) And 65535) + (65536 * (data(5) And 65535)))
                            data = ReadRegisters(345, 10, MainForm)
                            If data Is Nothing Then Exit Sub
                            If data(0) = 1 Then
                                ProfilerCheckBox.Checked = True
                            Else
                                ProfilerCheckBox.Checked = False
                            End If
                            AccelerationNumericUpDown.Text = SignedValueLong((data(1) And 65535) + (65536 * (data(2) And 65535)))
                            DecelerationNumericUpDown.Text = SignedValueLong((data(3) And 65535) + (65536 * (data(4) And 65535)))
                            StopDecelerationNumericUpDown.Text = SignedValueLong((data(5) And 65535) + (65536 * (data(6) And 65535)))
                            MaxSpeedNumericUpDown.Text = SignedValueLong((data(7) And 65535) + (65536 * (data(8) And 65535)))
                            data = ReadRegisters(599, 1, MainForm)
                            If data Is Nothing Then Exit Sub
                            If data(0) = 1 Then
                                HaltTile.Appearance.BackColor = Color.Silver
                            Else
                                HaltTile.Appearance.BackColor = Color.Brown
                            End If
                        End If
                End Select


            End If


        End If
    End Sub

    ''' <summary>
    ''' Runs on every visibility change. Becoming visible while connected starts the run task, makes
    ''' sure Gauge_Timer runs and refreshes once. Becoming hidden calls StopRunTask whether
    ''' connected or not, and leaves Gauge_Timer as it is.
    ''' </summary>
    Private Sub Reload_Window(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then

            If (m_CONNECTED) Then
                ' The Hall signal status is shown only for PALLET, WELVINIA550 and WELVINIALight drives.
                If PALLETEnable Or WELVINIA550Enable Or WELVINIALightEnable Then
                    HallSignalStatus.Visible = True
                Else
                    HallSignalStatus.Visible = False
                End If

                StartRunTask()

                If Gauge_Timer.Enabled = False Then
                    Gauge_Timer.Enabled = True
                End If
                ' The refresh runs after the timer is enabled, so a read that ends Update_window
                ' early does not keep the gauge from updating.
                Update_window()
            End If

        Else
            StopRunTask()
        End If
    End Sub

    Private Sub CtrlU_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If Me.Visible = True Then

            ' Modifiers must be exactly Control, so Ctrl+Shift+U or Ctrl+Alt+U does not refresh.
            If e.Modifiers = Keys.Control Then
                If e.KeyCode = Keys.U Then
                    Update_window()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wraps a signed position into one turn and shows it in counts. iCPR is the 32-bit value in
    ''' parameter words 20 (low) and 21 (high) of the page's axis (AxisVal), times 4. If both words
    ''' are 0, the division gives a non-finite Double and the Decimal conversion throws.
    ''' </summary>
    Private Sub Angle_in_Count(ActPos As Integer)
        Dim dResult As Decimal
        Dim iCPR As Integer = 0
        Dim fResult As Double
        Dim PosValue As Integer = 0
        Dim Pars() As Integer = If(AxisVal = 2, Axis2_Parameters, Axis1_Parameters)
        ' The Integer arithmetic throws OverflowException once four times the 32-bit value passes
        ' Integer.MaxValue, for example with a high word of 8192 or more.
        iCPR = ((Pars(20) And 65535) + (Pars(21) And 65535) * 65536) * 4
        ' Non-negative positions give 0 up to iCPR-1. With iCPR 4000 and ActPos 10000: dResult is
        ' 2.5, Fix gives 2, fResult is 0.5, PosValue is 2000 and the gauge value is 50. Assigning
        ' the Double to the Integer rounds to the nearest whole count, ties to even.
        If ActPos >= 0 Then
            dResult = ActPos / iCPR
            fResult = CDbl(dResult) - Fix(CDbl(ActPos) / iCPR)
            PosValue = fResult * iCPR
        Else
            dResult = ActPos / iCPR
            fResult = CDbl(dResult) - Fix(CDbl(ActPos) / iCPR)
            PosValue = iCPR + fResult * iCPR
        End If

        ' The gauge value is the fraction of one turn in percent, so 2000 of 4000 counts shows 50.
        POSArcScaleComponent.Value = (PosValue * 100 / iCPR)
        POSLabelComponent.Text = PosValue & "cnt"
    End Sub

    ''' <summary>
    ''' Uses the same wrap and iCPR as Angle_in_Count but scales the fraction to 360 and keeps it in
    ''' a Short. With iCPR 4000, ActPos 10000 gives 180 and ActPos -1000 gives 270. The
    ''' Double-to-Short assignment rounds to the nearest whole degree, ties to even.
    ''' </summary>
    Private Sub Angle_in_Degrees(ActPos As Integer)
        Dim dResult As Decimal
        Dim iCPR As Integer = 0
        Dim fResult As Double
        Dim PosValue As Short = 0
        Dim Pars() As Integer = If(AxisVal = 2, Axis2_Parameters, Axis1_Parameters)
        iCPR = ((Pars(20) And 65535) + (Pars(21) And 65535) * 65536) * 4
        If ActPos >= 0 Then
            dResult = ActPos / iCPR
            fResult = CDbl(dResult) - Fix(CDbl(ActPos) / iCPR)
            PosValue = fResult * 360
        Else
            dResult = ActPos / iCPR
            fResult = CDbl(dResult) - Fix(CDbl(ActPos) / iCPR)
            PosValue = 360 + fResult * 360

        End If

        ' A full turn maps to gauge value 100, so 180 degrees gives 50.
        POSArcScaleComponent.Value = (PosValue * 100 / 360)
        POSLabelComponent.Text = PosValue & "°"
    End Sub


    Private Sub GaugeControl1_Click(sender As Object, e As EventArgs) Handles GaugeControl1.Click
        ' Each click opens a new modeless MechanicalPosSetup window and does not reuse one that is
        ' already open.
        Dim MechPosSetup As MechanicalPosSetup
        MechPosSetup = New MechanicalPosSetup
        MechPosSetup.Show()

    End Sub

    Private Sub Gauge_Timer_Tick(sender As Object, e As EventArgs) Handles Gauge_Timer.Tick
        ' When CAN is in use, a controller in BusCoupling state logs the error, disconnects and
        ' skips this tick's refresh.
        If (CanCOM_Active = True) Then
            If mCanCtl.LineStatus.ControllerStatus = CanCtrlStatus.BusCoupling Then
                MainForm.ModbusTextBox.AppendText("Bus coupling error with CAN device" & Environment.NewLine)
                Disconnect(MainForm)
                Exit Sub
            End If
        End If


        ' A failed real-time refresh disconnects. An AxisVal other than 1 or 2 does nothing after
        ' the CAN check.
        Select Case AxisVal
            Case 1

                If (Refresh_RealTimeParametersAX1()) = True Then
                    ' Either sign of the actual speed leads to the same position update, and CInt
                    ' throws if the speed text is not numeric. The position is words 7 (low) and 8
                    ' (high), combined by Build32.
                    If CInt(ActualSpeedNumericUpDown.Text) >= 0 Then
                        If M_PosDisplay = 0 Then
                            Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
                        Else
                            Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
                        End If
                        StatusLabel.Visible = True
                    ElseIf CInt(ActualSpeedNumericUpDown.Text) < 0 Then
                        If M_PosDisplay = 0 Then
                            Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
                        Else
                            Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
                        End If
                        StatusLabel.Visible = True
                    End If
                Else
                    Disconnect(MainForm)
                End If

            Case 2

                If (Refresh_RealTimeParametersAX2()) = True Then
                    If CInt(ActualSpeedNumericUpDown.Text) >= 0 Then
                        If M_PosDisplay = 0 Then
                            Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
                        Else
                            Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
                        End If
                        StatusLabel.Visible = True
                    ElseIf CInt(ActualSpeedNumericUpDown.Text) < 0 Then
                        If M_PosDisplay = 0 Then
                            Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
                        Else
                            Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
                        End If
                        StatusLabel.Visible = True
                    Else
                        StatusLabel.Visible = False
                    End If
                Else
                    Disconnect(MainForm)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Public one-shot form of the axis 1 tick. It ignores the refresh result, so a failed refresh
    ''' neither disconnects nor skips drawing, and it does no CAN check.
    ''' </summary>
    Public Sub Tick1()
        Refresh_RealTimeParametersAX1()
        If CInt(ActualSpeedNumericUpDown.Text) >= 0 Then
            If M_PosDisplay = 0 Then
                Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            Else
                Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            End If
            StatusLabel.Visible = True
        ElseIf CInt(ActualSpeedNumericUpDown.Text) < 0 Then
            If M_PosDisplay = 0 Then
                Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            Else
                Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX1(7), RealTimeParametersAX1(8))))
            End If
            StatusLabel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Axis 2 counterpart of Tick1, with the same lack of a refresh-result check and CAN check.
    ''' </summary>
    Public Sub Tick2()
        Refresh_RealTimeParametersAX2()
        If CInt(ActualSpeedNumericUpDown.Text) >= 0 Then
            If M_PosDisplay = 0 Then
                Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            Else
                Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            End If
            StatusLabel.Visible = True
        ElseIf CInt(ActualSpeedNumericUpDown.Text) < 0 Then
            If M_PosDisplay = 0 Then
                Angle_in_Count(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            Else
                Angle_in_Degrees(SignedValueLong(Build32(RealTimeParametersAX2(7), RealTimeParametersAX2(8))))
            End If
            StatusLabel.Visible = True
        Else
            StatusLabel.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes 0 for checked and 1 for unchecked to the first register of the block Update_window
    ''' reads (551 or 601). It also stores the value in the axis inputs array at the index given by
    ''' the box's TabIndex. It acts only while the form is visible, connected and RunTimer is
    ''' enabled, and a Type other than 1 or 2 writes nothing.
    ''' </summary>
    Private Sub AbsRelCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AbsRelCheckBox.CheckedChanged
        If Me.Visible = True And m_CONNECTED = True And RunTimer.Enabled = True Then
            Dim data As Object
            If AbsRelCheckBox.Checked = True Then
                data = 0
            Else
                data = 1
            End If
            Select Case Type
                Case 1
                    WriteSingleRegister(551, data, MainForm)
                    Axis1_Inputs(AbsRelCheckBox.TabIndex) = data

                Case 2
                    WriteSingleRegister(601, data, MainForm)
                    Axis2_Inputs(AbsRelCheckBox.TabIndex) = data

            End Select
        End If
    End Sub

End Class
