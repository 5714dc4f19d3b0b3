''' <summary>
''' Motor data page of one axis (Axis1Data, Axis2Data). The motor fields are editable only in
''' advanced mode (AdvancedParam_Unlock); PosFeedbackPhase is filled by the phasing window.
''' Each field's TabIndex is its offset in the axis parameter block (MotorPolesAddress, KtAddress,
''' MotorResistanceAddress, MotorInductanceAddress, PositionFeedbackPhaseAddress).
''' </summary>
Public Class Motor_Data

    ' Shown while connected: the fields take the axis parameters read from the drive.
    Private Sub Motor_Data_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible And m_CONNECTED Then
            For Each field As DevExpress.XtraEditors.TextEdit In {Poles, Resistance, Inductance, Kt, PosFeedbackPhase}
                If Type = 2 Then
                    field.Text = SignedValue(Axis2_Parameters(field.TabIndex)) / Axis2_ParametersScaler(field.TabIndex)
                Else
                    field.Text = SignedValue(Axis1_Parameters(field.TabIndex)) / Axis1_ParametersScaler(field.TabIndex)
                End If
            Next
        End If
    End Sub

    ' Enter in an editable field writes its value to the drive.
    Private Sub Field_KeyDown(sender As Object, e As KeyEventArgs) Handles Poles.KeyDown, Resistance.KeyDown, Inductance.KeyDown, Kt.KeyDown, PosFeedbackPhase.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.Enter And m_CONNECTED And Not sender.ReadOnly Then
            If Type = 2 Then
                WriteSingleRegister(Axis2AddressPar + sender.TabIndex, CDec(sender.Text) * Axis2_ParametersScaler(sender.TabIndex), MainForm)
            Else
                WriteSingleRegister(Axis1AddressPar + sender.TabIndex, CDec(sender.Text) * Axis1_ParametersScaler(sender.TabIndex), MainForm)
            End If
        End If
    End Sub

End Class
