''' <summary>
''' Acts as a launcher with no shared state: each button's click handler creates a new instance of
''' another form and shows it modelessly, so repeated clicks open extra windows, while the CAN
''' button starts the external program CanFW_Uploader.exe with the argument LOAD instead of opening
''' a form.
''' </summary>
Public Class MainWindow

    Private Sub UploadButton_Click(sender As Object, e As EventArgs) Handles UploadButton.Click
        Dim ComForm As New COMchoice
        ComForm.Show()
    End Sub

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        Dim GenFrm As New Generate
        GenFrm.Show()

    End Sub

    Private Sub SerialButton_Click(sender As Object, e As EventArgs) Handles SerialButton.Click
        Dim frm As New Upload
        frm.Show()
    End Sub

    Private Sub IndEthButton_Click(sender As Object, e As EventArgs) Handles IndEthButton.Click
        Dim FRM As New Ind_EthForm
        FRM.Show()
    End Sub

    Private Sub CANButton_Click(sender As Object, e As EventArgs) Handles CANButton.Click

        System.Diagnostics.Process.Start("CanFW_Uploader.exe", "LOAD")

    End Sub
End Class
