' Connects to a servo drive over Modbus RTU with EasyModbus, reads its identity registers, and
' matches the product code to a drive model so that the matching views, parameters and timer are
' turned on; Disconnect reverses this. ConnectRTU builds the shared ModbusClient m_srv from the
' ConnPar settings and opens it. It then probes registers 0 to 4, reads the identity block at 640
' and the word at 666, and hands ProductCode to Connect_ServoDrive_Detection. Disconnect picks how
' to close from m_CONNECTED and the ConnPar check boxes, then calls
' Disconnect_ServoDrive_Detection with the ProductCode kept from the last connection, so the two
' Select Case lists are paired.
Imports EasyModbus
Imports DevExpress.XtraEditors
Module ModbusRTU


    ''' <summary>
    ''' Shared client, replaced by each ConnectRTU call; Disconnect calls its Disconnect when
    ''' m_CONNECTED is set and the RTU or TCP check box is checked.
    ''' </summary>
    Public m_srv As ModbusClient
    ''' <summary>
    ''' Becomes True only once ConnectRTU has a probe answer and the client reports connected;
    ''' Disconnect sets it back to False whichever branch it takes.
    ''' </summary>
    Public m_CONNECTED As Boolean
    ''' <summary>
    ''' Each failing step reports to ModbusTextBox or a message box and returns early, so
    ''' okPictureBox and currentDate are set only when the routine reaches its last lines.
    ''' </summary>
    Public Sub ConnectRTU(ByVal Main As MainForm)
        ' Panel2 is shown before anything can fail, so it stays visible after any of the early
        ' exits below.
        Main.SplitContainer1.Panel2.Visible = True
        ' This port object is separate from the one inside m_srv; this routine only names, checks
        ' and disposes it.
        Dim m_serialPort As New System.IO.Ports.SerialPort

        ' configura le variabili per la comunicazione RTU

        Try
            m_srv = New ModbusClient(ConnPar.M_PortComboBox1.SelectedItem)
        Catch ex As Exception
            ' Only a missing port name (ArgumentNullException) exits here. Any other exception
            ' from the constructor is swallowed, and execution continues to the configuration below.
            If TypeOf ex Is ArgumentNullException Then
                MsgBox("No COM port detected")
                Exit Sub
            End If
        End Try

        ' The text boxes and combo are converted implicitly; non-numeric entries are reported and
        ' end the routine.
        Try
            ' UnitIdentifier is the slave address typed in ConnPar; text such as "1" converts to
            ' 1, while "abc" raises an exception whose message is shown.
            m_srv.UnitIdentifier = ConnPar.M_AddressTextBox1.Text
            m_srv.Baudrate = ConnPar.M_BaudRateComboBox.SelectedItem
            ' Parity and stop bits are fixed at None and One; only address, baud rate and timeout
            ' come from the form.
            m_srv.Parity = System.IO.Ports.Parity.None
            m_srv.StopBits = System.IO.Ports.StopBits.One
            m_srv.ConnectionTimeout = ConnPar.M_TimeoutTextBox1.Text
        Catch ex As Exception
            Main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
            Exit Sub
        End Try

        'COM PORT UNLOCK
        m_serialPort.PortName = ConnPar.M_PortComboBox1.SelectedItem
        If m_serialPort.IsOpen Then
            m_serialPort.Dispose()
            m_serialPort.Close()
        End If

        Try
            ' Connect opens the port held by m_srv with the settings above, so those settings must
            ' be assigned before this call.
            m_srv.Connect()

        Catch ex As Exception
            ' A port that does not exist is matched by its IOException. Every other failure falls to
            ' the "Access to the COM denied" branch, and every branch disconnects and exits.
            If TypeOf ex Is IO.IOException Then
                Main.ModbusTextBox.AppendText("Unable to Open COM PORT" & Environment.NewLine)
                m_srv.Disconnect()
                m_serialPort.Dispose()
                m_serialPort.Close()
                Exit Sub
            ElseIf TypeOf ex Is IO.IOException Then
                Main.ModbusTextBox.AppendText("Unable to Open COM PORT" & Environment.NewLine)
                m_srv.Disconnect()
                m_serialPort.Dispose()
                m_serialPort.Close()
                Exit Sub
            End If
            Main.ModbusTextBox.AppendText("Access to the COM denied" & Environment.NewLine)
            m_srv.Disconnect()
            m_serialPort.Dispose()
            m_serialPort.Close()
            Exit Sub
        End Try


        ' A Connect that returns without throwing but leaves Connected False ends here, without
        ' calling Disconnect.
        If Not m_srv.Connected Then
            Main.ModbusTextBox.AppendText("Cannot connect to the server" & Environment.NewLine)
            Exit Sub
        End If

        Main.ModbusTextBox.AppendText("Device CONNECTED" & Environment.NewLine)


        ' check connessione modbus RTU
        Dim m_readhold2 ' multiread divice information
        Try
            ' The five registers from address 0 only confirm that the slave answers; m_readhold2
            ' is used afterwards just for the Nothing test.
            m_readhold2 = m_srv.ReadHoldingRegisters(00, 5) '(ind,size)
        Catch ex As Exception
            ' Only this exact message text is handled here; any other wording is swallowed and
            ' reaches the Nothing check below.
            If ex.Message = "No Response from Modbus Slave" Then
                Main.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
                m_srv.Disconnect()
                m_serialPort.PortName = ConnPar.M_PortComboBox1.SelectedItem
                m_serialPort.Dispose()
                m_serialPort.Close()
                MsgBox("No Response from Modbus Slave")
                Exit Sub
            End If
        End Try

        ' Reached when the probe failed with any message other than "No Response". m_CONNECTED
        ' is still False, so the port is closed here: Disconnect would leave it open.
        If m_readhold2 Is Nothing Then
            Main.ModbusTextBox.AppendText("Unable to connect, Check the communication Parameters" & Environment.NewLine)
            m_srv.Disconnect()
            Exit Sub
        End If

        ' Reaching here means the probe returned data. m_CONNECTED is set before the identity
        ' reads, so those reads run with the flag already True.
        If m_srv.Connected = True Then

            m_CONNECTED = True


            Dim m_readhold
            ' Nine registers from 640: index 0 is the firmware word, and indexes 1 to 8 form four
            ' two-register values. This read has no Try, so an exception leaves the routine with
            ' m_CONNECTED already True.
            m_readhold = m_srv.ReadHoldingRegisters(640, 9)

            Firmware_Ver = m_readhold(0)

            ' Each value spans two registers: the low word comes first and the high word is scaled
            ' by 65536 (16 bits). And 65535 keeps each full word, e.g. reg1=4660, reg2=1 gives
            ' 4660 + 65536 = 70196.
            VendorID = (m_readhold(1) And 65535) + ((m_readhold(2) And 65535) * 65536)
            ProductCode = (m_readhold(3) And 65535) + ((m_readhold(4) And 65535) * 65536)
            RevNumber = (m_readhold(5) And 65535) + ((m_readhold(6) And 65535) * 65536)
            SerialNo = (m_readhold(7) And 65535) + ((m_readhold(8) And 65535) * 65536)

            ' The firmware word is shown through Point_FirmwareVersion; the other four fields show
            ' the combined numbers directly.
            m_Details.FirmwareVersionTextBox.Text = Point_FirmwareVersion(Firmware_Ver)
            m_Details.VendorIDTextBox.Text = VendorID
            m_Details.ProductCodeTextBox.Text = ProductCode
            m_Details.RevNoTextBox.Text = RevNumber
            m_Details.SerialNoTextBox.Text = SerialNo

            Try
                ' m_readhold is reused for the two registers from 666. A failure exits after the
                ' identity fields are filled but before the timer and drive model are set up, and
                ' m_CONNECTED stays True.
                m_readhold = m_srv.ReadHoldingRegisters(666, 2)
            Catch ex As Exception
                Main.ModbusTextBox.AppendText("Error reading" & Environment.NewLine)
                Exit Sub
            End Try


            ' Only index 0 is kept, masked to its low 16 bits.
            Bootloader_Ver = m_readhold(0) And 65535

            ' Text that is not a valid interval is reported, and the timer keeps the interval it had.
            Try
                MainForm.Timer.Interval = ConnPar.MainTimer_TextBox.Text 'deve essere fatto dopo la connessione altrimenti da errore.
            Catch ex As Exception
                Main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
            End Try
            ' The Timer.Enabled test below reads the state this call leaves: enabled for a known
            ' product code, or whatever the Devices window chose.
            Connect_ServoDrive_Detection(ProductCode, Main)

            ' Aggiornamento Inputs, Outputs, Status Word e Grafici si attivano automaticamente
            If MainForm.Timer.Enabled = True Then
                ' Panels, scope, charts and tree views appear only when a drive model was set;
                ' otherwise the link stays open with only the identity fields filled.
                Main.AX1Panel.Visible = True
                Main.Ax1StatusPictureBox.Visible = True
                Main.Axis1StatusLabel.Visible = True
                Main.Scope_Load()
                CallChart()

                Main.SplitterPictureBox.Visible = True
                Main.StopAxisButton.Visible = True
                Main.WELVINIA550TreeView.ExpandAll()
                Main.WELVINIATreeView.ExpandAll()

                MemoryReg.Dump_LoadData()
                AdvancedParam_Unlock()
            End If

        Else
            ' Reached when the client reports not connected after the probe; m_CONNECTED stays
            ' False, yet the routine falls through to show okPictureBox and set currentDate.
            Main.ModbusTextBox.AppendText("Attention! The Drive Connected is not configured Correctly!" & Environment.NewLine)
        End If

        Main.okPictureBox.Visible = True
        currentDate = DateTime.Now

    End Sub


    ''' <summary>
    ''' Maps the product code read from the drive to one Enable_ routine, or asks the user through
    ''' the Devices window when the code is unknown. PCode is ByVal, so setting it to 0 for an
    ''' unknown code changes only the local copy and leaves ProductCode intact for
    ''' Disconnect_ServoDrive_Detection.
    ''' </summary>
    Public Sub Connect_ServoDrive_Detection(PCode As Integer, ByVal main As MainForm)

        ' Two product codes map to WELVINIA550 and two to PC Profinet. This list must stay in step with
        ' Disconnect_ServoDrive_Detection so every enabled view gets undone.
        Select Case PCode
            Case 517000000
                Enable_WELVINIA550()
            Case 16843009
                Enable_WELVINIA550()
            Case 33620481
                Enable_DuetAD()
            Case 33620482
                Enable_DuetADProfinet()
            Case 33620483
                Enable_DuetADEthercat()
            Case 33620484
                Enable_DuetADEhernetIP()
            Case 50397442
                Enable_PCProfinet()
            Case 33620224
                Enable_PCProfinet()
            Case 50397443
                Enable_PCEtherCAT()
            Case 50397444
                Enable_PCEthernetIP()
            Case 67175169
                Enable_WELVINIALight()
            Case Else
                PCode = 0
        End Select
        ' A code of 0 read from the drive arrives here the same way as any unknown code.
        If PCode = 0 Then
            Dim msg As New Devices
            msg.ShowDialog()
        Else

            ' The timer is switched off while parameters and inputs load and switched on
            ' afterwards, so it ends enabled whatever its earlier state.
            MainForm.Timer.Enabled = False


            LoadParameters()
            LoadInputs()

            MainForm.Timer.Enabled = True

        End If

        ' Runs once a model is set: a recognized code, or the choice made in the Devices window
        ' (its select buttons start the timer); closing that window without a choice skips it.
        If MainForm.Timer.Enabled Then Param_RevSelection()

    End Sub

    ''' <summary>
    ''' Tears down in a fixed order: hides panels, stops charts, closes the active link, clears the
    ''' tree selection and side panel, stops timers, undoes the model setup and faults, then resets
    ''' charts and status text. There is no early exit, so the full sequence runs even when nothing
    ''' was connected.
    ''' </summary>
    Public Sub Disconnect(ByVal Main As MainForm)
        Main.okPictureBox.Visible = False
        Main.AX1Panel.Visible = False
        Main.AX2Panel.Visible = False
        Main.STOAlertPanel.Visible = False

        ' ErrorCounter restarts at 0 for the next session.
        ErrorCounter = 0

        StopChart_FunctionAX1()
        StopChart_FunctionAX2()

        EnableORDisableControls(Main)

        ' disconnessione protocollo MODBUS RTU
        If m_CONNECTED And ConnPar.RTUCheckBox.Checked = True Then
            Dim serialPort As New System.IO.Ports.SerialPort
            serialPort.PortName = ConnPar.M_PortComboBox1.SelectedItem
            m_srv.Disconnect()
            serialPort.Dispose()
            serialPort.Close()
        ElseIf m_CONNECTED And ConnPar.TCPCheckBox.Checked = True Then
            m_srv.Disconnect()
        ElseIf Can_Open.CanCOM_Active Then
            DisconnectCAN(Main)

            ResetCANGlobalVar()
            CanOpen_Status(Main)
        End If
        ' Cleared whichever branch ran, including when none did.
        m_CONNECTED = False
        Main.ModbusTextBox.AppendText("Device DISCONNECTED" & Environment.NewLine)

        ' DUETEnable is read before Disconnect_ServoDrive_Detection, which sets it False for the
        ' DUET codes. Moved after that call, this test would always clear the WELVINIA550 tree
        ' instead.
        If DUETEnable Then
            Main.WELVINIATreeView.SelectedNode = Nothing
        Else
            Main.WELVINIA550TreeView.SelectedNode = Nothing
        End If
        Main.SplitContainer1.Panel2.Controls.Clear()

        DisableAllTimers()
        ' ProductCode still holds the value read by the last ConnectRTU and is not reset here, so
        ' the model set up then is the one undone.
        Disconnect_ServoDrive_Detection(ProductCode)
        DisableFaults()

        ' Closing while offline re-enables Save and Connect and reports the file as closed.
        If OfflineActive Then
            OfflineActive = False
            Main.SaveButton.Enabled = True
            Main.ConnectButton.Enabled = True
            Main.ModbusTextBox.AppendText("File CLOSED" & Environment.NewLine)
        End If

        'Clear chart
        ClearChartAX1()
        ClearChartAX2()
        ' Index 0 returns the real-time tab control to its first tab.
        Main.RealTime_Charts.SelectedIndex = 0


        Main.ConnStatusLabel.Text = "Connect to drive..."
    End Sub


    ''' <summary>
    ''' Each known case hides the tree view its model uses, clears its enable and fault-detection
    ''' flags, and calls EnableTab on other real-time tabs. 517000000 and 16843009 run identical
    ''' bodies, as do 50397442 and 33620224, mirroring the shared cases in
    ''' Connect_ServoDrive_Detection.
    ''' </summary>
    Public Sub Disconnect_ServoDrive_Detection(ByVal PCode As Integer)
        Select Case PCode
            Case 517000000
                MainForm.WELVINIA550TreeView.Visible = False
                WELVINIA550Enable = False
                WELVINIA_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                ' Both node selectors are disabled for the WELVINIA550 codes.
                Info.Node1UpDown.Enabled = False
                Info.Node2UpDown.Enabled = False
            Case 16843009
                MainForm.WELVINIA550TreeView.Visible = False
                WELVINIA550Enable = False
                WELVINIA_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                Info.Node1UpDown.Enabled = False
                Info.Node2UpDown.Enabled = False

            Case 33620481
                MainForm.WELVINIATreeView.Visible = False
                DUETEnable = False
                STOEnable = False
                DUETCanOpen_FaultDetectionEn = False
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.CanOpenTab.EnableTab(MainForm.CanOpenAX2TabPage)
                MainForm.ChartTabControl.EnableTab(MainForm.AX2ChartTabPage)
                Info.Node1UpDown.Enabled = False
                ' Here Node2UpDown is made visible rather than disabled, while Node1UpDown is
                ' disabled.
                Info.Node2UpDown.Visible = True
            Case 33620482
                MainForm.WELVINIATreeView.Visible = False
                DUETEnable = False
                STOEnable = False
                DuetProfiNet_FaultDetectionEn = False
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.ChartTabControl.EnableTab(MainForm.AX2ChartTabPage)
                ' The DUET fieldbus codes re-enable TableLayoutPanel3 instead of touching the node
                ' selectors.
                Info.TableLayoutPanel3.Enabled = True

            Case 33620483
                MainForm.WELVINIATreeView.Visible = False
                DUETEnable = False
                STOEnable = False
                DuetECS_FaultDetectionEn = False
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.ChartTabControl.EnableTab(MainForm.AX2ChartTabPage)
                MainForm.EthercatTab.EnableTab(MainForm.EthAX2TabPage)

                Info.TableLayoutPanel3.Enabled = True

            Case 33620484
                MainForm.WELVINIATreeView.Visible = False
                DUETEnable = False
                STOEnable = False
                DuetEthernetIP_FaultDetectionEn = False
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.ChartTabControl.EnableTab(MainForm.AX2ChartTabPage)
                Info.TableLayoutPanel3.Enabled = True
            Case 50397442
                MainForm.WELVINIA550TreeView.Visible = False
                PALLETEnable = False
                DMRPC_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                Info.TableLayoutPanel3.Enabled = True
            Case 33620224
                MainForm.WELVINIA550TreeView.Visible = False
                PALLETEnable = False
                DMRPC_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                Info.TableLayoutPanel3.Enabled = True

            Case 50397443
                MainForm.WELVINIA550TreeView.Visible = False
                PALLETEnable = False
                DMRPC_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                Info.TableLayoutPanel3.Enabled = True
                ' Only this PC code makes both EthAX tab controls visible again.
                MainForm.EthAX1TabControl.Visible = True
                MainForm.EthAX2TabControl.Visible = True


            Case 50397444
                MainForm.WELVINIA550TreeView.Visible = False
                PALLETEnable = False
                DMRPC_FaultDetectionEn = False
                MainForm.AX2Panel.Visible = False
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                Info.TableLayoutPanel3.Enabled = True

            Case 67175169
                MainForm.WELVINIATreeView.Visible = False
                ' WELVINIALight clears the same WELVINIA_FaultDetectionEn flag as the WELVINIA550
                ' codes, and re-enables all four fieldbus tabs plus the AX2 chart and EtherCAT AX2
                ' pages.
                WELVINIALightEnable = False
                WELVINIA_FaultDetectionEn = False
                MainForm.RealTime_Charts.EnableTab(MainForm.EtherCATTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.EthernetIPTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.ProfinetTabPage)
                MainForm.RealTime_Charts.EnableTab(MainForm.CanOpenTabPage)
                MainForm.ChartTabControl.EnableTab(MainForm.AX2ChartTabPage)
                MainForm.EthercatTab.EnableTab(MainForm.EthAX2TabPage)
                Info.Node1UpDown.Enabled = False



            ' An unrecognized or zero code hides both tree views and turns off WELVINIA fault
            ' detection.
            Case Else
                WELVINIA_FaultDetectionEn = False
                MainForm.WELVINIATreeView.Visible = False
                MainForm.WELVINIA550TreeView.Visible = False


        End Select
    End Sub


End Module
