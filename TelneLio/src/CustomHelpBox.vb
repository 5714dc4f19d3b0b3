' Dismisses the help box by hiding it when its OK button is clicked.
Imports MetroFramework
Public Class CustomHelpBox
    Private Sub OkHelpButton_Click(sender As Object, e As EventArgs) Handles OkHelpButton.Click
        Me.Hide()
    End Sub
End Class
