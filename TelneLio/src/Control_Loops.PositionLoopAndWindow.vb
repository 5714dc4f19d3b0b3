' Applies position-loop settings to a motor drive over Modbus registers, stops motion for the
' selected loop tab, and reloads parameters when the window is shown or Ctrl+U is pressed. It also
' enables resolution fields, scales fonts on resize and checks encoder ratios. Register addresses
' are offsets from m_BaseAddress, m_BaseInput and m_BaseOutput, which Reload_Window and
' CtrlU_KeyDown pick from the axis Type, so one of them must run before any register write. Each
' control's TabIndex serves both as the register offset and as the index into Axis1_Parameters. A
' runtime error in the On Error routines is logged to MainForm.ModbusTextBox and the drive is
' disconnected.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can
Imports MetroFramework

Imports System.Runtime.InteropServices

Partial Public Class Control_Loops
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes Kp and velocity feed-forward as single registers. Distance, speed, acceleration and
    ''' deceleration are each written as two 16-bit words, low word at TabIndex and high word at
    ''' TabIndex+1, and are copied into Axis1_Parameters. For example, a distance of 70000 gives Lo
    ''' = 4464 and Hi = 1.
    ''' </summary>
    Private Sub PositionLoop_APPLY_SUB()

        On Error GoTo PROC_ERR

        Dim mWriteRegister As Object = 0

        If m_CONNECTED Then

            Dim Lo As Integer
            Dim Hi As Integer

            ' The two registers read here serve only as a two-element array for the writes below;
            ' both elements are overwritten before any multi-register write.
            mWriteRegister = ReadRegisters(0, 2, MainForm)

            mWriteRegister(0) = CInt(PositionLoop_Kp.Text)
            WriteSingleRegister(m_BaseAddress + PositionLoop_Kp.TabIndex, mWriteRegister(0), MainForm)
            mWriteRegister(0) = CInt(PositionLoop_Distance.Text) And &HFFFF
            Lo = mWriteRegister(0)
            ' The right shift is arithmetic, so a negative entry keeps its sign in the high word:
            ' -1 gives Lo = 65535 and Hi = -1.
            mWriteRegister(1) = (CInt(PositionLoop_Distance.Text) And &HFFFF0000) >> 16
            Hi = mWriteRegister(1)
            WriteMultipleRegisters(m_BaseAddress + PositionLoop_Distance.TabIndex, mWriteRegister, MainForm)
            Axis1_Parameters(PositionLoop_Distance.TabIndex) = Lo
            Axis1_Parameters(PositionLoop_Distance.TabIndex + 1) = Hi
            mWriteRegister(0) = CInt(PositionLoop_Speed.Text) And &HFFFF
            Lo = mWriteRegister(0)
            mWriteRegister(1) = (CInt(PositionLoop_Speed.Text) And &HFFFF0000) >> 16
            Hi = mWriteRegister(1)
            WriteMultipleRegisters(m_BaseAddress + PositionLoop_Speed.TabIndex, mWriteRegister, MainForm)
            Axis1_Parameters(PositionLoop_Speed.TabIndex) = Lo
            Axis1_Parameters(PositionLoop_Speed.TabIndex + 1) = Hi
            mWriteRegister(0) = CInt(PositionLoop_Acceleration.Text) And &HFFFF
            Lo = mWriteRegister(0)
            mWriteRegister(1) = (CInt(PositionLoop_Acceleration.Text) And &HFFFF0000) >> 16
            Hi = mWriteRegister(1)
            WriteMultipleRegisters(m_BaseAddress + PositionLoop_Acceleration.TabIndex, mWriteRegister, MainForm)
            Axis1_Parameters(PositionLoop_Acceleration.TabIndex) = Lo
            Axis1_Parameters(PositionLoop_Acceleration.TabIndex + 1) = Hi
            mWriteRegister(0) = CInt(PositionLoop_Deceleration.Text) And &HFFFF
            Lo = mWriteRegister(0)
            mWriteRegister(1) = (CInt(PositionLoop_Deceleration.Text) And &HFFFF0000) >> 16
            Hi = mWriteRegister(1)
            WriteMultipleRegisters(m_BaseAddress + PositionLoop_Deceleration.TabIndex, mWriteRegister, MainForm)
            Axis1_Parameters(PositionLoop_Deceleration.TabIndex) = Lo
            Axis1_Parameters(PositionLoop_Deceleration.TabIndex + 1) = Hi
            ' The value is scaled by 1000, which carries three decimal places into the register:
            ' "0.25" becomes 250.
            mWriteRegister(0) = CDec(PositionLoop_VelocityFeedForward.Text) * 1000
            WriteSingleRegister(m_BaseAddress + PositionLoop_VelocityFeedForward.TabIndex, mWriteRegister(0), MainForm)

        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        ' Any error, including a non-numeric text box, ends the method here. Registers written
        ' before the failing step keep their new values.
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            Dim Message As String = ex.Message & Environment.NewLine
            MainForm.ModbusTextBox.AppendText(Message)
            Disconnect(MainForm)
        End If

        Resume PROC_EXIT


    End Sub

    ''' <summary>
    ''' Reloads both 64-register parameter blocks into aVal0 and aVal1. It then reads the output
    ''' register at base + 2 and compares it with the value tied to the selected tab: -4 for tab 0,
    ''' -3 for tab 1 and -1 for tab 2. If they differ, 0 is written to the input register at base +
    ''' 6. If they match, nothing is written.
    ''' </summary>
    Private Sub StopMotor()

        On Error GoTo PROC_ERR

        Dim mWriteRegister As Object = 0

        If m_CONNECTED Then

            aVal0 = ReadRegisters(m_BaseAddress, 64, MainForm)
            aVal1 = ReadRegisters(m_BaseAddress + 64, 64, MainForm)

            Select Case LoopsMetroTabControl.SelectedIndex

                Case 0
                    mWriteRegister = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
                    If Not mWriteRegister(0) = -4 Then
                        mWriteRegister(0) = 0
                        WriteSingleRegister(m_BaseInput + 6, mWriteRegister(0), MainForm)
                        mWriteRegister(0) = -4
                    End If

                Case 1
                    mWriteRegister = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
                    If Not mWriteRegister(0) = -3 Then
                        mWriteRegister(0) = 0
                        WriteSingleRegister(m_BaseInput + 6, mWriteRegister(0), MainForm)
                        mWriteRegister(0) = -3
                    End If

                Case 2
                    mWriteRegister = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
                    If Not mWriteRegister(0) = -1 Then
                        mWriteRegister(0) = 0
                        WriteSingleRegister(m_BaseInput + 6, mWriteRegister(0), MainForm)
                        mWriteRegister(0) = -1
                    End If

            End Select


        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            Dim Message As String = ex.Message & Environment.NewLine
            MainForm.ModbusTextBox.AppendText(Message)
            Disconnect(MainForm)
        End If

        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Tab changes while the form is hidden are ignored. When the form is visible, parameters are
    ''' reloaded if the drive is online or offline mode is active. Otherwise the drive is
    ''' disconnected and the user is warned.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LoopsMetroTabControl.SelectedIndexChanged

        Dim TabControl As TabControl = DirectCast(sender, TabControl)

        If Visible Then

            If m_CONNECTED Or OfflineActive Then
                c_ParametersLoad()
            Else
                Disconnect(MainForm)
                MsgBox("Drive not connected")
            End If

        End If

    End Sub

    ''' <summary>
    ''' For both the velocity and position loops, the custom-resolution checkbox is usable only
    ''' while that loop's setup-scope box is checked. The resolution field is enabled only when both
    ''' boxes are checked.
    ''' </summary>
    Public Sub Enable_CustomResolution()

        If VelocityLoop_SetupScopeCheckBox.Checked Then
            VelCustomResEnableCheckBox.Enabled = True
            If VelCustomResEnableCheckBox.Checked Then
                VelocityLoop_Resolution.Enabled = True
            Else
                VelocityLoop_Resolution.Enabled = False
            End If
        Else
            VelCustomResEnableCheckBox.Enabled = False
            VelocityLoop_Resolution.Enabled = False
        End If

        If PositionLoop_SetupScopeCheckBox.Checked Then
            PosCustomResEnableCheckBox.Enabled = True
            If PosCustomResEnableCheckBox.Checked Then
                PositionLoop_Resolution.Enabled = True
            Else
                PositionLoop_Resolution.Enabled = False
            End If
        Else
            PosCustomResEnableCheckBox.Enabled = False
            PositionLoop_Resolution.Enabled = False
        End If

    End Sub

    Private Sub Reload_Window(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' And binds tighter than Or, so this reads as Visible And (connected Or offline).
        If Me.Visible And m_CONNECTED Or Me.Visible And OfflineActive Then

            ' A Type other than 1 or 2 leaves the base addresses from the previous selection in
            ' place.
            Select Case Type
                Case 1
                    m_BaseAddress = Axis1AddressPar
                    m_BaseOutput = Axis1AddressOut
                    m_BaseInput = Axis1AddressIn
                Case 2
                    m_BaseAddress = Axis2AddressPar
                    m_BaseOutput = Axis2AddressOut
                    m_BaseInput = Axis2AddressIn
            End Select

            c_ParametersLoad()

            CurrentLoop_SetupScopeCheckBox.Checked = True
            VelocityLoop_SetupScopeCheckBox.Checked = True
            PositionLoop_SetupScopeCheckBox.Checked = True

            ' Offline mode stops after loading the form, because the tick and resolution need a
            ' live drive.
            If m_CONNECTED Then
                Dim ReadTick As Object = 0
                Dim ReadPolePairsFeedbackDivider As Object = 0

                ' If a read fails, ReadRegisters logs the error and returns Nothing, and the method
                ' returns, leaving mTick and mResolution as they were.
                Try
                    ReadTick = ReadRegisters(&H7C9, 1, MainForm)
                Catch ex As Exception
                    ' Only a no-response failure is logged; any other exception ends the reload
                    ' without a message.
                    If ex.Message = "No Response from Modbus Slave" Then MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
                    Exit Sub
                End Try
                If ReadTick Is Nothing Then Exit Sub
                mTick = ReadTick(0)

                ' A zero tick is replaced with 1, so mTick is never zero.
                If mTick = 0 Then
                    mTick = 1
                End If

                ReadPolePairsFeedbackDivider = ReadRegisters(m_BaseAddress + 20, 2, MainForm)
                If ReadPolePairsFeedbackDivider Is Nothing Then Exit Sub
                ' The two words form a 32-bit count that is multiplied by 4: low 34464 and high 1
                ' give 100000, so mResolution = 400000.
                mResolution = (ReadPolePairsFeedbackDivider(0) + (65536 * ReadPolePairsFeedbackDivider(1))) * 4

            End If

        End If
    End Sub

    Private Sub CtrlU_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If Me.Visible And m_CONNECTED Or Me.Visible And OfflineActive Then

            ' The comparison is exact, so Ctrl+Shift+U or Ctrl+Alt+U does not trigger the reload.
            If e.Modifiers = Keys.Control Then
                If e.KeyCode = Keys.U Then

                    ' Ctrl+U repeats the reload done when the form becomes visible, and a failed
                    ' read ends it as it ends that one.
                    Select Case Type
                        Case 1
                            m_BaseAddress = Axis1AddressPar
                            m_BaseOutput = Axis1AddressOut
                            m_BaseInput = Axis1AddressIn
                        Case 2
                            m_BaseAddress = Axis2AddressPar
                            m_BaseOutput = Axis2AddressOut
                            m_BaseInput = Axis2AddressIn
                    End Select

                    c_ParametersLoad()

                    CurrentLoop_SetupScopeCheckBox.Checked = True
                    VelocityLoop_SetupScopeCheckBox.Checked = True
                    PositionLoop_SetupScopeCheckBox.Checked = True

                    If m_CONNECTED Then
                        Dim ReadTick As Object = 0
                        Dim ReadPolePairsFeedbackDivider As Object = 0

                        ' This read has no Try block, unlike the one in Reload_Window, so an
                        ' exception thrown here escapes the key handler.
                        ReadTick = ReadRegisters(&H7C9, 1, MainForm)
                        If ReadTick Is Nothing Then Exit Sub
                        mTick = ReadTick(0)

                        If mTick = 0 Then
                            mTick = 1
                        End If

                        ReadPolePairsFeedbackDivider = ReadRegisters(m_BaseAddress + 20, 2, MainForm)
                        If ReadPolePairsFeedbackDivider Is Nothing Then Exit Sub
                        mResolution = (ReadPolePairsFeedbackDivider(0) + (65536 * ReadPolePairsFeedbackDivider(1))) * 4

                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' All three help buttons share this handler and open the same non-modal window with the same
    ''' image.
    ''' </summary>
    Private Sub LoopsHelp(sender As Object, e As EventArgs) Handles VelLoopHelpButton.Click, CurrLoopHelpButton.Click, PosLoopHelpButton.Click

        Dim CustomHelpBox = New CustomHelpBox()
        CustomHelpBox.Text = "Control Loops Help"
        CustomHelpBox.PictureBoxConvFacHelp.Image = My.Resources.FullFeedback
        CustomHelpBox.Show()

    End Sub

    ''' <summary>
    ''' Handles the refresh buttons of all three tabs. LoadParameters runs before c_ParametersLoad.
    ''' </summary>
    Private Sub CurrentLoop_RefreshButton_Click(sender As Object, e As EventArgs) Handles PositionLoop_RefreshButton.Click, VelocityLoop_RefreshButton.Click, CurrentLoop_RefreshButton.Click

        LoadParameters()
        c_ParametersLoad()

    End Sub

    ''' <summary>
    ''' Each tab's group box is rescaled, along with the direct children of its two layout panels,
    ''' based on the current client size. Controls nested deeper inside those children are passed
    ''' only as part of their parent.
    ''' </summary>
    Private Sub ControlLoops_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        AdjustFontSize(TuningParamGroupBox1, ClientSize)

        For Each c As Control In CurrentLoopTableLayoutPanel4.Controls
            AdjustFontSize(c, ClientSize)
        Next

        For Each d As Control In CurrentLoopTableLayoutPanel1.Controls
            AdjustFontSize(d, ClientSize)
        Next

        AdjustFontSize(TuningParamGroupBox2, ClientSize)

        For Each c As Control In VelocityLoopTableLayoutPanel3.Controls
            AdjustFontSize(c, ClientSize)
        Next

        For Each c As Control In VelocityLoopTableLayoutPanel.Controls
            AdjustFontSize(c, ClientSize)
        Next

        AdjustFontSize(TuningParamGroupBox3, ClientSize)

        For Each c As Control In PositionLoopTableLayoutPanel4.Controls
            AdjustFontSize(c, ClientSize)
        Next

        For Each c As Control In PositionLoopTableLayoutPanel.Controls
            AdjustFontSize(c, ClientSize)
        Next

    End Sub

    ''' <summary>
    ''' Joins word pairs from Axis1_Parameters into 32-bit values and returns True only when both
    ''' the encoder B ratio and the encoder output ratio exactly equal the value from words 20 and
    ''' 21, times 4, divided by 60. For example, words 1500 and 0 give 6000 and a target of 100.
    ''' That target is met by B = 6000/60 and output = 100/1.
    ''' </summary>
    Public Function RotaryLinear_Measures() As Boolean

        Dim Axis1_EncoderResolutionMultiplierA As Integer = Axis1_Parameters(104) + (Axis1_Parameters(105) << 16)
        Dim Axis1_EncoderResolutionDividerA As Integer = Axis1_Parameters(106) + (Axis1_Parameters(107) << 16)
        Dim Axis1_EncoderResolutionMultiplierB As Integer = Axis1_Parameters(108) + (Axis1_Parameters(109) << 16)
        Dim Axis1_EncoderResolutionDividerB As Integer = Axis1_Parameters(110) + (Axis1_Parameters(111) << 16)
        Dim Axis1_EncoderOutputMultiplier As Integer = Axis1_Parameters(112) + (Axis1_Parameters(113) << 16)
        Dim Axis1_EncoderOutputDivider As Integer = Axis1_Parameters(114) + (Axis1_Parameters(115) << 16)
        Dim Axis1_ElectricalCyclesPerRevolution As Integer = (Axis1_Parameters(20) + (Axis1_Parameters(21) << 16)) * 4
        Dim Value1 As Double = Axis1_ElectricalCyclesPerRevolution / 60
        Dim Value2 As Double = Axis1_ElectricalCyclesPerRevolution / 60
        Dim Axis1_RevMeasuresOK As Boolean

        ' The comparison is exact Double equality. A zero divider yields Infinity or NaN, which
        ' never equals the finite target, so the result is False.
        If Value1 = CDbl(Axis1_EncoderResolutionMultiplierB) / CDbl(Axis1_EncoderResolutionDividerB) And Value2 = CDbl(Axis1_EncoderOutputMultiplier) / CDbl(Axis1_EncoderOutputDivider) Then
            Axis1_RevMeasuresOK = True
        Else
            Axis1_RevMeasuresOK = False
        End If

        Return Axis1_RevMeasuresOK

    End Function

End Class
