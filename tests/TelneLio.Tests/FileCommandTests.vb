Imports System.IO
Imports System.Threading
Imports TelneLio
Imports TelneLio.FunctionsAndVariable

''' <summary>
''' Save to flash, the .prm files (save, load, offline reader, export), the drive commands, the PDO mapping editors
''' and the firmware upgrade, against build/DriveStandIn.exe. Each test runs on a thread of its own
''' with that thread's default MainForm, connected over Modbus TCP as a user connects it; its dialogs are answered
''' from the queues below.
''' </summary>
Public Class FileCommandTests

    ''' <summary>
    ''' Save to flash follows register 667 to 512; the saved file loads the same values back; Load_Parameter sends
    ''' the file's sections where it is told.
    ''' </summary>
    <Fact>
    Public Sub FlashAndAFileSavedAndLoadedAgainRestoreTheRegisters()
        OnUiThread(28030, "517000000", {"5=1234", "130=42", "200=40000", "400=777", "511=9"},
                   Sub(main, drive, folder)
                       main.SaveButton.PerformClick()
                       SaveWindow.SaveToEEPROMButton.PerformClick()
                       Assert.True(WaitFor(Function() SaveWindow.SaveDataLabel.Text = "Parameters Saved", 8))
                       Assert.Equal({"W 514 0", "W 514 1"}, drive.Lines().Where(Function(l) l.StartsWith("W 514")))

                       Dim prm = Path.Combine(folder, "drive.prm")
                       Files.Enqueue(prm)
                       SaveWindow.SavetoFileButton.PerformClick()
                       Dim lines = File.ReadAllLines(prm)
                       Assert.Equal(516, lines.Length)
                       Assert.Equal({"5=1234 ;", "130=42 ;", "200=40000 ;", "400=777 ;", "511=9 ;"}, {lines(6), lines(131), lines(201), lines(401), lines(512)})
                       Assert.Equal({"[INFO]", "Firmware=1.00.0", "Product Code=517000000"}, lines.Skip(513))

                       WriteSingleRegister(5, 1, main)
                       WriteSingleRegister(400, 2, main)
                       Assert.True(WaitFor(Function() drive.Lines().Contains("W 400 2"), 3))
                       Dim before = drive.Lines().Count
                       Files.Enqueue(prm)
                       SaveWindow.LoadfromFileButton.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Count >= before + 512, 5))
                       ' Axis 1, axis 2, then the generic block, each from its own section of the file.
                       Dim expected = Enumerable.Range(128, 384).Concat(Enumerable.Range(0, 128)).Select(Function(r) "W " & r & " " & lines(r + 1).Split("="c, " "c)(1))
                       Assert.Equal(expected, drive.Lines().Skip(before).Where(Function(l) l.StartsWith("W ")).Take(512))
                       Assert.Contains("W 5 1234", expected)

                       ' One poll loop goes on afterwards, at the interval set (no second form polls in between).
                       main.ModbusTextBox.Clear()
                       Pump(2500)
                       Dim cycles = main.ModbusTextBox.Lines.Where(Function(l) l.StartsWith("[Main Cicle Time:")).Skip(1).Select(Function(l) CInt(l.Split(" "c)(3))).ToList()
                       Assert.True(cycles.Count >= 4)
                       Assert.All(cycles, Sub(ms) Assert.InRange(ms, 250, 999))

                       ' Load_Parameter's destinations: the file's axis 2 to axis 1 and back, the generic block left alone.
                       Dim cross = Path.Combine(folder, "cross.prm")
                       File.WriteAllLines(cross, {"[PARAMETERS]"}.Concat(Enumerable.Range(0, 512).Select(Function(r) r & "=" & (r + 1000) & " ;")).Concat({"[INFO]", "Firmware=0", "Product Code=0"}))
                       Destinations = {1, 0, 0}
                       before = drive.Lines().Count
                       Files.Enqueue(cross)
                       SaveWindow.LoadfromFileButton.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Count >= before + 384, 5))
                       Pump(300)
                       Dim written = drive.Lines().Skip(before).Where(Function(l) l.StartsWith("W ")).ToList()
                       Assert.Equal(Enumerable.Range(128, 192).Select(Function(r) "W " & r & " " & (r + 192 + 1000)).Concat(
                                    Enumerable.Range(320, 192).Select(Function(r) "W " & r & " " & (r - 192 + 1000))), written.Where(Function(l) CInt(l.Split(" "c)(1)) < 512))
                       SaveWindow.SavingsCloseButton.PerformClick()
                   End Sub)
    End Sub

    ''' <summary>Saving over an existing file while the template is missing from the working folder leaves that file as it was.</summary>
    <Fact>
    Public Sub SavingOverAFileWithoutTheTemplateKeepsThatFile()
        OnUiThread(28037, "517000000", {},
                   Sub(main, drive, folder)
                       File.Delete(Path.Combine(folder, "WELVINIAParameterFileModel.prm"))
                       Dim prm = Path.Combine(folder, "drive.prm")
                       File.WriteAllText(prm, "[PARAMETERS]" & vbLf & "0=7 ;" & vbLf)
                       ' A window of its own: the program's one ends with this test's thread.
                       Dim save As New Savings()
                       save.Show()
                       Files.Enqueue(prm)
                       ' Replacing the file is asked no more: the answer is Yes.
                       save.SavetoFileDialog.OverwritePrompt = False
                       Try
                           save.SavetoFileButton.PerformClick()
                       Catch ex As IOException
                           ' The template is not there to copy.
                       End Try
                       Assert.Equal("[PARAMETERS]" & vbLf & "0=7 ;" & vbLf, File.ReadAllText(prm))
                       save.Close()
                   End Sub)
    End Sub

    ''' <summary>
    ''' The offline reader: a cancelled dialog leaves the program as it was; a file saved by Savings (dotted firmware)
    ''' fills the pages read-only without admin rights, and the grid is exported.
    ''' </summary>
    <Fact>
    Public Sub OfflineReaderShowsASavedFileAndExportsIt()
        OnUiThread(0, "", {},
                   Sub(main, drive, folder)
                       main.PRMOfflineReader.PerformClick()
                       Assert.False(OfflineActive)

                       Dim prm = Path.Combine(folder, "saved.prm")
                       File.WriteAllLines(prm, {"[PARAMETERS]"}.Concat(Enumerable.Range(0, 512).Select(Function(r) r & "=" & If(r = 5, 1234, If(r = 162, 500, 0)) & " ;")).Concat({"[INFO]", "Firmware=1.02.3", "Product Code=517000000"}))
                       Files.Enqueue(prm)
                       main.PRMOfflineReader.PerformClick()
                       Assert.True(OfflineActive)
                       Assert.Equal("Offline parameter file Mode", main.ConnStatusLabel.Text)
                       Assert.Equal(1023UI, Firmware_Ver)
                       Assert.Equal({1234, 500}, {Generic_Parameters(5), Axis1_Parameters(34)})
                       main.WELVINIA550TreeView.SelectedNode = main.WELVINIA550TreeView.Nodes.Find("M_Param1", True)(0)
                       Pump(300)
                       Assert.Equal("500", AX1UserParam.ErrWindowAX1.Text)

                       Dim reader = Application.OpenForms.OfType(Of OfflinePRMReader)().Last()
                       Assert.Equal("1234", CStr(reader.PRMMetroGrid.Rows(5).Cells(1).Value).Trim())
                       Dim export = Path.Combine(folder, "export.prm")
                       Files.Enqueue(export)
                       reader.ExportButton.PerformClick()
                       Dim lines = File.ReadAllLines(export)
                       Assert.Equal(512, lines.Length)
                       Assert.Equal("5 = " & "1234".PadRight(30) & "; ", lines(5))
                       reader.Close()
                       main.DisconnectButton.PerformClick()
                       Assert.False(OfflineActive)
                   End Sub)
    End Sub

    ''' <summary>
    ''' The offline reader takes a line with tabs around its separators and a line without a description; the
    ''' export writes both as the reader writes any line.
    ''' </summary>
    <Fact>
    Public Sub OfflineReaderTakesTabbedLinesAndLinesWithoutDescription()
        OnUiThread(0, "", {},
                   Sub(main, drive, folder)
                       Dim prm = Path.Combine(folder, "edited.prm")
                       File.WriteAllLines(prm, {"[PARAMETERS]"}.Concat(Enumerable.Range(0, 512).Select(Function(r) If(r = 5, "5" & vbTab & "=" & vbTab & "1234" & vbTab & ";" & vbTab & "Motor Speed", If(r = 6, "6=77", r & "=0 ;"))).Concat({"[INFO]", "Firmware=1.02.3", "Product Code=517000000"})))
                       Files.Enqueue(prm)
                       main.PRMOfflineReader.PerformClick()
                       Dim reader = Application.OpenForms.OfType(Of OfflinePRMReader)().Last()
                       Assert.Equal({"5", "1234", "Motor Speed"}, reader.PRMMetroGrid.Rows(5).Cells.Cast(Of DataGridViewCell).Take(3).Select(Function(c) CStr(c.Value)))
                       Dim export = Path.Combine(folder, "export.prm")
                       Files.Enqueue(export)
                       reader.ExportButton.PerformClick()
                       Dim lines = File.ReadAllLines(export)
                       Assert.Equal({"5 = " & "1234".PadRight(30) & "; MotorSpeed", "6 = " & "77".PadRight(30) & "; "}, {lines(5), lines(6)})
                       reader.Close()
                   End Sub)
    End Sub

    ''' <summary>Stop axes, start bootloader and reset each write their register; restore defaults stays locked.</summary>
    <Fact>
    Public Sub DriveCommandsWriteTheirRegisters()
        OnUiThread(28032, "517000000", {},
                   Sub(main, drive, folder)
                       main.StopAxisButton.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Contains("W 596 0"), 3))
                       Assert.Contains("W 546 0", drive.Lines())

                       Assert.False(main.RestoreDefaultParametersToolStripMenuItem.Enabled)
                       main.RestoreDefaultParametersToolStripMenuItem.PerformClick()

                       main.StartBootloaderStripMenuItem.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Contains("W 517 1"), 3))
                       main.ResetDriveStripMenuItem.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Contains("W 516 1"), 3))
                       Assert.False(ModbusRTU.m_CONNECTED)
                       Assert.Contains("Drive RESET", Messages)
                       Assert.DoesNotContain(drive.Lines(), Function(l) l.StartsWith("W 515 "))
                   End Sub)
    End Sub

    ''' <summary>A single-axis drive has no axis 2 control word: stop axes writes only 546, not register 6.</summary>
    <Fact>
    Public Sub StopAxesOnASingleAxisDriveLeavesTheParameters()
        OnUiThread(28033, "33620483", {"6=77"},
                   Sub(main, drive, folder)
                       Dim before = drive.Lines().Count
                       main.StopAxisButton.PerformClick()
                       Assert.True(WaitFor(Function() drive.Lines().Contains("W 546 0"), 3))
                       Pump(300)
                       Assert.Equal({"W 546 0"}, drive.Lines().Skip(before))
                   End Sub)
    End Sub

    ''' <summary>The CANopen editor: axis 1 loaded, one entry removed and one added; axis 2 reset to its defaults with a TPDO entry.</summary>
    <Fact>
    Public Sub CanopenPdoEditorAppliesBothAxes()
        OnUiThread(28034, "517000000", {"270=2", "272=8208", "273=24640", "274=8", "275=24672"},
                   Sub(main, drive, folder)
                       main.RealTime_Charts.SelectedTab = main.CanOpenTabPage
                       Pump(200)
                       Assert.Equal({"0x6040", "0x20", "0x10"}, main.AX1RPDO1ListView.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
                       main.RPDO1AX1RemoveButton.PerformClick()
                       Entries.Enqueue({"6060", "0", "8"})
                       main.RPDO2AX1ApplyButton.PerformClick()
                       Dim block = Applied(drive, 264, main.COAX1_ApplyButton)
                       Assert.Equal({1, 1, 8208, 24640, 8, 24672}, {block(6), block(7), block(8), block(9), block(16), block(17)})

                       main.CanOpenTab.SelectedTab = main.CanOpenAX2TabPage
                       main.AX2TabControl.SelectedTab = main.MetroTabPage4
                       main.COAX2_ResetButton.PerformClick()
                       main.AX2TPDO1EnCheckBox.Checked = True
                       Entries.Enqueue({"6041", "0", "10"})
                       main.TPDO1AX2ApplyButton.PerformClick()
                       block = Applied(drive, 456, main.COAX2_ApplyButton)
                       Assert.Equal({&H200, &H8000, &H300, &H8000, &H180, 0, &H280, &H8000, 0, 1, &H10, &H6041},
                                    {block(0), block(1), block(2), block(3), block(24), block(25), block(26), block(27), block(6), block(34), block(36), block(37)})
                   End Sub)
    End Sub

    ''' <summary>The EtherCAT Apply reads its lists by row and hex: 0x60FF / 0x1 / 0x20 is 0x60FF and 0x0120.</summary>
    <Fact>
    Public Sub EthercatPdoApplyEncodesTheHexEntries()
        OnUiThread(28035, "33620483", {"270=1", "272=8208", "273=24640"},
                   Sub(main, drive, folder)
                       main.RealTime_Charts.SelectedTab = main.EtherCATTabPage
                       Pump(200)
                       Assert.Equal(1, main.EthAX1RPDO1ListView.Items.Count)
                       Entries.Enqueue({"60FF", "1", "20"})
                       main.EthRPDO1AX1ApplyButton.PerformClick()
                       Dim block = Applied(drive, 264, main.ECAX1_ApplyButton)
                       Assert.Equal({2, &H2010, &H6040, &H120, &H60FF}, {block(6), block(8), block(9), block(10), block(11)})

                       main.ECAX1_ResetButton.PerformClick()
                       block = Applied(drive, 264, main.ECAX1_ApplyButton)
                       Assert.Equal({0, 0, 0, 0}, {block(6), block(7), block(34), block(35)})
                   End Sub)
    End Sub

    ''' <summary>The Upgrade button disconnects and starts FW_Uploader.exe LOAD from the program's folder.</summary>
    <Fact>
    Public Sub UpgradeDisconnectsAndStartsTheUploader()
        OnUiThread(28036, "517000000", {},
                   Sub(main, drive, folder)
                       Dim before = Uploaders()
                       Directory.SetCurrentDirectory(Path.GetDirectoryName(drive.Exe))
                       Try
                           main.UpgradeButton.PerformClick()
                       Finally
                           Directory.SetCurrentDirectory(folder)
                       End Try
                       Assert.False(ModbusRTU.m_CONNECTED)
                       Dim started As New List(Of Integer)
                       Assert.True(SpinWait.SpinUntil(Function()
                                                          started = Uploaders().Except(before).ToList()
                                                          Return started.Count = 1
                                                      End Function, 5000))
                       Process.GetProcessById(started(0)).Kill()
                   End Sub)
    End Sub

    ' ---------------------------------------------------------------------------------------------

    ''' <summary>Paths for the next file dialogs (none left: Cancel), entries for PDO_Mapping, Load_Parameter's choices.</summary>
    Private Shared ReadOnly Files As New Queue(Of String)
    Private Shared ReadOnly Entries As New Queue(Of String())
    Private Shared Destinations As Integer() = {0, 1, 2}
    Private Shared ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' On a thread of its own, in a folder of its own: starts the stand-in (unless port is 0), shows MainForm,
    ''' connects by TCP, runs the test, disconnects.
    ''' </summary>
    Private Shared Sub OnUiThread(port As Integer, product As String, presets As String(), test As Action(Of MainForm, StandIn, String))
        Dim folder = Path.Combine(Path.GetTempPath(), "TelneLio.Files." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Admin.txt"), Path.Combine(folder, "Admin.txt"))
        ProgramDb.Use()
        Files.Clear()
        Entries.Clear()
        Messages.Clear()
        Destinations = {0, 1, 2}
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WELVINIAParameterFileModel.prm"), Path.Combine(folder, "WELVINIAParameterFileModel.prm"))
        Dim drive = If(port = 0, Nothing, New StandIn(folder, {"--http", "0", "--can", "0", "--modbus", port.ToString(), "--product", product}.Concat(presets.SelectMany(Function(p) {"--set", p})).ToArray()))
        Try
            OnSta(
                Sub()
                    Dim before = Directory.GetCurrentDirectory()
                    Directory.SetCurrentDirectory(folder)
                    Dim answer As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                    AddHandler answer.Tick, AddressOf Answer_Tick
                    Dim main As MainForm = Global.TelneLio.My.MyProject.Forms.MainForm
                    Try
                        main.Show()
                        Application.DoEvents()
                        If port <> 0 Then
                            ConnPar.TCPCheckBox.Checked = True
                            ConnPar.M_AddressIPTextBox.Text = "127.0.0.1"
                            ConnPar.M_PortTextBox.Text = port.ToString()
                            ConnPar.M_AddressTextBox2.Text = "1"
                            ConnPar.M_TimeoutTextBox2.Text = "1000"
                            ConnPar.TCPMainTimer_TextBox.Text = "300"
                            main.ConnectButton.PerformClick()
                            Assert.True(ModbusRTU.m_CONNECTED)
                        End If
                        test(main, drive, folder)
                    Finally
                        If ModbusRTU.m_CONNECTED Or OfflineActive Then main.DisconnectButton.PerformClick()
                        answer.Dispose()
                        main.Close()
                        Directory.SetCurrentDirectory(before)
                    End Try
                End Sub)
        Finally
            If drive IsNot Nothing Then drive.Dispose()
            Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>Answers the modal windows as a user does: file dialogs, message boxes (Yes where asked), the two dialogs.</summary>
    Private Shared Sub Answer_Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind = f.GetType().FullName
            If kind.EndsWith("DialogForm") Then
                If Files.Count = 0 Then
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Files.Dequeue()
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                End If
            ElseIf kind.Contains("MessageBox") Then
                Messages.Add(MessageText(f))
                Dim yes = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                If yes IsNot Nothing Then yes.PerformClick() Else f.Close()
            ElseIf TypeOf f Is Load_Parameter AndAlso f.Modal Then
                Dim lp = DirectCast(f, Load_Parameter)
                lp.FileAx1ComboBox.SelectedIndex = Destinations(0)
                lp.FileAx2ComboBox.SelectedIndex = Destinations(1)
                lp.FileGenericComboBox.SelectedIndex = Destinations(2)
                lp.LPOkButton.PerformClick()
            ElseIf TypeOf f Is PDO_Mapping AndAlso f.Modal AndAlso Entries.Count > 0 Then
                Dim pdo = DirectCast(f, PDO_Mapping)
                Dim entry = Entries.Dequeue()
                pdo.M_PDOIndex.Text = entry(0)
                pdo.M_PDOSubIndex.Text = entry(1)
                pdo.M_PDOSize.Text = entry(2)
                pdo.M_PDOOk_Button.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Clicks an Apply button; the 52 registers of the PDO block it writes at start, from the stand-in's W lines.</summary>
    Private Shared Function Applied(drive As StandIn, start As Integer, apply As Button) As Integer()
        Dim from = drive.Lines().Count
        apply.PerformClick()
        Assert.True(WaitFor(Function() drive.Lines().Skip(from).Any(Function(l) l.StartsWith("W " & (start + 51) & " ")), 3))
        Dim w = drive.Lines().Skip(from).SkipWhile(Function(l) Not l.StartsWith("W " & start & " ")).Take(52).ToList()
        Assert.Equal(Enumerable.Range(start, 52), w.Select(Function(l) CInt(l.Split(" "c)(1))))
        Return w.Select(Function(l) CInt(l.Split(" "c)(2))).ToArray()
    End Function

    ''' <summary>Process ids of the running FW_Uploader.exe LOAD processes.</summary>
    Private Shared Function Uploaders() As List(Of Integer)
        Dim found As New List(Of Integer)
        For Each proc As String In Directory.GetDirectories("/proc")
            Dim pid As Integer
            If Integer.TryParse(Path.GetFileName(proc), pid) Then
                Try
                    If File.ReadAllText(Path.Combine(proc, "cmdline")).Contains("FW_Uploader.exe" & vbNullChar & "LOAD") Then found.Add(pid)
                Catch ex As IOException
                End Try
            End If
        Next
        Return found
    End Function

End Class
