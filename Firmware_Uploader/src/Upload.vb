' Drives a firmware upload from a WinForms form to a microcontroller bootloader over a serial
' port. An optional Modbus register write at 460800 baud first makes the running application jump
' into its bootloader. Start then opens the port at 115200 8N1, and a timer sends 'U' until the
' bootloader reports that baud detection is done. Incoming text is marshalled to the UI thread,
' split into lines and matched against bootloader prompts. The handler confirms the flash erase
' and, on "Ready for", sends the chosen .bin file in 256-byte blocks, one per Timer_Block tick,
' sharing the file bytes in source and the block counter index.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports MetroFramework
Imports System.IO
Imports System.IO.Ports

Public Class Upload
    ''' <summary>
    ''' True once Start has opened SerialCOM; a later Start skips reopening, and closing the form
    ''' and Bootloader_Call use it to close the port.
    ''' </summary>
    Private M_CONNECTED As Boolean = False
    Private startCOM As Boolean = False
    Private receiving As Boolean = False
    Dim returnStr As String = Nothing
    Private RXCheck As Boolean = False 'Receiving check
    Dim COMANDO As Integer = 0 'Comando MCU
    ''' <summary>
    ''' Whole contents of the chosen file, loaded by FileSel_Click and read one block at a time in
    ''' Blocking_Write.
    ''' </summary>
    Dim source As Byte() 'File binario
    ''' <summary>
    ''' Number of the next 256-byte block to send; each Blocking_Write call advances it, and it goes
    ''' back to 0 after the last block.
    ''' </summary>
    Dim index As Integer = 0
    Dim m_srv As EasyModbus.ModbusClient

    '*************************************************************************************************
    Private Sub GetSerialPortNames()
        M_PortComboBox.Items.Clear() 'fase di inizializzazione
        For Each sp As String In My.Computer.Ports.SerialPortNames
            'aggiunge COM alla lista
            M_PortComboBox.Items.Add(sp)
        Next
        'seleziona porta seriale se già presente
        Try
            ' With no ports the count is 0, so the index -1 throws ArgumentOutOfRangeException and
            ' the catch shows the message.
            M_PortComboBox.SelectedItem = M_PortComboBox.Items.Item(M_PortComboBox.Items.Count - 1) 'ultima della lista
        Catch ex As Exception
            ' The match is on the exception type. Any other exception is ignored and the
            ' method just ends.
            If (TypeOf ex Is ArgumentOutOfRangeException Or TypeOf ex Is ArgumentNullException) Then
                MsgBox("No COM port detected")
                Return
            End If
        End Try
    End Sub

    'Thread safe for receiving
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialCOM.DataReceived
        Receiving_thread()
    End Sub

    Public Delegate Sub ReceivingCheck_Callback()

    ' Receiving message
    Public Delegate Sub Receiving_threadCallback()
    Private Sub Receiving_thread()
        Dim linea As String
        Dim get_stringa As String = ""
        ' DataReceived fires on a background thread, so the method calls itself again through
        ' Invoke, which blocks until the UI thread has run it and can touch the controls.
        If TextBox.InvokeRequired Then
            Dim d As New Receiving_threadCallback(AddressOf Receiving_thread)
            Try
                Me.Invoke(d)
            Catch ex As TimeoutException
            End Try
        Else
            ' ReadExisting returns whatever has arrived so far, which can be several lines or part
            ' of one; each pass of the loop handles one CRLF-terminated piece.
            linea = SerialCOM.ReadExisting()
            While linea.Length <> 0
                Try
                    ' With no CRLF left, Substring gets length -1 and throws, so the catch takes
                    ' the rest as the last piece and empties linea to end the loop.
                    get_stringa = linea.Substring(0, linea.IndexOf(vbCrLf))
                Catch ex As Exception
                    get_stringa = linea.Substring(0)
                    linea = ""
                End Try
                ' Drops the text up to and including the carriage return of the piece just taken.
                linea = linea.Remove(0, linea.IndexOf(vbCrLf) + 1)

                If get_stringa.Contains("Automatic Baud rate detection completed") Then 'Contained string
                    Timer.Enabled = False
                ElseIf get_stringa.Contains("Erase FLASH") Then
                    ' Pauses the UI thread for 200 ms before answering the erase prompt with "y".
                    Thread.Sleep(200)
                    SerialCOM.Write("y")
                    StatusLabel.Text = "Yes erase flash"
                ElseIf get_stringa.Contains("Ready for") Then
                    ' Sends the first block at once, and the timer sends the rest, one per tick,
                    ' without waiting for a reply to each block. The Return drops any other lines
                    ' from this read, and the prompt line is not shown.
                    Blocking_Write()
                    Timer_Block.Enabled = True
                    Return
                ElseIf get_stringa.Contains("Application programmed") Or get_stringa.Contains("END") Then
                    MsgBox("Application programmed")
                    M_PortComboBox.Enabled = True
                    FileSel.Enabled = True
                    BootMode.Enabled = True
                End If

                ' A lone "|" ends processing of this read without being shown.
                If get_stringa = "|" Then
                    Exit While
                End If

                TextBox.AppendText(Environment.NewLine & get_stringa)
                If linea.Length = 0 Then
                    Exit While
                End If
            End While
        End If
    End Sub
    '*****************************************************************************************************

    'START Upload
    Private Sub Start_Click(sender As Object, e As EventArgs) Handles Start.Click
        ' Only the first Start opens the port; later clicks just clear input and restart the 'U'
        ' timer on the port that is already open.
        If M_CONNECTED = False Then 'COM avviata
            M_PortComboBox.Enabled = False
            FileSel.Enabled = False
            BootMode.Enabled = False

            Dim Mbaudrate As Integer = 115200
            Dim MdataBits As Integer = 8
            Dim MstopBit As StopBits = StopBits.One
            Dim Mparity As Parity = Parity.None
            SerialCOM = New IO.Ports.SerialPort(M_PortComboBox.SelectedItem, Mbaudrate, Mparity, MdataBits, MstopBit)
            SerialCOM.ReadTimeout = 10000
            SerialCOM.WriteTimeout = 100
            SerialCOM.WriteBufferSize = 2048

            SerialCOM.Close()
            Try
                SerialCOM.Open()
            Catch exp As Exception
                TextBox.AppendText(Environment.NewLine & "An error occured in opening COM port, retry")
                MsgBox("An error has occured in opening COM port, retry")
                SerialCOM.Dispose()
                SerialCOM.Close()
                M_PortComboBox.Enabled = True
                FileSel.Enabled = True
                BootMode.Enabled = True
                Return
            End Try
        End If

        ' Discards bytes received before the handshake so stale text is not parsed.
        SerialCOM.DiscardInBuffer()
        M_CONNECTED = True
        TextBox.AppendText(Environment.NewLine & "Connected to COM port: " & M_PortComboBox.SelectedItem.ToString)
        ' Timer_Tick now sends 'U' on each tick until the receive handler sees the baud-detection
        ' message and stops it.
        Timer.Enabled = True

    End Sub

    'Open file to program
    Private Sub FileSel_Click(sender As Object, e As EventArgs) Handles FileSel.Click
        TransferFile.FileName = ""
        TransferFile.RestoreDirectory = True
        TransferFile.DefaultExt = "bin"
        TransferFile.Filter = "Text files (*.bin)|*.bin|All files (*.*)|*.*"

        If TransferFile.ShowDialog() = DialogResult.OK Then 'trova file bin nella cartella
            Dim filename As String = TransferFile.FileName
            TextBox.AppendText(Environment.NewLine & "Opened file: " & filename)
            source = File.ReadAllBytes(filename)
            Start.Enabled = True
        Else
            TextBox.AppendText(Environment.NewLine & "> File not selected")
            TextBox.AppendText(Environment.NewLine & "> Select a file")
            StatusLabel.Text = "> File Selection"
            Return
        End If
    End Sub

    'Load Form
    Private Sub Upload_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Start.Enabled = False 'bottone non attivo
        GetSerialPortNames()
    End Sub

    'Close Form
    Private Sub Upload_Close(sender As Object, e As EventArgs) Handles Me.Closed
        If M_CONNECTED = True Then 'disconnect da COM
            M_CONNECTED = False
            SerialCOM.Close()
        End If
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        SerialCOM.Write("U") 'Baud rate Detection
        StatusLabel.Text = "Sending 'U'"
    End Sub

    ''' <summary>
    ''' Sends block number index from source and schedules the next one on Timer_Block.
    ''' </summary>
    Private Sub Blocking_Write()
        Timer_Block.Enabled = False
        ' The count is rounded up to whole blocks, so a 65536-byte file gives 256 blocks of 256
        ' bytes.
        Dim totalblock As Integer = (source.Length + 255) \ 256
        ' dataout is declared on each call, so it starts as all zeros and a short last block is
        ' padded with 0.
        Dim dataout(255) As Byte
        Dim HEXOUT(255) As Char
        ' index runs from 0 to totalblock-1, so the bar stays below 100 here; for example, a
        ' 1000-byte file gives 4 blocks, and index 2 shows 50.
        StatusProgressBar.Value = 100 * index / totalblock

        ' Bytes past the end of the file are sent as 0.
        For i As Integer = 0 To 255
            ' Block index covers file bytes index*256 through index*256+255.
            If i + index * 256 < source.Length Then dataout(i) = source(i + index * 256)
        Next

        ' Logs progress every 64 blocks, which is every 16384 bytes.
        If index Mod 64 = 0 Then
            TextBox.AppendText(Environment.NewLine & "> Downloading: " & CInt(100 * index / totalblock).ToString & "%")
        End If

        SerialCOM.Write(dataout, 0, dataout.Length)
        ' Spins until the driver's output buffer is empty, so a block is fully handed to the port
        ' before the next tick can queue another.
        While (SerialCOM.BytesToWrite <> 0)
        End While

        ' After the last block, index goes back to 0 so a new upload starts from the first block.
        If index = totalblock - 1 Then
            TextBox.AppendText(Environment.NewLine & "> Downloading: " & CInt(100 * index / totalblock).ToString & "%")
            Timer_Block.Enabled = False
            index = 0
        Else
            index = index + 1
            Timer_Block.Enabled = True
        End If
    End Sub

    Private Sub BootMode_Click(sender As Object, e As EventArgs) Handles BootMode.Click
        Bootloader_Call()
    End Sub

    Private Sub Bootloader_Call()
        Dim serialPort = New SerialPort()
        Dim retardo As Integer = 1500

        TextBox.AppendText(Environment.NewLine & "> Restarting Bootloader")
        StatusLabel.Text = "> Restarting Bootloader"

        Dim M_DATA As Integer = 1 'Write a 1 one time to break the code
        Dim M_WRITE_ADDRESS As UShort = 513 + 4 'Register address to write that point to bootloader

        ' The Modbus client opens the same port, so the upload connection is closed first and
        ' Start must open it again.
        If M_CONNECTED = True Then 'disconnect da COM
            M_CONNECTED = False
            If SerialCOM.IsOpen Then
                SerialCOM.Close()
            End If
        End If

        Try
            ' Only ArgumentNullException, raised when no port is selected, ends the method here.
            m_srv = New EasyModbus.ModbusClient(M_PortComboBox.SelectedItem)
        Catch ex As Exception
            If TypeOf ex Is ArgumentNullException Then
                MsgBox("No COM port detected")
                Return
            End If
        End Try

        ' Modbus unit 247 at 460800 baud, 8N1, with a 100 ms connection timeout.
        m_srv.UnitIdentifier = 247
        m_srv.Baudrate = 460800
        m_srv.Parity = Parity.None
        m_srv.StopBits = StopBits.One
        m_srv.ConnectionTimeout = 100

        serialPort.PortName = M_PortComboBox.SelectedItem

        ' A failed connect only sets the status text; the method then falls through to the
        ' connect-error branch at the end.
        If Not m_srv.Connected Then
            Try
                m_srv.Connect()
            Catch ex As Exception
                Thread.Sleep(100)
                StatusLabel.Text = "Modbus connection is not available"
                serialPort.Close()
                serialPort.Dispose()
            End Try
        End If

        Thread.Sleep(300) 'Wait some time

        If m_srv.Connected = True Then 'Write to Register
            ' Eleven registers starting at 517 are written; only the first is 1 and the rest are
            ' 0.
            Dim N_DATA(10) As Integer
            N_DATA(0) = M_DATA
            Try
                m_srv.WriteMultipleRegisters(M_WRITE_ADDRESS, N_DATA)
            Catch ex As Exception
                ' The device jumps to its bootloader instead of replying, so this exact timeout
                ' message counts as success. Any other error is shown and the method returns.
                If ex.Message = "No Response from Modbus Slave" Then 'Message of bootloader jump
                    TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
                    StatusLabel.Text = "> Bootloader is ready"
                    m_srv.Disconnect()
                    serialPort.Dispose()
                    serialPort.Close()
                    ' Blocks the UI thread for 1.5 s (retardo) before returning.
                    Thread.Sleep(retardo) 'Wait some time
                    Return
                Else
                    TextBox.AppendText(Environment.NewLine & ex.Message)
                    m_srv.Disconnect()
                    Return
                End If
            End Try

            TextBox.AppendText(Environment.NewLine & "> Bootloader is ready")
            StatusLabel.Text = "> Bootloader is ready"
            m_srv.Disconnect()
            serialPort.Dispose()
            Thread.Sleep(100)
            serialPort.Close()
            Thread.Sleep(retardo) 'Wait some time
            Return
        End If
        ' Reached only when the Modbus connection could not be made.
        TextBox.AppendText(Environment.NewLine & "> MODBUS CONNECT ERROR")
        StatusLabel.Text = "> MODBUS CONNECT ERROR"
        m_srv.Disconnect()
        serialPort.Dispose()
        Thread.Sleep(100)
        serialPort.Close()
        Thread.Sleep(retardo) 'Wait some time
    End Sub


    'Timer Blocking, LOOP DATA
    Private Sub Timer_Block_Tick(sender As Object, e As EventArgs) Handles Timer_Block.Tick
        Blocking_Write()
    End Sub

    'Wait time in seconds
    Private Sub Wait(seconds As Integer)
        ' Runs seconds*100+1 sleeps of 10 ms, so Wait(2) takes about 2.01 s, with DoEvents keeping
        ' the form responsive.
        For i As Integer = 0 To seconds * 100
            System.Threading.Thread.Sleep(10)
            Application.DoEvents()
        Next
    End Sub

    Private Sub Await(ByVal seconds As Single)
        'Pause for a certain number of seconds
        Static t As Single
        ' DateAndTime.Timer counts seconds since midnight as a Single; the loop spins on DoEvents
        ' until the given number of seconds has passed.
        t = Microsoft.VisualBasic.DateAndTime.Timer
        Do While Microsoft.VisualBasic.DateAndTime.Timer < t + seconds
            Application.DoEvents() 'Yield to other processes
        Loop
    End Sub

End Class
