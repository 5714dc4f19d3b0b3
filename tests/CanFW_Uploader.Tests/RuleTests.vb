Imports CanFW_Uploader

''' <summary>The error paths the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub ConnectToANodeThatDoesNotAnswerReportsItAndDisconnects()
        ' The only node on the link has ID 2, while the program asks for 3, so nothing answers.
        Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:35036")
        Using standIn = UI.CanNode(35036, 2)
            UI.Run(Sub(main)
                       main.NodeIDSelector.Value = 3
                       main.Connect.PerformClick()
                       Assert.True(UiThread.WaitFor(Function() UI.Shown("Error, no messages received"), 5))
                       ' After the timeout the connection is torn down: transfer is off and
                       ' Connect is usable again.
                       Assert.Equal("Error in the node ID, check the node ID or CAN Baudrate", main.DirectionLabel.Text)
                       Assert.False(main.AppTransferButton.Enabled)
                       Assert.True(main.Connect.Enabled)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub NodeIdAndIdentityInquiriesThatNoNodeAnswersReportItAndTakeNoEarlierValue()
        Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:35043")
        Using standIn = UI.CanNode(35043, 7)
            UI.Run(Sub(main)
                       ' Without any earlier connect, the search finds node 7.
                       main.AutoNIDButton.PerformClick()
                       Assert.Equal(7D, main.NodeIDSelector.Value)
                       main.InquireNODEButton.PerformClick()
                       Dim inquire = Application.OpenForms.OfType(Of InquireNODEWindow).Single()
                       inquire.Inquire_ComboBOX.SelectedIndex = 2
                       inquire.InquireNODEButton.PerformClick()
                       Assert.Equal("517000000", inquire.DeviceVALReceived.Text)
                       ' The node leaves the bus: both inquiries time out.
                       standIn.Dispose()
                       inquire.InquireNODEButton.PerformClick()
                       Assert.True(UI.Shown("Error, no messages received"))
                       ' The failed inquiry shows an empty value, not the 517000000 read before.
                       Assert.Equal("", inquire.DeviceVALReceived.Text)
                       main.NodeIDSelector.Value = 3
                       main.AutoNIDButton.PerformClick()
                       ' A search that no node answers leaves the selector at the 3 set before it,
                       ' not at the 7 found earlier.
                       Assert.Equal(3D, main.NodeIDSelector.Value)
                   End Sub)
        End Using
    End Sub
End Class
