''' <summary>
''' Drives a Modbus TCP session with one device at a time from IPList, using the form passed in as
''' EthWin for the client, controls and timers. ConnectionTCP opens the client for IPList(G_Index).
''' Call_Boot or Upload_parameters then write registers, and Upload_parameters hands on to
''' Save_to_Flash, which enables Saving_Timer so that SavePRM polls the save progress. When saving
''' ends or is skipped, G_Index advances and then either TCPTransfer_Timer is enabled for the next
''' address or the index returns to 0. The module fields carry state between these calls and across
''' timer ticks.
''' </summary>
Module Function_Parameters
    Public MacAddressFilter As String
    ''' <summary>
    ''' Defaults to the folder the application started from.
    ''' </summary>
    Public InitDirectory As String = Application.StartupPath
    Public IPList() As String
    Public Save_To_Flash_Check As Boolean
    ''' <summary>
    ''' Counts SavePRM polls since saving began; Save_to_Flash resets it and so does a completed
    ''' save.
    ''' </summary>
    Public Save_To_Flash_Counter As Integer
    ''' <summary>
    ''' Set by Ping_Test after ten failed attempts; nothing in this module clears it.
    ''' </summary>
    Public STOPProcess As Boolean = False
    ''' <summary>
    ''' Maps a vendor name to its MAC prefix; any other name leaves the result as Nothing.
    ''' </summary>
    Public Function MacAddrFilter_Sel(ByVal SelMAC As String) As String
        Select Case SelMAC
            Case "PelbeTro Co."
                MacAddrFilter_Sel = "54-7F-54"
        End Select
    End Function

    Public Sub ConnectionTCP(ByVal EthWin As Ind_EthForm)
        ' Any runtime error below jumps to ERROR_, which logs the message and leaves M_CONNECTED
        ' unchanged.
        On Error GoTo ERROR_
        Dim error_ As Exception
        If IPList Is Nothing Then
            EthWin.StatusStripLabel.Text = "No IP Selected"
            Exit Sub
        End If
        If EthWin.G_Index > 0 Then
            Ping_Test(IPList(EthWin.G_Index - 1))
        End If

        ' Port and unit identifier come from text boxes and are converted implicitly; a
        ' non-numeric entry raises an error that is handled at ERROR_.
        EthWin.m_srv = New EasyModbus.ModbusClient(IPList(EthWin.G_Index), EthWin.TCP_Port.Text())
        EthWin.A_AddressIP.Text = IPList(EthWin.G_Index)
        EthWin.m_srv.UnitIdentifier = EthWin.TCP_ModbusAddress.Text()
        EthWin.m_srv.ConnectionTimeout = 200000
        If IPList.Length > 1 Then
            EthWin.m_srv.Connect(IPList(EthWin.G_Index), EthWin.TCP_Port.Text())

        Else
            EthWin.m_srv.Connect(IPList(EthWin.G_Index), EthWin.TCP_Port.Text())
        End If
        ' This is set only after Connect returns without error, and Save_to_Flash checks this flag
        ' rather than the client state.
        EthWin.M_CONNECTED = True
        EthWin.StatusStripLabel.Text = "Modbus TCP CONNECTED"
        EthWin.TextBox.AppendText(Environment.NewLine + "Modbus TCP CONNECTED" + Environment.NewLine)

        Exit Sub

ERROR_:  ' Error Handling
        error_ = Err.GetException()
        If TypeOf (error_) Is System.Exception Then
            Dim e As System.Exception
            e = error_
            ' Only this exact message also shows a dialog, but every error message is appended to
            ' the log.
            If (e.Message = "connection timed out") Then
                EthWin.StatusStripLabel.Text = "connection timed out"
                MsgBox("Check IP Address, connection timed out")
            End If
            EthWin.TextBox.AppendText(e.Message + Environment.NewLine)
        End If

    End Sub
    ''' <summary>
    ''' Asks the device to enter its bootloader by writing 1 to holding register 517.
    ''' </summary>
    Public Sub Call_Boot(ByVal EthWin As Ind_EthForm)
        Dim data_send As Integer = 1
        Dim address As UShort = 517
        Dim data_write As Integer

        If (EthWin.m_srv.Connected) Then

            data_write = data_send


            Try
                EthWin.m_srv.WriteSingleRegister(address, data_write)


            Catch excep As Exception
                ' A missing reply is handled like a successful write: the same ready message is
                ' shown and Start is enabled.
                If (excep.Message = "No Response from Modbus Slave") Then
                    EthWin.TextBox.AppendText(Environment.NewLine + "> Bootloader is ready")
                    EthWin.StatusStripLabel.Text = "Bootloader is ready"
                    Threading.Thread.Sleep(EthWin.TransferWaitingTime)
                    EthWin.Start.Enabled = True
                Else
                    EthWin.TextBox.AppendText(Environment.NewLine + excep.Message)
                    Threading.Thread.Sleep(EthWin.TransferWaitingTime)
                End If

                ' Leaving here skips the final Start enable, so after any other error Start keeps
                ' its current state.
                Exit Sub
            End Try


            EthWin.TextBox.AppendText(Environment.NewLine + "> Bootloader is ready")
            EthWin.StatusStripLabel.Text = "Bootloader is ready"
            Threading.Thread.Sleep(EthWin.TransferWaitingTime)
            EthWin.Start.Enabled = True
        Else
            ' With no connection only the error is logged; Start is still enabled at the end.
            EthWin.TextBox.AppendText(Environment.NewLine + "> MODBUS CONNECT ERROR")
            EthWin.StatusStripLabel.Text = "MODBUS CONNECT ERROR"
            Threading.Thread.Sleep(EthWin.TransferWaitingTime)
        End If
        EthWin.Start.Enabled = True

    End Sub
    Public Sub Disconnect_TCP(ByVal EthWin As Ind_EthForm)
        EthWin.Timer_Block.Enabled = False
        EthWin.m_srv.Disconnect()
        EthWin.M_CONNECTED = False
        EthWin.StatusStripLabel.Text = "Modbus TCP DISCONNECTED"
        EthWin.TextBox.AppendText(Environment.NewLine + "Modbus TCP DISCONNECTED" + Environment.NewLine)
        EthWin.Start.Enabled = True
    End Sub

    ''' <summary>
    ''' Tries up to ten pings, each with a 1000 ms timeout, and returns once one succeeds; it waits
    ''' 100 ms after any reply and another 500 ms after each failure.
    ''' </summary>
    Public Sub Ping_Test(ByVal IPadd As String)
        Dim Sender As System.Net.NetworkInformation.Ping = New System.Net.NetworkInformation.Ping
        Dim Reply As System.Net.NetworkInformation.PingReply
        Dim Status As Boolean = False
        Dim count As Integer
        count = 0
        ' Exceptions and replies with a non-success status both count toward the limit.
        While Status = False
            Try
                Reply = Sender.Send(IPadd, 1000)
                System.Threading.Thread.Sleep(100)
                If Reply.Status = System.Net.NetworkInformation.IPStatus.Success Then
                    Status = True
                Else
                    Throw New System.Net.NetworkInformation.PingException("No ping reply")
                End If
            Catch ex As Exception
                System.Threading.Thread.Sleep(500)
                count = count + 1
                ' On the tenth failure it warns and sets STOPProcess instead of throwing, so the
                ' caller carries on unless it checks that flag.
                If count = 10 Then
                    MsgBox("IP Unreachable", MsgBoxStyle.Exclamation)
                    STOPProcess = True
                    Exit While
                End If
            End Try
        End While
        Sender.Dispose()


    End Sub
    ''' <summary>
    ''' Parses the transfer file into register values, writes them to the device, then starts the
    ''' flash save.
    ''' </summary>
    Public Sub Upload_parameters(ByVal EthWin As Ind_EthForm)
        If (EthWin.m_srv.Connected) Then
            ' Holds indices 0 through 512; entries the file does not fill stay 0 and are written
            ' too.
            Dim Validation(512) As Integer
            Dim count As Integer = 0
            Dim ReadText() As String = System.IO.File.ReadAllLines(EthWin.TransferFile.FileName)
            Dim line As String
            Dim words() As String
            For Each line In ReadText
                If line.Contains("=") Then
                    ' Text after ';' is dropped and the part after '=' becomes the value, so
                    ' 'X=250;note' stores 250 in the next slot.
                    words = Split(Split(line, ";")(0), "=")
                    Validation(count) = words(1)
                    count = count + 1
                ElseIf line.Contains("[INFO]") Then
                    count = 0
                    Exit For
                End If
            Next


            EthWin.StatusStripLabel.Text = "Loading Parameters..."

            EthWin.StatusProgressBar.Value = 0

            ' Each slot's index is used as the register address, so slot n goes to register n.
            For count = 0 To Validation.Length - 1
                EthWin.m_srv.WriteSingleRegister(count, Validation(count))
                ' Percent done: after slot 0 of 513 it is 100*1/513, rounded to 0, and the last
                ' slot gives 100.
                EthWin.StatusProgressBar.Value = 100 * (count + 1) / Validation.Length
            Next count
            If (Validation.Length < 0) Then
                MsgBox("Error while saving ")
            End If
            EthWin.StatusStripLabel.Text = "Loading Parameters DONE"
            EthWin.TextBox.AppendText(Environment.NewLine + "Loading Parameters DONE" + Environment.NewLine)
            Save_To_Flash_Check = True
            Save_to_Flash(EthWin)


        Else
            ' Without a connection nothing is written and the device index returns to the first
            ' address.
            EthWin.G_Index = 0
        End If

    End Sub
    ''' <summary>
    ''' Polls the save progress once; Saving_Timer stays off while the device is read and is
    ''' re-enabled if saving has not finished.
    ''' </summary>
    Public Sub SavePRM(ByVal EthWin As Ind_EthForm)
        Dim data_recv_addr As Object
        EthWin.Saving_Timer.Enabled = False


        data_recv_addr = EthWin.m_srv.ReadHoldingRegisters(667, 1)
        ' Only the low 11 bits of register 667 are kept, giving 0 to 2047.
        EthWin.StatusProgressBar.Value = data_recv_addr(0) And 2047
        EthWin.StatusStripLabel.Text = " Flash Counter: " & EthWin.StatusProgressBar.Value

        Save_To_Flash_Counter = Save_To_Flash_Counter + 1
        ' Saving counts as done once at least two polls have run and the value has reached 512,
        ' the maximum that Save_to_Flash gave the bar.
        If (Save_To_Flash_Counter >= 2 AndAlso EthWin.StatusProgressBar.Value = 512) Then
            Save_To_Flash_Check = False
            Save_To_Flash_Counter = 0
            EthWin.StatusProgressBar.Value = 0
            EthWin.StatusStripLabel.Text = "Parameters Saved"
            EthWin.TextBox.AppendText(Environment.NewLine + "Parameters Saved" + Environment.NewLine)
            EthWin.G_Index = EthWin.G_Index + 1

            ' If more addresses remain, it disconnects and lets TCPTransfer_Timer start the next
            ' device; otherwise the index wraps to 0.
            If (IPList.Length > EthWin.G_Index) Then
                EthWin.StatusProgressBar.Value = 0
                Disconnect_TCP(EthWin)
                EthWin.TCPTransfer_Timer.Enabled = True
            Else
                Disconnect_TCP(EthWin)
                EthWin.G_Index = 0
            End If
        Else
            EthWin.Saving_Timer.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Starts the flash save when SaveCheckBox is checked, or skips straight to the next address
    ''' when it is not.
    ''' </summary>
    Public Sub Save_to_Flash(ByVal EthWin As Ind_EthForm)

        If (EthWin.SaveCheckBox.Checked = True) Then
            ' When the box is checked but there is no connection, nothing happens and no timer is
            ' started.
            If (EthWin.M_CONNECTED = True) Then


                Dim data_recv_addr As Object
                Dim Save_ptr As Integer


                data_recv_addr = EthWin.m_srv.ReadHoldingRegisters(512, 2)
                ' The values read from 512 are overwritten, so register 514 receives the constants
                ' 0 and then 1, 10 ms apart.
                data_recv_addr(0) = 0
                Save_ptr = data_recv_addr(0)
                EthWin.m_srv.WriteSingleRegister(514, Save_ptr)
                Threading.Thread.Sleep(10)
                data_recv_addr(0) = 1
                Save_ptr = data_recv_addr(0)
                EthWin.m_srv.WriteSingleRegister(514, Save_ptr)
                EthWin.StatusStripLabel.Text = "Process Saving..."

                '   Automatizzazione procedura salvataggio
                EthWin.StatusProgressBar.Maximum = 512
                EthWin.StatusProgressBar.Minimum = 0
                EthWin.StatusProgressBar.Value = 0
                Save_To_Flash_Counter = 0
                Save_To_Flash_Check = True
                ' From here SavePRM takes over and re-enables this timer until the save is done.
                EthWin.Saving_Timer.Enabled = True
            End If
        Else

            ' Same advance as after a completed save in SavePRM.
            EthWin.G_Index = EthWin.G_Index + 1
            If (IPList.Length > EthWin.G_Index) Then
                EthWin.StatusProgressBar.Value = 0
                Disconnect_TCP(EthWin)
                EthWin.TCPTransfer_Timer.Enabled = True
            Else
                Disconnect_TCP(EthWin)
                EthWin.G_Index = 0
            End If
        End If

    End Sub
End Module
