Imports CanFW_Uploader

''' <summary>The error paths the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub ConnectToANodeThatDoesNotAnswerReportsItAndDisconnects()
        Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:35036")
        Using standIn = UI.CanNode(35036, 2)
            UI.Run(Sub(main)
                       main.NodeIDSelector.Value = 3
                       main.Connect.PerformClick()
                       Assert.True(UiThread.WaitFor(Function() UI.Shown("Error, no messages received"), 5))
                       Assert.Equal("Error in the node ID, check the node ID or CAN Baudrate", main.DirectionLabel.Text)
                       Assert.False(main.AppTransferButton.Enabled)
                       Assert.True(main.Connect.Enabled)
                   End Sub)
        End Using
    End Sub
End Class
