''' <summary>
''' Keeps the shared M_PosDisplay setting and the position-unit combo box in step: loading the form
''' selects the entry whose index equals the stored value, and picking entry 0 or 1 writes that
''' index back; any other index leaves the setting unchanged.
''' </summary>
Public Class MechanicalPosSetup

    '#############################################################################################################################
    'Description: Position Unit Display (COUNT or DEGR) 
    '#############################################################################################################################
    Private Sub POSComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles POSComboBox.SelectedIndexChanged
        If POSComboBox.SelectedIndex = 0 Then
            M_PosDisplay = 0
        ElseIf POSComboBox.SelectedIndex = 1 Then
            M_PosDisplay = 1
        End If
    End Sub

    Private Sub MechanicalPosSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        POSComboBox.SelectedIndex = M_PosDisplay
    End Sub

End Class
