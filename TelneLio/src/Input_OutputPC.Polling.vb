' Polls a connected device for an I/O status page, shows it on screen and sends operator-chosen
' output bits back. A timer runs only while the form is visible and m_CONNECTED is set. On each
' tick it calls ReadRegisters for register 535, then sets LED images from bit masks in
' Generic_Outputs(24) and (23) and shows two analog readings. The four output check boxes pack
' their states into weights 1, 2, 4 and 8, the same weights tested on Generic_Outputs(24), and
' write the result to register 535. Showing the form and pressing Ctrl+U call Update_DATA for a
' full refresh, and two buttons open An_Offset windows.
Partial Public Class Input_OutputPC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each timer tick and does nothing while m_CONNECTED is false, so the LEDs keep their
    ''' last images.
    ''' </summary>
    Private Sub PCInOutTimer_Tick(sender As Object, e As EventArgs) Handles PCInOutTimer.Tick

        If m_CONNECTED Then

            ' Reads one register at address 535 before the bit tests below read Generic_Outputs.
            ReadRegisters(535, 1, MainForm)
            'PC inputs

            ' Out 1 Axis 1
            If ((Generic_Outputs(24) And 1) = 1) Then
                LEDErrAX1Picture.Image = My.Resources.Led_Blue
                LEDOut1 = 1
            Else
                LEDErrAX1Picture.Image = My.Resources.Led_Black
                LEDOut1 = 0
            End If
            ' Out 1 Axis 1
            If ((Generic_Outputs(24) And 2) = 2) Then
                LEDOut1AX1Picture.Image = My.Resources.Led_Blue
                LEDOut2 = 1
            Else
                LEDOut1AX1Picture.Image = My.Resources.Led_Black
                LEDOut2 = 0
            End If

            ' Out 1 Axis 2
            If ((Generic_Outputs(24) And 4) = 4) Then
                LEDErrAX2Picture.Image = My.Resources.Led_Blue
                LEDOut3 = 1
            Else
                LEDErrAX2Picture.Image = My.Resources.Led_Black
                LEDOut3 = 0
            End If

            ' Out 1 Axis 2
            If ((Generic_Outputs(24) And 8) = 8) Then
                LEDOut1AX2Picture.Image = My.Resources.Led_Blue
                LEDOut4 = 1
            Else
                LEDOut1AX2Picture.Image = My.Resources.Led_Black
                LEDOut4 = 0
            End If

            ' Divides the signed millivolt value by 1000 and appends V, so 2500 shows as "2.5V"
            ' and -1200 as "-1.2V".
            AI1_Val.Text = CStr(SignedValue(Axis1_Outputs(3)) / 1000) + "V" ' value in mV
            AI2_Val.Text = CStr(SignedValue(Axis2_Outputs(3)) / 1000) + "V"


            'Led DIn 1 AX 1
            If ((Generic_Outputs(23) And 1)) Then
                LEDDIn1AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDDIn1AX1Picture.Image = My.Resources.Led_Black
            End If

            'Led DIn 1 AX 2
            If ((Generic_Outputs(23) And 2) = 2) Then
                LEDDIn1AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDDIn1AX2Picture.Image = My.Resources.Led_Black
            End If

            'Led AIn 1 AX 1
            If ((Generic_Outputs(23) And 4) = 4) Then
                LEDAIn1AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDAIn1AX1Picture.Image = My.Resources.Led_Black
            End If

            'Led DIn 2 AX 1
            If ((Generic_Outputs(23) And 8) = 8) Then
                LEDDIn2AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDDIn2AX1Picture.Image = My.Resources.Led_Black
            End If

            'Led Din 2 AX 2
            If ((Generic_Outputs(23) And 16) = 16) Then
                LEDDIn2AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDDIn2AX2Picture.Image = My.Resources.Led_Black
            End If

            'Led AIn 1 AX 2
            If ((Generic_Outputs(23) And 32) = 32) Then
                LEDAIn1AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDAIn1AX2Picture.Image = My.Resources.Led_Black
            End If

            'Led PH Eyes 1 AX 1
            If ((Generic_Outputs(23) And 64) = 64) Then
                LEDPhotoEye1AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye1AX1Picture.Image = My.Resources.Led_Black
            End If

            'Led PH Eyes 1 AX 2
            If ((Generic_Outputs(23) And 128) = 128) Then
                LEDPhotoEye1AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye1AX2Picture.Image = My.Resources.Led_Black
            End If
            'Led PH Eyes 2 Ax1
            If ((Generic_Outputs(23) And 256) = 256) Then
                LEDPhotoEye2AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye2AX1Picture.Image = My.Resources.Led_Black
            End If
            'Led PH Eyes 2 Ax 2
            If ((Generic_Outputs(23) And 512) = 512) Then
                LEDPhotoEye2AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye2AX2Picture.Image = My.Resources.Led_Black
            End If
            'Led PH Eyes 3 Ax1
            If ((Generic_Outputs(23) And 1024) = 1024) Then
                LEDPhotoEye3AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye3AX1Picture.Image = My.Resources.Led_Black
            End If
            'Led PH Eyes 3 Ax 2
            If ((Generic_Outputs(23) And 2048) = 2048) Then
                LEDPhotoEye3AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEye3AX2Picture.Image = My.Resources.Led_Black
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles both Load and VisibleChanged. Showing the form while connected refreshes data with
    ''' Update_DATA and starts polling. Hiding it stops the timer so no reads happen off screen.
    ''' Showing it while disconnected leaves the timer as it was.
    ''' </summary>
    Private Sub VisibleChange_Load(sender As Object, e As EventArgs) Handles Me.VisibleChanged, MyBase.Load
        If Visible Then
            If m_CONNECTED Then
                Update_DATA()
                PCInOutTimer.Enabled = True
            End If
        Else
            PCInOutTimer.Enabled = False
        End If
    End Sub
    Private Sub Upload_Param(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Visible Then
            If m_CONNECTED Then
                ' Requires Control as the only modifier, so Ctrl+Shift+U does not trigger a
                ' refresh.
                If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U Then
                    Update_DATA()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shared by all four output check boxes, so any single change rewrites the whole word, not
    ''' just one bit.
    ''' </summary>
    Private Sub Err1CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Out1AX2CheckBox.CheckedChanged, Err2CheckBox.CheckedChanged, Err1CheckBox.CheckedChanged, Out1AX1CheckBox.CheckedChanged
        Dim arrDataOut(1) As Integer

        ' CInt(True) is -1 in Visual Basic, so negating each term gives weights 1, 2, 4 and 8.
        ' With Err1 and Err2 checked the value is 1 + 4 = 5.
        arrDataOut(0) = CInt(Err1CheckBox.Checked) * (-1) - (CInt(Out1AX1CheckBox.Checked) * 2) - _
        CInt(Err2CheckBox.Checked) * 4 - (CInt(Out1AX2CheckBox.Checked) * 8)

        ' Sends the packed value to register 535, the same address the timer reads.
        WriteSingleRegister(535, arrDataOut(0), MainForm)

    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal An_Offset window with A_OffsetCheck1 set to 1; the second
    ''' button does the same with 2.
    ''' </summary>
    Private Sub A_OffsetButton1_Click(sender As Object, e As EventArgs) Handles A_OffsetButton1.Click
        Dim FrmNew As New TelneLio.An_Offset()
        FrmNew.A_OffsetCheck1 = 1
        FrmNew.Show()
    End Sub
    Private Sub A_OffsetButton2_Click(sender As Object, e As EventArgs) Handles A_OffsetButton2.Click
        Dim FrmNew As New TelneLio.An_Offset()
        FrmNew.A_OffsetCheck1 = 2
        FrmNew.Show()
    End Sub
End Class
