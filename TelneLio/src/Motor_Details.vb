''' <summary>
''' Hides itself when its close button is clicked, without closing or disposing the instance.
''' </summary>
Public Class Motor_Details

    Private Sub MotorDetailsCloseButton_Click(sender As Object, e As EventArgs) Handles MotorDetailsCloseButton.Click
        Me.Hide()
    End Sub
End Class
