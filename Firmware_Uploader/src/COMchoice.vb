''' <summary>
''' Opens either the serial Upload form or Mod_TCPForm, depending on which button is clicked, then
''' closes this chooser.
''' </summary>
Public Class COMchoice

    Private Sub SerialButton_Click(sender As Object, e As EventArgs) Handles SerialButton.Click
        Dim SerialUpload = New Upload
        SerialUpload.Show()
        Me.Close()
    End Sub

    Private Sub TCPButton_Click(sender As Object, e As EventArgs) Handles TCPButton.Click
        Dim TCP_Upload = New Mod_TCPForm
        TCP_Upload.Show()
        Me.Close()
    End Sub
End Class
