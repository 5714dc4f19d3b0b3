' Uploads a binary file to a device over Modbus TCP, one 128-byte block per timer tick. The
' buttons are enabled in a fixed order: file selection enables Connect, Connect creates the client
' and enables BootMode, and BootMode writes register &H205 and then enables Start. Start arms
' Timer_Block, and each tick calls Blocking_Write, which sends one block and re-arms the timer
' until the last block. The handlers share state through fields: the file bytes, the next block
' index, the client, and the start time.
Imports MetroFramework
Imports EasyModbus

Public Class Mod_TCPForm
    'EasyModbus Master
    Dim m_srv As ModbusClient

    Delegate Sub Receiving_threadCallback()
    ''' <summary>
    ''' Holds the whole selected file; Blocking_Write reads it in 128-byte slices.
    ''' </summary>
    Dim source() As Byte
    Dim M_CONNECTED As Boolean = False
    ''' <summary>
    ''' Number of the next block to send; it is reset to 0 only after the last block, and Disconnect
    ''' leaves it unchanged.
    ''' </summary>
    Dim index As Integer = 0
    Dim initTime As Date
    Dim endTime As Date
    Dim secondDiff As Integer

    Private Sub Connect_Click(sender As Object, e As EventArgs) Handles Connect.Click
        Err.Clear()
        Try
            m_srv = New ModbusClient(TCP_AddressIP.Text, CType(TCP_Port.Text, Integer))
            m_srv.UnitIdentifier = CType(TCP_ModbusAddress.Text, Byte)
            m_srv.ConnectionTimeout = 200000
            m_srv.Connect(TCP_AddressIP.Text, CType(TCP_Port.Text, Integer))
            M_CONNECTED = True
            StatusLabel.Text = "Modbus TCP CONNECTED"
            TextBox.AppendText(Environment.NewLine & "Modbus TCP CONNECTED" & Environment.NewLine)
            Connect.Enabled = False
            BootMode.Enabled = True
            Disconnect.Enabled = True
            If Not Err.GetException() Is Nothing Then
                Dim MyError As Exception = Err.GetException()
                If MyError.Message = "connection timed out" Then
                    StatusLabel.Text = "connection timed out"
                    MsgBox("Check IP Address, connection timed out")
                End If
                TextBox.AppendText(MyError.Message & Environment.NewLine)
            End If
        Catch
            ' A port or unit text that cannot be converted also ends up here; a "connection timed
            ' out" message additionally shows a dialog.
            If Not Err.GetException() Is Nothing Then
                Dim MyError As Exception = Err.GetException()
                If MyError.Message = "connection timed out" Then
                    StatusLabel.Text = "connection timed out"
                    MsgBox("Check IP Address, connection timed out")
                End If
                TextBox.AppendText(MyError.Message & Environment.NewLine)
            End If
            Err.Clear()
        End Try
    End Sub

    Private Sub Disconnect_Click(sender As Object, e As EventArgs) Handles Disconnect.Click
        ' Stops the timer first so that no further tick writes through a closed client.
        Timer_Block.Enabled = False
        m_srv.Disconnect()
        M_CONNECTED = False
        StatusLabel.Text = "Modbus TCP DISCONNECTED"
        TextBox.AppendText(Environment.NewLine & "Modbus TCP DISCONNECTED" & Environment.NewLine)
        Connect.Enabled = True
        BootMode.Enabled = False
        Start.Enabled = False


    End Sub

    Private Sub FileSel_Click(sender As Object, e As EventArgs) Handles FileSel.Click
        Dim file As String

        TransferFile.RestoreDirectory = True
        TransferFile.FileName = ""
        TransferFile.DefaultExt = "bin"
        TransferFile.Filter = "Text files (*.bin)|*.bin|All files (*.*)|*.*"
        If TransferFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            file = TransferFile.FileName
            TextBox.AppendText(Environment.NewLine & "Opened file: " & file)
            ' Picking a new file replaces the bytes but keeps the current block index.
            source = IO.File.ReadAllBytes(file)
            TextBox.AppendText(Environment.NewLine & "Connect to drive")
            Connect.Enabled = True
        Else
            TextBox.AppendText(Environment.NewLine & "> File not selected")
            TextBox.AppendText(Environment.NewLine & "> Select a file")
            StatusLabel.Text = "> File Selection"
        End If
    End Sub

    Private Sub BootMode_Click(sender As Object, e As EventArgs) Handles BootMode.Click
        Const BootIndex = 1
        Const Modbus_Listennum As UShort = &H205

        ' On success, BootMode is disabled at the end; on the early exits it stays enabled so the
        ' write can be retried.
        If m_srv.Connected = True Then
            Try
                m_srv.WriteSingleRegister(Modbus_Listennum, BootIndex)
            Catch ex As Exception
                ' A missing reply is treated as success: the bootloader is reported ready and
                ' Start is enabled after a 100 ms pause. Any other error leaves Start disabled.
                If ex.Message = "No Response from Modbus Slave" Then
                    TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
                    StatusLabel.Text = "> Bootloader is ready"
                    Threading.Thread.Sleep(100)
                    Start.Enabled = True
                Else
                    TextBox.AppendText(Environment.NewLine & ex.Message)
                End If
                Exit Sub
            End Try
            TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
            StatusLabel.Text = ("> Bootloader is ready")
            ' Blocks the UI thread for 3.5 s before Start is enabled.
            Threading.Thread.Sleep(3500)

            Start.Enabled = True
        Else
            TextBox.AppendText(Environment.NewLine & "> MODBUS CONNECT ERROR")
            StatusLabel.Text = ("> MODBUS CONNECT ERROR")
            Exit Sub
        End If

        BootMode.Enabled = False
        Start.Enabled = True
    End Sub

    Private Sub Start_Click(sender As Object, e As EventArgs) Handles Start.Click
        ' Used when the last block is sent to report the total duration.
        initTime = Date.Now
        Timer_Block.Enabled = True 'start block timer
        Start.Enabled = False
    End Sub

    Private Sub Blocking_Write()

        Err.Clear()

        Try
            ' The timer is re-enabled only after a non-final block is written, so completion, a
            ' lost connection or any exception all leave the transfer stopped.
            Timer_Block.Enabled = False
            ' Every block is written starting at register 8000; index is not added to it.
            Dim offset As Integer = 8000 'basic address 8000, and offset in block depending index block
            ' The quotient is rounded up to whole 128-byte blocks; a 256000-byte file gives 2000
            ' blocks.
            Dim lineblock As Integer = (source.Length + 127) \ 128 'calculating quantity of block for read or write
            Dim block(127) As Byte                 'connection array bytes QUntity in state/for write

            Dim block_array(63) As Integer
            ' Progress before this block, so block 1000 of 2000 shows 50. An empty file gives 0/0,
            ' the conversion throws, and the Catch stops the transfer.
            StatusProgressBar.Value = CType(100 * (index) / lineblock, Integer)

            Dim b As Integer
            For b = 0 To 126 Step 2
                ' Each byte pair becomes one big-endian 16-bit register, so bytes &H12, &H34 give
                ' &H1234; 128 bytes fill the 64 registers.
                ' Bytes past the end of the file leave their part of the register at 0.
                If b + 1 + (index * 128) < source.Length Then
                    ' A fresh array is used for each block, so even the final partial block is
                    ' sent as all 64 registers.
                    block_array(b / 2) = (CType(source(b + (index * 128)), Integer) << 8) + source(b + 1 + (index * 128))
                ElseIf b + (index * 128) < source.Length Then
                    block_array(b / 2) = CType(source(b + (index * 128)), Integer) << 8
                End If
            Next

            ' Logs every 64 blocks, which is every 8192 bytes.
            If index Mod 64 = 0 Then
                TextBox.AppendText(Environment.NewLine & "> Downloading: " & CInt(100 * index / lineblock).ToString & "%")
            End If
            If m_srv.Connected = True Then
                m_srv.WriteMultipleRegisters(offset, block_array)
            Else
                TextBox.AppendText(Environment.NewLine & "> Device not connected")
                Exit Sub
            End If

            ' With 2000 blocks the last index is 1999, and 100*1999/2000 = 99.95 is rounded to 100
            ' in the log. Resetting index lets another Start resend from block 0.
            If index = lineblock - 1 Then
                TextBox.AppendText(Environment.NewLine & "> Downloading: " & CInt(100 * index / lineblock).ToString & "%")
                Timer_Block.Enabled = False
                index = 0
                TextBox.AppendText(Environment.NewLine & "> Data transmission COMPLETE ")

                endTime = Date.Now
                secondDiff = DateDiff(DateInterval.Second, initTime, endTime)
                StatusLabel.Text = "Firmware upgrading takes: " & CType(secondDiff, String) & "s"
                Start.Enabled = True

            Else
                index = index + 1
                Timer_Block.Enabled = True 'enable timer for block writing
                If Not Err.GetException() Is Nothing Then
                    Dim MyError As Exception = Err.GetException()
                    TextBox.AppendText(MyError.Message & Environment.NewLine)
                End If
            End If

        Catch
            ' After a failure the index still points at the failed block and Start stays disabled.
            ' Resuming therefore needs Disconnect, Connect and BootMode again, and it continues
            ' from that block.
            If Not Err.GetException() Is Nothing Then
                Dim MyError As Exception = Err.GetException()
                TextBox.AppendText(MyError.Message & Environment.NewLine)
            End If
            Err.Clear()
        End Try

    End Sub

    Private Sub Timer_Block_Tick(sender As Object, e As EventArgs) Handles Timer_Block.Tick
        Blocking_Write()
    End Sub

    Private Sub TCP_Timeout_TextChanged(sender As Object, e As EventArgs) Handles TCP_Timeout.TextChanged
        Dim newInterval As Integer
        ' Only a positive integer is accepted, because a timer interval must be above zero; any
        ' other text leaves the interval as it was.
        If Integer.TryParse(TCP_Timeout.Text, newInterval) AndAlso newInterval > 0 Then
            Timer_Block.Interval = newInterval
        End If
    End Sub

    Private Sub Mod_TCPForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Initial property
        TCP_Timeout.Text = CType(Timer_Block.Interval, String)
        ' Every button starts disabled, so a file must be chosen before anything else can happen.
        BootMode.Enabled = False
        Start.Enabled = False
        Disconnect.Enabled = False
        Connect.Enabled = False
    End Sub

    Private Sub En_MulDownload_CheckedChanged(sender As Object, e As EventArgs) Handles En_MulDownload.CheckedChanged
        If En_MulDownload.Checked Then
            ' The scanner button is usable only while the checkbox is checked.
            IPScanner.Enabled = True
        Else
            IPScanner.Enabled = False
        End If
    End Sub

    Private Sub IPScanner_Click(sender As Object, e As EventArgs) Handles IPScanner.Click
        ' Each click opens a separate, non-modal scanner window.
        Dim IPScannerForm As New IPScanner
        IPScannerForm.Show()
    End Sub
End Class
