Imports DevExpress.XtraEditors

Partial Public Class Input_OutputWELVINIA
    Inherits System.Windows.Forms.Form

    Private Sub Input_OutputWELVINIA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When WELVINIA550Enable is off, both arrays stay Nothing.
        If WELVINIA550Enable Then
            Input_Val = SQLiteDB.InOut_Array("Input Function")
            Output_Val = SQLiteDB.InOut_Array("Output Function")
        End If

        Update_DATA()

        ' This runs at half the main timer's period, for example 200 ms gives 100 ms. The main
        ' interval must be at least 2, because 1 / 2 rounds to 0 and a zero Interval is rejected.
        InOutTimer.Interval = CInt(MainForm.Timer.Interval / 2)
        InOutTimer.Enabled = True

        If m_CONNECTED Then

            ReadRegisters(535, 1, MainForm)

            ' Bits 0 to 3 of Generic_Outputs(24) map to Out1 AX1, Out2 AX1, Out1 AX2 and Out2 AX2
            ' in that order.
            If (Generic_Outputs(24) And 1) <> 0 Then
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
        End If

        KeyPreview = True

        ' The Enter handler goes to the direct children of the two offset panels, and to the safe
        ' zero and filter editors by name: their panels also hold the analog-enable checkboxes,
        ' which are no TextEdits.
        For Each ctrl As Control In TableLayoutPanel13.Controls
            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next

        For Each ctrl As Control In TableLayoutPanel14.Controls
            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next

        For Each ctrl As Control In {AI1_SafeZero, AI1_Filter, AI2_SafeZero, AI2_Filter}
            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next
    End Sub

    Private Sub DetectValueChange(sender As Object, e As KeyEventArgs)
        If m_CONNECTED AndAlso e.KeyCode = Keys.Enter Then
            ' Every control wired to this handler must be a TextEdit, since DirectCast throws for
            ' any other type.
            Dim NB As TextEdit = DirectCast(sender, TextEdit)
            ' The register address is the field's TabIndex, so changing the tab order changes
            ' which register is written. The text goes through CDbl then CInt, so "12.5" rounds to
            ' 12, and empty or non-numeric text writes nothing.
            If Not IsNumeric(NB.Text) Then Return
            WriteSingleRegister(NB.TabIndex, CInt(CDbl(NB.Text)), MainForm)
        End If
    End Sub
End Class
