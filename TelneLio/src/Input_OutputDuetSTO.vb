' Shows brake and STO input state for a drive over Modbus RTU, and lets the user set brake mode,
' brake polarity and a manual brake output. Brake mode and polarity sit in a 28-register block
' read from address 20; the form writes the whole block back after changing two of its slots.
' While the form is visible, a background loop repaints three status LEDs every 500 ms from bits
' in Generic_Outputs, which this form only reads. Showing the form starts that loop, hiding it
' cancels the loop, and the form keeps one CancellationTokenSource so only one loop runs at a
' time.
Imports System.Threading

Public Class Input_OutputDuetSTO
    Private inOutTaskTokenSource As CancellationTokenSource

    Private Sub Input_OutputDuetSTO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'check value and set leds and checkbox for fault and estop
        Update_DATA()

        If ModbusRTU.m_CONNECTED = True Then
            FunctionsAndVariable.ReadRegisters(535, 1, MainForm)

            If (Generic_Outputs(24) And &H4) = &H4 Then
                'ON
                LEDBrakePicture.Image = My.Resources.Led_Red
                ' Setting Checked here raises CheckedChanged when the value changes, which writes
                ' register 535 again.
                BrakeCheckBox.Checked = True
            Else
                'OFF 
                LEDBrakePicture.Image = My.Resources.Led_Black
                BrakeCheckBox.Checked = False
            End If
        Else
        End If
    End Sub

    Private Sub InOutApply_VisibleChange(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then 'if focused
            If ModbusRTU.m_CONNECTED = True Then
                ' The loop restarts each time the form becomes visible; StartInOutLoop cancels any
                ' earlier loop first.
                StartInOutLoop()

                If (Generic_Outputs(24) And &H4) = &H4 Then
                    'ON
                    LEDBrakePicture.Image = My.Resources.Led_Red
                    BrakeCheckBox.Checked = True
                Else
                    'OFF 
                    LEDBrakePicture.Image = My.Resources.Led_Black
                    BrakeCheckBox.Checked = False
                End If

                Dim Brake_status As Object

                Try
                    Brake_status = FunctionsAndVariable.ReadRegisters(32, 2, MainForm)
                    ' Element 0 of the two-register read becomes the combo index, so a register
                    ' value outside the list's range throws and is logged by the Catch below.
                    Brake.SelectedIndex = Brake_status(0)

                    Brake_status = FunctionsAndVariable.ReadRegisters(46, 2, MainForm)
                    BrakePolarity.SelectedIndex = Brake_status(0)
                Catch ex As Exception
                    MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
                End Try
            Else
            End If

        Else
            'if not focused
            StopInOutLoopAsync()
        End If
    End Sub

    Private Sub InOutApplyButton_Click(sender As Object, e As EventArgs) Handles InOutApplyButton.Click
        If ModbusRTU.m_CONNECTED = True Then
            Dim holding_registers2 As Object
            ' The block starts at register 20, so slot 12 is register 32 (brake mode) and slot 26
            ' is register 46 (polarity), the same registers the VisibleChanged handler reads
            ' singly.
            holding_registers2 = FunctionsAndVariable.ReadRegisters(20, 28, MainForm)
            If holding_registers2 Is Nothing Then Exit Sub

            holding_registers2(12) = Brake.SelectedIndex
            holding_registers2(26) = BrakePolarity.SelectedIndex

            ' The connection is checked again just before writing the modified block back.
            If ModbusRTU.m_CONNECTED = True Then
                FunctionsAndVariable.WriteMultipleRegisters(20, holding_registers2, MainForm)
            End If
            FunctionsAndVariable.LoadParameters()
            ' Rereading after the write makes the combos and the checkbox state show what the
            ' device now holds.
            Update_DATA()
        End If
    End Sub

    Private Sub Update_DATA()
        Dim Parameters As Object

        Try
            Parameters = FunctionsAndVariable.ReadRegisters(20, 28, MainForm) 'read all parameters

        Catch ex As Exception
            ' Only this exact message is logged; any other exception leaves the combos unchanged
            ' without a message.
            If ex.Message = "No Response from Modbus Slave" Then
                MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
            End If
            Exit Sub
        End Try
        ' ReadRegisters returns Nothing when the read fails, and then the combos stay as they were.
        If Parameters Is Nothing Then Exit Sub

        For Each ctrl As Control In TableLayoutPanel1.Controls
            If ctrl.[GetType]().FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim myCombo As MetroFramework.Controls.MetroComboBox = DirectCast(ctrl, MetroFramework.Controls.MetroComboBox)

                If myCombo.TabIndex = 12 Then 'Brake Selection
                    ' The combo's TabIndex is used as the offset into the block, so TabIndex 12
                    ' reads register 32 and TabIndex 26 reads register 46.
                    myCombo.SelectedIndex = Parameters(myCombo.TabIndex)

                    ' Index 1 disables the manual brake checkbox; any other index enables it.
                    If myCombo.SelectedIndex = 1 Then 'Automatic mode
                        BrakeCheckBox.Enabled = False
                    Else
                        BrakeCheckBox.Enabled = True 'Manual Mode
                    End If
                End If

                If myCombo.TabIndex = 26 Then
                    myCombo.SelectedIndex = Parameters(myCombo.TabIndex)
                End If
            End If
        Next
    End Sub

    Private Sub StartInOutLoop()
        ' Cancelling the previous source before replacing it stops an older loop from running
        ' alongside the new one.
        inOutTaskTokenSource?.Cancel()
        inOutTaskTokenSource = New CancellationTokenSource()
        Dim inOutTaskToken As CancellationToken = inOutTaskTokenSource.Token

        Task.Run(
            Async Function()
                While Not inOutTaskToken.IsCancellationRequested
                    If ModbusRTU.m_CONNECTED = True Then
                        ' Control updates are posted to the UI thread with BeginInvoke, because
                        ' this loop runs on a thread-pool thread.
                        Me.BeginInvoke(Sub()
                        If (Generic_Outputs(24) And &H4) = &H4 Then
                            'ON
                            LEDBrakePicture.Image = My.Resources.Led_Red
                        Else
                            'OFF 
                            LEDBrakePicture.Image = My.Resources.Led_Black
                        End If

                        ' Any nonzero result of the And converts to True, so bit 0 of slot 23
                        ' lights input 0.
                        If (Generic_Outputs(23) And &H1) Then
                            'ON
                            LEDIn0Picture.Image = My.Resources.Led_Green
                        Else
                            'OFF 
                            LEDIn0Picture.Image = My.Resources.Led_Black
                        End If

                        If (Generic_Outputs(23) And &H2) = &H2 Then
                            'ON
                            LEDIn1Picture.Image = My.Resources.Led_Green
                        Else
                            'OFF 
                            LEDIn1Picture.Image = My.Resources.Led_Black
                        End If
                        End Sub)
                    End If

                    ' Cancelling the token makes the delay throw TaskCanceledException, which ends
                    ' the task within at most 500 ms.
                    Await Task.Delay(500, inOutTaskToken)
                End While
            End Function,
            inOutTaskTokenSource.Token
        )
    End Sub

    Public Sub StopInOutLoopAsync()
        inOutTaskTokenSource?.Cancel()
        ' Clearing the field lets the next StartInOutLoop skip the cancel through its
        ' null-conditional call.
        inOutTaskTokenSource = Nothing
    End Sub

    Private Sub HelpDriveConnections_Click(sender As Object, e As EventArgs) Handles HelpDriveConnections.Click
        Dim selectedInput As String
        Dim secondForm As New CustomHelpBox()
        selectedInput = "Brake and STO Signal"
        secondForm.Text = selectedInput
        secondForm.PictureBoxConvFacHelp.Image = My.Resources.Help_STOConnection
        secondForm.Show()
    End Sub

    Private Sub OUT1CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles BrakeCheckBox.CheckedChanged
        Dim Write_value(1) As Integer

        ' A VB True converts to -1, so a checked box writes -4 * -1 = 4, which is bit &H4; an
        ' unchecked box writes 0.
        Write_value(0) = -4 * BrakeCheckBox.Checked - 0
        FunctionsAndVariable.WriteSingleRegister(535, Write_value(0), MainForm)

    End Sub

    Private Sub InOutWindow_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Chiamiamo il metodo per adattare la dimensione del font al resize
        AdjustFontSize(TableLayoutPanel1, Me.ClientSize)

        ' Chiamiamo lo stesso metodo per modificare la dimensione del font di tutti i controlli interni
        For Each ctrl As Control In TableLayoutPanel1.Controls
            ' Each direct child of the table gets the same client size so that fonts scale
            ' together.
            AdjustFontSize(ctrl, Me.ClientSize)
        Next
    End Sub

End Class
