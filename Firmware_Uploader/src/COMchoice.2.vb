''' <summary>
''' Each of the two buttons creates and shows a new window, Upload or Mod_TCPForm, then closes this
''' form.
''' </summary>
Public Class COMchoice

    Private Sub SerialButton_Click(sender As Object, e As EventArgs) Handles SerialButton.Click
        Dim u As New Upload
        u.Show()
        Me.Close()
    End Sub

    Private Sub TCPButton_Click(sender As Object, e As EventArgs) Handles TCPButton.Click
        Dim mf As New Mod_TCPForm
        mf.Show()
        Me.Close()
    End Sub
End Class
