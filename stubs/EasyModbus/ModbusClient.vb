' Replaces the EasyModbus library for this project (it is not to be had here): the Modbus master
' that FW_Uploader and TelneLio call, written from their calls. Modbus TCP (MBAP header) over a
' TcpClient, or Modbus RTU (CRC-16) over a serial port, with function codes 3, 6 and 16 only.
' Replies are read synchronously (under Mono SerialPort.DataReceived is never raised).
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading

Namespace EasyModbus

    Public Class ModbusClient

        ' The callers compare this text word for word: a missing reply (e.g. a drive that jumps to
        ' its bootloader without answering) is told apart from every other error by it.
        Private Const NoResponse As String = "No Response from Modbus Slave"

        Private m_IPAddress As String
        Private m_Port As Integer = 502
        Private m_Serial As SerialPort
        Private m_Tcp As TcpClient
        Private m_Stream As NetworkStream
        Private m_TransactionId As Integer

        Public Property UnitIdentifier As Byte = 1
        ' Serial settings, applied when Connect opens the port.
        Public Property Baudrate As Integer = 9600
        Public Property Parity As System.IO.Ports.Parity = System.IO.Ports.Parity.None
        Public Property StopBits As System.IO.Ports.StopBits = System.IO.Ports.StopBits.One
        ' Milliseconds: the wait for a TCP connection and, on both links, the wait for a reply.
        Public Property ConnectionTimeout As Integer = 1000

        Public Sub New()
        End Sub

        Public Sub New(ipAddress As String, port As Integer)
            m_IPAddress = ipAddress
            m_Port = port
        End Sub

        ' A port name of Nothing throws ArgumentNullException for PortName (Mono's SerialPort names
        ' its parameter "value" instead).
        Public Sub New(serialPort As String)
            If serialPort Is Nothing Then Throw New ArgumentNullException("PortName")
            m_Serial = New SerialPort()
            m_Serial.PortName = serialPort
        End Sub

        Public ReadOnly Property Connected As Boolean
            Get
                If m_Serial IsNot Nothing Then Return m_Serial.IsOpen
                Return m_Tcp IsNot Nothing AndAlso m_Tcp.Connected
            End Get
        End Property

        ' Opens the serial port given to the constructor, else the TCP address given to it.
        Public Sub Connect()
            If m_Serial IsNot Nothing Then
                Disconnect()
                m_Serial.BaudRate = Baudrate
                m_Serial.Parity = Parity
                m_Serial.StopBits = StopBits
                m_Serial.DataBits = 8
                m_Serial.Open()
            Else
                ConnectTcp()
            End If
        End Sub

        Public Sub Connect(ipAddress As String, port As Integer)
            m_IPAddress = ipAddress
            m_Port = port
            ConnectTcp()
        End Sub

        Private Sub ConnectTcp()
            Disconnect()
            Dim client As New TcpClient()
            Try
                Dim pending As IAsyncResult = client.BeginConnect(m_IPAddress, m_Port, Nothing, Nothing)
                If Not pending.AsyncWaitHandle.WaitOne(ConnectionTimeout) Then
                    Throw New Exceptions.ConnectionException("connection timed out")
                End If
                ' A refused connection throws its SocketException here.
                client.EndConnect(pending)
            Catch
                client.Close()
                Throw
            End Try
            client.NoDelay = True
            m_Tcp = client
            m_Stream = client.GetStream()
        End Sub

        Public Sub Disconnect()
            If m_Serial IsNot Nothing AndAlso m_Serial.IsOpen Then m_Serial.Close()
            If m_Tcp IsNot Nothing Then
                m_Tcp.Close()
                m_Tcp = Nothing
                m_Stream = Nothing
            End If
        End Sub

        ' Function code 3. Each register comes back as a signed 16-bit value widened to Integer.
        Public Function ReadHoldingRegisters(startingAddress As Integer, quantity As Integer) As Integer()
            Dim reply As Byte() = Transfer(New Byte() {3, HighByte(startingAddress), LowByte(startingAddress),
                                                       HighByte(quantity), LowByte(quantity)}, 2 + 2 * quantity)
            If reply(1) <> 2 * quantity Then Throw New IOException("Modbus reply has a wrong byte count")
            Dim values(quantity - 1) As Integer
            For i As Integer = 0 To quantity - 1
                Dim word As Integer = (CInt(reply(2 + 2 * i)) << 8) Or reply(3 + 2 * i)
                If word > &H7FFF Then word -= &H10000
                values(i) = word
            Next
            Return values
        End Function

        ' Function code 6. Only the low 16 bits of value are sent (so -1 goes as &HFFFF).
        Public Sub WriteSingleRegister(startingAddress As Integer, value As Integer)
            Transfer(New Byte() {6, HighByte(startingAddress), LowByte(startingAddress), HighByte(value), LowByte(value)}, 5)
        End Sub

        ' Function code 16, the low 16 bits of each value.
        Public Sub WriteMultipleRegisters(startingAddress As Integer, values As Integer())
            Dim pdu(5 + 2 * values.Length) As Byte
            pdu(0) = 16
            pdu(1) = HighByte(startingAddress)
            pdu(2) = LowByte(startingAddress)
            pdu(3) = HighByte(values.Length)
            pdu(4) = LowByte(values.Length)
            pdu(5) = CByte((2 * values.Length) And &HFF)
            For i As Integer = 0 To values.Length - 1
                pdu(6 + 2 * i) = HighByte(values(i))
                pdu(7 + 2 * i) = LowByte(values(i))
            Next
            Transfer(pdu, 5)
        End Sub

        Private Shared Function HighByte(value As Integer) As Byte
            Return CByte((value >> 8) And &HFF)
        End Function

        Private Shared Function LowByte(value As Integer) As Byte
            Return CByte(value And &HFF)
        End Function

        ' Sends one request PDU and returns the reply PDU (function code first), which is
        ' replyLength bytes long unless it is an exception reply (function code + &H80, 2 bytes).
        Private Function Transfer(pdu As Byte(), replyLength As Integer) As Byte()
            If Not Connected Then Throw New InvalidOperationException("Modbus client is not connected")
            Dim reply As Byte()
            If m_Serial IsNot Nothing Then
                reply = TransferRtu(pdu, replyLength)
            Else
                reply = TransferTcp(pdu)
            End If
            If reply(0) = (pdu(0) Or &H80) Then
                Throw New IOException("Modbus exception reply: function code " & pdu(0) & ", exception code " & reply(1))
            End If
            If reply(0) <> pdu(0) OrElse reply.Length < replyLength Then
                Throw New IOException("Modbus reply does not match the request")
            End If
            Return reply
        End Function

        ' Modbus TCP: MBAP header (transaction id, protocol 0, length, unit id) and the PDU. Replies
        ' with another transaction id (late answers to an earlier request) are skipped.
        Private Function TransferTcp(pdu As Byte()) As Byte()
            m_TransactionId = (m_TransactionId + 1) And &HFFFF
            Dim frame(6 + pdu.Length) As Byte
            frame(0) = HighByte(m_TransactionId)
            frame(1) = LowByte(m_TransactionId)
            frame(4) = HighByte(pdu.Length + 1)
            frame(5) = LowByte(pdu.Length + 1)
            frame(6) = UnitIdentifier
            Array.Copy(pdu, 0, frame, 7, pdu.Length)
            m_Stream.Write(frame, 0, frame.Length)

            Dim clock As Stopwatch = Stopwatch.StartNew()
            Do
                Dim header(6) As Byte
                ReadTcp(header, clock)
                Dim length As Integer = (CInt(header(4)) << 8) Or header(5)
                If length < 2 Then Throw New IOException("Modbus TCP reply has a wrong length")
                Dim reply(length - 2) As Byte
                ReadTcp(reply, clock)
                If ((CInt(header(0)) << 8) Or header(1)) = m_TransactionId AndAlso header(2) = 0 AndAlso header(3) = 0 Then
                    Return reply
                End If
            Loop
        End Function

        Private Sub ReadTcp(buffer As Byte(), clock As Stopwatch)
            Dim done As Integer = 0
            While done < buffer.Length
                Dim left As Long = ConnectionTimeout - clock.ElapsedMilliseconds
                If left <= 0 OrElse Not m_Tcp.Client.Poll(CInt(Math.Min(left, Integer.MaxValue \ 1000)) * 1000, SelectMode.SelectRead) Then
                    Throw New TimeoutException(NoResponse)
                End If
                Dim n As Integer = m_Stream.Read(buffer, done, buffer.Length - done)
                ' The slave closed the connection without answering.
                If n = 0 Then Throw New TimeoutException(NoResponse)
                done += n
            End While
        End Sub

        ' Modbus RTU: unit id, PDU, CRC-16 low byte first. The reply length follows from the
        ' function code, and the reply is read until complete or until ConnectionTimeout passes.
        Private Function TransferRtu(pdu As Byte(), replyLength As Integer) As Byte()
            Dim frame(pdu.Length + 2) As Byte
            frame(0) = UnitIdentifier
            Array.Copy(pdu, 0, frame, 1, pdu.Length)
            Dim crc As Integer = Crc16(frame, pdu.Length + 1)
            frame(pdu.Length + 1) = LowByte(crc)
            frame(pdu.Length + 2) = HighByte(crc)
            m_Serial.DiscardInBuffer()
            m_Serial.Write(frame, 0, frame.Length)

            Dim clock As Stopwatch = Stopwatch.StartNew()
            Dim answer(replyLength + 2) As Byte
            ReadSerial(answer, 0, 2, clock)
            If (answer(1) And &H80) <> 0 Then ReDim Preserve answer(4)
            ReadSerial(answer, 2, answer.Length - 2, clock)
            crc = Crc16(answer, answer.Length - 2)
            If answer(answer.Length - 2) <> LowByte(crc) OrElse answer(answer.Length - 1) <> HighByte(crc) Then
                Throw New IOException("Modbus RTU reply has a wrong CRC")
            End If
            Dim reply(answer.Length - 4) As Byte
            Array.Copy(answer, 1, reply, 0, reply.Length)
            Return reply
        End Function

        Private Sub ReadSerial(buffer As Byte(), offset As Integer, count As Integer, clock As Stopwatch)
            While count > 0
                Dim available As Integer = m_Serial.BytesToRead
                If available > 0 Then
                    Dim n As Integer = m_Serial.Read(buffer, offset, Math.Min(available, count))
                    offset += n
                    count -= n
                ElseIf clock.ElapsedMilliseconds >= ConnectionTimeout Then
                    Throw New TimeoutException(NoResponse)
                Else
                    Thread.Sleep(1)
                End If
            End While
        End Sub

        ' CRC-16/MODBUS (polynomial &HA001 reflected, start &HFFFF) of the first count bytes.
        Private Shared Function Crc16(data As Byte(), count As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To count - 1
                crc = crc Xor data(i)
                For bit As Integer = 0 To 7
                    If (crc And 1) <> 0 Then
                        crc = (crc >> 1) Xor &HA001
                    Else
                        crc >>= 1
                    End If
                Next
            Next
            Return crc
        End Function

    End Class

End Namespace
