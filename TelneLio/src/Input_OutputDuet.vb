''' <summary>
''' Input/output page of the Duet without STO (DuetInputOutput). AI_Offset.TabIndex is the register
''' the analog-offset window (An_Offset) writes.
''' </summary>
Public Class Input_OutputDuet

    ' Shown while connected: the analog input offset as read from the drive.
    Private Sub Input_OutputDuet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible And m_CONNECTED Then
            LoadParameters()
            AI_Offset.Text = SignedValue(Axis1_Parameters(AI_Offset.TabIndex - Axis1AddressPar))
        End If
    End Sub

    ' Enter writes the offset typed in the field.
    Private Sub AI_Offset_KeyDown(sender As Object, e As KeyEventArgs) Handles AI_Offset.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter And m_CONNECTED Then
            WriteSingleRegister(AI_Offset.TabIndex, CInt(CDbl(AI_Offset.Text)), MainForm)
        End If
    End Sub

End Class
