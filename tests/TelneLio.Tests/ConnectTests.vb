Imports System.IO
Imports System.Threading
Imports TelneLio
Imports TelneLio.FunctionsAndVariable

''' <summary>
''' Connect, identify, poll and disconnect over Modbus TCP, Modbus RTU and CANopen, the Devices
''' window, Login and About, against build/DriveStandIn.exe. Each test runs on a thread of its own
''' with that thread's default MainForm, as ChartScopeTests does.
''' </summary>
Public Class ConnectTests

    <Fact>
    Public Sub ModbusTcpReadsTheIdentityAndPollsFaultsAndStates()
        OnUiThread(Sub(main, folder)
                       ' Axis 1 faults bits 0 and 2, axis 2 bit 1; mode 3; NMT state 5.
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25121", "--set", "669=5", "--set", "719=2", "--set", "670=3", "--set", "706=5")
                           ConnPar.TCPMainTimer_TextBox.Text = "100"
                           ConnectTcp(main, 25121)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.Equal({"1.00.0", "1", "517000000", "1", "1"}, {m_Details.FirmwareVersionTextBox.Text, m_Details.VendorIDTextBox.Text,
                                        m_Details.ProductCodeTextBox.Text, m_Details.RevNoTextBox.Text, m_Details.SerialNoTextBox.Text})
                           Assert.True(main.WELVINIA550TreeView.Visible)
                           Assert.Equal("WELVINIA/550", main.WELVINIA550TreeView.Nodes(0).Text)

                           main.WELVINIA550TreeView.SelectedNode = main.WELVINIA550TreeView.Nodes.Find("WELVINIAInformation", True)(0)
                           Assert.Equal({"1.00.0", "517000000", "1"}, {Info.InfoLabel1.Text, Info.InfoLabel3.Text, Info.InfoLabel5.Text})

                           Assert.True(WaitFor(Function() main.Axis2StatusLabel.Text.StartsWith("[1/1] Fault bit 1"), 5))
                           Assert.StartsWith("[1/2] Fault bit 0", main.Axis1StatusLabel.Text)
                           Assert.Equal("3", main.AX1CMMetroTextBox.Text)
                           Assert.Equal("0x5 - Operational", main.AX1StatusMetroTextBox.Text)
                           Assert.Contains("[Main Cicle Time:", main.ModbusTextBox.Text)

                           ' At 100 ms a poll, the text turns to the next fault after about two seconds, not every poll.
                           Dim shown As New List(Of String)
                           For i = 1 To 40
                               Pump(100)
                               If shown.LastOrDefault() <> main.Axis1StatusLabel.Text Then shown.Add(main.Axis1StatusLabel.Text)
                           Next
                           Assert.InRange(shown.Count, 1, 3)

                           main.DisconnectButton.PerformClick()
                           Assert.False(ModbusRTU.m_CONNECTED)
                           Assert.False(main.WELVINIA550TreeView.Visible)
                           Assert.Contains("Device DISCONNECTED", main.ModbusTextBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The rotary check joins each ratio's two words with the high word on top: ratio B and the output ratio
    ''' 6553600 / 65536 (high words 100 and 1) equal the 1500 electrical cycles times 4 over 60.
    ''' </summary>
    <Fact>
    Public Sub ModbusTcpConnectLoadsRatiosWhoseHighWordsTheRotaryCheckJoins()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25161", "--set", "148=1500",
                                                  "--set", "237=100", "--set", "239=1", "--set", "241=100", "--set", "243=1")
                           ConnectTcp(main, 25161)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.True(Axis1Loops.RotaryLinear_Measures())
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive stops answering while a control loops page runs a current loop test: its refresh, Ctrl+U and
    ''' showing it again each end on the failed read (logged) and the program goes on; the test's stop, whose write
    ''' now fails on the broken link, says so.
    ''' </summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringLeavesTheControlLoopsPageRunning()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25162")
                           ConnectTcp(main, 25162)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Type = 1
                           Dim loops As New Control_Loops()
                           main.ShowFormInPanel(loops, main.SplitContainer1.Panel2)
                           loops.CurrentLoop_Start.PerformClick()
                           drive.Dispose()

                           loops.CurrentLoop_RefreshButton.PerformClick()
                           Handler(loops, "CtrlU_KeyDown", New KeyEventArgs(Keys.Control Or Keys.U))
                           loops.Visible = False
                           loops.Visible = True
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                           ' The stop's write fails at once on the broken link, not for want of a reply.
                           Dim logged = main.ModbusTextBox.Text
                           loops.Stop_loop()
                           Assert.NotEmpty(main.ModbusTextBox.Text.Substring(logged.Length).Trim())
                       End Using
                   End Sub)
    End Sub

    ''' <summary>The drive stops answering, then an inputs page is opened: the failed read ends the load and the page shows.</summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringLeavesTheInputsPageOpening()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25163")
                           ConnectTcp(main, 25163)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           drive.Dispose()

                           Type = 1
                           Dim page As New Inputs()
                           main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                           Assert.True(page.Visible)
                           Assert.Equal("Axis #1 Inputs", page.InputsGroupBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive stops answering as a current loop test ends: the stop write and its retry fail and are logged, the
    ''' test's mode is cleared and the poll timer runs again.
    ''' </summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringAsALoopTestStopsLeavesThePollRunning()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25171")
                           ConnectTcp(main, 25171)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Type = 1
                           Dim loops As New Control_Loops()
                           main.ShowFormInPanel(loops, main.SplitContainer1.Panel2)
                           loops.CurrentLoop_Start.PerformClick()
                           drive.Dispose()

                           loops.Stop_loop()
                           Assert.Equal(0, loops.mMode)
                           Assert.True(main.Timer.Enabled)
                           Assert.Contains("WARNING !!!!!!! No Response from Modbus Slave", main.ModbusTextBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive answers after the timeout while a control loops page loads: the reads fail (logged), and once it
    ''' answers in time Enter in a gain editor writes the gain.
    ''' </summary>
    <Fact>
    Public Sub ADriveSlowToAnswerWhileTheControlLoopsPageLoadsLeavesItsEditorsWriting()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25172")
                           ConnectTcp(main, 25172)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           ' A timeout of 0 ms: every reply comes too late.
                           Dim timeout = ModbusRTU.m_srv.ConnectionTimeout
                           ModbusRTU.m_srv.ConnectionTimeout = 0
                           Type = 1
                           Dim loops As New Control_Loops()
                           main.ShowFormInPanel(loops, main.SplitContainer1.Panel2)
                           ModbusRTU.m_srv.ConnectionTimeout = timeout

                           loops.CurrentLoop_Kp.Text = "130"
                           loops.CurrentLoop_Kp.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(loops.CurrentLoop_Kp, {New KeyEventArgs(Keys.Enter)})
                           Assert.True(SpinWait.SpinUntil(Function() drive.Lines().Contains("W 134 130"), 3000))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive stops answering while a Run page is shown: showing it again, Ctrl+U, opening another Run page and
    ''' the Disable, Fault reset, Halt and jog release tiles each end on the failed read (logged) and the program
    ''' goes on.
    ''' </summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringLeavesTheRunPageRunning()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25173")
                           ConnectTcp(main, 25173)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Type = 1
                           Dim run As New Run()
                           main.ShowFormInPanel(run, main.SplitContainer1.Panel2)
                           drive.Dispose()

                           run.Visible = False
                           run.Visible = True
                           Handler(run, "CtrlU_KeyDown", New KeyEventArgs(Keys.Control Or Keys.U))
                           main.ShowFormInPanel(New Run(), main.SplitContainer1.Panel2)
                           main.ShowFormInPanel(run, main.SplitContainer1.Panel2)
                           run.DisableTile.PerformClick()
                           run.FaultResetTile.PerformClick()
                           run.HaltTile.PerformClick()
                           Handler(run, "PositiveJogTile_NotClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                           Handler(run, "NegativeJogTile_NotClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive stops answering: the main window's Stop Axes, its CANopen PDO tab and that tab's Apply each end on
    ''' the failed read (logged) and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringLeavesStopAxesAndTheCanopenPdoTabRunning()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25175")
                           ConnectTcp(main, 25175)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           drive.Dispose()

                           main.StopAxisButton.PerformClick()
                           main.RealTime_Charts.SelectedTab = main.CanOpenTabPage
                           main.COAX1_ApplyButton.PerformClick()
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>The same for the EtherCAT PDO tab and its Apply, on a Duet AD EtherCAT.</summary>
    <Fact>
    Public Sub ADriveThatStopsAnsweringLeavesTheEthercatPdoTabRunning()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25176", "--product", "33620483")
                           ConnectTcp(main, 25176)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           drive.Dispose()

                           main.RealTime_Charts.SelectedTab = main.EtherCATTabPage
                           main.ECAX1_ApplyButton.PerformClick()
                           Assert.True(ModbusRTU.m_CONNECTED)
                           Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Restoring the defaults, answered Yes, once the drive has stopped answering: the failed read ends it, logged,
    ''' and no success is told.
    ''' </summary>
    <Fact>
    Public Sub RestoringDefaultsOnADriveThatStopsAnsweringTellsNoSuccess()
        OnUiThread(Sub(main, folder)
                       Dim drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25174")
                       Try
                           ConnectTcp(main, 25174)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           drive.Dispose()
                           Yes = True
                           Restore_Default_Parameters()
                           Assert.Contains("Are you sure to Restore to Default?", Messages)
                           Assert.DoesNotContain("Default parameters loaded", Messages)
                           Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                       Finally
                           Yes = False
                           drive.Dispose()
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub ModbusRtuOnAPtyPairFindsADuetWithItsSto()
        OnUiThread(Sub(main, folder)
                       Dim pc = Path.Combine(folder, "ttyPC"), dev = Path.Combine(folder, "ttyDrive")
                       Dim socat = StandIn.PtyPair(pc, dev, 5)
                       Try
                           Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "0", "--serial", dev, "--product", "33620481", "--set", "668=16384")
                               ConnPar.RTUCheckBox.Checked = True
                               ConnPar.M_PortComboBox1.Items.Add(pc)
                               ConnPar.M_PortComboBox1.SelectedItem = pc
                               ConnPar.MainTimer_TextBox.Text = "100"
                               main.ConnectButton.PerformClick()
                               Assert.True(ModbusRTU.m_CONNECTED)
                               Assert.Equal("33620481", m_Details.ProductCodeTextBox.Text)
                               Assert.Equal("Duet AD", main.WELVINIATreeView.Nodes(0).Text)
                               Assert.True(main.WELVINIATreeView.Visible)
                               Assert.True(WaitFor(Function() main.STOAlertPanel.Visible, 5))
                               Assert.Equal("STO Active", Axis1Run.StatusLabel.Text)

                               Handler(main, "CtrlD_KeyDown", New KeyEventArgs(Keys.Control Or Keys.D))
                               Assert.False(ModbusRTU.m_CONNECTED)
                               Assert.False(main.STOAlertPanel.Visible)
                           End Using
                       Finally
                           socat.Kill()
                       End Try
                   End Sub)
    End Sub

    ''' <summary>No port chosen, and a port that does not exist: each is told by its exception's type.</summary>
    <Fact>
    Public Sub ModbusRtuWithoutAUsablePortSaysSo()
        OnUiThread(Sub(main, folder)
                       ConnPar.RTUCheckBox.Checked = True
                       ConnPar.M_PortComboBox1.SelectedIndex = -1
                       main.ConnectButton.PerformClick()
                       Assert.Contains("No COM port detected", Messages)

                       Dim none = Path.Combine(folder, "ttyNone")
                       ConnPar.M_PortComboBox1.Items.Add(none)
                       ConnPar.M_PortComboBox1.SelectedItem = none
                       main.ConnectButton.PerformClick()
                       Assert.Contains("Unable to Open COM PORT", main.ModbusTextBox.Text)
                       Assert.False(ModbusRTU.m_CONNECTED)
                   End Sub)
    End Sub

    ''' <summary>
    ''' The drive on the line answers the probe with noise (a wrong CRC): the connect fails and closes the port it
    ''' opened.
    ''' </summary>
    <Fact>
    Public Sub ModbusRtuProbeAnsweredWithNoiseClosesThePort()
        OnUiThread(Sub(main, folder)
                       Dim pc = Path.Combine(folder, "ttyPC"), dev = Path.Combine(folder, "ttyDrive")
                       Dim socat = StandIn.PtyPair(pc, dev, 5)
                       Try
                           Dim noise As New Thread(
                               Sub()
                                   Using input As New FileStream(dev, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
                                         output As New FileStream(dev, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                                       Dim request(7) As Byte, got = 0
                                       While got < request.Length
                                           got += input.Read(request, got, request.Length - got)
                                       End While
                                       output.Write(Enumerable.Repeat(CByte(1), 15).ToArray(), 0, 15)
                                   End Using
                               End Sub) With {.IsBackground = True}
                           noise.Start()
                           ConnPar.RTUCheckBox.Checked = True
                           ConnPar.M_PortComboBox1.Items.Add(pc)
                           ConnPar.M_PortComboBox1.SelectedItem = pc
                           main.ConnectButton.PerformClick()
                           Assert.Contains("Unable to connect", main.ModbusTextBox.Text)
                           Assert.False(ModbusRTU.m_CONNECTED)
                           Assert.False(ModbusRTU.m_srv.Connected)
                       Finally
                           socat.Kill()
                       End Try
                   End Sub)
    End Sub

    ''' <summary>
    ''' A port that takes the TCP connection but answers no Modbus read: the connect fails, is not shown as active
    ''' and closes the link.
    ''' </summary>
    <Fact>
    Public Sub ModbusTcpPortThatAnswersNoModbusIsLeftClosed()
        OnUiThread(Sub(main, folder)
                       Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 25164)
                       listener.Start()
                       Dim timeout = ConnPar.M_TimeoutTextBox2.Text
                       Try
                           ConnPar.M_TimeoutTextBox2.Text = "300"
                           ConnectTcp(main, 25164)
                           Assert.Contains("Error reading", main.ModbusTextBox.Text)
                           Assert.False(ModbusRTU.m_CONNECTED)
                           Assert.False(ModbusRTU.m_srv.Connected)
                           Assert.NotEqual("Modbus TCP connection is ACTIVE", main.ConnStatusLabel.Text)
                       Finally
                           ConnPar.M_TimeoutTextBox2.Text = timeout
                           listener.Stop()
                       End Try
                   End Sub)
    End Sub

    ''' <summary>CANopen chosen in the settings window, a WELVINIA Light on node 1; a write above 32767 goes through.</summary>
    <Fact>
    Public Sub CanopenThroughTheIxxatInterfaceFindsAWelviniaLight()
        OnUiThread(Sub(main, folder)
                       Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:25123")
                       Using drive As New StandIn(folder, "--http", "0", "--modbus", "0", "--can", "25123", "--product", "67175169", "--set", "669=32768", "--set", "706=127")
                           ConnPar.TCPCheckBox.Checked = True
                           ConnPar.Show()
                           ConnPar.CanOpenCheckBox.Checked = True
                           ConnPar.Hide()
                           ConnPar.NodeIDSelector.Value = 1
                           ConnPar.C_MainTimer_TextBox.Text = "100"
                           Try
                               main.ConnectButton.PerformClick()
                               Assert.True(Can_Open.CanCOM_Active)
                               Assert.Equal("CANOpen connection is ACTIVE", main.ConnStatusLabel.Text)
                               Assert.Equal("67175169", m_Details.ProductCodeTextBox.Text)
                               Assert.Equal("WELVINIA Light", main.WELVINIATreeView.Nodes(0).Text)
                               Assert.True(WaitFor(Function() main.Axis1StatusLabel.Text.StartsWith("[1/1] Fault bit 15"), 5))
                               Assert.Equal("0x7F - Preoperational", main.AX1StatusMetroTextBox.Text)

                               WriteSingleRegister(211, 40000, main)
                               Assert.True(SpinWait.SpinUntil(Function() drive.Lines().Contains("W 211 40000"), 3000))

                               main.DisconnectToolStripMenuItem.PerformClick()
                               Assert.False(Can_Open.CanCOM_Active)
                               Assert.False(ModbusRTU.m_CONNECTED)
                           Finally
                               ' The interface thread is a foreground thread: it must not outlive the test.
                               If Can_Open.interfaceChangeThread IsNot Nothing Then Can_Open.CAN_CloseAll(main)
                               ' ConnPar's window now belongs to this thread: later tests' MainForm_Load must not
                               ' list CAN interfaces through it.
                               ConnPar.TCPCheckBox.Checked = True
                           End Try
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Over CANopen a block of one register goes out whole, as a single register does. The link is opened with the
    ''' calls ConnectCanOpen makes but without its settings window: once shown, that window ends with its thread.
    ''' </summary>
    <Fact>
    Public Sub CanopenWritesAOneRegisterBlockWhole()
        OnUiThread(Sub(main, folder)
                       Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:25151")
                       Using drive As New StandIn(folder, "--http", "0", "--modbus", "0", "--can", "25151")
                           ConnPar.NodeIDSelector.Value = 1
                           Try
                               Can_Open.deviceList = Ixxat.Vci4.VciServer.Instance().DeviceManager.GetDeviceList()
                               Can_Open.SelectDevice(1000)
                               Can_Open.InitSocket(0)
                               Can_Open.CanCOM_Active = True
                               ModbusRTU.m_CONNECTED = True
                               WriteMultipleRegisters(211, {4660}, main)
                               WriteSingleRegister(212, 4660, main)
                               Assert.True(SpinWait.SpinUntil(Function() drive.Lines().Contains("W 212 4660"), 3000))
                               Assert.Contains("W 211 4660", drive.Lines())
                           Finally
                               Can_Open.CanCOM_Active = False
                               ModbusRTU.m_CONNECTED = False
                               Can_Open.CloseCurrentExistingController()
                           End Try
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Over CANopen, the phasing window's enable set back to FALSE once the drive has stopped answering ends on the
    ''' failed read of the phase (logged) and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub CanopenPhasingWindowTakesALostDrive()
        OnUiThread(Sub(main, folder)
                       Environment.SetEnvironmentVariable("VCI_CAN_LINK", "127.0.0.1:25191")
                       Dim drive As New StandIn(folder, "--http", "0", "--modbus", "0", "--can", "25191")
                       ConnPar.NodeIDSelector.Value = 1
                       Try
                           Can_Open.deviceList = Ixxat.Vci4.VciServer.Instance().DeviceManager.GetDeviceList()
                           Can_Open.SelectDevice(1000)
                           Can_Open.InitSocket(0)
                           Can_Open.CanCOM_Active = True
                           ModbusRTU.m_CONNECTED = True
                           Type = 1
                           Dim phasing As New PhasingForm()
                           main.ShowFormInPanel(phasing, main.SplitContainer1.Panel2)
                           phasing.EnableUP.SelectedItem = "TRUE"
                           drive.Dispose()
                           phasing.EnableUP.SelectedItem = "FALSE"
                           Assert.False(phasing.PhasingIsRunning)
                           Assert.Contains("The message was NOT received successfully.", main.ModbusTextBox.Text)
                       Finally
                           Can_Open.CanCOM_Active = False
                           ModbusRTU.m_CONNECTED = False
                           Can_Open.CloseCurrentExistingController()
                           drive.Dispose()
                       End Try
                   End Sub)
    End Sub

    ''' <summary>A gain above 32767 entered in a control loops editor is written, on axis 2 and on axis 1.</summary>
    <Fact>
    Public Sub ControlLoopsEditorsWriteAGainAbove32767()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25165")
                           ConnectTcp(main, 25165)
                           Assert.True(ModbusRTU.m_CONNECTED)
                           For Each axis In {2, 1}
                               Type = axis
                               Dim loops As New Control_Loops()
                               main.ShowFormInPanel(loops, main.SplitContainer1.Panel2)
                               loops.CurrentLoop_Kp.Text = "40000"
                               loops.GetType().GetMethod("DetectValueChange", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(loops, {loops.CurrentLoop_Kp, New KeyEventArgs(Keys.Enter)})
                           Next
                           Assert.True(SpinWait.SpinUntil(Function() drive.Lines().Contains("W 134 40000"), 3000))
                           Assert.Contains("W 326 40000", drive.Lines())
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' An unknown product code opens the Devices window: closed without a choice nothing is polled; a choice
    ''' (WELVINIA Light) sets that model up, with its fault texts.
    ''' </summary>
    <Fact>
    Public Sub UnknownProductCodeAsksForTheModelInTheDevicesWindow()
        OnUiThread(Sub(main, folder)
                       Using drive As New StandIn(folder, "--http", "0", "--can", "0", "--modbus", "25124", "--product", "12345", "--set", "669=2")
                           ConnPar.TCPCheckBox.Checked = True
                           ConnPar.M_AddressIPTextBox.Text = "127.0.0.1"
                           ConnPar.M_PortTextBox.Text = "25124"
                           Try
                               Choose = Sub(d) d.Close()
                               main.ConnectButton.PerformClick()
                               Assert.True(ModbusRTU.m_CONNECTED)
                               Assert.False(main.Timer.Enabled)
                               main.DisconnectButton.PerformClick()

                               Choose = Sub(d) Handler(d, "WELVINIALightSelectButton_Click", EventArgs.Empty)
                               main.ConnectButton.PerformClick()
                               Assert.True(main.Timer.Enabled)
                               Assert.Equal("WELVINIA Light", main.WELVINIATreeView.Nodes(0).Text)
                               Assert.Equal("WELVINIALight Fault", DriveFAULTType)
                               Assert.True(WaitFor(Function() main.Axis1StatusLabel.Text.StartsWith("[1/1] Fault bit 1"), 5))
                               main.DisconnectButton.PerformClick()
                           Finally
                               Choose = Nothing
                               ' Disconnect undoes the model by product code, which here is the unknown one.
                               WELVINIALightEnable = False
                           End Try
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub DeviceCatalogueAndAboutOpenFromTheMenus()
        OnUiThread(Sub(main, folder)
                       main.DevicesToolStripMenuItem.PerformClick()
                       Dim catalogue = Application.OpenForms.OfType(Of Devices)().Last()
                       Assert.Equal({"Duet AD", "Pallet Conveyor", "WELVINIA", "WELVINIA Light"},
                                    catalogue.DevicesTabControl.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).OrderBy(Function(t) t, StringComparer.Ordinal))
                       catalogue.Close()

                       main.AboutToolStripMenuItem.PerformClick()
                       Assert.Equal("Version: A.05.5b", About.VersionLabel.Text)
                       Assert.Equal("TelneLio", About.NameAppLabel.Text)
                       About.AboutCloseButton.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordStaysLocked()
        OnUiThread(Sub(main, folder)
                       main.PasswordButton.PerformClick()
                       Dim login = Application.OpenForms.OfType(Of LogIn)().Last()
                       login.PasswordTextBox.Text = "wrongpass1"
                       Assert.False(Password)
                       Assert.False(login.UnlockPictureBox.Visible)
                       Assert.True(ConnPar.M_PortTextBox.ReadOnly)
                       login.CloseButton.PerformClick()
                   End Sub)
    End Sub

    ' ---------------------------------------------------------------------------------------------

    ''' <summary>Message boxes the program shows, noted and closed (answered Yes while Yes is set); Choose answers a Devices window.</summary>
    Private Shared ReadOnly Messages As New List(Of String)
    Private Shared Choose As Action(Of Devices)
    Private Shared Yes As Boolean

    ''' <summary>On a thread of its own, in a folder of its own: shows MainForm, runs the test, disconnects.</summary>
    Private Shared Sub OnUiThread(test As Action(Of MainForm, String))
        Dim folder = Path.Combine(Path.GetTempPath(), "TelneLio.Connect." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Admin.txt"), Path.Combine(folder, "Admin.txt"))
        ProgramDb.Use()
        Messages.Clear()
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
                        test(main, folder)
                    Finally
                        If ModbusRTU.m_CONNECTED Then main.DisconnectButton.PerformClick()
                        answer.Dispose()
                        main.Close()
                        Directory.SetCurrentDirectory(before)
                    End Try
                End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    Private Shared Sub Answer_Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().FullName.Contains("MessageBox") Then
                Messages.Add(MessageText(f))
                If Yes Then f.DialogResult = DialogResult.Yes Else f.Close()
            ElseIf TypeOf f Is Devices AndAlso f.Modal AndAlso Choose IsNot Nothing Then
                Choose(DirectCast(f, Devices))
            End If
        Next
    End Sub

    ''' <summary>Modbus TCP chosen in the settings window, the stand-in's address and port, then Connect.</summary>
    Private Shared Sub ConnectTcp(main As MainForm, port As Integer)
        ConnPar.TCPCheckBox.Checked = True
        ConnPar.M_AddressIPTextBox.Text = "127.0.0.1"
        ConnPar.M_PortTextBox.Text = port.ToString()
        main.ConnectButton.PerformClick()
    End Sub

    Private Shared Sub Handler(form As Form, name As String, e As EventArgs)
        form.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, e})
    End Sub

End Class
