' Keeps the I/O configuration page in step with a Modbus device. Update_DATA reads a 28-register
' block at address 20 and a six-register block for each axis, then fills the combo boxes, check
' boxes and text fields from them. The Apply handler rebuilds the 28-register block from the
' controls and writes it, along with each axis's analog-input enable flag and offset. Controls are
' matched to registers by TabIndex rather than by name, so the tab order is part of the register
' map. An apply that passes its checks ends by calling Update_DATA.
Imports MetroFramework

Partial Public Class Input_OutputPC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the device and refreshes the page. It returns early whenever a read gives Nothing, so
    ''' a failed axis read leaves the page partly refreshed, with the block controls already
    ''' updated.
    ''' </summary>
    Private Sub Update_DATA()
        Dim Actual_Regs_Vals
        Dim TextBox1 As Control
        Dim TextBox2 As Control

        ' Any exception from the block read ends the refresh. Only the no-response message is
        ' logged; other exceptions exit without a log line.
        Try
            Actual_Regs_Vals = ReadRegisters(20, 28, MainForm)
        Catch ex As Exception
            If ex.Message = "No Response from Modbus Slave" Then
                MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
            End If
            Exit Sub
        End Try
        ' ReadRegisters logs a failed read and returns Nothing; the screen then stays as it was.
        If Actual_Regs_Vals Is Nothing Then Exit Sub

        ' For a combo box here, TabIndex is its offset in the block, so TabIndex 3 shows register
        ' 23. Offsets 0 to 9 are input functions, 10 to 13 output functions and 14 to 27
        ' polarities.
        For Each tlp5 As Control In TableLayoutPanel5.Controls
            If tlp5.GetType().FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim Cmobo As MetroFramework.Controls.MetroComboBox = tlp5

                If Cmobo.TabIndex >= 0 And Cmobo.TabIndex <= 9 Then
                    ' The list is rebuilt on every refresh, so the selection below is made among
                    ' the current Input_Val entries.
                    Cmobo.Items.Clear()
                    For i As Integer = 0 To Input_Val.Length - 1
                        Cmobo.Items.Add(Input_Val(i))
                    Next

                    Try
                        ' The register value plus one is the ID looked up in InOut_Functions, so a
                        ' stored 4 selects the entry with ID 5. A failed lookup is handled by the
                        ' catch below.
                        Cmobo.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Input Function", Actual_Regs_Vals(Cmobo.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmobo.SelectedItem = "UNKNOWN FUNCTION"

                    End Try

                End If

                If Cmobo.TabIndex >= 10 And Cmobo.TabIndex <= 13 Then
                    Cmobo.Items.Clear()
                    For i As Integer = 0 To Output_Val.Length - 1
                        Cmobo.Items.Add(Output_Val(i))
                    Next

                    Try
                        Cmobo.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Output Function", Actual_Regs_Vals(Cmobo.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmobo.SelectedItem = "UNKNOWN FUNCTION"
                    End Try

                    ' Output index 0 on the axis 1 error or output 1 selector enables the matching
                    ' check box, and any other choice disables it. The next panel applies the same
                    ' rule to axis 2 through TabIndex 12 and 13.
                    If Cmobo.SelectedIndex <> 0 And Cmobo.TabIndex = 10 Then
                        Err1CheckBox.Enabled = False
                    ElseIf Cmobo.SelectedIndex = 0 And Cmobo.TabIndex = 10 Then
                        Err1CheckBox.Enabled = True
                    ElseIf Cmobo.SelectedIndex <> 0 And Cmobo.TabIndex = 11 Then
                        Out1AX1CheckBox.Enabled = False
                    ElseIf Cmobo.SelectedIndex = 0 And Cmobo.TabIndex = 11 Then
                        Out1AX1CheckBox.Enabled = True
                    End If

                End If

                If Cmobo.TabIndex >= 14 And Cmobo.TabIndex <= 27 Then
                    ' Polarity combos take the raw register value as their index, which is the
                    ' same value Apply writes back from SelectedIndex.
                    Cmobo.SelectedIndex = Actual_Regs_Vals(Cmobo.TabIndex)
                End If
            End If
        Next

        ' Same TabIndex-to-register mapping as the panel above, but here the output selectors
        ' drive the axis 2 check boxes.
        For Each tlp6 As Control In TableLayoutPanel7.Controls
            If tlp6.GetType().FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim Cmobo As MetroFramework.Controls.MetroComboBox = tlp6

                If Cmobo.TabIndex >= 0 And Cmobo.TabIndex <= 9 Then
                    Cmobo.Items.Clear()
                    For i As Integer = 0 To Input_Val.Length - 1
                        Cmobo.Items.Add(Input_Val(i))
                    Next

                    Try
                        Cmobo.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Input Function", Actual_Regs_Vals(Cmobo.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmobo.SelectedItem = "UNKNOWN FUNCTION"
                    End Try

                End If

                If Cmobo.TabIndex >= 10 And Cmobo.TabIndex <= 13 Then
                    Cmobo.Items.Clear()
                    For i As Integer = 0 To Output_Val.Length - 1
                        Cmobo.Items.Add(Output_Val(i))
                    Next

                    Try
                        Cmobo.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Output Function", Actual_Regs_Vals(Cmobo.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmobo.SelectedItem = "UNKNOWN FUNCTION"
                    End Try

                    If Cmobo.SelectedIndex <> 0 And Cmobo.TabIndex = 12 Then
                        Err2CheckBox.Enabled = False
                    ElseIf Cmobo.SelectedIndex = 0 And Cmobo.TabIndex = 12 Then
                        Err2CheckBox.Enabled = True
                    ElseIf Cmobo.SelectedIndex <> 0 And Cmobo.TabIndex = 13 Then
                        Out1AX2CheckBox.Enabled = False
                    ElseIf Cmobo.SelectedIndex = 0 And Cmobo.TabIndex = 13 Then
                        Out1AX2CheckBox.Enabled = True
                    End If
                End If

            End If
        Next

        ' These two panels are only checked for polarity selectors, so only the 14 to 27 range is
        ' handled.
        For Each tlp9 As Control In TableLayoutPanel9.Controls
            If tlp9.GetType().FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim Cmobo As MetroFramework.Controls.MetroComboBox = tlp9

                If Cmobo.TabIndex >= 14 And Cmobo.TabIndex <= 27 Then
                    Cmobo.SelectedIndex = Actual_Regs_Vals(Cmobo.TabIndex)
                End If
            End If
        Next

        For Each tlp8 As Control In TableLayoutPanel8.Controls
            If tlp8.GetType().FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim Cmobo As MetroFramework.Controls.MetroComboBox = tlp8

                If Cmobo.TabIndex >= 14 And Cmobo.TabIndex <= 27 Then
                    Cmobo.SelectedIndex = Actual_Regs_Vals(Cmobo.TabIndex)
                End If
            End If
        Next

        ' Element 3 of each axis output array is shown as the analog input value. It is taken from
        ' memory, not from a read in this method.
        AI1_Val.Text = Axis1_Outputs(3)
        AI2_Val.Text = Axis2_Outputs(3)

        ' Each axis block holds six registers. Element 1 is the analog-input enable flag and
        ' element 4 is the offset, and Apply writes them back at base plus 1 and at the offset
        ' field's TabIndex.
        Actual_Regs_Vals = ReadRegisters(Axis1AddressPar, 6, MainForm)
        If Actual_Regs_Vals Is Nothing Then Exit Sub
        ' Any nonzero register value converts to True and checks the box.
        AnalogInEnableAx1CheckBox.Checked = Actual_Regs_Vals(1)
        AI1_Offset.Text = SignedValue(Actual_Regs_Vals(4))

        For Each tlp As Control In TableLayoutPanel1.Controls
            If tlp.GetType().FullName = "DevExpress.XtraEditors.TextEdit" Then
                TextBox1 = tlp
                ' Here TabIndex is the absolute register address, so a field with TabIndex
                ' Axis1AddressPar + 2 shows element 2. And 65535 keeps the low 16 bits, so -1
                ' appears as 65535.
                DirectCast(TextBox1, DevExpress.XtraEditors.TextEdit).Text = Actual_Regs_Vals(TextBox1.TabIndex - Axis1AddressPar) And 65535
            End If
        Next

        ' Axis 2 is handled the same way from its own base address.
        Actual_Regs_Vals = ReadRegisters(Axis2AddressPar, 6, MainForm)
        If Actual_Regs_Vals Is Nothing Then Exit Sub
        AnalogInEnableAX2CheckBox.Checked = Actual_Regs_Vals(1)
        AI2_Offset.Text = SignedValue(Actual_Regs_Vals(4))

        For Each tlp As Control In TableLayoutPanel2.Controls
            If tlp.GetType().FullName = "DevExpress.XtraEditors.TextEdit" Then
                TextBox2 = tlp
                DirectCast(TextBox2, DevExpress.XtraEditors.TextEdit).Text = Actual_Regs_Vals(TextBox2.TabIndex - Axis2AddressPar) And 65535
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the register values from the page and writes them, checking both offsets before the
    ''' first write.
    ''' </summary>
    Private Sub PCInOutApplyButton_Click(sender As Object, e As EventArgs) Handles PCInOutApplyButton.Click
        Dim Temp_Arr
        ' Disconnected there is no block to write back, and nothing to read the page from.
        If m_CONNECTED = False Then Exit Sub
        ' All 28 entries are replaced below, so none of the values read are kept. The read
        ' supplies the array and stops the apply when it returns Nothing.
        Temp_Arr = ReadRegisters(20, 28, MainForm)
        If Temp_Arr Is Nothing Then Exit Sub

        ' Entries 0 to 13 must stay in the same order as the combo TabIndex values Update_DATA
        ' fills from. Each function name shown is turned into a stored value through
        ' InOut_Functions.
        Temp_Arr(0) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", DigitalIn1AX1.SelectedItem.ToString())
        Temp_Arr(1) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", DigitalIn1AX2.SelectedItem.ToString())
        Temp_Arr(2) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", AnalogIn1AX1.SelectedItem.ToString())
        Temp_Arr(3) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", DigitalIn2AX1.SelectedItem.ToString())
        Temp_Arr(4) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", DigitalIn2AX2.SelectedItem.ToString())
        Temp_Arr(5) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", AnalogIn1AX2.SelectedItem.ToString())
        Temp_Arr(6) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", PhotoEye1AX1.SelectedItem.ToString())
        Temp_Arr(7) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", PhotoEye1AX2.SelectedItem.ToString())
        Temp_Arr(8) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", PhotoEye2AX1.SelectedItem.ToString())
        Temp_Arr(9) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function", PhotoEye2AX2.SelectedItem.ToString())
        Temp_Arr(10) = SQLiteDB.Find_ObjectID("InOut_Functions", "Output Function", ErrorAX1.SelectedItem.ToString())
        Temp_Arr(11) = SQLiteDB.Find_ObjectID("InOut_Functions", "Output Function", DigitalOut1AX1.SelectedItem.ToString())
        Temp_Arr(12) = SQLiteDB.Find_ObjectID("InOut_Functions", "Output Function", ErrorAX2.SelectedItem.ToString())
        Temp_Arr(13) = SQLiteDB.Find_ObjectID("InOut_Functions", "Output Function", DigitalOut1AX2.SelectedItem.ToString())
        ' Polarities are written as the selected list index, which mirrors how Update_DATA sets
        ' them.
        Temp_Arr(14) = PolarityIn1AX1.SelectedIndex
        Temp_Arr(15) = PolarityIn1AX2.SelectedIndex
        Temp_Arr(16) = PolarityAnalogIn1AX1.SelectedIndex
        Temp_Arr(17) = PolarityIn2AX1.SelectedIndex
        Temp_Arr(18) = PolarityIn2AX2.SelectedIndex
        Temp_Arr(19) = PolarityAnalogIn1AX2.SelectedIndex
        Temp_Arr(20) = PolarityPhotoEye1AX1.SelectedIndex
        Temp_Arr(21) = PolarityPhotoEye1AX2.SelectedIndex
        Temp_Arr(22) = PolarityPhotoEye2AX1.SelectedIndex
        Temp_Arr(23) = PolarityPhotoEye2AX2.SelectedIndex
        Temp_Arr(24) = PolarityErrorAX1.SelectedIndex
        Temp_Arr(25) = PolarityOut1AX1.SelectedIndex
        Temp_Arr(26) = PolarityErrorAX2.SelectedIndex
        Temp_Arr(27) = PolarityOut1AX2.SelectedIndex

        If m_CONNECTED = True Then
            Dim AI1Value As Double, AI2Value As Double
            If Not Double.TryParse(AI1_Offset.Text, AI1Value) OrElse Not Double.TryParse(AI2_Offset.Text, AI2Value) Then
                MessageBox.Show("Offset values must be numeric.")
                Exit Sub
            End If
            ' The block is written first, then each axis's enable flag at base plus 1, the
            ' position Update_DATA reads it from.
            WriteMultipleRegisters(20, Temp_Arr, MainForm)
            ' CheckState converts to 0 when unchecked and to 1 when checked.
            WriteSingleRegister(Axis1AddressPar + 1, AnalogInEnableAx1CheckBox.CheckState, MainForm)
            WriteSingleRegister(Axis2AddressPar + 1, AnalogInEnableAX2CheckBox.CheckState, MainForm)
            ' TabIndex is used as the register address, so it must stay equal to Axis1AddressPar +
            ' 4 to match the read. CInt rounds half to even, so "12.5" gives 12 and "13.5" gives
            ' 14. Text that is not a number stops the apply before any register is written.
            WriteSingleRegister(AI1_Offset.TabIndex, CInt(AI1Value), MainForm)
            WriteSingleRegister(AI2_Offset.TabIndex, CInt(AI2Value), MainForm)
        End If

        ' Re-reads the device so the page shows what the device now reports rather than what was
        ' typed.
        Update_DATA()
    End Sub
End Class
