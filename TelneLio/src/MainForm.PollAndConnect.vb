' Keeps the form in sync with a drive over CAN or a Modbus link, polling it on each Timer tick and
' tearing the link down when a read or the bus fails. A static phase counter cycles 0, 1, 2:
' phases 0 and 1 read the lower blocks of the generic and axis output registers, and phase 2 reads
' their upper blocks. Each tick then drives status icons, protocol tabs, flash-save progress,
' phasing feedback and the scope display from the shared Generic_Outputs and Axis arrays. The
' connect handlers pick RTU, TCP or CANopen from the ConnPar check boxes and set m_CONNECTED
' through the Connect routines, which gates all polling. Disconnecting through the button also
' clears Loaded_Check, so the default-parameter notice can fire again.
Imports Ixxat.Vci4
Imports MetroFramework
Imports MetroFramework.Controls
Imports EasyModbus
Imports System.Data.SqlClient
Imports TelneLio.ModbusRTU

Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Scope and log controls the tick handler writes to; WithEvents lets Handles clauses bind to
    ''' them.
    ''' </summary>
    Public WithEvents Scope_ResolutionLabel As MetroFramework.Controls.MetroLabel
    Public WithEvents Scope_ProgressBar As MetroFramework.Controls.MetroProgressBar
    Public WithEvents Scope_TriggerStatusLabel As MetroFramework.Controls.MetroLabel
    Public WithEvents Scope_TriggerStatusPictureBox As PictureBox
    ''' <summary>
    ''' Every link message, read failure and per-tick cycle time below is appended here, so the text
    ''' grows on each tick while connected.
    ''' </summary>
    Public WithEvents ModbusTextBox As MetroFramework.Controls.MetroTextBox

#Region "CONNECTION"

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' With On Error Resume Next, a runtime error in any statement of this handler moves on to
        ' the next statement instead of stopping the tick, so later steps may run on stale or
        ' unset values.
        On Error Resume Next
        Static index As Integer
        If m_CONNECTED Then
            If CanCOM_Active Then
                ' On a CAN link, the link counts as lost when the controller reports bus coupling
                ' or an overrun error.
                If mCanCtl.LineStatus.ControllerStatus = Bal.Can.CanCtrlStatus.BusCoupling Then
                    ModbusTextBox.AppendText("Bus coupling error with CAN device" & Environment.NewLine)
                    Disconnect(Me)
                    Exit Sub
                ElseIf mCanCtl.LineStatus.HasErrorOverrun Then
                    m_CONNECTED = False
                    Timer.Enabled = False
                    Disconnect(Me)
                    Exit Sub
                End If
            Else

                ' Any link other than CAN is judged only by m_srv.Connected.
                If m_srv.Connected = False Then
                    m_CONNECTED = False
                    Timer.Enabled = False
                    Disconnect(Me)
                    Exit Sub
                End If

            End If

            ' Untyped, so GenericRead is an Object and is indexed late-bound.
            Dim GenericRead
            If index <> 2 Then
                ' Phases 0 and 1 read GenericSizeOut-12 registers starting at offset 9, which the
                ' loop below stores into slots 9 through GenericSizeOut-4, the same count.
                GenericRead = ReadRegisters(GenericAddressOut + 9, GenericSizeOut - 12, Me)
            Else
                If index = 2 Then GenericRead = ReadRegisters(GenericAddressOut + 25, 4, Me)
            End If

            If Not GenericRead Is Nothing Then

                If index <> 2 Then
                    For i = 9 To GenericSizeOut - 4
                        ' Masking with 65535 keeps the low 16 bits, so a register returned as -1
                        ' is stored as 65535.
                        Generic_Outputs(i) = GenericRead(i - 9) And 65535
                    Next
                Else
                    If index = 2 Then

                        ' Phase 2 read 4 registers from offset 25. This loop fills slots 25 to
                        ' GenericSizeOut-1, so with a GenericSizeOut of 29 it fills exactly slots
                        ' 25-28.
                        For i = 25 To GenericSizeOut - 1
                            Generic_Outputs(i) = GenericRead(i - 25) And 65535
                        Next

                    End If

                End If

            Else
                ' A failed read stops polling and disconnects before the user is told, so no
                ' further ticks run on partial data.
                Timer.Enabled = False
                Disconnect(Me)
                ModbusTextBox.AppendText("WARNING !!!!!!! FAILURE GENERIC OUTPUT" & Environment.NewLine)
                ModbusTextBox.AppendText("WARNING !!!!!!! Device will be disconnected" & Environment.NewLine)
                MsgBox("Connection lost. Device disconnected.")
                Exit Sub
            End If

            ' Runs once per connection: Loaded_Check becomes True after the first tick whether or
            ' not the bit was set.
            If Loaded_Check = False Then
                ' Bit 13 (&H2000) of generic output 27 reports that defaults were loaded. The
                ' Timer is paused around MsgBox, which pumps messages, so ticks do not fire while
                ' the box is open.
                If (Generic_Outputs(27) And &H2000) = &H2000 Then
                    Timer.Enabled = False
                    MsgBox("Attention: Loaded Default Parameters")
                    Timer.Enabled = True
                End If
                Loaded_Check = True
            End If

            Dim Axis1Read
            If index <> 2 Then
                ' Phases 0 and 1 read Axis1SizeOut-9 registers into slots 0 to Axis1SizeOut-10.
                ' Phase 2 reads 10 registers from offset 40 into slots 40 onward. With an
                ' Axis1SizeOut of 50, that gives 0-40 and 40-49.
                Axis1Read = ReadRegisters(Axis1AddressOut, Axis1SizeOut - 9, Me)
            Else
                If index = 2 Then
                    Axis1Read = ReadRegisters(Axis1AddressOut + 40, 10, Me)
                End If
            End If

            If Not Axis1Read Is Nothing Then
                If index <> 2 Then

                    For i = 0 To Axis1SizeOut - 10
                        Axis1_Outputs(i) = (Axis1Read(i) And 65535)
                    Next

                Else 'New Reading above 255    
                    If index = 2 Then
                        For i = 40 To Axis1SizeOut - 1
                            Axis1_Outputs(i) = (Axis1Read(i - 40) And 65535)
                        Next
                    End If
                End If
            Else
                Timer.Enabled = False
                Disconnect(Me)
                ModbusTextBox.AppendText("WARNING !!!!!!! FAILURE AXIS #1 OUTPUT" & Environment.NewLine)
                ModbusTextBox.AppendText("WARNING !!!!!!! Device will be disconnected" & Environment.NewLine)
                MsgBox("Connection lost. Device disconnected.")
                Exit Sub
            End If

            'STO ALERT
            If STOEnable = True Then
                ' Bit 14 (&H4000) of axis 1 output 0 shows the STO state. It is only checked when
                ' STOEnable is set.
                If (Axis1_Outputs(0) And &H4000) = &H4000 Then ' STO ACTIVE
                    STOAlertPanel.Visible = True
                    Axis1Run.StatusLabel.Text = "STO Active"
                Else
                    STOAlertPanel.Visible = False
                End If
            End If

            ' The second axis is polled and displayed only when AxisNo is 2, with the same phase
            ' split and masking as axis 1.
            If AxisNo = 2 Then
                Dim Axis2Read
                If index <> 2 Then
                    Axis2Read = ReadRegisters(Axis2AddressOut, Axis2SizeOut - 9, Me)
                Else
                    If index = 2 Then
                        Axis2Read = ReadRegisters(Axis2AddressOut + 40, 10, Me)
                    End If
                End If

                If Not Axis2Read Is Nothing Then
                    If index <> 2 Then
                        For i = 0 To Axis2SizeOut - 10
                            Axis2_Outputs(i) = (Axis2Read(i) And 65535)
                        Next
                    Else 'New Reading above 255   
                        If index = 2 Then
                            For i = 40 To Axis2SizeOut - 1
                                Axis2_Outputs(i) = (Axis2Read(i - 40) And 65535)
                            Next
                        End If
                    End If
                Else
                    Timer.Enabled = False
                    Disconnect(Me)
                    ModbusTextBox.AppendText("WARNING !!!!!!! FAILURE AXIS #2 OUTPUT" & Environment.NewLine)
                    ModbusTextBox.AppendText("WARNING !!!!!!! Device will be disconnected" & Environment.NewLine)
                    MsgBox("Connection lost. Device disconnected.")
                    Exit Sub
                End If
            End If


            ' While phasing runs the phase is frozen, so every tick repeats the same register
            ' block. Otherwise it goes 0 to 1 to 2 and back to 0.
            If index <> 2 And PhForm.PhasingIsRunning = False Then
                index = index + 1
            Else
                If index = 2 And PhForm.PhasingIsRunning = False Then
                    index = 0
                End If
            End If

            If Save_To_Flash_Check = True Then
                ' The low 11 bits (&H7FF, 0-2047) of generic output 27 are the flash-save counter
                ' shown on the progress bar.
                Dim web = Generic_Outputs(27) And &H7FF 'extracting Word
                SaveWindow.SaveToEEPROMProgressBar.Value = web
                ModbusTextBox.AppendText(" Flash Counter: " & web & Environment.NewLine)
                Save_To_Flash_Counter = Save_To_Flash_Counter + 1

                ' A value of 512 only ends the save from the second tick on, so the first tick's
                ' reading cannot complete it. Completion resets the counter, the bar and the check
                ' flag.
                If Save_To_Flash_Counter >= 2 Then
                    If web = 512 Then
                        Save_To_Flash_Check = False
                        SaveWindow.SaveDataLabel.Text = "Parameters Saved"
                        Save_To_Flash_Counter = 0
                        SaveWindow.SaveToEEPROMProgressBar.Value = 0
                        SaveWindow.SaveDataPictureBox.Image = My.Resources.icons8_save_close_96
                    End If
                End If
            End If

            'Checking RunFeedback for Starting Axis Control Procedure
            If Axis1_Outputs(49) And 1 Then
                Ax1StatusPictureBox.Image = My.Resources.icons8_riproduci
                Axis1Run.AxStatusPictureBox.Image = My.Resources.icons8_riproduci
            Else
                If Fault_Counter_Axis1 > 0 Then
                    Ax1StatusPictureBox.Image = My.Resources.icons8_errore_96
                    Axis1Run.AxStatusPictureBox.Image = My.Resources.icons8_errore_96
                Else
                    Ax1StatusPictureBox.Image = My.Resources.icons8_stop
                    Axis1Run.AxStatusPictureBox.Image = My.Resources.icons8_stop
                End If
            End If


            If AxisNo = 2 Then
                If Axis2_Outputs(49) And 1 Then
                    Ax2StatusPictureBox.Image = My.Resources.icons8_riproduci
                    Axis2Run.AxStatusPictureBox.Image = My.Resources.icons8_riproduci
                Else
                    If Fault_Counter_Axis2 > 0 Then
                        Ax2StatusPictureBox.Image = My.Resources.icons8_errore_96
                        Axis2Run.AxStatusPictureBox.Image = My.Resources.icons8_errore_96
                    Else
                        Ax2StatusPictureBox.Image = My.Resources.icons8_stop
                        Axis2Run.AxStatusPictureBox.Image = My.Resources.icons8_stop
                    End If
                End If
            End If

            ' The status text comes from axis output 1 and is copied to the Run window so both
            ' show the same fault text.
            Axis1StatusLabel.Text = Axis_Label(Axis1_Outputs(1), 1)
            Axis1Run.FaultsStatusLabel.Text = Axis1StatusLabel.Text
            If AxisNo = 2 Then
                Axis2StatusLabel.Text = Axis_Label(Axis2_Outputs(1), 2)
                Axis2Run.FaultsStatusLabel.Text = Axis2StatusLabel.Text
            End If


            ' Only the selected sub-tab is refreshed. Output 38 is shown as hex plus its decoded
            ' state, e.g. 5 gives "0x5 - " and the NMT_STATE text.
            Select Case CanOpenTab.SelectedIndex ' MAIN SCREEN CANOPEN
                Case 0
                    AX1CMMetroTextBox.Text = SignedValue(Axis1_Outputs(2))
                    AX1StatusMetroTextBox.Text = "0x" & Hex(Axis1_Outputs(38)) & " - " & NMT_STATE(Axis1_Outputs(38))
                    AX1NIDMetroTextBox.Text = Generic_Parameters(8)
                Case 1
                    AX2CMMetroTextBox.Text = SignedValue(Axis2_Outputs(2))
                    AX2StatusMetroTextBox.Text = "0x" & Hex(Axis2_Outputs(38)) & " - " & NMT_STATE(Axis2_Outputs(38))
                    AX2NIDMetroTextBox.Text = Generic_Parameters(9)
            End Select

            Select Case EthercatTab.SelectedIndex ' MAIN SCREEN ETHERCAT
                Case 0
                    EthAX1CMMetroTextBox.Text = SignedValue(Axis1_Outputs(2))
                    EthAX1StatusMetroTextBox.Text = "0x" & Hex(Axis1_Outputs(38)) & " - " & NMT_STATE_ETH(Axis1_Outputs(38))
                Case 1
                    EthAX2CMMetroTextBox.Text = SignedValue(Axis2_Outputs(2))
                    EthAX2StatusMetroTextBox.Text = "0x" & Hex(Axis2_Outputs(38)) & " - " & NMT_STATE_ETH(Axis2_Outputs(38))
            End Select

            ' Profinet and EtherNet/IP states are decoded from the same axis 1 output 38 word, and
            ' only while their tab page is enabled.
            If ProfinetTabPage.Enabled = True Then STATE_Profinet(Axis1_Outputs(38))
            If EthernetIPTabPage.Enabled = True Then STATE_EthIP(Axis1_Outputs(38))

            If Password = True Then
                PasswordButton.BackgroundImage = My.Resources.Keys_ok
            Else
                PasswordButton.BackgroundImage = My.Resources.icons8_mazzo_di_chiavi_96
            End If

            'Phasing Feedback Check
            If PhForm.PhasingIsRunning = True Then
                Dim w() As Integer
                ' While phasing runs, registers 14-15 are read, and only when the first is 0 is
                ' the position feedback copied in.
                w = ReadRegisters(14, 2, Me)
                If Not w Is Nothing AndAlso w(0) = 0 Then
                    Dim WAddress As Integer

                    ' Type picks the parameter base of axis 1 or 2. Any other value leaves
                    ' WAddress at 0.
                    Select Case (Type)
                        Case 1
                            WAddress = Axis1AddressPar
                        Case 2
                            WAddress = Axis2AddressPar
                    End Select

                    Dim pos() As Integer
                    ' The TabIndex of the phasing controls serves as the parameter index, both for
                    ' the register offset and for the Generic_Parameters slot.
                    pos = ReadRegisters(PhForm.PosFeedbackPhase.TabIndex + WAddress, 2, Me)
                    Generic_Parameters(PhForm.PosFeedbackPhase.TabIndex) = pos(0) And 65535
                    Generic_Parameters(PhForm.EnableUP.TabIndex) = w(0)
                End If
            End If

            Dim ScopeStatus
            ' Six scope status registers are read from 1990. Items 0, 4 and 5 are shown raw, 1 is
            ' the sample count and 3 is the base period in thousandths of a ms.
            ScopeStatus = ReadRegisters(1990, 6, Me)
            ' 1/(1000/x) equals x/1000, so mRes and mResolution hold the same value. If item 3 is
            ' 0, the division yields infinity and mRes becomes 0.
            mRes = (1 / (1000 / ScopeStatus(3)))
            mResolution = ScopeStatus(3) / 1000


            ' Resolution = (track value + 1) × item 3 / 1000 ms. For example, track value 1 and
            ' item 3 of 500 give 1 ms, and 256 samples give 0.256 s.
            Scope_ResolutionLabel.Text = " Resolution " & (((Scope_TrackBar.Value + 1) * ScopeStatus(3)) / 1000) & " ms Time " & (((ScopeStatus(1)) * ((Scope_TrackBar.Value + 1) * (ScopeStatus(3)) / 1000) / 1000)) & "s  Status: " & ScopeStatus(0) & " R:" & ScopeStatus(5) & " Cnt: " & ScopeStatus(4)

            If StartTrigger <> Nothing Then
                Scope_TriggerStatusLabel.Text = "Active"
                Scope_TriggerStatusPictureBox.Image = My.Resources.Led_Green
            Else
                Scope_TriggerStatusLabel.Text = "Inactive"
                Scope_TriggerStatusPictureBox.Image = My.Resources.Led_Red
            End If


            If EnScope Then
                ' A progress bar maximum of 7 is handled as a special case: the bar is reset to a
                ' 256 range, EnScope is cleared and the tick ends early.
                If ScopeStatus(4) <> 0 Or (ScopeStatus(4) = 0 And Scope_ProgressBar.Value <> 0) Or ScopeStatus(4) <> 256 Then
                    Scope_ProgressBar.Value = ScopeStatus(4)
                    If Scope_ProgressBar.Maximum = 7 Then
                        Scope_ProgressBar.Maximum = 256
                        Scope_ProgressBar.Value = 0
                        EnScope = False
                        Exit Sub
                    End If
                End If
                ' When all 256 samples are counted, polling and both gauge timers stop. The thread
                ' then sleeps one capture length: at a 1 ms resolution that is 256 ms, blocking
                ' the UI. StartScopeTask then runs with the Timer still disabled here.
                If Scope_ProgressBar.Maximum = 256 And (ScopeStatus(4) = 256) Then
                    Timer.Enabled = False
                    Axis1Run.Gauge_Timer.Enabled = False
                    Axis2Run.Gauge_Timer.Enabled = False
                    Threading.Thread.Sleep(((Scope_TrackBar.Value + 1) * ScopeStatus(3) / 1000) * 256)
                    StartScopeTask(Me)
                End If
            End If

            Dim currentTimeAny = DateTime.Now
            ' TimeSpan.Milliseconds is only the millisecond part (0-999), so a 1.2 s cycle is
            ' logged as 200 ms.
            Dim elapsedTicks As Long = currentTimeAny.Ticks - currentDate.Ticks
            Dim elapsedSpan As New TimeSpan(elapsedTicks)
            ModbusTextBox.AppendText("[Main Cicle Time: " & elapsedSpan.Milliseconds & " ms ] " & Environment.NewLine)
            ' A completed tick clears ErrorCounter and restarts the cycle-time reference.
            ErrorCounter = 0
            currentDate = DateTime.Now
        End If


    End Sub

    Sub ConnectButton_Click(sender As Object, e As EventArgs) Handles ConnectButton.Click, ConnectToolStripMenuItem.Click

        ' Connecting is ignored while the form is hidden. The first checked protocol box in the
        ' order RTU, TCP, CANopen wins.
        If Me.Visible Then
            RealTime_Charts.SelectedIndex = 0
            If ConnPar.RTUCheckBox.Checked Then
                ' For RTU the message is written before ConnectRTU runs, and also when already
                ' connected, in which case nothing else happens.
                ModbusTextBox.AppendText("Modbus RTU connection is CONNECTED" & Environment.NewLine)
                ConnStatusLabel.Text = "Modbus RTU connection is ACTIVE"
                If m_CONNECTED = False Then
                    ConnectRTU(Me)
                    Exit Sub
                End If
            ElseIf ConnPar.TCPCheckBox.Checked Then
                ' TCP reports success only when m_srv exists and is connected after ConnectTCP.
                If m_CONNECTED = False Then
                    ConnectTCP(Me)
                    If m_srv IsNot Nothing AndAlso m_srv.Connected = True Then
                        ModbusTextBox.AppendText("Modbus TCP connection CONNECTED" & Environment.NewLine)
                        ConnStatusLabel.Text = "Modbus TCP connection is ACTIVE"
                        Exit Sub
                    End If
                End If
            ElseIf ConnPar.CanOpenCheckBox.Checked Then
                If m_CONNECTED = False Then
                    ' The CAN status panel is shown before the attempt and stays visible whether
                    ' or not CanCOM_Active ends up set.
                    TableLayoutPanelCANStatus.Visible = True
                    ConnectCanOpen(Me)
                    If CanCOM_Active Then
                        ModbusTextBox.AppendText("CANOpen connection CONNECTED" & Environment.NewLine)
                        ConnStatusLabel.Text = "CANOpen connection is ACTIVE"
                        Exit Sub
                    Else
                        ModbusTextBox.AppendText("It was not possible to establish a connection" & Environment.NewLine)
                        ConnStatusLabel.Text = "It was not possible to establish a connection"
                        Exit Sub
                    End If
                End If
            End If
        End If


    End Sub


    Private Sub CtrlC_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+C only starts a connection when RTU is selected and the form is visible. Other
        ' protocols ignore the shortcut.
        If e.Control AndAlso e.KeyCode = Keys.C Then
            If Me.Visible = True Then
                If ConnPar.RTUCheckBox.Checked Then
                    ModbusTextBox.AppendText("Modbus RTU connection is ACTIVE" & Environment.NewLine)
                    If m_CONNECTED = False Then
                        ConnectRTU(Me)
                    End If
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub DisconnectButton_Click(sender As Object, e As EventArgs) Handles DisconnectButton.Click, DisconnectToolStripMenuItem.Click
        Disconnect(Me)
        ' Clearing Loaded_Check lets the default-parameter notice show on the next connection. The
        ' Ctrl+D path does not clear it.
        Loaded_Check = False
    End Sub

    Private Sub CtrlD_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.D Then
            ' Ctrl+D only disconnects when m_CONNECTED is set.
            If m_CONNECTED = True Then
                Disconnect(Me)
            End If
        End If
    End Sub

#End Region
    Private Sub MotorDetailsStripMenuItem_Click(sender As Object, e As EventArgs) Handles MotorDetailsToolStripMenuItem.Click
        ' Shown modeless, so polling continues while the window is open.
        m_Details.Show()
    End Sub

    Private Sub AboutStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub DevicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DevicesToolStripMenuItem.Click

        ' A new Devices window is created on each click, with its select buttons hidden before it
        ' is shown.
        Dim f As New Devices()

        f.HideSelectButtons()
        f.Show()

    End Sub
End Class
