' Updates the firmware or parameters of one or more network devices, chosen either by pinging
' every host of a subnet or by a typed range of addresses; both ways fill IPList. On the Modbus
' TCP path, the chosen file is read into source, and each Timer_Block tick writes one 128-byte
' block through m_srv, advancing index until the last block. After the last block, G_Index moves
' to the next address and TCPTransfer_Timer runs StartProcess again. On the HTTP path, each
' Transfer_Timer tick reads the device's diag page in Extract_Info, then Transfer_File posts the
' ZIP or NXI file, requests a reset and re-arms the timer for the next address. Both paths use
' G_Index as the position in IPList and set it back to 0 after the last address.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Threading
Imports EasyModbus
Imports System.Net.Http
Imports System.Net.Http.Headers

Public Class Ind_EthForm

    ''' <summary>
    ''' Converts dotted text to the 32-bit address form that SendARP takes.
    ''' </summary>
    Private Declare Function inet_addr Lib "wsock32.dll" (ByVal s As String) As Integer

    ''' <summary>
    ''' Returns 0 on success, fills pMACAddr with the hardware address, and sets PhyAddrLen to the
    ''' number of bytes written.
    ''' </summary>
    Private Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As Integer, ByVal SrcIP As Integer, ByRef pMACAddr As Integer, ByRef PhyAddrLen As Integer) As Integer

    ''' <summary>
    ''' Copies raw bytes out of the Integer buffer filled by SendARP into a Byte array, so each MAC
    ''' byte can be formatted on its own.
    ''' </summary>
    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByRef dst As Byte, ByRef src As Integer, ByVal bcount As Integer)

    Private PING_TIMEOUT As Integer = 1000
    Private IP As String = "192.168.0.2"
    Private FileZIP As String
    Private T_Type As String
    ''' <summary>
    ''' Set by StopScanButton_Click; each scan iteration reads it before pinging and again before
    ''' adding a row.
    ''' </summary>
    Public STOPScanReq As Boolean = False
    ''' <summary>
    ''' The whole file read by FileSel_Click; Blocking_Write cuts it into 128-byte blocks.
    ''' </summary>
    Private source() As Byte
    Public M_CONNECTED As Boolean = False
    ''' <summary>
    ''' Number of the next 128-byte block Blocking_Write sends; it goes back to 0 once the last
    ''' block is written.
    ''' </summary>
    Private index As Integer = 0
    Private initTime As Date
    Private endTime As Date
    Private secondDiff As Integer
    ''' <summary>
    ''' Position in IPList of the device that either transfer path is working on; it rises by one
    ''' after each device.
    ''' </summary>
    Public G_Index As Integer = 0
    Public TransferWaitingTime As Integer = 5000
    ''' <summary>
    ''' One Modbus client shared by the block writer and BootMode_Click; both check Connected before
    ''' writing.
    ''' </summary>
    Public m_srv As New ModbusClient


    Private Sub Ind_EthForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces()
        TransferTypeComboBox.SelectedItem = "Firmware"
        BackgroundWorkerIPScan.WorkerSupportsCancellation = True
        ' Shows the block interval in the text box; editing it later changes the interval through
        ' TCP_Timeout_TextChanged.
        TCP_Timeout.Text = Timer_Block.Interval
        ' Start and Transfer stay disabled until a file is chosen.
        Start.Enabled = False
        TransferZip.Enabled = False
    End Sub

#Region "ScanButton"
    ''' <summary>
    ''' Returns the six MAC bytes as two-digit hex joined by dashes. Returns "NOTAvailable" when a
    ''' vendor is selected and either the first three bytes differ from MacAddressFilter or ARP
    ''' fails. With no vendor selected, a failed ARP gives an empty string.
    ''' </summary>
    Private Function GetMac(sip As String) As String
        ' Two Integers give the 8 bytes that hold the 6-byte MAC.
        Dim macaddr(1) As Integer
        Dim macinfo(6) As Byte
        Dim mac As String = ""
        Dim temp As Integer
        Dim DestIP As Integer
        Dim SrcIP As Integer
        Dim newmacaddr As Integer
        Dim func_return As Integer
        DestIP = inet_addr(sip)
        SrcIP = 0
        ' Goes in as the buffer size and comes back as the count of bytes SendARP wrote.
        newmacaddr = 6
        func_return = SendARP(DestIP, SrcIP, macaddr(0), newmacaddr)
        If func_return = 0 Then
            CopyMemory(macinfo(0), macaddr(0), 6)
            For temp = 0 To 5
                ' Right("0" & Hex(b), 2) pads each byte to two digits, so a byte of 10 gives "0A".
                mac = mac & Microsoft.VisualBasic.Right("0" & Hex(macinfo(temp)), 2)
                If MACAddCoComboBox.SelectedIndex <> -1 Then
                    ' At temp = 2 the dash has not been appended yet, so the text compared is
                    ' three pairs in the form "XX-XX-XX" with no trailing dash.
                    If temp = 2 Then
                        If mac <> MacAddressFilter Then
                            Return "NOTAvailable"
                        End If
                    End If
                End If
                If temp < 5 Then
                    mac = mac & ("-")
                End If
            Next temp
        End If
        ''Catch the problem when the selected Network controller card
        ''is different from one selected from the combobox
        If mac = "" And MACAddCoComboBox.SelectedIndex <> -1 Then
            Return "NOTAvailable"
        Else
            Return mac
        End If
    End Function

    Private Sub SelectButton_Click(sender As Object, e As EventArgs) Handles SelectButton.Click

        ' Only selected rows count. If nothing is selected, IPList keeps whatever list it held
        ' before.
        Dim numofRows As Integer = IpAddressList.Rows.GetRowCount(DataGridViewElementStates.Selected)
        WaitPictureBox.Visible = False
        If numofRows > 0 Then
            ReDim IPList(numofRows - 1)
            For i = 0 To numofRows - 1
                ' The first cell of each row is the address text that the scan wrote.
                IPList(i) = IpAddressList.SelectedRows(i).Cells(0).Value.ToString
            Next
        End If
        If IPList Is Nothing Then
            StatusStripLabel.Text = "No IP Selected"
            Exit Sub
        End If
        If IPList.Length > 1 Then
            TCP_AddressIP.Text = "Multiple"
        Else
            TCP_AddressIP.Text = IPList(0)
        End If

        StatusStripLabel.Text = "IP Address Selected"
    End Sub
    Private Sub ScanButton_Click(sender As Object, e As EventArgs) Handles ScanButton.Click
        ' A scan still running, or still stopping, is left to finish.
        If BackgroundWorkerIPScan.IsBusy Then Exit Sub
        STOPScanReq = False
        IpAddressList.Rows.Clear()
        WaitPictureBox.Visible = True
        StopScanButton.Enabled = True
        ' The subnet text must be a prefix ending in a dot, because each host number is appended
        ' to it as text.
        BackgroundWorkerIPScan.RunWorkerAsync(SubNETval.Text)
        StatusStripLabel.Text = "Scanning in Progress"
    End Sub

    Private Sub BackgroundWorkerIPScan_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerIPScan.DoWork
        ' The subnet typed when Scan was pressed, read on the UI thread.
        Dim subnet As String = e.Argument
        System.Threading.Thread.Sleep(500)
        ' The upper bound is exclusive, so host octets 0 through 254 are pinged.
        Threading.Tasks.Parallel.For(0, 255, Sub(i, loopstate)
                                                 ' Each iteration makes its own Ping, because one
                                                 ' Ping instance cannot run two sends at the same
                                                 ' time.
                                                 Using pingSender As New System.Net.NetworkInformation.Ping()
                                                 Dim reply As PingReply
                                                 If STOPScanReq = False Then
                                                     reply = pingSender.Send(subnet & i.ToString)
                                                     ' BeginInvoke queues the result to the UI thread
                                                     ' without waiting, so pings are not held up by the
                                                     ' grid. GetMac runs there too, since it reads
                                                     ' MACAddCoComboBox. STOPScanReq is checked again so
                                                     ' that results queued before Stop are dropped.
                                                     BeginInvoke(New Action(Sub()
                                                                                If STOPScanReq = False Then
                                                                                    If reply.Status = IPStatus.Success Then
                                                                                        Dim ipadd As IPAddress = IPAddress.Parse(subnet & i.ToString)
                                                                                        Dim mac As String = GetMac(subnet & i.ToString)
                                                                                        If mac <> "NOTAvailable" Then
                                                                                            Me.IpAddressList.Rows.Add(subnet & i.ToString, reply.Status.ToString, mac)
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End Sub))
                                                 End If
                                                 End Using

                                             End Sub)
        ' Parallel.For returns only after every ping has finished, so this runs once at the end,
        ' still on the worker thread. The two helpers below and the status text marshal to the UI
        ' thread.
        MessageBox.Show("Scan completed")
        StopButton()
        WaitPictureVisible()
        Invoke(New Action(Sub() StatusStripLabel.Text = "Scan Complete"))
    End Sub
    Public Delegate Sub StopButton_threadCallback()
    ''' <summary>
    ''' From the worker thread, this calls itself through Invoke; the second call runs on the UI
    ''' thread and takes the Else branch.
    ''' </summary>
    Private Sub StopButton()
        If StopScanButton.InvokeRequired Then
            Dim d As New StopButton_threadCallback(AddressOf StopButton)
            Try
                Me.Invoke(d, New Object() {})
            Catch ex As System.TimeoutException
            End Try
        Else
            StopScanButton.Enabled = False
        End If
    End Sub
    Public Delegate Sub WaitPicture_threadCallback()
    ''' <summary>
    ''' Same marshalling pattern as StopButton: the re-invoked call on the UI thread hides the
    ''' picture.
    ''' </summary>
    Private Sub WaitPictureVisible()
        If WaitPictureBox.InvokeRequired Then
            Dim d As New WaitPicture_threadCallback(AddressOf WaitPictureVisible)
            Try
                Me.Invoke(d, New Object() {})
            Catch ex As System.TimeoutException
            End Try
        Else
            WaitPictureBox.Visible = False
        End If
    End Sub

    Public Delegate Sub Receiving_threadCallback()

#End Region

#Region "ManualIPSelection"
    ''' <summary>
    ''' Only the last octet varies: the prefix comes from Start_IP, and only the last octet of
    ''' Last_IP is read. For example, start ending .10 and end ending .12 give End_IP_Value = 2 and
    ''' three entries, .10, .11 and .12.
    ''' </summary>
    Private Sub ManualSelButton_Click(sender As Object, e As EventArgs) Handles ManualSelButton.Click
        WaitPictureBox.Visible = False
        Dim Start_IP_value As Integer
        ' Removing everything up to and including the last dot leaves only the final octet.
        Dim StartIP_Last_Part As String = Start_IP.Text.Remove(0, Start_IP.Text.LastIndexOf(".") + 1).Trim
        Dim IP_Value As String = Start_IP.Text.Substring(0, Start_IP.Text.Length - StartIP_Last_Part.Length)
        Start_IP_value = CInt(StartIP_Last_Part)
        Dim EndIP_Last_Part As String = Last_IP.Text.Remove(0, Last_IP.Text.LastIndexOf(".") + 1).Trim
        Dim End_IP_Value As Integer = CInt(EndIP_Last_Part) - Start_IP_value
        ReDim IPList(End_IP_Value)
        For i = 0 To End_IP_Value
            ' + binds tighter than &, so Start_IP_value + i is added as a number before it is
            ' appended to the prefix; 10 + 1 gives "…11".
            IPList(i) = IP_Value & Start_IP_value + i
        Next

        If IPList.Length > 1 Then
            TCP_AddressIP.Text = "Multiple"
        Else
            TCP_AddressIP.Text = IPList(0)
        End If


        StatusStripLabel.Text = "IP Address Selected"
    End Sub
#End Region

#Region "StartButton"
    ''' <summary>
    ''' The filter follows T_Type. The DefaultExt set here is what StartProcess later checks to
    ''' refuse a file picked under the other type.
    ''' </summary>
    Private Sub FileSel_Click(sender As Object, e As EventArgs) Handles FileSel.Click, OpenBinFileToolStripMenuItem.Click
        TransferFile.RestoreDirectory = True
        If T_Type = "Firmware" Then
            TransferFile.FileName = ""
            TransferFile.DefaultExt = "bin"
            TransferFile.Filter = "Text files (*.bin)|*.bin|All files (*.*)|*.*"
        Else
            TransferFile.FileName = ""
            TransferFile.DefaultExt = "prm"
            TransferFile.Filter = "PRM files (*.prm)|*.prm|All files (*.*)|*.*"
        End If

        Dim targetFile As String

        ''Dialog Result
        Dim fileResult As DialogResult = TransferFile.ShowDialog()

        If fileResult = Windows.Forms.DialogResult.OK Then
            Dim FN As String = TransferFile.FileName
            targetFile = FN
            TextBox.AppendText(Environment.NewLine & "Opened file: " & targetFile)
            ' The whole file is read now, so changes made to it on disk later are not sent.
            source = File.ReadAllBytes(targetFile)
            TextBox.AppendText(Environment.NewLine & "Connect to drive")
            If T_Type = "Firmware" Then
                StatusStripLabel.Text = "Firmware File selected"
            Else
                StatusStripLabel.Text = "Parameter File selected"
            End If
            Start.Enabled = True
        Else
            TextBox.AppendText(Environment.NewLine & "> File not selected")
            TextBox.AppendText(Environment.NewLine & "> Select a file")
            StatusStripLabel.Text = "File not selected"
        End If
    End Sub
    ''' <summary>
    ''' Writes BootAddress to the register Bootreg. An exception whose message is "No Response from
    ''' Modbus Slave" is handled as the bootloader being ready, with a 100 ms wait instead of the
    ''' 3500 ms wait that follows a normal reply.
    ''' </summary>
    Private Sub BootMode_Click(sender As Object, e As EventArgs)

        Dim BootAddress As Integer = &H1
        Dim Bootreg As UInt16 = &H205
        If m_srv.Connected = True Then
            Try
                m_srv.WriteSingleRegister(Bootreg, BootAddress)
            Catch ex As System.Exception
                If ex.Message = "No Response from Modbus Slave" Then
                    TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
                    StatusStripLabel.Text = "Bootloader is ready"

                    System.Threading.Thread.Sleep(100)
                    Start.Enabled = True
                Else
                    TextBox.AppendText(Environment.NewLine & ex.Message)
                End If
                Exit Sub
            End Try

            TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
            StatusStripLabel.Text = "Bootloader is ready"
            System.Threading.Thread.Sleep(3500)
            Start.Enabled = True


        Else
            TextBox.AppendText(Environment.NewLine & "> MODBUS CONNECT ERROR")
            StatusStripLabel.Text = "MODBUS CONNECT ERROR"
        End If
        Start.Enabled = True
    End Sub

    ''' <summary>
    ''' Only arms TCPTransfer_Timer; the work runs in StartProcess on the next tick. The block
    ''' writer uses the same route to move on to the next address.
    ''' </summary>
    Private Sub Start_Click(sender As Object, e As EventArgs) Handles Start.Click
        TCPTransfer_Timer.Enabled = True
    End Sub
    Private Sub StartProcess()
        ' Start and the timer are switched off so that each tick starts exactly one device.
        Start.Enabled = False
        TCPTransfer_Timer.Enabled = False
        ' Firmware connects, calls Call_Boot, records initTime and arms Timer_Block, which begins
        ' the block writes. Parameters go to Upload_parameters instead.
        If T_Type = "Firmware" Then
            If TransferFile.DefaultExt = "prm" Then
                MsgBox("Non-Compliant File", MsgBoxStyle.Exclamation)
                TCPTransfer_Timer.Enabled = False
                Exit Sub
            End If
            ConnectionTCP(Me)
            Threading.Thread.Sleep(300)
            Call_Boot(Me)
            Threading.Thread.Sleep(300)
            initTime = Date.Now
            Timer_Block.Enabled = True
        ElseIf T_Type = "Parameters" Then
            If TransferFile.DefaultExt = "bin" Then
                MsgBox("Non-Compliant File", MsgBoxStyle.Exclamation)
                TCPTransfer_Timer.Enabled = False
                Exit Sub
            End If
            ConnectionTCP(Me)
            Threading.Thread.Sleep(300)
            Upload_parameters(Me)
        End If
    End Sub

    ''' <summary>
    ''' Called once per Timer_Block tick, and sends block index. The timer is stopped on entry and
    ''' re-armed only after a block is written, so a failed write or a lost connection leaves it off
    ''' and the transfer halts at that block.
    ''' </summary>
    Private Sub Blocking_Write()
        Err.Clear()
        Try
            Timer_Block.Enabled = False

            Dim NetxAddress1 As Integer = &H1F40 ''=8000
            ' One index is one 128-byte block, sent as 64 registers. The count is rounded up to
            ' whole blocks. For example, 65536 bytes give Last = 512, so blocks 0 to 511.
            Dim Last As Integer = (source.Length + 127) \ 128
            Dim write_data(127) As Byte
            ' A new array on every call starts zero-filled, which supplies the padding in the
            ' final block.
            Dim data_word(63) As Integer
            ' For example, index 128 of Last 512 shows 25.
            StatusProgressBar.Value = 100 * index / Last
            For i = 0 To 126 Step 2
                ' Each pair of bytes becomes one register with the first byte high, so 0x12, 0x34
                ' give 0x1234. Bytes past the end of the file leave their part of the register
                ' at 0.
                If i + 1 + index * 128 < source.Length Then
                    ' i is even, so i / 2 is an exact whole register number.
                    data_word(i / 2) = (CType(source(i + index * 128), Integer) << 8) + source(i + 1 + index * 128)
                ElseIf i + index * 128 < source.Length Then
                    data_word(i / 2) = CType(source(i + index * 128), Integer) << 8
                End If
            Next

            ' Logs once every 64 blocks, that is every 8192 bytes.
            If index Mod 64 = 0 Then

                TextBox.AppendText(Environment.NewLine & "> Downloading: " & Int(100 * index / Last).ToString & "%")

            End If

            If m_srv.Connected Then

                ' Every block goes to the same register address; no offset is sent, so the blocks
                ' must arrive in order.
                m_srv.WriteMultipleRegisters(NetxAddress1, data_word)

            Else
                TextBox.AppendText(Environment.NewLine & "> Device not connected")
                G_Index = 0
                Exit Sub
            End If

            ' After the last block: stop, disconnect, report the elapsed time, then either re-arm
            ' TCPTransfer_Timer for the next address in IPList or set G_Index back to 0.
            If index = Last - 1 Then

                TextBox.AppendText(Environment.NewLine & "> Downloading: " & Int(100 * index / Last).ToString & "%")
                Timer_Block.Enabled = False
                index = 0
                TextBox.AppendText(Environment.NewLine & "> Data transmission COMPLETE ")
                endTime = Date.Now
                Disconnect_TCP(Me)
                ' DateDiff in seconds counts whole second boundaries crossed, not elapsed
                ' fractions.
                secondDiff = DateDiff(DateInterval.Second, initTime, endTime)


                StatusStripLabel.Text = "Firmware upgrading takes: " & secondDiff & "s"
                Start.Enabled = True

                G_Index += 1

                If IPList.Length > G_Index Then
                    TCPTransfer_Timer.Enabled = True
                    StatusProgressBar.Value = 0
                Else
                    G_Index = 0

                End If

            Else

                ' index moves on only after a write that did not throw.
                index += 1
                Timer_Block.Enabled = True
            End If
            If Err.GetException() IsNot Nothing Then
                Dim Tcp_Err_ex As System.Exception = Err.GetException()
                TextBox.AppendText(Environment.NewLine & Tcp_Err_ex.Message)
                StatusStripLabel.Text = Tcp_Err_ex.Message
            End If

        Catch ex As Exception
            ' Inside a Catch, Visual Basic records the caught exception in Err, so GetException
            ' returns it here.
            If Err.GetException() IsNot Nothing Then
                Dim Tcp_Err_ex As System.Exception = Err.GetException()
                TextBox.AppendText(Environment.NewLine & Tcp_Err_ex.Message)
                StatusStripLabel.Text = Tcp_Err_ex.Message
            End If
            Err.Clear()
        End Try
    End Sub
    Private Sub Timer_Block_Tick(sender As Object, e As EventArgs) Handles Timer_Block.Tick
        Blocking_Write()
    End Sub

    Private Sub TCP_Timeout_TextChanged(sender As Object, e As EventArgs) Handles TCP_Timeout.TextChanged
        Dim interval As Integer
        ' Text that is not a number or not above zero is ignored and the interval is kept, because
        ' Timer.Interval rejects values of 0 or less.
        If Integer.TryParse(TCP_Timeout.Text, interval) AndAlso interval > 0 Then
            Timer_Block.Interval = interval
        End If
    End Sub

    Private Sub TCPTransfer_Timer_Tick(sender As Object, e As EventArgs) Handles TCPTransfer_Timer.Tick
        StartProcess()

    End Sub
#End Region
#Region "HTTPTransfer"
    ''' <summary>
    ''' Stores only the path; the bytes are read in Transfer_File for each device.
    ''' </summary>
    Private Sub HttpFileSel_Click(sender As Object, e As EventArgs) Handles HttpFileSel.Click, OpenZipFileToolStripMenuItem.Click
        Err.Clear()
        Try
            HttpOpenFile.RestoreDirectory = True
            HttpOpenFile.Filter = "ZIP Files (*.zip)|*.zip|NXI Files (*.nxi)|*.nxi"
            If HttpOpenFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                FileZIP = HttpOpenFile.FileName()
                TransferZip.Enabled = True
                HttpTextBox.AppendText("Opened File: " & HttpOpenFile.FileName & Environment.NewLine)
                StatusStripLabel.Text = "Opened File: " & HttpOpenFile.FileName
            End If
            If Err.GetException() IsNot Nothing Then
                Dim eror As System.Exception = Err.GetException()
                StatusStripLabel.Text = eror.Message
            End If
        Catch ex As Exception
            If Err.GetException() IsNot Nothing Then
                Dim eror As System.Exception = Err.GetException()
                StatusStripLabel.Text = eror.Message
            End If
            Err.Clear()
        End Try
    End Sub
    ''' <summary>
    ''' Parses the diag text by position, not by key. Quotes and braces are removed. Each step then
    ''' drops everything through the next colon and takes the text up to the next comma, so
    ''' "a:x,b:y" yields "x". The labels depend on the field order, and every field read, the last
    ''' included, needs a comma after it.
    ''' </summary>
    Private Sub Data_Extraction(s As String)
        HttpTextBox.Text = s & Environment.NewLine
        s = s.Replace(Chr(34), "")
        s = s.Replace("{", "")
        s = s.Replace("}", "")
        ' Two removals in a row skip the first field, so UptimeLabel gets the second field's
        ' value.
        s = s.Remove(0, s.IndexOf(":") + 1)
        s = s.Remove(0, s.IndexOf(":") + 1)
        Dim temp_info As String = s.Substring(0, s.IndexOf(",")).Trim
        UptimeLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        MCAddLabel.Text = temp_info

        ' Again two removals, so one field between the MAC and the manufacturer is skipped.
        s = s.Remove(0, s.IndexOf(":") + 1)
        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        ManufLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        DevClassLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        DevNoLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        SerNoLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        HComLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        HRevLabel.Text = temp_info

        s = s.Remove(0, s.IndexOf(":") + 1)
        temp_info = s.Substring(0, s.IndexOf(",")).Trim
        ProdDateLabel.Text = temp_info

    End Sub


#End Region
#Region "HttpFileTransfer"
    ''' <summary>
    ''' Only arms Transfer_Timer; each tick then handles one address.
    ''' </summary>
    Private Async Sub TransferZip_Click(sender As Object, e As EventArgs) Handles TransferZip.Click
        Transfer_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' As an Async Sub, this returns to Transfer_Timer_Tick at its first Await while the post goes
    ''' on. The code after each Await resumes on the UI thread. Transfer_Timer stays off until the
    ''' end, so no second device starts meanwhile.
    ''' </summary>
    Private Async Sub Transfer_File()

        Dim client As New HttpClient
        If IPList Is Nothing Then
            StatusStripLabel.Text = "No IP Selected"
            Exit Sub
        End If
        If G_Index > 0 Then
            Ping_Test(IPList(G_Index - 1))
        End If

        Dim st As New HttpRequestMessage(HttpMethod.Post, "http://" + IPList(G_Index) + "/netx/firmware")

        A_HttpAddressIP.Text = IPList(G_Index)
        HttpProgressBar.Value = 0
        st.Content = New ByteArrayContent(File.ReadAllBytes(FileZIP))
        ' The same zip content type is sent for both ZIP and NXI files.
        st.Content.Headers.ContentType = New MediaTypeHeaderValue("application/zip")
        StatusStripLabel.Text = "Transferring..."
        HttpTextBox.AppendText(Environment.NewLine & "Transferring..." & Environment.NewLine)
        Dim bb = Await client.SendAsync(st)
        Dim cont = Await bb.Content.ReadAsStringAsync()
        HttpTextBox.AppendText(Environment.NewLine & "COMPLETE" & Environment.NewLine)
        ' The device reports success when the text ": 0" appears anywhere in the response body.
        If cont.Contains(": 0") Then
            StatusStripLabel.Text = "IP:" & IPList(G_Index) & " Transfer Status : OK"
        Else
            StatusStripLabel.Text = "IP:" & IPList(G_Index) & " Transfer Status : FAILED"
        End If

        HttpProgressBar.Value = 100
        ' Thread.Sleep here runs on the UI thread, so the form does not respond during the wait.
        System.Threading.Thread.Sleep(200)
        If IPList.Length > 0 Then
            Ping_Test(IPList(G_Index))
            Dim reset = Await client.GetStringAsync("http://" + IPList(G_Index) + "/netx/reset")
        Else
            Dim reset = Await client.GetStringAsync("http://" + IP + "/netx/reset")
        End If
        HttpTextBox.AppendText(Environment.NewLine & "Drive RESET" & Environment.NewLine)
        ' Moves to the next address after a 5-second pause, or goes back to the first address once
        ' the list is done.
        G_Index += 1
        If IPList.Length > G_Index Then
            System.Threading.Thread.Sleep(5000)
            Transfer_Timer.Enabled = True
        Else
            G_Index = 0
        End If
    End Sub
    ''' <summary>
    ''' Turns the timer off first, so each tick makes one pass. For the second and later addresses,
    ''' both the previous and the current address are pinged. The diag page is fetched only if
    ''' STOPProcess is still clear after the pings.
    ''' </summary>
    Private Sub Extract_Info()
        Transfer_Timer.Enabled = False
        Dim client = New WebClient
        If IPList Is Nothing Then
            StatusStripLabel.Text = "No IP Selected"
            Exit Sub
        End If
        ' From the second address on, the current address must answer too before its diag is read.
        If G_Index > 0 Then
            Ping_Test(IPList(G_Index - 1))
            If Not STOPProcess Then Ping_Test(IPList(G_Index))
        Else
            Ping_Test(IPList(G_Index))
        End If

        If Not STOPProcess Then
            Dim t = client.DownloadString("http://" + IPList(G_Index) + "/netx/diag")
            Data_Extraction(t)
        End If
    End Sub
    Private Sub Transfer_Timer_Tick(sender As Object, e As EventArgs) Handles Transfer_Timer.Tick
        Extract_Info()
        ' Clearing STOPProcess and G_Index here means the next Transfer press starts again at the
        ' first address.
        If STOPProcess Then
            STOPProcess = False
            StatusStripLabel.Text = IPList(G_Index) & " Unavailable"
            G_Index = 0
        Else
            Transfer_File()
        End If

    End Sub
#End Region

    Private Sub MACAddCoComboBox_Click(sender As Object, e As EventArgs) Handles MACAddCoComboBox.SelectedIndexChanged
        ' GetMac compares each host's first three MAC bytes against this filter.
        MacAddressFilter = MacAddrFilter_Sel(MACAddCoComboBox.SelectedItem)
    End Sub

    Private Sub TransferTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TransferTypeComboBox.SelectedIndexChanged
        ' T_Type chooses the file filter in FileSel_Click and the branch taken in StartProcess;
        ' the Load handler sets "Firmware" through this event.
        T_Type = TransferTypeComboBox.SelectedItem
        If TransferTypeComboBox.SelectedItem = "Firmware" Then
            SaveCheckBox.Enabled = False
        ElseIf TransferTypeComboBox.SelectedItem = "Parameters" Then
            SaveCheckBox.Enabled = True
        End If
    End Sub

    Private Sub Saving_Timer_Tick(sender As Object, e As EventArgs) Handles Saving_Timer.Tick
        SavePRM(Me)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim Thread As New AboutForm
        AboutForm.Show()
    End Sub

    Private Sub StopScanButton_Click(sender As Object, e As EventArgs) Handles StopScanButton.Click
        If BackgroundWorkerIPScan.WorkerSupportsCancellation = True Then
            StopScanButton.Enabled = True
            ' DoWork never reads CancellationPending, so the ping loop stops through STOPScanReq;
            ' pings already sent still finish.
            BackgroundWorkerIPScan.CancelAsync()
            StatusStripLabel.Text = "IP Scan STOP request sent, wait..."
            WaitPictureVisible()
            STOPScanReq = True
        End If
    End Sub
    ''' <summary>
    ''' Strips leading zeros from each octet as it is typed, so "010" becomes "10" and "000" becomes
    ''' "0". Writing Text raises this event again, but that pass yields the same text, which ends
    ''' the chain.
    ''' </summary>
    Private Sub IPaddress_TextChanged(sender As Object, e As EventArgs) Handles Start_IP.TextChanged, Last_IP.TextChanged, TCP_AddressIP.TextChanged
        Dim ipToValidate As String
        If sender Is Last_IP Then
            ipToValidate = Last_IP.Text
        ElseIf sender Is Start_IP Then
            ipToValidate = Start_IP.Text
        ElseIf sender Is TCP_AddressIP Then
            ipToValidate = TCP_AddressIP.Text
        End If
        Dim ipParts() As String = ipToValidate.Split(".")
        If ipParts.Length = 4 Then
            For i = 0 To ipParts.Length - 1
                ' Empty octets are left alone so that a partly typed address such as "1..2.3"
                ' keeps its gap.
                If ipParts(i) = "" Then Continue For
                ipParts(i) = ipParts(i).TrimStart("0")

                If ipParts(i) = "" Then
                    ipParts(i) = "0"
                End If
            Next

            If sender Is Last_IP Then
                Last_IP.Text = ipParts(0) + "." + ipParts(1) + "." + ipParts(2) + "." + ipParts(3)
            ElseIf sender Is Start_IP Then
                Start_IP.Text = ipParts(0) + "." + ipParts(1) + "." + ipParts(2) + "." + ipParts(3)
            ElseIf sender Is TCP_AddressIP Then
                TCP_AddressIP.Text = ipParts(0) + "." + ipParts(1) + "." + ipParts(2) + "." + ipParts(3)
            End If

        End If
    End Sub
End Class
