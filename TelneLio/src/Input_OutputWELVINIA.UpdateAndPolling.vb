' Keeps the WELVINIA input/output form in step with the drive over Modbus. Update_DATA does a
' one-shot read of the I/O function registers and of each axis's analog-input parameters. Each
' control's TabIndex is used as its register offset to pick the value it shows. InOutTimer_Tick
' then repaints the LEDs, the digital-output check boxes and the analog voltages from the
' Generic_Outputs and axis output arrays, and makes no bus calls itself. The two analog-enable
' check boxes write their register on every change, so when Update_DATA changes them to match the
' drive, the value is also written back.
Imports System.Drawing

Imports MetroFramework.Controls
Imports DevExpress.XtraEditors

Partial Public Class Input_OutputWELVINIA
    Inherits System.Windows.Forms.Form

#Region "Update Data"
    Private Sub Update_DATA()
        Dim DataRead As Object
        Try
            ' Reads 28 registers starting at address 20; every combo box below indexes this result
            ' by its own TabIndex, so TabIndex values 0 to 27 select the values in the order read.
            DataRead = ReadRegisters(20, 28, MainForm)
        Catch ex As Exception
            ' Only the no-response message is logged here; any other exception leaves the form
            ' unchanged without a log line.
            If ex.Message = "No Response from Modbus Slave" Then
                MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
            End If
            Exit Sub
        End Try
        ' ReadRegisters logs a failed read and returns Nothing; the form then stays as it was.
        If DataRead Is Nothing Then Exit Sub

        'INPUT MODBUS FUNCTIONS
        For Each ctr As Control In TableLayoutPanel5.Controls
            ' Controls are matched by exact full type name, so a subclass of MetroComboBox would
            ' not be picked up.
            If ctr.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim CBx As MetroComboBox = ctr
                ' TabIndex 0 to 7 are input-function selectors: the list is rebuilt from Input_Val
                ' on each read, then the register value is looked up as an ID one higher, so a
                ' register value of 0 selects the entry with ID 1.
                If CBx.TabIndex >= 0 And CBx.TabIndex <= 7 Then
                    CBx.Items.Clear()
                    For i As Integer = 0 To Input_Val.Length - 1
                        CBx.Items.Add(Input_Val(i))
                    Next
                    Try
                        CBx.SelectedItem = Find_FromIDObject("InOut_Functions", "Input Function", DataRead(CBx.TabIndex) + 1)
                    Catch ex As Exception
                        ' A failed lookup logs the problem and shows the fallback text, so one bad
                        ' register does not stop the rest of the refresh.
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)
                        CBx.SelectedItem = "UNKNOWN FUNCTION"
                    End Try
                End If
                ' TabIndex 10 to 13 are output-function selectors, filled from Output_Val and
                ' looked up with the same plus-one ID rule.
                If CBx.TabIndex >= 10 And CBx.TabIndex <= 13 Then
                    CBx.Items.Clear()
                    For i As Integer = 0 To Output_Val.Length - 1
                        CBx.Items.Add(Output_Val(i))
                    Next
                    Try
                        CBx.SelectedItem = Find_FromIDObject("InOut_Functions", "Output Function", DataRead(CBx.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)
                        CBx.SelectedItem = "UNKNOWN FUNCTION"
                    End Try
                    ' Selecting the first output item (index 0) leaves the matching axis-1 digital
                    ' output check box enabled, and any other selection disables it; TabIndex 12
                    ' and 13 are handled the same way for axis 2 in the next panel.
                    If CBx.SelectedIndex <> 0 And CBx.TabIndex = 10 Then
                        DOut1AX1CheckBox.Enabled = False
                    ElseIf CBx.SelectedIndex = 0 And CBx.TabIndex = 10 Then
                        DOut1AX1CheckBox.Enabled = True
                    ElseIf CBx.SelectedIndex <> 0 And CBx.TabIndex = 11 Then
                        DOut2AX1CheckBox.Enabled = False
                    ElseIf CBx.SelectedIndex = 0 And CBx.TabIndex = 11 Then
                        DOut2AX1CheckBox.Enabled = True
                    End If
                End If
                ' TabIndex 14 to 27 use the register value directly as the list position, so the
                ' items must be in register-value order; a value of 3 selects the fourth item.
                If CBx.TabIndex >= 14 And CBx.TabIndex <= 27 Then
                    CBx.SelectedIndex = DataRead(CBx.TabIndex)
                End If
            End If
        Next

        'INPUT MODBUS FUNCTIONS
        For Each ctr As Control In TableLayoutPanel7.Controls
            ' Same pass for the second panel, which has no branch for 14 to 27; its output
            ' selectors 12 and 13 enable or disable the axis-2 check boxes.
            If ctr.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim CBx As MetroComboBox = ctr
                If CBx.TabIndex >= 0 And CBx.TabIndex <= 7 Then
                    CBx.Items.Clear()
                    For i As Integer = 0 To Input_Val.Length - 1
                        CBx.Items.Add(Input_Val(i))
                    Next
                    Try
                        CBx.SelectedItem = Find_FromIDObject("InOut_Functions", "Input Function", DataRead(CBx.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)
                        CBx.SelectedItem = "UNKNOWN FUNCTION"
                    End Try
                End If
                If CBx.TabIndex >= 10 And CBx.TabIndex <= 13 Then
                    CBx.Items.Clear()
                    For i As Integer = 0 To Output_Val.Length - 1
                        CBx.Items.Add(Output_Val(i))
                    Next
                    Try
                        CBx.SelectedItem = Find_FromIDObject("InOut_Functions", "Output Function", DataRead(CBx.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)
                        CBx.SelectedItem = "UNKNOWN FUNCTION"
                    End Try
                    If CBx.SelectedIndex <> 0 And CBx.TabIndex = 12 Then
                        DOut1AX2CheckBox.Enabled = False
                    ElseIf CBx.SelectedIndex = 0 And CBx.TabIndex = 12 Then
                        DOut1AX2CheckBox.Enabled = True
                    ElseIf CBx.SelectedIndex <> 0 And CBx.TabIndex = 13 Then
                        DOut2AX2CheckBox.Enabled = False
                    ElseIf CBx.SelectedIndex = 0 And CBx.TabIndex = 13 Then
                        DOut2AX2CheckBox.Enabled = True
                    End If
                End If
            End If
        Next

        'INPUT MODBUS FUNCTIONS
        For Each ctr As Control In TableLayoutPanel9.Controls
            ' Panels 9 and 8 hold only direct-index selectors, so only the 14 to 27 rule applies
            ' to them.
            If ctr.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim CBx As MetroComboBox = ctr
                If CBx.TabIndex >= 14 And CBx.TabIndex <= 27 Then
                    CBx.SelectedIndex = DataRead(CBx.TabIndex)
                End If
            End If
        Next

        'INPUT MODBUS FUNCTIONS
        For Each ctr As Control In TableLayoutPanel8.Controls
            If ctr.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim CBx As MetroComboBox = ctr
                If CBx.TabIndex >= 14 And CBx.TabIndex <= 27 Then
                    CBx.SelectedIndex = DataRead(CBx.TabIndex)
                End If
            End If
        Next

        ' Raw analog readings are shown here until the first timer tick replaces them with scaled
        ' voltages.
        AI1_Val.Text = Axis1_Outputs(3)
        AI2_Val.Text = Axis2_Outputs(3)

        'MODBUS AXIS 1 PARAMETER READ
        DataRead = ReadRegisters(Axis1AddressPar, 6, MainForm)
        ' A failed axis-1 read also skips the axis-2 read below.
        If DataRead Is Nothing Then Exit Sub

        ' Any nonzero value checks the box; if that changes it, CheckedChanged fires and writes
        ' the register back to the drive.
        AnalogInEnableAx1CheckBox.Checked = DataRead(1)
        For Each ctr As Control In TableLayoutPanel1.Controls
            If ctr.GetType.FullName = "DevExpress.XtraEditors.TextEdit" Then
                Dim Nud As TextEdit = ctr
                ' Each editor's TabIndex equals its register address, so subtracting the base
                ' gives the offset: an editor with TabIndex Axis1AddressPar + 2 shows DataRead(2).
                ' Masking with 65535 keeps the low 16 bits, so the value appears unsigned.
                Nud.Text = DataRead(Nud.TabIndex - Axis1AddressPar) And 65535
            End If
        Next
        ' The value at position 4 goes through SignedValue instead, so the offset can appear
        ' negative.
        AI1_Offset.Text = SignedValue(DataRead(4))

        'MODBUS AXIS 2 PARAMETER READ
        DataRead = ReadRegisters(Axis2AddressPar, 6, MainForm)
        If DataRead Is Nothing Then Exit Sub

        AnalogInEnableAX2CheckBox.Checked = DataRead(1)
        ' Same layout as axis 1, measured from the axis-2 base address.
        For Each ctr As Control In TableLayoutPanel2.Controls
            If ctr.GetType.FullName = "DevExpress.XtraEditors.TextEdit" Then
                Dim Nud As TextEdit = ctr
                Nud.Text = DataRead(Nud.TabIndex - Axis2AddressPar) And 65535
            End If
        Next
        AI2_Offset.Text = SignedValue(DataRead(4))
    End Sub
#End Region

    Private Sub HelpDriveConnections_Click(sender As Object, e As EventArgs) Handles DrivePictureBox.Click, HelpDriveConnections.Click
        ' Reuses the shared HelpDrive form, setting its title and picture before showing it.
        HelpDrive.Text = "Analaog And Digital Input/Output Connection"
        HelpDrive.PictureBoxConvFacHelp.Image = My.Resources.WELVINIA_connessioni
        HelpDrive.Show()
    End Sub

    Private Sub InOutTimer_Tick(sender As Object, e As EventArgs) Handles InOutTimer.Tick
        ' Does nothing while disconnected; otherwise it only repaints from the cached output
        ' arrays.
        If m_CONNECTED = True Then
            ' Bits 0 and 1 of Generic_Outputs(24) are axis-1 digital outputs 1 and 2, and bits 2
            ' and 3 are the axis-2 outputs; each set bit lights its LED blue and checks the
            ' matching check box.
            If (Generic_Outputs(24) And 1) = 1 Then
                LEDOut1AX1Picture.Image = My.Resources.Led_Blue
                DOut1AX1CheckBox.Checked = True
            Else
                LEDOut1AX1Picture.Image = My.Resources.Led_Black
                DOut1AX1CheckBox.Checked = False
            End If
            If (Generic_Outputs(24) And 2) = 2 Then
                LEDOut2AX1Picture.Image = My.Resources.Led_Blue
                DOut2AX1CheckBox.Checked = True
            Else
                LEDOut2AX1Picture.Image = My.Resources.Led_Black
                DOut2AX1CheckBox.Checked = False
            End If
            If (Generic_Outputs(24) And 4) = 4 Then
                LEDOut1AX2Picture.Image = My.Resources.Led_Blue
                DOut1AX2CheckBox.Checked = True
            Else
                LEDOut1AX2Picture.Image = My.Resources.Led_Black
                DOut1AX2CheckBox.Checked = False
            End If
            If (Generic_Outputs(24) And 8) = 8 Then
                LEDOut2AX2Picture.Image = My.Resources.Led_Blue
                DOut2AX2CheckBox.Checked = True
            Else
                LEDOut2AX2Picture.Image = My.Resources.Led_Black
                DOut2AX2CheckBox.Checked = False
            End If
            ' The raw word is made signed and divided by 1000 before the V suffix is added, so a
            ' raw value of 2500 shows as 2.5V.
            AI1_Val.Text = SignedValue(Axis1_Outputs(3)) / 1000 & "V"
            AI2_Val.Text = SignedValue(Axis2_Outputs(3)) / 1000 & "V"
            ' Generic_Outputs(23) holds the inputs: bits 0 to 2 are axis-1 inputs 1 to 3, bits 3
            ' to 5 are the axis-2 inputs, and bits 6 and 7 are the two photo eyes. This first test
            ' relies on a nonzero result converting to True, which matches the explicit
            ' comparisons after it.
            If Generic_Outputs(23) And 1 Then
                LEDIn1AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDIn1AX1Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 2) = 2 Then
                LEDIn2AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDIn2AX1Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 4) = 4 Then
                LEDIn3AX1Picture.Image = My.Resources.Led_Green
            Else
                LEDIn3AX1Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 8) = 8 Then
                LEDIn1AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDIn1AX2Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 16) = 16 Then
                LEDIn2AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDIn2AX2Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 32) = 32 Then
                LEDIn3AX2Picture.Image = My.Resources.Led_Green
            Else
                LEDIn3AX2Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 64) = 64 Then
                LEDPhotoEyeAX1Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEyeAX1Picture.Image = My.Resources.Led_Black
            End If
            If (Generic_Outputs(23) And 128) = 128 Then
                LEDPhotoEyeAX2Picture.Image = My.Resources.Led_Green
            Else
                LEDPhotoEyeAX2Picture.Image = My.Resources.Led_Black
            End If
        End If
    End Sub

    Private Sub AnalogInEnableAx1CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AnalogInEnableAx1CheckBox.CheckedChanged
        ' CheckState writes 1 when checked and 0 when unchecked, as Apply does.
        WriteSingleRegister(Axis1AddressPar + 1, CInt(AnalogInEnableAx1CheckBox.CheckState), MainForm)
    End Sub

    ''' <summary>
    ''' Works like the axis-1 handler but uses the axis-2 base address; it also fires when
    ''' Update_DATA changes the box to match the drive.
    ''' </summary>
    Private Sub AnalogInEnableAX2CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AnalogInEnableAX2CheckBox.CheckedChanged
        WriteSingleRegister(Axis2AddressPar + 1, CInt(AnalogInEnableAX2CheckBox.CheckState), MainForm)
    End Sub
End Class
