' Stands in for the servo drive (a device this machine lacks) for this project: it holds the drive's
' register memory (65536 registers of 16 bits) and answers what FW_Uploader, TelneLio and
' CanFW_Uploader say to a drive, read off their code: Modbus TCP and RTU, the UART bootloader of the
' serial upload, the firmware blocks over Modbus TCP, the netX HTTP endpoints, and CAN over the link
' of the Ixxat stand-in. Each firmware image (or netX zip) it receives is written whole to a file.
'   mono DriveStandIn.exe [--modbus PORT] [--http PORT] [--can PORT] [--serial DEVICE] [--node ID]
'                         [--product CODE] [--received FILE] [--set REG=VALUE]...
' It prints "ready" once it listens, "W <register> <value>" for each register a client writes and
' "received <FILE> <bytes>" for each image, and runs until its stdin closes.
Imports System.IO
Imports System.Threading

Module Program

    Public Enum Link
        Tcp
        Serial
        Can
    End Enum

    Public ModbusPort As Integer = 502
    Public HttpPort As Integer = 80
    Public CanPort As Integer = 29500
    Public SerialDevice As String = Nothing
    Public NodeId As Integer = 1
    Public ProductCode As Long = 517000000
    Public ReceivedFile As String = "received.bin"

    ' The register memory; every access holds its lock.
    Public Memory(65535) As Integer
    ' Parameters 0..511 as they stood at start: "restore defaults" puts them back.
    Private Defaults(511) As Integer
    Public ReadOnly StartTime As DateTime = DateTime.Now

    ' The drive runs its bootloader (after 1 is written to 517) on the link the command came from:
    ' on the serial line the UART dialogue, on Modbus TCP the blocks at 8000, on CAN object 0x1000
    ' reports it.
    Public Boot As Boolean
    Public BootLink As Link
    ' The image the bootloader is receiving over Modbus TCP or the UART, and when data last came.
    Public Image As MemoryStream
    Public LastData As DateTime
    Private SaveStart As DateTime?

    Sub Main(args As String())
        Dim sets As New List(Of String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--modbus" : ModbusPort = CInt(args(i + 1))
                Case "--http" : HttpPort = CInt(args(i + 1))
                Case "--can" : CanPort = CInt(args(i + 1))
                Case "--serial" : SerialDevice = args(i + 1)
                Case "--node" : NodeId = CInt(args(i + 1))
                Case "--product" : ProductCode = CLng(args(i + 1))
                Case "--received" : ReceivedFile = args(i + 1)
                Case "--set" : sets.Add(args(i + 1))
                Case Else : Throw New ArgumentException("unknown option " & args(i))
            End Select
        Next

        ' Identity as TelneLio reads it (ModbusRTU.vb, Can_Open.vb): 640 firmware version (shown as
        ' 1.00.0), 641/642 vendor id, 643/644 product code low word then high word, 645/646 revision,
        ' 647/648 serial number, 666 bootloader version. 1993 is the scope's sample period in µs.
        ' 148/149 and 340/341: encoder lines per turn of axis 1 and axis 2 (TelneLio divides by them).
        Memory(640) = 1000
        Memory(641) = 1
        Memory(643) = CInt(ProductCode And &HFFFF)
        Memory(644) = CInt((ProductCode >> 16) And &HFFFF)
        Memory(645) = 1
        Memory(647) = 1
        Memory(666) = 1000
        Memory(1993) = 100
        Memory(148) = 1000
        Memory(340) = 1000
        For Each s As String In sets
            Dim parts() As String = s.Split("="c)
            Memory(CInt(parts(0))) = CInt(parts(1)) And &HFFFF
        Next
        Array.Copy(Memory, Defaults, Defaults.Length)

        If ModbusPort <> 0 Then ModbusServer.Start(ModbusPort)
        If HttpPort <> 0 Then NetxHttp.Start(HttpPort)
        If CanPort <> 0 Then CanLink.Start(CanPort)
        If SerialDevice IsNot Nothing Then SerialLine.Start(SerialDevice)
        Run(AddressOf Tick)
        Console.WriteLine("ready")

        Do While Console.In.ReadLine() IsNot Nothing
        Loop
    End Sub

    Public Sub Run(work As ThreadStart)
        Dim t As New Thread(work)
        t.IsBackground = True
        t.Start()
    End Sub

    ' Writes registers for a client (Modbus, or the CAN tunnel) and acts on the command registers.
    ' Returns True when the drive restarts at once and so does not answer the request: reset, and
    ' the jump to the bootloader on the serial line (the callers take "No Response" as success).
    Public Function WriteRegisters(start As Integer, values As Integer(), via As Link) As Boolean
        Dim restart As Boolean = False
        SyncLock Memory
            For i As Integer = 0 To values.Length - 1
                Dim reg As Integer = start + i
                Dim value As Integer = values(i) And &HFFFF
                Memory(reg) = value
                Console.WriteLine("W " & reg & " " & value)
                Select Case reg
                    Case 514
                        ' Save to flash (Savings.vb writes 0 then 1).
                        If value = 1 Then SaveStart = DateTime.Now
                    Case 515
                        ' 0 loads the default parameters, 1 saves them (FunctionsAndVariable.vb
                        ' Restore_Default_Parameters). 667 bit 13 tells they are the defaults.
                        If value = 0 Then
                            Array.Copy(Defaults, Memory, Defaults.Length)
                            Memory(667) = Memory(667) Or &H2000
                        ElseIf value = 1 Then
                            SaveStart = DateTime.Now
                        End If
                    Case 516
                        If value = 1 Then
                            Memory(516) = 0
                            StartApplication()
                            restart = True
                        End If
                    Case 517
                        If value = 1 Then
                            Memory(517) = 0
                            If Boot AndAlso BootLink = Link.Tcp AndAlso Image.Length > 0 Then FinishImage()
                            Boot = True
                            BootLink = via
                            SerialLine.UartState = 0
                            Image = New MemoryStream
                            restart = (via = Link.Serial)
                        End If
                    Case 546, 596
                        ' Axis control word: bit 0 runs the axis, shown in bit 0 of the axis's
                        ' output word 49 (717 / 767).
                        Dim status As Integer = If(reg = 546, 717, 767)
                        Memory(status) = (Memory(status) And &HFFFE) Or (value And 1)
                    Case 1995
                        ' The scope's divider is the last thing MainForm.ScopeAndCharts.vb writes to start it.
                        Run(AddressOf Capture)
                    Case 8000 To 8063
                        ' A block of the firmware image (Mod_TCPForm.vb, Ind_EthForm.vb): every
                        ' block goes to 8000, one register per two bytes, high byte first.
                        If Boot AndAlso BootLink = Link.Tcp Then
                            Image.WriteByte(CByte(value >> 8))
                            Image.WriteByte(CByte(value And &HFF))
                            LastData = DateTime.Now
                        End If
                End Select
            Next
        End SyncLock
        Return restart
    End Function

    ' The scope: 256 samples of each of the 8 channels (120..127: the low 10 bits select the signal,
    ' here the register pair it numbers, low word first), one a millisecond; 1994 counts the samples
    ' taken. Channel k (0..7) is stored from 2000 + 512·k, two registers a sample, low word first,
    ' as Scope.vb reads it.
    Private Sub Capture()
        Const N As Integer = 256
        SyncLock Memory
            Memory(1991) = N
            Memory(1994) = 0
        End SyncLock
        For s As Integer = 0 To N - 1
            SyncLock Memory
                For k As Integer = 0 To 7
                    Dim signal As Integer = Memory(120 + k) And 1023
                    Memory(2000 + 2 * N * k + 2 * s) = Memory(signal)
                    Memory(2001 + 2 * N * k + 2 * s) = Memory(signal + 1)
                Next
                Memory(1994) = s + 1
            End SyncLock
            Thread.Sleep(1)
        Next
    End Sub

    ' Every 50 ms: the flash-save counter in 667 bits 0..10 runs from 0 to 512 (done) in 1.5 s,
    ' and an image whose data stopped coming a second ago is complete (the uploads send no length
    ' and no end: the blocks just stop).
    Private Sub Tick()
        Do
            Thread.Sleep(50)
            SyncLock Memory
                If SaveStart.HasValue Then
                    Dim count As Integer = Math.Min(512, CInt((DateTime.Now - SaveStart.Value).TotalMilliseconds * 512 / 1500))
                    Memory(667) = (Memory(667) And &HF800) Or count
                    If count = 512 Then SaveStart = Nothing
                End If
                If Boot AndAlso BootLink <> Link.Can AndAlso Image.Length > 0 AndAlso (DateTime.Now - LastData).TotalMilliseconds > 1000 Then
                    FinishImage()
                End If
            End SyncLock
        Loop
    End Sub

    ' Called with Memory's lock held: the bootloader writes the image and starts the application.
    Public Sub FinishImage()
        SaveReceived(Image.ToArray())
        If BootLink = Link.Serial Then SerialLine.Send("Application programmed" & vbCrLf)
        StartApplication()
    End Sub

    ' The drive (re)starts its application; on CAN it says so with its boot-up message.
    Public Sub StartApplication()
        Boot = False
        CanLink.BootUp()
    End Sub

    Public Sub SaveReceived(data As Byte())
        File.WriteAllBytes(ReceivedFile, data)
        Console.WriteLine("received " & ReceivedFile & " " & data.Length)
    End Sub

End Module
