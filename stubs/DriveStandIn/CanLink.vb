' Stands in for the servo drive's CAN side (a device this machine lacks), as node --node, on the link
' of the Ixxat stand-in: TCP on 127.0.0.1, each frame 16 bytes both ways (identifier UInt32 little
' endian, data length, flags: bit 0 remote, bit 1 extended; two zero bytes; 8 data bytes). It
' answers the frames meant for it and sends each frame it emits to every open link.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module CanLink

    Private ReadOnly Links As New List(Of NetworkStream)

    Public Sub Start(port As Integer)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Program.Run(Sub()
                        Do
                            Dim client As TcpClient = listener.AcceptTcpClient()
                            ' One small frame a round trip: no waiting to gather frames.
                            client.NoDelay = True
                            Dim stream As NetworkStream = client.GetStream()
                            SyncLock Links
                                Links.Add(stream)
                            End SyncLock
                            Program.Run(Sub() Receive(client, stream))
                        Loop
                    End Sub)
    End Sub

    Private Sub Receive(client As TcpClient, stream As NetworkStream)
        Dim frame(15) As Byte
        Try
            Do While ModbusServer.ReadAll(stream, frame)
                If (frame(5) And 3) <> 0 Then Continue Do
                Dim id As Long = BitConverter.ToUInt32(frame, 0)
                Dim d(7) As Byte
                Array.Copy(frame, 8, d, 0, 8)
                SyncLock Program.Memory
                    If id = &H67F + Program.NodeId Then
                        Tunnel(d)
                    ElseIf id = &H600 + Program.NodeId Then
                        Sdo(d)
                    ElseIf id = &H7E5 Then
                        Lss(d)
                    End If
                End SyncLock
            Loop
        Catch ex As Exception
        Finally
            SyncLock Links
                Links.Remove(stream)
            End SyncLock
            client.Close()
            ' A transfer that its program left is dropped.
            SyncLock Program.Memory
                Upload = Nothing
                Download = Nothing
                Block = Nothing
            End SyncLock
        End Try
    End Sub

    Private Sub Send(id As Integer, data As Byte(), Optional length As Integer = 8)
        Dim frame(15) As Byte
        Array.Copy(BitConverter.GetBytes(id), frame, 4)
        frame(4) = CByte(length)
        Array.Copy(data, 0, frame, 8, length)
        SyncLock Links
            For Each stream As NetworkStream In Links.ToArray()
                Try
                    stream.Write(frame, 0, frame.Length)
                Catch ex As Exception
                    Links.Remove(stream)
                End Try
            Next
        End SyncLock
    End Sub

    ' The boot-up message of a node that has (re)started its application.
    Public Sub BootUp()
        Send(&H700 + Program.NodeId, New Byte() {0}, 1)
    End Sub

    ' TelneLio's register tunnel through object 0x2F85:00 (002 Can_Open.vb): requests on
    ' 0x67F+node, answers on 0x100+node. A read "40 85 2F 00 addrH addrL countH countL" is answered
    ' as a segmented upload (initiate 0x41, then one segment per 0x60 / 0x70 request, the toggle
    ' following the request's, the last one with bit 0 and the unused bytes in bits 1..3) of
    ' F7 03 <byte count> <registers, high byte first>. A write is a segmented download (initiate
    ' 0x21 with the size, each segment acknowledged with 0x20 / 0x30) of the Modbus request
    ' F7 06 addr value or F7 10 addr count <byte count> <registers>, done when its last segment comes.
    Private Upload As Byte()
    Private UploadAt As Integer
    Private Download As List(Of Byte)
    Private DownloadSize As Integer

    Private Sub Tunnel(d As Byte())
        Dim reply() As Byte = {0, &H85, &H2F, 0, 0, 0, 0, 0}
        Select Case d(0) >> 5
            Case 2
                Dim address As Integer = (CInt(d(4)) << 8) Or d(5)
                Dim count As Integer = (CInt(d(6)) << 8) Or d(7)
                If count < 1 OrElse count > 125 OrElse address + count > 65536 Then
                    reply(0) = &H80
                    Array.Copy(BitConverter.GetBytes(&H6090030), 0, reply, 4, 4)
                Else
                    Upload = New Byte(2 + 2 * count) {}
                    Upload(0) = &HF7
                    Upload(1) = 3
                    Upload(2) = CByte((2 * count) And &HFF)
                    For i As Integer = 0 To count - 1
                        Upload(3 + 2 * i) = CByte(Program.Memory(address + i) >> 8)
                        Upload(4 + 2 * i) = CByte(Program.Memory(address + i) And &HFF)
                    Next
                    UploadAt = 0
                    reply(0) = &H41
                    Array.Copy(BitConverter.GetBytes(Upload.Length), 0, reply, 4, 4)
                End If
            Case 3
                If Upload Is Nothing Then Return
                Dim n As Integer = Math.Min(7, Upload.Length - UploadAt)
                reply = New Byte(7) {}
                reply(0) = CByte(d(0) And &H10)
                Array.Copy(Upload, UploadAt, reply, 1, n)
                UploadAt += n
                If UploadAt = Upload.Length Then
                    reply(0) = CByte(reply(0) Or ((7 - n) << 1) Or 1)
                    Upload = Nothing
                End If
            Case 1
                DownloadSize = BitConverter.ToInt32(d, 4)
                Download = New List(Of Byte)
                reply(0) = &H60
            Case 0
                If Download Is Nothing Then Return
                For i As Integer = 1 To 7
                    Download.Add(d(i))
                Next
                If (d(0) And 1) = 1 Then
                    ' The Modbus request without its leading F7.
                    Dim request As Byte() = Download.GetRange(1, Math.Min(DownloadSize, Download.Count) - 1).ToArray()
                    Download = Nothing
                    ModbusServer.Handle(request, Program.Link.Can, Nothing)
                End If
                reply = New Byte(7) {}
                reply(0) = CByte(&H20 Or (d(0) And &H10))
            Case Else
                Return
        End Select
        Send(&H100 + Program.NodeId, reply)
    End Sub

    ' CanFW_Uploader's SDO (003 MainForm.vb), requests on 0x600+node, answers on 0x580+node:
    ' upload of 0x1000 (byte 5 of the answer: 1 application, 2 bootloader); 0x1F5A:00 (the key
    ' written before each switch), 0x1F5C:00 (to the bootloader) and 0x1F51:01 (3 erase, 1 start
    ' the application); the block download of 0x1F50:01 (the image).
    ' The key and the two switches are not answered: the node restarts. MainForm.vb's ReceiveFunc,
    ' after the switch, takes the next SDO answer from the node as the device type it asks for, so an
    ' answer to the key would end its wait before the erase and the transfer.
    Private Block As List(Of Byte)
    Private BlockSize As Integer
    Private BlockSegments As Integer

    Private Sub Sdo(d As Byte())
        Dim index As Integer = d(1) Or (CInt(d(2)) << 8)
        Dim value As Integer = BitConverter.ToInt32(d, 4)
        Dim reply() As Byte = {0, d(1), d(2), d(3), 0, 0, 0, 0}
        If Block IsNot Nothing Then
            If Block.Count < BlockSize Then
                ' A segment: byte 0 its number in the block, bit 7 set on the block's last one.
                For i As Integer = 1 To 7
                    Block.Add(d(i))
                Next
                BlockSegments += 1
                If (d(0) And &H80) = 0 Then Return
                ' The block is written to flash before the answer: BlockDownload sets its Receive
                ' flag only after SendMessage returns, and takes an answer read before as none.
                Thread.Sleep(5)
                reply = New Byte() {&HA2, CByte(BlockSegments), CByte(NextBlockSize(BlockSize - Block.Count)), 0, 0, 0, 0, 0}
                BlockSegments = 0
            ElseIf (d(0) And &HE1) = &HC1 Then
                ' The end: bytes 1..2 carry the image's last two bytes (its CRC, put there by
                ' FW_Uploader's Generate), checked against what came.
                Dim image As Byte() = Block.GetRange(0, BlockSize).ToArray()
                Block = Nothing
                If BlockSize >= 2 AndAlso (d(1) <> image(BlockSize - 2) OrElse d(2) <> image(BlockSize - 1)) Then
                    reply = New Byte() {&H80, &H50, &H1F, 1, 4, 0, 4, 5}
                Else
                    Program.SaveReceived(image)
                    reply = New Byte() {&HA1, 0, 0, 0, 0, 0, 0, 0}
                End If
            Else
                Return
            End If
        ElseIf d(0) = &H40 AndAlso index = &H1000 Then
            reply(0) = &H43
            reply(5) = CByte(If(Program.Boot, 2, 1))
        ElseIf d(0) = &H22 AndAlso index = &H1F5A Then
            Return
        ElseIf d(0) = &H22 AndAlso index = &H1F5C Then
            Program.Boot = True
            Program.BootLink = Program.Link.Can
            Return
        ElseIf d(0) = &H22 AndAlso index = &H1F51 AndAlso value = 1 Then
            Program.StartApplication()
            Return
        ElseIf d(0) = &H22 AndAlso index = &H1F51 AndAlso value = 3 Then
            reply(0) = &H60
        ElseIf (d(0) = &HC2 OrElse d(0) = &HC0) AndAlso index = &H1F50 Then
            BlockSize = If(d(0) = &HC2, value, 0)
            Block = New List(Of Byte)
            BlockSegments = 0
            reply(0) = &HA4
            ' The first block may take the device's whole buffer, 127 segments.
            reply(4) = 127
        Else
            reply(0) = &H80
            Array.Copy(BitConverter.GetBytes(&H6020000), 0, reply, 4, 4)
        End If
        Send(&H580 + Program.NodeId, reply)
    End Sub

    ' Segments per block (at most 127) for the rest of the image. BlockDownload ends the file only
    ' in a block that it is told covers the rest (7 bytes a segment), and then only if the block
    ' ends with the file; after any other block at least 8 bytes must be left.
    Private Function NextBlockSize(rest As Integer) As Integer
        If rest <= 7 * 127 Then Return Math.Max(1, (rest + 6) \ 7)
        Return Math.Max(1, Math.Min(127, (rest - 8) \ 7))
    End Function

    ' LSS (003 MainForm.vb LSS_ConfigState, LSS_Inquire) on 0x7E5, answers on 0x7E4: "04 01" puts
    ' the node in configuration state, where it answers the inquiries 0x5A vendor id, 0x5B product
    ' code, 0x5C revision, 0x5D serial number (32 bits, low byte first) and 0x5E node id.
    Private LssConfiguration As Boolean

    Private Sub Lss(d As Byte())
        If d(0) = 4 Then
            LssConfiguration = (d(1) = 1)
            Return
        End If
        If Not LssConfiguration OrElse d(0) < &H5A OrElse d(0) > &H5E Then Return
        Dim value As Long = Program.NodeId
        If d(0) < &H5E Then
            Dim reg As Integer = 641 + 2 * (d(0) - &H5A)
            value = Program.Memory(reg) + 65536L * Program.Memory(reg + 1)
        End If
        Dim reply(7) As Byte
        reply(0) = d(0)
        Array.Copy(BitConverter.GetBytes(CUInt(value)), 0, reply, 1, 4)
        Send(&H7E4, reply)
    End Sub

End Module
