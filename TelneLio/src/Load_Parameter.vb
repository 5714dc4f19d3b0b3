''' <summary>
''' Dialog that on load preselects items 0, 1 and 2 of the three file combo boxes, so each list
''' needs at least that many entries, and closes with DialogResult set to OK or Cancel for the
''' caller to check.
''' </summary>
Public Class Load_Parameter

    Private Sub Load_Parameter_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set Default Selection.
        FileAx1ComboBox.SelectedIndex = 0
        FileAx2ComboBox.SelectedIndex = 1
        FileGenericComboBox.SelectedIndex = 2
    End Sub

#Region "Cancel and OK Button"
    Private Sub LPCancelButton_Click(sender As Object, e As EventArgs) Handles LPCancelButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LPOkButton_Click(sender As Object, e As EventArgs) Handles LPOkButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region
End Class
