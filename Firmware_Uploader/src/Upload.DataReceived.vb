' Stands in for SerialPort.DataReceived, which Mono never raises: while the form is open a timer
' looks at the serial port and calls the form's DataReceived handler when bytes have arrived.
Partial Class Upload
    Private WithEvents DataReceivedPoll As New System.Windows.Forms.Timer With {.Interval = 20}

    Private Sub DataReceivedPoll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataReceivedPoll.Enabled = True
    End Sub

    Private Sub DataReceivedPoll_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        DataReceivedPoll.Dispose()
    End Sub

    Private Sub DataReceivedPoll_Tick(sender As Object, e As EventArgs) Handles DataReceivedPoll.Tick
        If SerialCOM IsNot Nothing AndAlso SerialCOM.IsOpen AndAlso SerialCOM.BytesToRead > 0 Then
            SerialPort1_DataReceived(SerialCOM, Nothing)
        End If
    End Sub
End Class
