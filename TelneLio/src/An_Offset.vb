''' <summary>
''' Measures the zero offset of an analog input and sends the corrected value to the device. On
''' load, A_OffsetCheck1 selects the register block for input 1 or 2, and the current offset is read
''' over a CANopen SDO or a Modbus holding register. While the form is visible, a timer polls the
''' input's output register. After CALC is clicked, the timer sums 20 raw readings and adds their
''' mean to the offset shown on screen. Apply writes that offset to the device and copies it into
''' the matching I/O form, so A_OffsetCheck1 must be set before the form loads.
''' </summary>
Public Class An_Offset
    Inherits MetroFramework.Forms.MetroForm
    ''' <summary>
    ''' Base register addresses set once in Load; every read adds a fixed step to one of them.
    ''' </summary>
    Dim ParametersAddress, InputAddress, OutputAddress As Integer

    ''' <summary>
    ''' Set by the caller before the form is shown, because Load reads it only once.
    ''' </summary>
    Public A_OffsetCheck1 As Integer

    ''' <summary>
    ''' Running total of raw readings, cleared only by CALC.
    ''' </summary>
    Dim OffsetSUM As Double
    Dim SamplesNum As Integer
    ''' <summary>
    ''' Sampling state: below SamplesNum means collecting, equal means the average is due, and above
    ''' means idle.
    ''' </summary>
    Dim I As Integer
    Private Sub An_Offset_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting above SamplesNum keeps the timer from sampling until CALC sets the counter to
        ' 0.
        I = 101
        SamplesNum = 20
        m_PROGRESS.Maximum = SamplesNum

        ' Any other value leaves all three addresses at 0.
        Select Case A_OffsetCheck1
            Case 1
                ParametersAddress = 128
                InputAddress = 540
                OutputAddress = 668
            Case 2
                ParametersAddress = 320
                InputAddress = 590
                OutputAddress = 718
        End Select

        Dim Value
        If CanCOM_Active Then
            ' Reads two registers at ParametersAddress + 4, but only the first word is shown, as a
            ' signed number.
            Value = SDO_Upload(ParametersAddress + 4, 2, "INIT", MainForm)
        Else
            Value = m_srv.ReadHoldingRegisters(ParametersAddress + 4, 2)
        End If

        m_OFFSET.Text = SignedValue(Value(0))
    End Sub
    Private Sub VisibleChange() Handles MyBase.VisibleChanged
        If Me.Visible = True Then
            ' Polling runs only while the form is visible, so hiding it pauses a run in progress
            ' without losing its count.
            A_Timer.Enabled = True
        Else
            A_Timer.Enabled = False
        End If
    End Sub
    Private Sub A_Timer_Tick(sender As Object, e As EventArgs) Handles A_Timer.Tick
        Dim Value As Object = New VariantType
        ' While disconnected, a tick does nothing, so the sample count waits instead of moving on.
        If m_CONNECTED = True Then
            If CanCOM_Active Then
                ' The output register is read on every tick to refresh the live value, even when
                ' no run is active.
                Value = SDO_Upload(OutputAddress + 3, 2, "INIT", MainForm)
            Else
                Value = m_srv.ReadHoldingRegisters(OutputAddress + 3, 2)
            End If

            ' The display shows the raw value divided by 1000, but the sum uses the raw value.
            m_ANALOG_VAL.Text = SignedValue(Value(0)) / 1000

            If I < SamplesNum Then
                OffsetSUM = OffsetSUM + SignedValue(Value(0))
                I = I + 1
            ElseIf I = SamplesNum Then
                ' String plus Double adds numerically: offset 12 with a sum of -100 over 20
                ' samples gives 12 + (-5) = 7.
                m_OFFSET.Text = m_OFFSET.Text + OffsetSUM / SamplesNum
                Update()
                I = I + 1
            End If
            If I <= SamplesNum Then
                m_PROGRESS.Value = I
            End If
        End If
    End Sub

    Private Sub CALC_Click(sender As Object, e As EventArgs) Handles CALC.Click
        ' Clicking during a run drops the partial sum and starts over.
        OffsetSUM = 0
        I = 0
    End Sub

    ''' <summary>
    ''' The first enabled model flag wins; the register address is the TabIndex of the matching
    ''' offset control. The offset is rounded to an integer, and the CANopen path throws outside
    ''' -32768..32767.
    ''' </summary>
    Private Sub ApplyButton_Click(sender As Object, e As EventArgs) Handles ApplyButton.Click
        If WELVINIA550Enable Then
            If A_OffsetCheck1 = 1 Then
                If CanCOM_Active Then
                    ' CDbl fails on offset text that is not a number, so nothing is written to the
                    ' device.
                    SDO_Download(WELVINIAInputOutput.AI1_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
                Else
                    m_srv.WriteSingleRegister(WELVINIAInputOutput.AI1_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
                End If
                WELVINIAInputOutput.AI1_Offset.Text = m_OFFSET.Text
            ElseIf A_OffsetCheck1 = 2 Then
                If CanCOM_Active Then
                    SDO_Download(WELVINIAInputOutput.AI2_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
                Else
                    m_srv.WriteSingleRegister(WELVINIAInputOutput.AI2_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
                End If
                WELVINIAInputOutput.AI2_Offset.Text = m_OFFSET.Text
            End If


        ElseIf PALLETEnable Then
            If A_OffsetCheck1 = 1 Then
                If CanCOM_Active Then
                    SDO_Download(PCInputOutput.AI1_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
                Else
                    m_srv.WriteSingleRegister(PCInputOutput.AI1_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
                End If
                PCInputOutput.AI1_Offset.Text = m_OFFSET.Text
            ElseIf A_OffsetCheck1 = 2 Then
                If CanCOM_Active Then
                    SDO_Download(PCInputOutput.AI2_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
                Else
                    m_srv.WriteSingleRegister(PCInputOutput.AI2_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
                End If
                PCInputOutput.AI2_Offset.Text = m_OFFSET.Text
            End If
        ElseIf WELVINIALightEnable Then
            ' In this branch A_OffsetCheck1 is not checked.
            If CanCOM_Active Then
                SDO_Download(WELVINIAInputOutput.AI1_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
            Else
                m_srv.WriteSingleRegister(WELVINIAInputOutput.AI1_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
            End If
            WELVINIALightInputOutput.AI_Offset.Text = m_OFFSET.Text
        ElseIf DUETEnable Then
            ' A_OffsetCheck1 is not checked here either; the single AI_Offset register is always
            ' used.
            If CanCOM_Active Then
                SDO_Download(DuetInputOutput.AI_Offset.TabIndex, Convert.ToInt16(CDbl(m_OFFSET.Text)), "INIT", MainForm)
            Else
                m_srv.WriteSingleRegister(DuetInputOutput.AI_Offset.TabIndex, CInt(CDbl(m_OFFSET.Text)))
            End If
            DuetInputOutput.AI_Offset.Text = m_OFFSET.Text
        End If
    End Sub
End Class
