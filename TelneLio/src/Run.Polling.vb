Imports System.Threading

Partial Public Class Run
    Inherits System.Windows.Forms.Form

#Region "Offline"
    ''' <summary>
    ''' This function is assigning TextBox values when ModeOffline PRM is Activated.
    ''' </summary>
    Private Sub OfflinePRM_Run(ByVal Active_AX As Integer)
        ' The parameters of the axis shown: axis 2's for Active_AX 2, else axis 1's.
        Dim Pars() As Integer = If(Active_AX = 2, Axis2_Parameters, Axis1_Parameters)

        ' Joins two 16-bit words, low word first. For example, 0x0001 and 0x0002 give 0x00020001 =
        ' 131073.
        AccelerationNumericUpDown.Text = SignedValueLong((Pars(26) And &HFFFF) + &H10000 * (Pars(27) And &HFFFF))
        DecelerationNumericUpDown.Text = SignedValueLong((Pars(28) And &HFFFF) + &H10000 * (Pars(29) And &HFFFF))
        StopDecelerationNumericUpDown.Text = SignedValueLong((Pars(30) And &HFFFF) + &H10000 * (Pars(31) And &HFFFF))
        MaxSpeedNumericUpDown.Text = SignedValueLong((Pars(32) And &HFFFF) + &H10000 * (Pars(33) And &HFFFF))

    End Sub
#End Region

#Region "User Resizing"
    ''' <summary>
    ''' This event Handles User Form Resize.
    ''' </summary>

    Private Sub Run_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' The group boxes are scaled first, then the children of the first- and second-level
        ' panels.
        AdjustFontSize(ControlModeGroupBox, Me.ClientSize)
        AdjustFontSize(GroupBox1, Me.ClientSize)
        AdjustFontSize(GroupBox2, Me.ClientSize)
        AdjustFontSize(LiveValGroupBox, Me.ClientSize)
        AdjustFontSize(SetPointGroupBox, Me.ClientSize)
        AdjustFontSize(JogGroupBox, Me.ClientSize)

        'FIRST LEVEL TABLE LAYOUT PANELS
        For Each ctrl As Control In SetPointTableLayoutPanel.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

        For Each ctrl As Control In TableLayoutPanel3.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

        For Each ctrl As Control In TableLayoutPanel8.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

        'SECOND LEVEL TABLE LAYOUT PANELS
        For Each ctrl As Control In JogTableLayoutPanel.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

        For Each ctrl As Control In TableLayoutPanel2.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

        For Each ctrl As Control In TableLayoutPanel7.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

    End Sub

#End Region

#Region "User Check Changed"
    ''' <summary>
    ''' This Subroutine periodically calls TimerProcess to handle the Selected Mode Comboboxes and TextBox Values
    ''' </summary>
    Async Sub TimerHandler(sender As Object, e As CancellationToken)

        ' A default token never cancels, so Task.Run always starts the loop and only e can stop
        ' it.
        Dim tokenSource = New CancellationToken

        ' Runs the poll loop off the UI thread. Me.Invoke marshals each refresh back to the UI
        ' thread because the refresh writes to controls, and it blocks until that refresh ends, so
        ' refreshes never overlap. Cancelling e ends the loop at the While check.
        Await Task.Run(Async Function()
                           While Not e.IsCancellationRequested
                               If ModbusRTU.m_CONNECTED = True Then
                                   ' Any other Type value keeps polling but refreshes nothing.
                                   Select Case Type
                                       Case 1
                                           Me.Invoke(New MethodInvoker(AddressOf TimerProcess))
                                       Case 2
                                           Me.Invoke(New MethodInvoker(AddressOf TimerProcessAxis2))

                                   End Select
                               End If

                               ' Wait for set amount of time
                               Await Task.Delay(400)

                           End While
                       End Function, tokenSource)

    End Sub

    Private Sub TimerProcess()

        ' The link is checked again because it can drop between the loop's check and this invoked
        ' call.
        If (ModbusRTU.m_CONNECTED = True) Then

            ' Bit 0 of word 49 set locks the mode selector.
            ModeOfOperationsMetroComboBox.Enabled = (Axis1_Outputs(49) And &H1) = &H0

            SelectMode(Axis1_Outputs(2))

            ' The label's TabIndex doubles as the scaler index, so changing the tab order changes
            ' the current scaling.
            ActualCurrIQNumericUpDown.Text = SignedValue(Axis1_Outputs(6)) / Axis1_OutputScaler(ActualCurrIQNumericUpDown.TabIndex)
            ActualSpeedNumericUpDown.Text = SignedValueLong(Build32(Axis1_Outputs(14), Axis1_Outputs(15)))

            ' Only speeds of 30 or more count as running. Any negative speed falls to the ready
            ' branch.
            If SignedValueLong(Build32(Axis1_Outputs(14), Axis1_Outputs(15))) >= 30 Then
                StatusLabel.Text = "Servo1 is running"
            Else
                ' The ready text is held back while the STO alert shows, so the alert's status
                ' text stays.
                If MainForm.STOAlertBOX.Visible <> True Then

                    StatusLabel.Text = "Servo1 is ready"

                End If
            End If

            ActualPosNumericUpDown.Text = SignedValueLong(Build32(Axis1_Outputs(24), Axis1_Outputs(25)))

            ' The hall signal is only refreshed on these models.
            If PALLETEnable = True Or WELVINIA550Enable = True Or WELVINIALightEnable = True Then


                ' TabIndex is used as the output word index here, so the tab order decides which
                ' word is shown.
                HallSignalStatus.Text = Axis1_Outputs(HallSignalStatus.TabIndex)


            End If

            I2TMetroProgressBar.Value = Axis1_Outputs(36)
            MotorTempNumericUpDown.Text = SignedValue(Axis1_Outputs(48))

        End If

    End Sub

    Private Sub TimerProcessAxis2()


        ModeOfOperationsMetroComboBox.Enabled = (Axis2_Outputs(49) And &H1) = &H0

        SelectMode(Axis2_Outputs(2))
        If SignedValueLong(Build32(Axis2_Outputs(14), Axis2_Outputs(15))) >= 30 Then
            StatusLabel.Text = "Servo2 is running"
        Else
            StatusLabel.Text = "Servo2 is ready"
        End If
        ActualCurrIQNumericUpDown.Text = SignedValue(Axis2_Outputs(6)) / Axis2_OutputScaler(ActualCurrIQNumericUpDown.TabIndex)
        ActualSpeedNumericUpDown.Text = SignedValueLong(Build32(Axis2_Outputs(14), Axis2_Outputs(15)))
        ActualPosNumericUpDown.Text = SignedValueLong(Build32(Axis2_Outputs(24), Axis2_Outputs(25)))
        HallSignalStatus.Text = Axis2_Outputs(HallSignalStatus.TabIndex)
        MotorTempNumericUpDown.Text = SignedValue(Axis2_Outputs(48))
        I2TMetroProgressBar.Value = Axis2_Outputs(36)
    End Sub

#End Region

End Class
