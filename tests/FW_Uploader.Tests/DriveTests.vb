Imports System.IO
Imports Firmware_Uploader

''' <summary>The jobs that talk to a drive, against build/DriveStandIn.exe.</summary>
Public Class DriveTests
    Implements IDisposable

    Private Const ModbusPort As String = "15020"

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so CloseAll runs after
    ''' every test, even a failed one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function EthForm(page As Func(Of Ind_EthForm, TabPage)) As Ind_EthForm
        Dim frm As New Ind_EthForm
        frm.Show()
        frm.MetroTabControl1.SelectedTab = page(frm)
        frm.TCP_Port.Text = ModbusPort
        frm.TransferWaitingTime = 100
        frm.Start_IP.Text = "127.0.0.1"
        ' Typed as a user types it, each character at the caret.
        frm.Last_IP.Clear()
        ' Last_IP is cleared first so the typed characters do not add to earlier text.
        For Each c In "127.0.0.1" : frm.Last_IP.SelectedText = c : Next
        frm.ManualSelButton.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub ModTcpFormUploadsTheFirmwareToOneDrive()
        Dim dir = NewFolder()
        Dim fw = Path.Combine(dir, "fw.bin")
        ' 128 * 20 = 2560 bytes is exactly 20 blocks of 128, so nothing is padded here, unlike the
        ' next test.
        File.WriteAllBytes(fw, Image(128 * 20))
        Using drive As New StandIn(dir, "--modbus", ModbusPort, "--http", "0", "--can", "0")
            Reset(fw)
            Dim frm As New Mod_TCPForm
            frm.Show()
            frm.TCP_AddressIP.Text = "127.0.0.1"
            frm.TCP_Port.Text = ModbusPort
            ' File, connect, boot mode and start are clicked in the order a user follows.
            frm.FileSel.PerformClick()
            frm.Connect.PerformClick()
            frm.BootMode.PerformClick()
            frm.Start.PerformClick()
            Assert.True(WaitFor(Function() File.Exists(drive.Received), 20))
            Assert.Equal(File.ReadAllBytes(fw), File.ReadAllBytes(drive.Received))
            Assert.Contains("W 517 1", drive.Lines())
        End Using
    End Sub

    <Fact>
    Public Sub ModbusTcpUploadsPadTheLastBlockOfAnImageWithZeros()
        ' 50 and 100 bytes past a whole number of 128-byte blocks, to one drive and to the selected ones.
        For Each run As (Length As Integer, OneDrive As Boolean) In {(128 * 20 + 50, True), (128 * 20 + 100, True), (128 * 20 + 50, False)}
            Dim dir = NewFolder()
            Dim fw = Path.Combine(dir, "fw.bin")
            File.WriteAllBytes(fw, Image(run.Length))
            Using drive As New StandIn(dir, "--modbus", ModbusPort, "--http", "0", "--can", "0")
                Reset(fw)
                If run.OneDrive Then
                    Dim frm As New Mod_TCPForm
                    frm.Show()
                    frm.TCP_AddressIP.Text = "127.0.0.1"
                    frm.TCP_Port.Text = ModbusPort
                    frm.FileSel.PerformClick()
                    frm.Connect.PerformClick()
                    frm.BootMode.PerformClick()
                    frm.Start.PerformClick()
                Else
                    ' The third pass sends the same kind of image through Ind_EthForm's Modbus tab
                    ' instead of Mod_TCPForm.
                    Dim frm = EthForm(Function(f) f.ModbusTCPTabPage)
                    frm.FileSel.PerformClick()
                    frm.Start.PerformClick()
                End If
                Assert.True(WaitFor(Function() File.Exists(drive.Received), 20))
                Assert.Equal(File.ReadAllBytes(fw).Concat(New Byte(128 * 21 - run.Length - 1) {}), File.ReadAllBytes(drive.Received))
            End Using
            ' CloseAll runs after each pass, since every pass opens a new form, not only once in
            ' Dispose.
            CloseAll()
        Next
    End Sub

    <Fact>
    Public Sub IndEthFormUploadsTheFirmwareToTheSelectedDrives()
        Dim dir = NewFolder()
        Dim fw = Path.Combine(dir, "fw.bin")
        File.WriteAllBytes(fw, Image(128 * 20))
        Using drive As New StandIn(dir, "--modbus", ModbusPort, "--http", "0", "--can", "0")
            Reset(fw)
            Dim frm = EthForm(Function(f) f.ModbusTCPTabPage)
            ' First a range whose second drive does not answer, then the one drive again.
            frm.Last_IP.Text = "127.0.0.2"
            frm.ManualSelButton.PerformClick()
            frm.FileSel.PerformClick()
            frm.Start.PerformClick()
            ' The wait needs both results: the file on the first drive and "Device not connected"
            ' for the second.
            Assert.True(WaitFor(Function() File.Exists(drive.Received) AndAlso frm.TextBox.Text.Contains("Device not connected"), 30))
            ' Received is deleted so the second wait cannot be met by the first upload's file.
            File.Delete(drive.Received)
            frm.Last_IP.Text = "127.0.0.1"
            frm.ManualSelButton.PerformClick()
            frm.Start.PerformClick()
            Assert.True(WaitFor(Function() File.Exists(drive.Received), 30))
            Assert.Equal(File.ReadAllBytes(fw), File.ReadAllBytes(drive.Received))
        End Using
    End Sub

    <Fact>
    Public Sub IndEthFormDownloadsAParameterFileAndSavesItToFlash()
        Dim dir = NewFolder()
        Dim prm = Path.Combine(dir, "drive.prm")
        ' The file holds [PARAMETERS], then 513 lines P0..P512 as "Pi=(i*7+1);parameter i", for
        ' example "P2=15;parameter 2", then an [INFO] section.
        File.WriteAllLines(prm, {"[PARAMETERS]"}.Concat(Enumerable.Range(0, 513).Select(Function(i) "P" & i & "=" & (i * 7 + 1) & ";parameter " & i)).Concat({"[INFO]", "Model=X"}))
        Using drive As New StandIn(dir, "--modbus", ModbusPort, "--http", "0", "--can", "0")
            Reset(prm, prm)
            Dim frm = EthForm(Function(f) f.ModbusTCPTabPage)
            ' With SaveCheckBox on, each pass is expected to end with writes of 0 and then 1 to
            ' register 514, after the 513 parameter writes.
            frm.TransferTypeComboBox.SelectedItem = "Parameters"
            frm.SaveCheckBox.Checked = True
            ' First a range whose second drive does not answer, then the one drive again.
            frm.Last_IP.Text = "127.0.0.2"
            frm.ManualSelButton.PerformClick()
            frm.FileSel.PerformClick()
            frm.Start.PerformClick()
            ' Register writes have already reached .1 when .2 refuses the connection.
            Assert.True(WaitFor(Function() frm.TextBox.Text.Contains("Connection refused"), 30))
            frm.Last_IP.Text = "127.0.0.1"
            frm.ManualSelButton.PerformClick()
            frm.FileSel.PerformClick()
            frm.Start.PerformClick()
            ' Splitting on "Parameters Saved" gives 3 pieces once the phrase has appeared twice.
            Assert.True(WaitFor(Function() frm.TextBox.Text.Split({"Parameters Saved"}, StringSplitOptions.None).Length = 3, 30))
            Dim once = Enumerable.Range(0, 513).Select(Function(i) "W " & i & " " & (i * 7 + 1)).Concat({"W 514 0", "W 514 1"})
            ' Only "W " lines are compared, and their order is exact. The .1 drive gets the full
            ' sequence on both passes, and [INFO] lines produce no writes.
            Assert.Equal(once.Concat(once), drive.Lines().Where(Function(l) l.StartsWith("W ")))
        End Using
    End Sub

    <Fact>
    Public Sub IndEthFormRefusesAParameterFileForAFirmwareTransfer()
        Dim dir = NewFolder()
        Dim prm = Path.Combine(dir, "drive.prm")
        File.WriteAllText(prm, "P0=1")
        Reset(prm)
        Dim frm = EthForm(Function(f) f.ModbusTCPTabPage)
        frm.TransferTypeComboBox.SelectedItem = "Parameters"
        frm.FileSel.PerformClick()
        frm.TransferTypeComboBox.SelectedItem = "Firmware"
        frm.Start.PerformClick()
        Assert.True(WaitFor(Function() Messages.Contains("Non-Compliant File"), 5))
        Assert.False(frm.M_CONNECTED)
    End Sub

    <Fact>
    Public Sub IndEthFormSendsTheNetxZipOverHttpAndResetsTheDrive()
        ' The HTTP transfer uses the drive's port 80 (the address has no port).
        Dim dir = NewFolder()
        Dim zip = Path.Combine(dir, "netx.zip")
        File.WriteAllBytes(zip, Image(5000))
        ' HTTP is served on port 80 and Modbus is given port 0.
        Using drive As New StandIn(dir, "--modbus", "0", "--http", "80", "--can", "0")
            Reset(zip)
            Dim frm = EthForm(Function(f) f.HTTPTabPage)
            ' Transfer does not start before a file is chosen.
            frm.TransferZip.PerformClick()
            ' The timer staying off shows that no transfer began.
            Assert.False(frm.Transfer_Timer.Enabled)
            frm.HttpFileSel.PerformClick()
            frm.TransferZip.PerformClick()
            ' "Drive RESET" in the HTTP log marks the end of the job. The file must then be
            ' intact, and the status and device number must be shown.
            Assert.True(WaitFor(Function() frm.HttpTextBox.Text.Contains("Drive RESET"), 30))
            Assert.Equal(File.ReadAllBytes(zip), File.ReadAllBytes(drive.Received))
            Assert.Equal("IP:127.0.0.1 Transfer Status : OK", frm.StatusStripLabel.Text)
            Assert.Equal("517000000", frm.DevNoLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IndEthFormStopsAnHttpTransferAtANextAddressThatDoesNotAnswer()
        ' Loopback's broadcast address answers no ping and takes no connection, and nothing sent to it leaves this machine.
        Dim dir = NewFolder()
        Dim zip = Path.Combine(dir, "netx.zip")
        File.WriteAllBytes(zip, Image(5000))
        Using drive As New StandIn(dir, "--modbus", "0", "--http", "80", "--can", "0")
            Reset(zip)
            Dim frm = EthForm(Function(f) f.HTTPTabPage)
            ' Setting IPList after EthForm replaces the one-address range, so the job goes to .1
            ' and then to the broadcast address.
            IPList = {"127.0.0.1", "127.255.255.255"}
            frm.HttpFileSel.PerformClick()
            frm.TransferZip.PerformClick()
            Assert.True(WaitFor(Function() frm.StatusStripLabel.Text = "127.255.255.255 Unavailable", 60))
            Assert.Equal(File.ReadAllBytes(zip), File.ReadAllBytes(drive.Received))
            ' The first address still gets the whole zip, and "IP Unreachable" is the only message
            ' box.
            Assert.Equal({"IP Unreachable"}, Messages)
        End Using
    End Sub

    <Fact>
    Public Sub IndEthFormScanFindsTheLoopbackHostsWithNoMac()
        ' Reset gets no files, since a scan opens no file dialog.
        Reset()
        Dim frm As New Ind_EthForm
        frm.Show()
        ' The subnet ends with a dot, and the scan adds the host numbers to it.
        frm.SubNETval.Text = "127.0.0."
        frm.ScanButton.PerformClick()
        ' Hidden while the scan's worker thread shows its message box: Mono's drawing is not safe on two threads at once.
        frm.Hide()
        ' Rows can still arrive after "Scan Complete", so a second wait looks for the .1 row.
        Assert.True(WaitFor(Function() frm.StatusStripLabel.Text = "Scan Complete", 60))
        Dim row As DataGridViewRow = Nothing
        Assert.True(WaitFor(Function()
                                row = frm.IpAddressList.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = "127.0.0.1")
                                Return row IsNot Nothing
                            End Function, 10))
        ' The loopback host pings with "Success" and has an empty MAC column.
        Assert.Equal("Success", CStr(row.Cells(1).Value))
        Assert.Equal("", CStr(row.Cells(2).Value))
        ' The form is shown again before the row is selected. SelectButton copies the selected
        ' row's address into TCP_AddressIP.
        frm.Show()
        frm.IpAddressList.ClearSelection()
        row.Selected = True
        frm.SelectButton.PerformClick()
        Assert.Equal("127.0.0.1", frm.TCP_AddressIP.Text)
    End Sub

    <Fact>
    Public Sub ScansReachHost254AndIgnoreAScanClickWhileOneRuns()
        Reset()
        Dim scanner As New IPScanner
        scanner.Show()
        scanner.SubNETval.Text = "127.0.0."
        scanner.ScanButton.PerformClick()
        ' The second click comes while the first scan runs and must not start another.
        scanner.ScanButton.PerformClick()
        ' A subnet typed while a scan runs is for the next scan.
        scanner.SubNETval.Text = "127.0.1."
        ' One scan at a time, its window hidden while its worker thread shows the message box, as in the test above.
        scanner.Hide()
        ' IPScanner's scan ends with a "Scan completed" message box.
        Assert.True(WaitFor(Function() Messages.Contains("Scan completed"), 60))
        Dim eth As New Ind_EthForm
        eth.Show()
        eth.SubNETval.Text = "127.0.0."
        eth.ScanButton.PerformClick()
        eth.ScanButton.PerformClick()
        eth.SubNETval.Text = "127.0.1."
        eth.Hide()
        ' Ind_EthForm's scan adds the second "Scan completed".
        Assert.True(WaitFor(Function() Messages.Where(Function(m) m = "Scan completed").Count() = 2, 60))
        For Each grid In {scanner.IpAddressList, eth.IpAddressList}
            ' Both grids must reach host .254, the last one, and hold no 127.0.1 row, so the
            ' subnet typed mid-scan was not scanned.
            Assert.True(WaitFor(Function() grid.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(0).Value) = "127.0.0.254"), 10))
            Assert.DoesNotContain(grid.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) Like "127.0.1.*")
        Next
    End Sub

    ''' <summary>The serial Upload window on the given port with the firmware file chosen.</summary>
    Private Shared Function UploadForm(fw As String, port As String) As Upload
        ' The pty path would not be among the listed ports, so it is added as an item before it is
        ' selected.
        Reset(fw)
        Dim frm As New Upload
        frm.Show()
        frm.M_PortComboBox.Items.Add(port)
        frm.M_PortComboBox.SelectedItem = port
        frm.FileSel.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub UploadSendsTheFirmwareThroughTheSerialBootloader()
        Dim dir = NewFolder()
        Dim fw = Path.Combine(dir, "fw.bin")
        ' 256 * 6 = 1536 bytes is six whole 256-byte blocks, so no padding is expected.
        File.WriteAllBytes(fw, Image(256 * 6))
        Dim pc = Path.Combine(dir, "ttyPC"), dev = Path.Combine(dir, "ttyDrive")
        ' The pty pair links pc, used by the form, and dev, used by the drive side. Its process is
        ' killed in Finally, even when an assert throws.
        Dim socat = StandIn.PtyPair(pc, dev, 10)
        Try
            Using drive As New StandIn(dir, "--modbus", "0", "--http", "0", "--can", "0", "--serial", dev)
                Dim frm = UploadForm(fw, pc)
                frm.BootMode.PerformClick()
                frm.Start.PerformClick()
                Assert.True(WaitFor(Function() Messages.Contains("Application programmed"), 30), frm.TextBox.Text & String.Join(",", Messages) & String.Join(",", drive.Lines()))
                Assert.Equal(File.ReadAllBytes(fw), File.ReadAllBytes(drive.Received))
                Assert.Contains("W 517 1", drive.Lines())
            End Using
        Finally
            socat.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub UploadReportsABootloaderSwitchTheDriveRefusesAndHandlesEveryLineOfARead()
        ' The test answers as the drive on the pty.
        Dim dir = NewFolder()
        Dim fw = Path.Combine(dir, "fw.bin")
        File.WriteAllBytes(fw, Image(256))
        Dim pc = Path.Combine(dir, "ttyPC"), dev = Path.Combine(dir, "ttyDrive")
        Dim socat = StandIn.PtyPair(pc, dev, 10)
        Try
            ' The test reads and writes dev itself, each stream with a one-byte buffer.
            Using fromPc As New FileStream(dev, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
                  toPc As New FileStream(dev, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                Dim frm = UploadForm(fw, pc)
                ' The write of the 11 registers from 517 (31 bytes) gets the exception reply illegal data address (CRC low byte first).
                Dim refuse = Task.Run(Sub()
                                          ' 31 bytes = address 1 + function 1 + start 2 + count 2
                                          ' + byte count 1 + 22 data + CRC 2. The loop repeats
                                          ' because Read may return fewer bytes than asked.
                                          Dim request(30) As Byte, got As Integer
                                          While got < request.Length
                                              got += fromPc.Read(request, got, request.Length - got)
                                          End While
                                          ' &H90 is Modbus function 16, write multiple registers,
                                          ' with the exception bit &H80 set. It is followed by
                                          ' code 2 and the two CRC bytes.
                                          toPc.Write({&HF7, &H90, 2, &H2D, &HF3}, 0, 5)
                                          toPc.Flush()
                                      End Sub)
                frm.BootMode.PerformClick()
                Assert.True(refuse.Wait(5000))
                ' The refusal must reach the log as exception code 2, not as a ready bootloader.
                Assert.DoesNotContain("Bootloader is ready", frm.TextBox.Text)
                Assert.Contains("exception code 2", frm.TextBox.Text)
                ' The first line is as long as the text after it.
                frm.Start.PerformClick()
                Dim lines = Text.Encoding.ASCII.GetBytes("Programming FLASH... done" & vbCrLf & "Application programmed" & vbCrLf)
                ' Both lines go out in one write, so one read can carry both. "Application
                ' programmed" must still be seen though another line comes before it.
                toPc.Write(lines, 0, lines.Length)
                toPc.Flush()
                Assert.True(WaitFor(Function() Messages.Contains("Application programmed"), 10), frm.TextBox.Text)
            End Using
        Finally
            socat.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub UploadPadsTheLastBlockOfAnImageWithZeros()
        ' 100 bytes past a whole number of 256-byte blocks.
        Dim dir = NewFolder()
        Dim fw = Path.Combine(dir, "fw.bin")
        ' 256 * 6 + 100 = 1636 bytes rounds up to 7 blocks = 1792. That adds 156 zeros, and New
        ' Byte(155) has 156 elements.
        File.WriteAllBytes(fw, Image(256 * 6 + 100))
        Dim pc = Path.Combine(dir, "ttyPC"), dev = Path.Combine(dir, "ttyDrive")
        Dim socat = StandIn.PtyPair(pc, dev, 10)
        Try
            Using drive As New StandIn(dir, "--modbus", "0", "--http", "0", "--can", "0", "--serial", dev)
                Dim frm = UploadForm(fw, pc)
                frm.BootMode.PerformClick()
                frm.Start.PerformClick()
                Assert.True(WaitFor(Function() Messages.Contains("Application programmed"), 30))
                Assert.Equal(File.ReadAllBytes(fw).Concat(New Byte(155) {}), File.ReadAllBytes(drive.Received))
            End Using
        Finally
            socat.Kill()
        End Try
    End Sub
End Class
