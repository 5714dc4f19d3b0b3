' Builds the PC input/output form's state on load. If PALLETEnable is set, it first fills
' Input_Val and Output_Val from SQLite, then calls Update_DATA and starts PCInOutTimer. When
' connected, it calls ReadRegisters and shows four bits of Generic_Outputs(24) as LEDs and check
' boxes. It then hooks KeyDown on the controls of four table panels, so pressing Enter writes the
' typed number to a register. A help button or the drive picture opens a connection diagram.
Imports DevExpress.XtraEditors

Partial Public Class Input_OutputPC
    Inherits System.Windows.Forms.Form

    Private Sub Input_OutputPC_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If (PALLETEnable) Then
            Input_Val = SQLiteDB.InOut_Array("Input Function")
            Output_Val = SQLiteDB.InOut_Array("Output Function")
        End If

        Update_DATA()
        ' Half the main timer's interval, rounded by CInt with banker's rounding, e.g. 100 gives
        ' 50 and 75 gives 38.
        PCInOutTimer.Interval = CInt(MainForm.Timer.Interval / 2)
        PCInOutTimer.Enabled = True

        ' Without a connection the LEDs and check boxes keep their designer state.
        If m_CONNECTED = True Then
            ReadRegisters(&H217, &H1, MainForm)
            ' Bits 0 to 3 map to Err AX1, Out1 AX1, Err AX2 and Out1 AX2 in that order, e.g. a
            ' value of 5 (binary 0101) lights Err1 and Err2 only.
            If (Generic_Outputs(24) And &H1) <> 0 Then 'BIT0 Set
                LEDErrAX1Picture.Image = My.Resources.Led_Blue
                Err1CheckBox.Checked = True
            Else
                LEDErrAX1Picture.Image = My.Resources.Led_Black
                Err1CheckBox.Checked = False
            End If

            If (Generic_Outputs(24) And &H2) = &H2 Then 'BIT1 Set
                LEDOut1AX1Picture.Image = My.Resources.Led_Blue
                Out1AX1CheckBox.Checked = True
            Else
                LEDOut1AX1Picture.Image = My.Resources.Led_Black
                Out1AX1CheckBox.Checked = False
            End If

            If (Generic_Outputs(24) And &H4) = &H4 Then 'BIT2 Set
                LEDErrAX2Picture.Image = My.Resources.Led_Blue
                Err2CheckBox.Checked = True
            Else
                LEDErrAX2Picture.Image = My.Resources.Led_Black
                Err2CheckBox.Checked = False
            End If

            If (Generic_Outputs(24) And &H8) = &H8 Then 'BIT3 Set
                LEDOut1AX2Picture.Image = My.Resources.Led_Blue
                Out1AX2CheckBox.Checked = True
            Else
                LEDOut1AX2Picture.Image = My.Resources.Led_Black
                Out1AX2CheckBox.Checked = False
            End If
        End If

        'Detect value change in first matric
        Me.KeyPreview = True
        ' Only the direct children of each panel are hooked; controls nested deeper get no
        ' handler.
        For Each txt As Control In TableLayoutPanel1.Controls
            AddHandler txt.KeyDown, AddressOf Me.DetectValueChange
        Next

        'Detect value change in second matric
        For Each txt As Control In TableLayoutPanel2.Controls
            AddHandler txt.KeyDown, AddressOf Me.DetectValueChange
        Next


        'Detect value change in third matric
        For Each txt As Control In TableLayoutPanel13.Controls
            AddHandler txt.KeyDown, AddressOf Me.DetectValueChange
        Next

        'Detect value change in fourth matric
        For Each txt As Control In TableLayoutPanel14.Controls
            AddHandler txt.KeyDown, AddressOf Me.DetectValueChange
        Next

    End Sub

    Private Sub DetectValueChange(sender As Object, e As KeyEventArgs)
        ' Keys other than Enter, senders that are not a TextEdit, and any key while disconnected
        ' all do nothing.
        If m_CONNECTED = True Then
            If e.KeyCode = Keys.Enter Then
                Dim txt As TextEdit = TryCast(sender, TextEdit)
                If txt IsNot Nothing Then
                    ' The register address is the control's TabIndex, so reordering tabs changes
                    ' which register is written. The text is parsed as Double and then rounded to
                    ' Integer, e.g. "2.5" sends 2 and "3.5" sends 4. Text that is not a number
                    ' is ignored.
                    Dim value As Double
                    If Double.TryParse(txt.Text, value) Then
                        WriteSingleRegister(txt.TabIndex, CInt(value), MainForm)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button and the drive picture share this handler, and each click opens a new non-modal
    ''' help window.
    ''' </summary>
    Private Sub HelpDriveConnections_Click(sender As Object, e As EventArgs) Handles HelpDriveConnections.Click, DrivePictureBox.Click
        Dim CustomHelpBoxMsg As New CustomHelpBox
        CustomHelpBoxMsg.Text = "Analaog And Digital Input/Output Connection"
        CustomHelpBoxMsg.PictureBoxConvFacHelp.Image = My.Resources.PC_Connection
        CustomHelpBoxMsg.Show()

    End Sub

End Class
