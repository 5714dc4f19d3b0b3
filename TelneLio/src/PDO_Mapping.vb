''' <summary>
''' Dialog whose two buttons set DialogResult to OK or Cancel and then close it, so the caller can
''' tell which was pressed.
''' </summary>
Public Class PDO_Mapping

    Private Sub M_PDOOk_Button_Click(sender As Object, e As EventArgs) Handles M_PDOOk_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub M_PDOCancelButton_Click(sender As Object, e As EventArgs) Handles M_PDOCancelButton.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
