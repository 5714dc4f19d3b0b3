' Stands in for the servo drive's Modbus slave (a device this machine lacks): functions 3, 6 and 16
' on the register memory for any unit id, and an exception reply for any other function; Modbus TCP
' (MBAP header) on 127.0.0.1, and the PDU handling that the serial line's Modbus RTU shares.
Imports System.Net
Imports System.Net.Sockets

Module ModbusServer

    Public Sub Start(port As Integer)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Program.Run(Sub()
                        Do
                            Dim client As TcpClient = listener.AcceptTcpClient()
                            Program.Run(Sub() Serve(client))
                        Loop
                    End Sub)
    End Sub

    Private Sub Serve(client As TcpClient)
        Dim stream As NetworkStream = client.GetStream()
        Try
            Do
                Dim header(6) As Byte
                If Not ReadAll(stream, header) Then Exit Do
                Dim pdu(((CInt(header(4)) << 8) Or header(5)) - 2) As Byte
                If Not ReadAll(stream, pdu) Then Exit Do
                Dim restart As Boolean
                Dim reply As Byte() = Handle(pdu, Program.Link.Tcp, restart)
                ' A reset drops the connection without an answer, as the restarting drive does.
                If restart Then Exit Do
                Dim frame(6 + reply.Length) As Byte
                Array.Copy(header, frame, 4)
                frame(4) = CByte((reply.Length + 1) >> 8)
                frame(5) = CByte((reply.Length + 1) And &HFF)
                frame(6) = header(6)
                Array.Copy(reply, 0, frame, 7, reply.Length)
                stream.Write(frame, 0, frame.Length)
            Loop
        Catch ex As Exception
        Finally
            client.Close()
        End Try
    End Sub

    Public Function ReadAll(stream As NetworkStream, buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    ' Answers one request PDU (function code first) with the reply PDU; restart tells that the drive
    ' restarts instead of answering.
    Public Function Handle(pdu As Byte(), via As Program.Link, ByRef restart As Boolean) As Byte()
        restart = False
        Dim fc As Integer = pdu(0)
        If fc <> 3 AndAlso fc <> 6 AndAlso fc <> 16 Then Return New Byte() {CByte(fc Or &H80), 1}
        If pdu.Length < 5 Then Return New Byte() {CByte(fc Or &H80), 3}
        Dim address As Integer = (CInt(pdu(1)) << 8) Or pdu(2)
        Dim word As Integer = (CInt(pdu(3)) << 8) Or pdu(4)
        Select Case fc
            Case 3
                If word < 1 OrElse word > 125 Then Return New Byte() {&H83, 3}
                If address + word > 65536 Then Return New Byte() {&H83, 2}
                Dim reply(1 + 2 * word) As Byte
                reply(0) = 3
                reply(1) = CByte(2 * word)
                SyncLock Program.Memory
                    For i As Integer = 0 To word - 1
                        reply(2 + 2 * i) = CByte(Program.Memory(address + i) >> 8)
                        reply(3 + 2 * i) = CByte(Program.Memory(address + i) And &HFF)
                    Next
                End SyncLock
                Return reply
            Case 6
                restart = Program.WriteRegisters(address, New Integer() {word}, via)
                Return pdu
            Case Else
                If word < 1 OrElse word > 123 OrElse pdu.Length < 6 + 2 * word OrElse pdu(5) <> 2 * word Then Return New Byte() {&H90, 3}
                If address + word > 65536 Then Return New Byte() {&H90, 2}
                Dim values(word - 1) As Integer
                For i As Integer = 0 To word - 1
                    values(i) = (CInt(pdu(6 + 2 * i)) << 8) Or pdu(7 + 2 * i)
                Next
                restart = Program.WriteRegisters(address, values, via)
                Return New Byte() {16, pdu(1), pdu(2), pdu(3), pdu(4)}
        End Select
    End Function

    ' CRC-16/MODBUS (polynomial &HA001 reflected, start &HFFFF) of the first count bytes.
    Public Function Crc16(data As Byte(), count As Integer) As Integer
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

End Module
