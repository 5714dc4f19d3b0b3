' Shows and edits a drive's digital and analog I/O setup over Modbus. On load, and whenever the
' form becomes visible while connected, Update_DATA reads a 28-register block at 0x14 into the
' combo boxes, turning register values into function names through the SQLite InOut_Functions
' lists, and reads the axis parameter block into the text fields. A timer running at half the main
' form's interval repaints the LEDs and the analog reading from Generic_Outputs and Axis1_Outputs.
' Apply reads the block again, overwrites only the edited slots, writes the whole block and
' reloads. Each control's TabIndex is used as a register offset or address, so changing the tab
' order changes which register is used.
Imports TelneLio.FunctionsAndVariable
Imports TelneLio.ModbusRTU

Public Class Input_Output_WELVINIALight

    ''' <summary>
    ''' Names offered in the input and output combos; they are filled only when WELVINIALightEnable
    ''' is set, and Update_DATA loops over them.
    ''' </summary>
    Public Input_Val As String() = Nothing
    Public Output_Val As String() = Nothing
    Private LEDOut1 As Integer
    Private LEDOut2 As Integer
    Private LEDBrake As Integer

    Private DataTab As New DataTable

    Private Sub Input_OutputWELVINIALight_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If WELVINIALightEnable Then
            Input_Val = SQLiteDB.InOut_Array("Input Function WELVINIALight")
            Output_Val = SQLiteDB.InOut_Array("Output Function WELVINIALight")
        End If

        Update_DATA()
        ' The result is converted back to an integer interval, so a 200 ms main timer gives 100 ms
        ' here.
        InOutTimer.Interval = MainForm.Timer.Interval / 2
        InOutTimer.Enabled = True

        ' MODBUS '
        For Each Cntrl As Control In TableLayoutPanel1.Controls
            ' Pressing Enter in any control of TableLayoutPanel1 sends its value through
            ' DetectValueChange.
            AddHandler Cntrl.KeyDown, AddressOf DetectValueChange
        Next

        If m_CONNECTED Then
            ' Bit 0 of Generic_Outputs(24) then sets the LED and the checkbox. If Checked actually
            ' changes, OUT1CheckBox_CheckedChanged fires and writes register 535.
            ReadRegisters(535, 1, MainForm)

            If Generic_Outputs(24) And &H1 Then
                LEDOut1Picture.Image = My.Resources.Led_Red
                OUT1CheckBox.Checked = True
            Else
                LEDOut1Picture.Image = My.Resources.Led_Black
                OUT1CheckBox.Checked = False
            End If
            ' Lets the form's KeyDown see Ctrl+U before the focused control does; it is set only
            ' when connected at load.
            Me.KeyPreview = True

        End If

    End Sub

    Private Sub Update_DATA()
        Dim Temp As Object

        Try
            ' Element n of the result is register 0x14 + n, and each combo's TabIndex picks its
            ' element.
            Temp = ReadRegisters(&H14, 28, MainForm)
        Catch ex As Exception
            ' Only this message is logged; any other exception leaves the controls unchanged
            ' without a message.
            If ex.Message = "No Response from Modbus Slave" Then
                MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
            End If

            Exit Sub
        End Try
        ' ReadRegisters returns Nothing when the read fails, and then the controls stay as they were.
        If Temp Is Nothing Then Exit Sub

        For Each Cntrl As Control In TableLayoutPanel2.Controls
            If Cntrl.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                Dim Cmb As MetroFramework.Controls.MetroComboBox = Cntrl

                If 0 <= Cmb.TabIndex And Cmb.TabIndex <= 3 Then
                    Cmb.Items.Clear()

                    For i As Integer = 0 To Input_Val.Length - 1
                        Cmb.Items.Add(Input_Val(i))
                    Next

                    Try
                        ' The register holds a value one below the database ID, so a register
                        ' value of 2 looks up ID 3.
                        Cmb.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Input Function WELVINIALight", Temp(Cmb.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmb.SelectedItem = "UNKNOWN FUNCTION"
                    End Try

                End If

                ' TabIndex 10 and 11 are output function combos, filled from the output list the
                ' same way the inputs are.
                If 10 <= Cmb.TabIndex And Cmb.TabIndex <= 11 Then
                    Cmb.Items.Clear()

                    For i As Integer = 0 To Output_Val.Length - 1
                        Cmb.Items.Add(Output_Val(i))
                    Next

                    Try
                        Cmb.SelectedItem = SQLiteDB.Find_FromIDObject("InOut_Functions", "Output Function WELVINIALight", Temp(Cmb.TabIndex) + 1)
                    Catch ex As Exception
                        MainForm.ModbusTextBox.AppendText("Unknown I/O Function" & Environment.NewLine)

                        Cmb.SelectedItem = "UNKNOWN FUNCTION"
                    End Try

                    ' The manual OUT1 checkbox is usable only while the output function combo
                    ' shows its first entry.
                    If Cmb.SelectedIndex <> 0 And Cmb.TabIndex = 10 Then
                        OUT1CheckBox.Enabled = False
                    ElseIf Cmb.SelectedIndex = 0 And Cmb.TabIndex = 10 Then
                        OUT1CheckBox.Enabled = True
                    End If
                End If


                ' Here the register value is the item index itself, so a value of 1 selects the
                ' second item.
                If Cmb.TabIndex = 12 Then
                    Cmb.SelectedIndex = Temp(Cmb.TabIndex)
                End If

                If 14 <= Cmb.TabIndex And Cmb.TabIndex <= 27 Then
                    Cmb.SelectedIndex = Temp(Cmb.TabIndex)
                End If

            End If
        Next

        ' Axis1_Outputs(3) is in millivolts, so 2500 is shown as 2.5.
        AI_Val.Text = SignedValue(Axis1_Outputs(3)) / 1000 'mv dalle read outputs

        Temp = ReadRegisters(Axis1AddressPar, 6, MainForm)
        If Temp Is Nothing Then Exit Sub
        ' Temp(1) is register Axis1AddressPar + 1, the same register Apply writes this checkbox's
        ' state to.
        AnalogInEnableAxCheckBox.Checked = Temp(1)

        For Each Cntrl As Control In TableLayoutPanel1.Controls
            If Cntrl.GetType.FullName = "DevExpress.XtraEditors.TextEdit" Then
                Dim Txt As DevExpress.XtraEditors.TextEdit = Cntrl

                If Txt.TabIndex <> 7 Then
                    ' TabIndex is the absolute register address, so subtracting Axis1AddressPar
                    ' gives the index in the 6-register block. Masking to 16 bits happens before
                    ' the sign is applied.
                    Txt.Text = SignedValue(Temp(Txt.TabIndex - Axis1AddressPar) And &HFFFF)
                End If
            End If
        Next


    End Sub

    Private Sub HelpDriveConnections_Click(sender As Object, e As EventArgs) Handles HelpDriveConnections.Click, PictureBox1.Click
        Dim Help_Form As New CustomHelpBox

        Help_Form.Text = "Analaog And Digital Input/Output Connection"
        Help_Form.PictureBoxConvFacHelp.Image = My.Resources.Signal_Cable_for_DuetAD

        Help_Form.Show()

    End Sub

    Private Sub DetectValueChange(sender As Object, e As KeyEventArgs)
        If m_CONNECTED Then
            If e.KeyCode = Keys.Enter Then

                ' Controls that are not TextEdit, and text that is not a number, are ignored
                ' without any message.
                Dim TXT As DevExpress.XtraEditors.TextEdit = TryCast(sender, DevExpress.XtraEditors.TextEdit)
                Dim EnteredValue As Double

                If TXT IsNot Nothing AndAlso Double.TryParse(TXT.Text, EnteredValue) Then
                    ' The register address is the TabIndex. CInt rounds halves to even, so 2.5 is
                    ' written as 2.
                    WriteSingleRegister(TXT.TabIndex, CInt(EnteredValue), MainForm)
                End If
            End If
        End If

    End Sub

    Private Sub InOutTimer_Tick(sender As Object, e As EventArgs) Handles InOutTimer.Tick

        If m_CONNECTED Then
            ' Bit 0 of Generic_Outputs(24) is the output state. Bits 0 and 1 of
            ' Generic_Outputs(23) are inputs IN0 and IN1.
            If (Generic_Outputs(24) And &H1) = 1 Then
                LEDOut1Picture.Image = My.Resources.Led_Red
            Else
                LEDOut1Picture.Image = My.Resources.Led_Black
            End If

            AI_Val.Text = (SignedValue(Axis1_Outputs(3)) / 1000)

            If (Generic_Outputs(23) And &H1) <> 0 Then
                LEDIn0Picture.Image = My.Resources.Led_Green
            Else
                LEDIn0Picture.Image = My.Resources.Led_Black
            End If

            If (Generic_Outputs(23) And &H2) = 2 Then
                LEDIn1Picture.Image = My.Resources.Led_Green
            Else
                LEDIn1Picture.Image = My.Resources.Led_Black
            End If

        End If

    End Sub

    '***Functions Modbus***'
    Private Sub InOutApplyButton_Click(sender As Object, e As EventArgs) Handles InOutApplyButton.Click
        If m_CONNECTED Then
            ' This is a read-modify-write: registers in the block that the form does not edit are
            ' written back with the values just read.
            Dim Temp As Object = ReadRegisters(&H14, 28, MainForm)
            If Temp Is Nothing Then Exit Sub

            '****WELVINIA LIGHT****'
            Temp(0) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function WELVINIALight", IN0.SelectedItem.ToString)
            Temp(1) = SQLiteDB.Find_ObjectID("InOut_Functions", "Input Function WELVINIALight", IN1.SelectedItem.ToString)

            Temp(10) = SQLiteDB.Find_ObjectID("InOut_Functions", "Output Function WELVINIALight", OUT1.SelectedItem.ToString)

            Temp(14) = IN0Polarity.SelectedIndex
            Temp(15) = IN1Polarity.SelectedIndex
            Temp(24) = OUT1Polarity.SelectedIndex

            If m_CONNECTED Then
                Dim AIValue As Double
                ' The offset is checked before any write, so bad text leaves every register
                ' untouched.
                If Not Double.TryParse(AI_Offset.Text, AIValue) Then
                    MessageBox.Show("The offset value must be numeric.")
                    Exit Sub
                End If
                WriteMultipleRegisters(&H14, Temp, MainForm)
                ' CheckState writes 0 for unchecked, 1 for checked and 2 for indeterminate.
                WriteSingleRegister((Axis1AddressPar + 1), AnalogInEnableAxCheckBox.CheckState, MainForm)
                ' A decimal entry is accepted and CInt rounds it, so 12.6 becomes 13; text that is
                ' not a number stops the apply before any register is written.
                WriteSingleRegister(AI_Offset.TabIndex, CInt(AIValue), MainForm)
            End If

            ' Re-reading after the writes makes the form show what the drive actually holds.
            LoadParameters()
            Update_DATA()
        End If

    End Sub

    ''' <summary>
    ''' Load is also handled by Input_OutputWELVINIALight_Load, so both handlers run when the form loads.
    ''' </summary>
    Private Sub VisibleChange_Load(sender As Object, e As EventArgs) Handles MyBase.Load, Me.VisibleChanged
        ' When the form is visible but not connected, the timer is left in whatever state it had.
        If Me.Visible Then
            If m_CONNECTED Then
                Update_DATA()
                InOutTimer.Enabled = True
                Exit Sub
            End If
        Else
            InOutTimer.Enabled = False
        End If

    End Sub

    Private Sub Upload_Param(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If Me.Visible Then
            If m_CONNECTED Then
                ' Ctrl+U re-reads everything; it depends on KeyPreview set in the load handler.
                If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U Then
                    Update_DATA()
                Else
                    Exit Sub
                End If
            End If
        End If

    End Sub

    Private Sub OUT1CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles OUT1CheckBox.CheckedChanged
        Dim Val(1) As Integer

        ' CInt(True) is -1 in VB, so checked writes 1 and unchecked writes 0.
        Val(0) = CInt(OUT1CheckBox.Checked) * (-1)
        WriteSingleRegister(535, Val(0), MainForm)
    End Sub


    Private Sub A_OffsetButton_Click(sender As Object, e As EventArgs) Handles A_OffsetButton.Click
        ' Show opens the window modelessly, so this form keeps updating while it is open.
        Dim A_Offset As New An_Offset

        A_Offset.A_OffsetCheck1 = 1
        A_Offset.Show()
    End Sub

    Private Sub InOutWindow_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Only the group box and the controls of TableLayoutPanel1 are rescaled; the combos in
        ' TableLayoutPanel2 keep their font.
        AdjustFontSize(AnIN1GroupBox, Me.ClientSize)

        For Each Cntrl As Control In TableLayoutPanel1.Controls
            AdjustFontSize(Cntrl, Me.ClientSize)
        Next
    End Sub

End Class
