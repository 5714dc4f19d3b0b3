' Loads a drive-run form for one of two axes, selected by Type. On load it fills the mode list
' according to the product flags, reads set-points, motion parameters and halt state from the
' drive over Modbus, and hooks Enter-key handlers onto the set-point and jog editors. Load also
' stores per-axis register base addresses in shared fields, which DetectValueChange later uses to
' write an edited value back to the drive and mirror it in the axis input or parameter arrays.
' SelectMode shows the active mode, and StartRunTask/StopRunTask manage the cancellation source
' passed to TimerHandler.
Imports System.Data.SQLite
Imports DevExpress.XtraEditors
Imports TelneLio.FunctionsAndVariable
Partial Public Class Run
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads happen only when the Modbus link is connected; otherwise the offline path is used.
    ''' Each read block stops at the first failed read, so later fields keep their designer values.
    ''' </summary>
    Private Sub Run_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        Dim names() As String = [Enum].GetNames(GetType(ModeOfOperation))
        Dim values As Array = [Enum].GetValues(GetType(ModeOfOperation))
        ' The first product group and the DUET group list different subsets of the ModeOfOperation
        ' names, chosen by index into the enum's name array.
        If WELVINIA550Enable = True Or PALLETEnable = True Or WELVINIALightEnable = True Then
            ModeOfOperationsMetroComboBox.Items.Clear()
            ModeOfOperationsMetroComboBox.Items.Add(names(0))
            ModeOfOperationsMetroComboBox.Items.Add(names(1))
            ModeOfOperationsMetroComboBox.Items.Add(names(2))
            ModeOfOperationsMetroComboBox.Items.Add(names(3))
            ModeOfOperationsMetroComboBox.Items.Add(names(8))
            ModeOfOperationsMetroComboBox.Items.Add(names(9))
            ModeOfOperationsMetroComboBox.Items.Add(names(10))
            ModeOfOperationsMetroComboBox.Items.Add(names(11))
        ElseIf DUETEnable = True Then
            ModeOfOperationsMetroComboBox.Items.Add(names(0))
            ModeOfOperationsMetroComboBox.Items.Add(names(1))
            ModeOfOperationsMetroComboBox.Items.Add(names(2))
            ModeOfOperationsMetroComboBox.Items.Add(names(3))
            ModeOfOperationsMetroComboBox.Items.Add(names(4))
            ModeOfOperationsMetroComboBox.Items.Add(names(5))
            ModeOfOperationsMetroComboBox.Items.Add(names(8))
            ModeOfOperationsMetroComboBox.Items.Add(names(9))
            ModeOfOperationsMetroComboBox.Items.Add(names(10))
            ModeOfOperationsMetroComboBox.Items.Add(names(11))
        End If
        ' Type picks the axis, and any value other than 1 or 2 skips all reads. The Enter handlers
        ' are still attached after the Select.
        Select Case Type
            Case 1
                ' These base addresses are shared with DetectValueChange, which adds a control's
                ' TabIndex to them to find the register to write.
                AddressOffesetIn = Axis1AddressIn
                AddressOffesetPar = Axis1AddressPar
                AddressOffesetout = Axis1AddressOut
                If ModbusRTU.m_CONNECTED Then
                    Dim ReadIn = ReadRegisters(551, 15, MainForm)
                    ' A failed read (logged, Nothing) ends the reads; the Enter handlers below are
                    ' still added.
                    If ReadIn Is Nothing Then Exit Select
                    AbsRelCheckBox.Checked = (ReadIn(0) = 0)
                    ' The low 16 bits of the register are converted by SignedValue, then divided
                    ' by the axis input scaler found through the control's TabIndex.
                    Dim value As Integer = SignedValue((ReadIn(1) And &HFFFF))
                    Dim result As Double = value / Axis1_InputScaler(CurrentSetPointNumericUpDown.TabIndex)
                    CurrentSetPointNumericUpDown.Text = result

                    ' Two 16-bit registers form one 32-bit value, with the low word first. For
                    ' example, ReadIn(2)=4464 and ReadIn(3)=1 give 4464 + 65536*1 = 70000 before
                    ' SignedValueLong.
                    SpeedSetPointNumericUpDown.Text = (SignedValueLong((ReadIn(2) And &HFFFF) + &H10000 * (ReadIn(3) And &HFFFF)))
                    JogNumericUpDown.Text = SpeedSetPointNumericUpDown.Text
                    PositionTargetNumericUpDown.Text = (SignedValueLong((ReadIn(4) And &HFFFF) + &H10000 * (ReadIn(5) And &HFFFF)))

                    ' Jog controls follow the EnJog check box's state at load time.
                    If EnJogCheckBox.Checked = True Then
                        PositiveJogTile.Enabled = True
                        NegativeJogTile.Enabled = True
                        JogNumericUpDown.Enabled = True

                    Else
                        PositiveJogTile.Enabled = False
                        NegativeJogTile.Enabled = False
                        JogNumericUpDown.Enabled = False

                    End If

                    ReadIn = ReadRegisters(153, 10, MainForm)
                    If ReadIn Is Nothing Then Exit Select
                    ' A register value of exactly 1 checks the profiler box; any other value
                    ' clears it.
                    If (ReadIn(0) = 1) Then
                        ProfilerCheckBox.Checked = True
                    Else
                        ProfilerCheckBox.Checked = False
                    End If
                    AccelerationNumericUpDown.Text = (SignedValueLong((ReadIn(1) And &HFFFF) + &H10000 * (ReadIn(2) And &HFFFF)))
                    DecelerationNumericUpDown.Text = (SignedValueLong((ReadIn(3) And &HFFFF) + &H10000 * (ReadIn(4) And &HFFFF)))
                    StopDecelerationNumericUpDown.Text = (SignedValueLong((ReadIn(5) And &HFFFF) + &H10000 * (ReadIn(6) And &HFFFF)))
                    MaxSpeedNumericUpDown.Text = (SignedValueLong((ReadIn(7) And &HFFFF) + &H10000 * (ReadIn(8) And &HFFFF)))
                    ReadIn = ReadRegisters(549, 1, MainForm)
                    If ReadIn Is Nothing Then Exit Select
                    ' A halt register value of 1 shows the Halt tile silver; any other value shows
                    ' it brown.
                    If (ReadIn(0) = 1) Then
                        HaltTile.Appearance.BackColor = Color.Silver
                    Else
                        HaltTile.Appearance.BackColor = Color.Brown
                    End If
                    ' The gauge refresh rate is taken from MainForm's axis-1 chart delay, so both
                    ' windows poll at the same pace.
                    Gauge_Timer.Interval = MainForm.AX1_ChartDelay
                ElseIf OfflineActive = True Then
                    OfflinePRM_Run(1)
                End If
            Case 2
                AddressOffesetIn = Axis2AddressIn
                AddressOffesetPar = Axis2AddressPar
                AddressOffesetout = Axis2AddressOut
                If ModbusRTU.m_CONNECTED Then
                    ' Axis 2 follows the same register layout as axis 1 but starts at different
                    ' addresses.
                    Dim ReadIn = ReadRegisters(601, 15, MainForm)
                    If ReadIn Is Nothing Then Exit Select
                    AbsRelCheckBox.Checked = (ReadIn(0) = 0)
                    Dim result As Double = SignedValue(ReadIn(1) And &HFFFF) / Axis2_InputScaler(CurrentSetPointNumericUpDown.TabIndex)
                    CurrentSetPointNumericUpDown.Text = result

                    SpeedSetPointNumericUpDown.Text = (SignedValueLong((ReadIn(2) And &HFFFF) + &H10000 * (ReadIn(3) And &HFFFF)))
                    JogNumericUpDown.Text = SpeedSetPointNumericUpDown.Text
                    PositionTargetNumericUpDown.Text = (SignedValueLong((ReadIn(4) And &HFFFF) + &H10000 * (ReadIn(5) And &HFFFF)))
                    If EnJogCheckBox.Checked = True Then
                        PositiveJogTile.Enabled = True
                        NegativeJogTile.Enabled = True
                        JogNumericUpDown.Enabled = True

                    Else
                        PositiveJogTile.Enabled = False
                        NegativeJogTile.Enabled = False
                        JogNumericUpDown.Enabled = False

                    End If
                    ReadIn = ReadRegisters(345, 10, MainForm)
                    If ReadIn Is Nothing Then Exit Select
                    If (ReadIn(0) = 1) Then
                        ProfilerCheckBox.Checked = True
                    Else
                        ProfilerCheckBox.Checked = False
                    End If
                    AccelerationNumericUpDown.Text = (SignedValueLong((ReadIn(1) And &HFFFF) + &H10000 * (ReadIn(2) And &HFFFF)))
                    DecelerationNumericUpDown.Text = (SignedValueLong((ReadIn(3) And &HFFFF) + &H10000 * (ReadIn(4) And &HFFFF)))
                    StopDecelerationNumericUpDown.Text = (SignedValueLong((ReadIn(5) And &HFFFF) + &H10000 * (ReadIn(6) And &HFFFF)))
                    MaxSpeedNumericUpDown.Text = (SignedValueLong((ReadIn(7) And &HFFFF) + &H10000 * (ReadIn(8) And &HFFFF)))
                    ReadIn = ReadRegisters(599, 1, MainForm)
                    If ReadIn Is Nothing Then Exit Select
                    If (ReadIn(0) = 1) Then
                    Else
                    End If
                    ' For axis 2, the gauge interval is copied from MainForm's axis-2 chart timer.
                    Gauge_Timer.Interval = MainForm.Charts_TimerAX2.Interval
                ElseIf OfflineActive = True Then
                    OfflinePRM_Run(2)
                End If
        End Select
        ' Every control in these two panels must be a TextEdit, because DetectValueChange casts
        ' the sender to that type.
        For Each ctrl As Control In SetPointTableLayoutPanel.Controls
            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next
        For Each ctrl As Control In JogTableLayoutPanel.Controls

            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next
    End Sub
    ''' <summary>
    ''' Writes the edited value to the drive only when Enter is pressed. The control's Name picks
    ''' the encoding and the register base, and its TabIndex gives the register offset and the index
    ''' into the axis mirror arrays. Reordering tab stops therefore changes which registers are
    ''' written.
    ''' </summary>
    Private Sub DetectValueChange(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim WrValue As Object
        If e.KeyCode = Keys.Enter Then
            Dim ctrl As TextEdit = CType(sender, TextEdit)
            ' Empty or non-numeric text writes nothing.
            If Not IsNumeric(ctrl.Text) Then Exit Sub
            Try
                ' This two-register read supplies the array that is later filled and written. A
                ' "No Response from Modbus Slave" exception disconnects the link and tells the
                ' user.
                WrValue = ReadRegisters(0, 2, MainForm)
            Catch ex As Exception
                If ex.Message = "No Response from Modbus Slave" Then
                    ModbusRTU.Disconnect(MainForm)
                    MsgBox("Connection to drive lost")
                End If
            End Try
            ' ReadRegisters returns Nothing when the read fails, and then nothing is written.
            If WrValue Is Nothing Then Exit Sub
            ' 32-bit values are split into a low and a high 16-bit word. For example, 70000 gives
            ' 70000 And &HFFFF = 4464 and a high word of 1, written to TabIndex and TabIndex+1.
            If ctrl.Name = "SpeedSetPointNumericUpDown" Or ctrl.Name = "PositionTargetNumericUpDown" Or ctrl.Name = "JogNumericUpDown" Then

                WrValue(0) = CInt(ctrl.Text) And &HFFFF
                WrValue(1) = (CInt(ctrl.Text) And &HFFFF0000) >> 16
                WriteMultipleRegisters(ctrl.TabIndex + AddressOffesetIn, WrValue, MainForm)
                Select Case Type
                    Case 1
                        ' Keeps the local mirror of the drive inputs equal to what was just
                        ' written.
                        Axis1_Inputs(ctrl.TabIndex) = WrValue(0)
                        Axis1_Inputs(ctrl.TabIndex + 1) = WrValue(1)
                    Case 2
                        Axis2_Inputs(ctrl.TabIndex) = WrValue(0)
                        Axis2_Inputs(ctrl.TabIndex + 1) = WrValue(1)
                End Select
            ElseIf ctrl.Name = "CurrentSetPointNumericUpDown" Then
                ' The first product group scales by 1000, so "1.5" becomes 1500. DUET uses
                ' Axis1_InputScaler(12) for either axis.
                If WELVINIA550Enable = True Or PALLETEnable = True Or WELVINIALightEnable = True Then
                    WrValue(0) = CDec(ctrl.Text) * 1000D
                ElseIf DUETEnable = True Then
                    WrValue(0) = CDec(ctrl.Text) * Axis1_InputScaler(12)
                End If
                ' Only one register is written for current, at the control's TabIndex offset.
                WriteSingleRegister(ctrl.TabIndex + AddressOffesetIn, WrValue(0), MainForm)
                Select Case Type
                    Case 1
                        Axis1_Inputs(ctrl.TabIndex) = WrValue(0)
                    Case 2
                        Axis2_Inputs(ctrl.TabIndex) = WrValue(0)
                End Select
            ElseIf ctrl.Name = "AccelerationNumericUpDown" Or ctrl.Name = "DecelerationNumericUpDown" Or ctrl.Name = "StopDecelerationNumericUpDown" Or ctrl.Name = "MaxSpeedNumericUpDown" Then
                WrValue(0) = CInt(ctrl.Text) And &HFFFF
                WrValue(1) = (CInt(ctrl.Text) And &HFFFF0000) >> 16
                ' Motion parameters use the parameter base address rather than the input base.
                WriteMultipleRegisters(ctrl.TabIndex + AddressOffesetPar, WrValue, MainForm)

                Select Case Type
                    Case 1
                        Axis1_Parameters(ctrl.TabIndex) = WrValue(0)
                        Axis1_Parameters(ctrl.TabIndex + 1) = WrValue(1)
                    Case 2
                        Axis2_Parameters(ctrl.TabIndex) = WrValue(0)
                        Axis2_Parameters(ctrl.TabIndex + 1) = WrValue(1)
                End Select
            End If
            ' Selects the whole text after a write, so the next value typed replaces the old one.
            ctrl.Select(0, ctrl.Text.Length + 2)
        End If
    End Sub
    ''' <summary>
    ''' Shows the name of the mode number after SignedValue converts it. For example, 4 shows
    ''' "Current Mode" and -1 shows "Tuning Position". Any unlisted number leaves the display
    ''' unchanged.
    ''' </summary>
    Public Sub SelectMode(Mode As Integer)
        Select Case SignedValue(Mode)
            Case Is = 4
                MoOp_Display.Text = "Current Mode"
            Case Is = 3
                MoOp_Display.Text = "Profile Velocity Mode"
            Case Is = 1
                MoOp_Display.Text = "Profile Position Mode"
            Case Is = 8
                MoOp_Display.Text = "Cyclic Syncronous Position Mode"
            Case Is = 7
                MoOp_Display.Text = "IP Mode"
            Case Is = 6
                MoOp_Display.Text = "Homing Mode"
            Case Is = -1
                MoOp_Display.Text = "Tuning Position"
            Case Is = -3
                MoOp_Display.Text = "Tuning Velocity"
            Case Is = -4
                MoOp_Display.Text = "Tuning Current"
            Case Is = 11
                MoOp_Display.Text = "Position Gearing Mode"
            Case Is = 33
                MoOp_Display.Text = "Velocity Gearing Mode"
            Case Is = 44
                MoOp_Display.Text = "Current Gearing Mode"
            Case Is = -5
                MoOp_Display.Text = "Stepper Mode"
        End Select
    End Sub

    Private Sub StartRunTask()
        ' A non-Nothing source means a run is already active, so repeated calls start nothing new.
        If RunTaskCts Is Nothing Then
            RunTaskCts = New Threading.CancellationTokenSource()
            Dim token As Threading.CancellationToken = RunTaskCts.Token
            Task.Run(Async Function()
                     End Function, token)
            ' TimerHandler receives this form and the token, so StopRunTask can end it through
            ' cancellation.
            TimerHandler(Me, token)
        End If
    End Sub
    Public Sub StopRunTask()
        If RunTaskCts IsNot Nothing Then
            ' Cancel must come before Dispose, because cancelling a disposed source throws
            ' ObjectDisposedException. Resetting the field to Nothing lets StartRunTask run again.
            RunTaskCts.Cancel()
            RunTaskCts.Dispose()
            RunTaskCts = Nothing
        End If
    End Sub

End Class
