Imports System.IO
Imports CanFW_Uploader

''' <summary>The jobs, each from the program's start against the drive stand-in's CAN side.</summary>
Public Class JobTests

    Private Shared Sub Link(ParamArray ports() As Integer)
        Environment.SetEnvironmentVariable("VCI_CAN_LINK", String.Join(",", ports.Select(Function(p) "127.0.0.1:" & p)))
    End Sub

    <Fact>
    Public Sub ListsTheInterfaceConnectsAndKeepsTheBitRate()
        ' MeM.txt is removed from the working folder first. The first start then shows bit-rate
        ' index 2, while the second UI.Run, after index 1 was picked, must show 1.
        File.Delete(Path.Combine(UI.Dir, "MeM.txt"))
        Link(35031)
        Using standIn = UI.CanNode(35031, 4)
            UI.Run(Sub(main)
                       ' Link set one endpoint, so exactly one interface is listed.
                       Assert.Equal(1, main.ListViewAvailInterfaces.Items.Count)
                       Assert.Equal(2, main.ListBoxBaudrate.SelectedIndex)
                       main.ListBoxBaudrate.SelectedIndex = 1
                       main.NodeIDSelector.Value = 4
                       main.Connect.PerformClick()
                       Assert.Equal("Device connected", main.DirectionLabel.Text)
                       Assert.True(main.AppTransferButton.Enabled)
                       ' Disconnect turns the transfer button off again, as Connect turned it on.
                       main.Disconnect.PerformClick()
                       Assert.False(main.AppTransferButton.Enabled)
                   End Sub)
            ' A fresh UI.Run starts MainForm anew, so index 1 here comes from the choice made in
            ' the first run.
            UI.Run(Sub(main) Assert.Equal(1, main.ListBoxBaudrate.SelectedIndex))
        End Using
    End Sub

    <Fact>
    Public Sub UploadsTheBinToTheNode()
        Link(35032)
        Using standIn = UI.CanNode(35032, 9)
            UI.Run(Sub(main)
                       main.NodeIDSelector.Value = 9
                       main.Connect.PerformClick()
                       ' The second file is shorter than the 127 segments the device offers for the first block.
                       For Each file In {UI.Image(2000), UI.Image(300)}
                           ' Messages is cleared between files. Otherwise the "Application
                           ' Transfer Complete" box of the first file would satisfy the wait for
                           ' the second.
                           SyncLock UI.Messages
                               UI.Messages.Clear()
                           End SyncLock
                           ' The queued path is typed into the file dialog that AppTransferButton
                           ' opens.
                           UI.Answers.Enqueue(file)
                           main.AppTransferButton.PerformClick()
                           Assert.True(UiThread.WaitFor(Function() UI.Shown("Application Transfer Complete"), 30))
                           ' The node's Received file must equal the image byte for byte after
                           ' each of the two uploads. The progress bar must also end at its
                           ' Maximum.
                           Assert.Equal(IO.File.ReadAllBytes(file), IO.File.ReadAllBytes(standIn.Received))
                           Assert.Equal(main.TransmissionStatusBar.Maximum, main.TransmissionStatusBar.Value)
                       Next
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub UploadsTheBinToEachNodeFromStartToFinal()
        Link(35037, 35038, 35039)
        Dim file = UI.Image(1500)
        Using n11 = UI.CanNode(35037, 11), n12 = UI.CanNode(35038, 12), n13 = UI.CanNode(35039, 13)
            UI.Run(Sub(main)
                       main.MUStrip_Button.PerformClick()
                       ' MUStrip_Button opens the MupltipleUP settings form. Single also asserts
                       ' that exactly one is open.
                       Dim settings = Application.OpenForms.OfType(Of MupltipleUP).Single()
                       settings.StartNID.EditValue = 11
                       settings.FinalNID.EditValue = 13
                       settings.ENCheckEdit.Checked = True
                       settings.Close()
                       ' Closing the settings with Start 11, Final 13 and the check box on shows
                       ' that multiple update is enabled.
                       Assert.Equal("Multiple Update Enabled", main.MUStripLabel.Text)
                       main.Connect.PerformClick()
                       UI.Answers.Enqueue(file)
                       main.AppTransferButton.PerformClick()
                       Assert.True(UiThread.WaitFor(Function() UI.Shown("Application Transfer Complete"), 60))
                       ' After the run the program switches multiple update off again, and every
                       ' node in 11..13 holds the whole image.
                       Assert.Equal("Multiple Update Disabled", main.MUStripLabel.Text)
                       For Each node In {n11, n12, n13}
                           Assert.Equal(IO.File.ReadAllBytes(file), IO.File.ReadAllBytes(node.Received))
                       Next
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub UploadsOnlyTheStartNodeWhenFinalIsNotAboveStart()
        Link(35041, 35042)
        Dim file = UI.Image(1500)
        Using n11 = UI.CanNode(35041, 11), n12 = UI.CanNode(35042, 12)
            UI.Run(Sub(main)
                       ' Each tuple is (Start, Final, then Final again after the check box is on).
                       ' The first pass ends with Final 11 equal to Start 11, and the second with
                       ' Final 11 below Start 12.
                       For Each range In {(11, 12, 11), (12, 11, 11)}
                           main.MUStrip_Button.PerformClick()
                           Dim settings = Application.OpenForms.OfType(Of MupltipleUP).Single()
                           settings.StartNID.EditValue = range.Item1
                           settings.FinalNID.EditValue = range.Item2
                           settings.ENCheckEdit.Checked = True
                           settings.FinalNID.EditValue = range.Item3
                           settings.Close()
                           UI.Messages.Clear()
                           main.Connect.PerformClick()
                           UI.Answers.Enqueue(file)
                           main.AppTransferButton.PerformClick()
                           Assert.True(UiThread.WaitFor(Function() UI.Shown("Application Transfer Complete"), 30))
                           ' Neither range may raise an "Error" message box.
                           Assert.False(UI.Shown("Error"))
                           main.Disconnect.PerformClick()
                           ' Final equal to Start: that node alone, the one after it untouched.
                           If range.Item1 = 11 Then Assert.False(IO.File.Exists(n12.Received))
                       Next
                       ' The second pass, Start 12 over Final 11, uploads to node 12 alone.
                       Assert.Equal(IO.File.ReadAllBytes(file), IO.File.ReadAllBytes(n12.Received))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub FindsTheNodeIdAfterAConnectAndInquiresItsIdentity()
        Link(35034)
        ' The --product argument gives the value that the identity inquiry reads back at the end.
        Using standIn = UI.CanNode(35034, 7, "--product 517123456")
            UI.Run(Sub(main)
                       main.NodeIDSelector.Value = 7
                       main.Connect.PerformClick()
                       ' A connect and disconnect come first, so the node-ID search runs after a
                       ' connection has been made.
                       main.Disconnect.PerformClick()
                       main.NodeIDSelector.Value = 7
                       main.AutoNIDButton.PerformClick()
                       ' The search lands on 7, the only node on the link.
                       Assert.Equal(7D, main.NodeIDSelector.Value)
                       Assert.False(UI.Shown("Error"))
                       main.InquireNODEButton.PerformClick()
                       Dim inquire = Application.OpenForms.OfType(Of InquireNODEWindow).Single()
                       ' Entry 2 of the inquiry list is the one answered with the product value.
                       inquire.Inquire_ComboBOX.SelectedIndex = 2
                       inquire.InquireNODEButton.PerformClick()
                       Assert.Equal("517123456", inquire.DeviceVALReceived.Text)
                   End Sub)
        End Using
    End Sub
End Class
