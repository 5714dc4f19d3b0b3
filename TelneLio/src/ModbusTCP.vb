' Opens a Modbus TCP link to a servo drive from the connection form's text fields, then reads the
' drive's identity registers into the details form. Each step logs its failure to the main form's
' Modbus text box and returns, so later steps run only after the client was built, configured,
' connected and answered a probe read. On success it sets the shared m_CONNECTED flag, applies the
' polling-timer interval and passes the product code to drive detection. If the timer is then
' running, it also shows the axis panels, scope, chart and parameter dump.
Imports System.Net.Sockets
Imports MetroFramework
Imports TelneLio.MainForm
Imports EasyModbus
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraGrid
Imports System.IO.Path

Module ModbusTCP

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Sub:           Connection for Modbus TCP
    'Description:   Make TCP connection with Modbus Port
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub ConnectTCP(Main As MainForm)

        Main.SplitContainer1.Panel2.Visible = True

        Try
            ' The port text is converted implicitly; a bad address or port is logged and the
            ' routine ends before any connection attempt.
            m_srv = New ModbusClient(ConnPar.M_AddressIPTextBox.Text, ConnPar.M_PortTextBox.Text)

        Catch ex As Exception
            Main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
            Exit Sub
        End Try

        ' Text is converted implicitly; non-numeric input is reported and ends the routine.
        Try
            m_srv.UnitIdentifier = ConnPar.M_AddressTextBox2.Text
            m_srv.ConnectionTimeout = ConnPar.M_TimeoutTextBox2.Text
        Catch ex As Exception
            Main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
            Exit Sub
        End Try

        Try
            m_srv.Connect(ConnPar.M_AddressIPTextBox.Text, ConnPar.M_PortTextBox.Text)

        Catch ec As EasyModbus.Exceptions.ConnectionException
            ' The message match is exact and case-sensitive; any other connection error is only
            ' logged, with no message box.
            If ec.Message = "connection timed out" Then
                Main.ModbusTextBox.AppendText("connection timed out" & Environment.NewLine)
                MsgBox("Check IP Address, connection timed out")
            Else
                Main.ModbusTextBox.AppendText(ec.Message & System.Environment.NewLine)
            End If
            Exit Sub

        Catch es As System.Net.Sockets.SocketException

            Main.ModbusTextBox.AppendText("Connection error" & System.Environment.NewLine)
            MsgBox("Check IP Address, connection error")
            Exit Sub

        End Try


        If m_srv.Connected = False Then
            Main.ModbusTextBox.AppendText("Cannot connect to the server" & Environment.NewLine)
            Exit Sub
        End If

        Try
            ' A five-register read from address 0 acts as a probe, so the drive must answer before
            ' m_CONNECTED is set.
            m_srv.ReadHoldingRegisters(0, 5)
        Catch er As Exception
            Main.ModbusTextBox.AppendText("Error reading" & Environment.NewLine)
            ' m_CONNECTED is still False, so Disconnect would leave the link open.
            m_srv.Disconnect()
            Exit Sub
        End Try
        ' Read Holding Register of Servo Drive

        Dim Values As Object 'Must be an object to convert the Modbus Value

        ' Connected is tested again after the probe read; if it is False here, the
        ' unconfigured-drive warning below is shown instead.
        If m_srv.Connected Then

            ' The flag is set before the identity reads, so it stays True even if one of them
            ' fails and the routine exits.
            m_CONNECTED = True

            Try
                ' Registers 640 to 648: word 0 is the firmware version, followed by four 32-bit
                ' values, each stored low word first.
                Values = m_srv.ReadHoldingRegisters(640, 9)

            Catch er As Exception
                Main.ModbusTextBox.AppendText("Error reading" & Environment.NewLine)
                Exit Sub
            End Try

            Firmware_Ver = Values(0)
            ' Full 16-bit words, e.g. &H0112 and &H0003 give 274 + 3 * 65536 =
            ' 196882.
            VendorID = (Values(1) And &HFFFF) + ((Values(2) And &HFFFF) * 65536)
            ProductCode = (Values(3) And &HFFFF) + ((Values(4) And &HFFFF) * 65536)
            RevNumber = (Values(5) And &HFFFF) + ((Values(6) And &HFFFF) * 65536)
            SerialNo = (Values(7) And &HFFFF) + ((Values(8) And &HFFFF) * 65536)

            m_Details.FirmwareVersionTextBox.Text = Point_FirmwareVersion(Firmware_Ver)
            m_Details.VendorIDTextBox.Text = VendorID
            m_Details.ProductCodeTextBox.Text = ProductCode
            m_Details.RevNoTextBox.Text = RevNumber
            m_Details.SerialNoTextBox.Text = SerialNo

            Try

                Values = m_srv.ReadHoldingRegisters(666, 2)

            Catch er As Exception
                Main.ModbusTextBox.AppendText("Error reading" & Environment.NewLine)
                Exit Sub
            End Try

            ' Only the first of the two words read from 666 is kept, masked to 16 bits.
            Bootloader_Ver = Values(0) And &HFFFF

            ' Text that is not a valid interval is reported, and the timer keeps the interval it had.
            Try
                MainForm.Timer.Interval = ConnPar.TCPMainTimer_TextBox.Text
            Catch ex As Exception
                Main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
            End Try

            Connect_ServoDrive_Detection(ProductCode, Main)

            ' The axis UI is shown only if the timer is running at this point, which is after
            ' drive detection has received the product code.
            If MainForm.Timer.Enabled Then
                Main.AX1Panel.Visible = True
                Main.Ax1StatusPictureBox.Visible = True
                Main.Axis1StatusLabel.Visible = True

                Main.Scope_Load()
                Call CallChart()

                Main.SplitterPictureBox.Visible = True
                Main.StopAxisButton.Visible = True

                Main.WELVINIA550TreeView.ExpandAll()
                Main.WELVINIATreeView.ExpandAll()

                MemoryReg.Dump_LoadData()

                AdvancedParam_Unlock()

            End If

        Else
            Main.ModbusTextBox.AppendText("Attention! The Drive Connected is not configured Correctly!" & System.Environment.NewLine)
            MsgBox("Attention! The Drive Connected is not configured Correctly!")

        End If

        ' Reached after a successful identity read even when the timer stays off, and also after
        ' the unconfigured-drive warning; currentDate records when that happened.
        Main.okPictureBox.Visible = True
        currentDate = DateTime.Now


    End Sub

End Module
