' Stands in for the servo drive's serial port (a device this machine lacks), on the stand-in's end of
' a pty pair made with socat: Modbus RTU (unit id, PDU, CRC-16 low byte first; a frame is complete
' at its length or when the line goes quiet), and, after the jump to the bootloader, the UART
' dialogue that FW_Uploader's Upload.vb expects. Under Mono SerialPort can open no pty, so the device
' file is read and written as a stream; baud rates do not matter on a pty.
Imports System.IO
Imports System.Text
Imports System.Threading

Module SerialLine

    Private Output As FileStream
    Private ReadOnly Pending As New List(Of Byte)
    Private ReadOnly Arrived As New AutoResetEvent(False)
    ' The UART dialogue: 0 waits for "U" (baud rate detection), 1 for "y" to erase, 2 takes the image.
    Public UartState As Integer

    Public Sub Start(device As String)
        Dim input As New FileStream(device, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Output = New FileStream(device, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Program.Run(Sub()
                        Dim buffer(1023) As Byte
                        Do
                            Dim n As Integer = input.Read(buffer, 0, buffer.Length)
                            If n = 0 Then Thread.Sleep(10) : Continue Do
                            SyncLock Pending
                                For i As Integer = 0 To n - 1
                                    Pending.Add(buffer(i))
                                Next
                            End SyncLock
                            Arrived.Set()
                        Loop
                    End Sub)
        Program.Run(AddressOf Work)
    End Sub

    Public Sub Send(text As String)
        Send(Encoding.ASCII.GetBytes(text))
    End Sub

    Private Sub Send(data As Byte())
        SyncLock Output
            Output.Write(data, 0, data.Length)
            Output.Flush()
        End SyncLock
    End Sub

    Private Sub Work()
        Do
            ' 5 ms without a byte ends an RTU frame.
            Dim quiet As Boolean = Not Arrived.WaitOne(5)
            SyncLock Program.Memory
                SyncLock Pending
                    If Program.Boot AndAlso Program.BootLink = Program.Link.Serial Then
                        Uart(Pending.ToArray())
                        Pending.Clear()
                    Else
                        Rtu(quiet)
                    End If
                End SyncLock
            End SyncLock
        Loop
    End Sub

    Private Sub Uart(data As Byte())
        For Each b As Byte In data
            Select Case UartState
                Case 0
                    If b = AscW("U"c) Then
                        Send("Automatic Baud rate detection completed" & vbCrLf & "Erase FLASH? (y/n)" & vbCrLf)
                        UartState = 1
                    End If
                Case 1
                    If b = AscW("y"c) Then
                        ' Upload.vb sends the first 256-byte block on "Ready for", then one every
                        ' 40 ms by its timer until the file ends; the image ends when they stop.
                        Send("FLASH erased" & vbCrLf & "Ready for the application" & vbCrLf)
                        UartState = 2
                    End If
                Case Else
                    Program.Image.WriteByte(b)
                    Program.LastData = DateTime.Now
            End Select
        Next
    End Sub

    Private Sub Rtu(quiet As Boolean)
        Do While Pending.Count >= 4
            Dim fc As Integer = Pending(1)
            Dim size As Integer = 0
            If fc = 3 OrElse fc = 6 Then size = 8
            If fc = 16 AndAlso Pending.Count >= 7 Then size = 9 + Pending(6)
            If size = 0 OrElse Pending.Count < size Then Exit Do
            Dim frame() As Byte = Pending.GetRange(0, size).ToArray()
            If Not CrcOk(frame) Then Exit Do
            Pending.RemoveRange(0, size)
            Answer(frame)
        Loop
        If quiet AndAlso Pending.Count > 0 Then
            ' A whole frame of another function gets its exception reply; anything else is noise.
            Dim frame() As Byte = Pending.ToArray()
            Pending.Clear()
            If frame.Length >= 4 AndAlso CrcOk(frame) Then Answer(frame)
        End If
    End Sub

    Private Function CrcOk(frame As Byte()) As Boolean
        Dim crc As Integer = ModbusServer.Crc16(frame, frame.Length - 2)
        Return frame(frame.Length - 2) = (crc And &HFF) AndAlso frame(frame.Length - 1) = (crc >> 8)
    End Function

    Private Sub Answer(frame As Byte())
        Dim pdu(frame.Length - 4) As Byte
        Array.Copy(frame, 1, pdu, 0, pdu.Length)
        Dim restart As Boolean
        Dim reply As Byte() = ModbusServer.Handle(pdu, Program.Link.Serial, restart)
        If restart Then Return
        Dim answer(reply.Length + 2) As Byte
        answer(0) = frame(0)
        Array.Copy(reply, 0, answer, 1, reply.Length)
        Dim crc As Integer = ModbusServer.Crc16(answer, reply.Length + 1)
        answer(reply.Length + 1) = CByte(crc And &HFF)
        answer(reply.Length + 2) = CByte(crc >> 8)
        Send(answer)
    End Sub

End Module
