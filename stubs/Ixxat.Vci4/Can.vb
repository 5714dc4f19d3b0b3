' Stands in for the IXXAT VCI4 driver (its .NET API) and a CAN interface in this project: the CAN line of
' the one interface. A channel carries its frames over a loopback TCP link to the drive stand-in (the rest
' of the bus; one link to each stand-in where several are named), 16 bytes a frame both ways: identifier (UInt32 little-endian), data length, flags (bit 0
' remote, bit 1 extended), 2 zero bytes, 8 data bytes. Frames arrive only while the line is started; a
' frame sent with SelfReceptionRequest also comes back to the sender's reader. With no link (stand-in not
' running) the line behaves as a bus with no partner: nothing arrives.
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Net.Sockets
Imports System.Threading

Namespace Ixxat.Vci4.Bal.Can

    Public Enum CanBitrate
        Cia125KBit = 125
        Cia250KBit = 250
        Cia500KBit = 500
        Cia800KBit = 800
        Cia1000KBit = 1000
    End Enum

    <Flags>
    Public Enum CanOperatingModes As Byte
        Standard = 1
        Extended = 2
        ErrFrame = 4
    End Enum

    Public Enum CanFilter
        Std = 1
    End Enum

    Public Enum CanMsgFrameType As Byte
        Data = 0
        Info = 1
        [Error] = 2
        Status = 3
    End Enum

    ' Byte 0 of an Error frame.
    Public Enum CanMsgError As Byte
        Stuff = 1
        Form = 2
        Acknowledge = 3
        Bit = 4
        Crc = 5
        Other = 6
    End Enum

    ' Byte 0 of an Info frame.
    Public Enum CanMsgInfoValue As Byte
        Start = 1
        [Stop] = 2
        Reset = 3
    End Enum

    <Flags>
    Public Enum CanCtrlStatus As Byte
        TransmPending = 1
        Overrun = 2
        ErrLimit = 4
        BusOff = 8
        BusCoupling = 16
    End Enum

    ''' <summary>The line's state: in init mode unless started. The link has no errors and nothing pending.</summary>
    Public Structure CanLineStatus

        Private ReadOnly m_InInit As Boolean
        Private ReadOnly m_Status As CanCtrlStatus

        Friend Sub New(ByVal inInit As Boolean)
            m_InInit = inInit
            m_Status = 0
        End Sub

        Public ReadOnly Property IsInInitMode As Boolean
            Get
                Return m_InInit
            End Get
        End Property

        Public ReadOnly Property IsTransmitPending As Boolean
            Get
                Return (m_Status And CanCtrlStatus.TransmPending) <> 0
            End Get
        End Property

        Public ReadOnly Property HasDataOverrun As Boolean
            Get
                Return (m_Status And CanCtrlStatus.Overrun) <> 0
            End Get
        End Property

        Public ReadOnly Property HasErrorOverrun As Boolean
            Get
                Return (m_Status And CanCtrlStatus.ErrLimit) <> 0
            End Get
        End Property

        Public ReadOnly Property IsBusOff As Boolean
            Get
                Return (m_Status And CanCtrlStatus.BusOff) <> 0
            End Get
        End Property

        Public ReadOnly Property ControllerStatus As CanCtrlStatus
            Get
                Return m_Status
            End Get
        End Property

    End Structure

    Public Interface ICanMessage
        Property TimeStamp As UInteger
        Property Identifier As UInteger
        Property FrameType As CanMsgFrameType
        Property DataLength As Byte
        Property SelfReceptionRequest As Boolean
        Property SingleShotMode As Boolean
        ReadOnly Property RemoteTransmissionRequest As Boolean
        Default Property Item(ByVal index As Integer) As Byte
    End Interface

    Public Interface ICanSocket
        ReadOnly Property LineStatus As CanLineStatus
    End Interface

    Public Interface ICanMessageReader
        Inherits IDisposable
        Property Threshold As UShort
        Sub AssignEvent(ByVal rxEvent As AutoResetEvent)
        Function ReadMessage(ByRef msg As ICanMessage) As Boolean
    End Interface

    Public Interface ICanMessageWriter
        Inherits IDisposable
        Property Threshold As UShort
        ReadOnly Property Capacity As UShort
        Function SendMessage(ByVal msg As ICanMessage) As Boolean
    End Interface

    Public Interface ICanChannel
        Inherits ICanSocket, IDisposable
        Sub Initialize(ByVal receiveFifoSize As UShort, ByVal transmitFifoSize As UShort, ByVal exclusive As Boolean)
        Function GetMessageReader() As ICanMessageReader
        Function GetMessageWriter() As ICanMessageWriter
        Sub Activate()
    End Interface

    Public Interface ICanControl
        Inherits ICanSocket, IDisposable
        Sub InitLine(ByVal operatingMode As CanOperatingModes, ByVal bitrate As CanBitrate)
        Sub SetAccFilter(ByVal filter As CanFilter, ByVal accCode As UInteger, ByVal accMask As UInteger)
        Sub StartLine()
        Sub StopLine()
        Sub ResetLine()
    End Interface

    Friend Class CanMessage
        Implements ICanMessage

        Private ReadOnly m_Data(7) As Byte
        Friend Extended As Boolean
        Friend Remote As Boolean

        Public Property TimeStamp As UInteger Implements ICanMessage.TimeStamp
        Public Property Identifier As UInteger Implements ICanMessage.Identifier
        Public Property FrameType As CanMsgFrameType Implements ICanMessage.FrameType
        Public Property DataLength As Byte Implements ICanMessage.DataLength
        Public Property SelfReceptionRequest As Boolean Implements ICanMessage.SelfReceptionRequest
        ''' <summary>
        ''' Stored but never used when sending. On the real controller this mode sends a frame once,
        ''' with no automatic retransmission after an error or a lost arbitration.
        ''' </summary>
        Public Property SingleShotMode As Boolean Implements ICanMessage.SingleShotMode

        Public ReadOnly Property RemoteTransmissionRequest As Boolean Implements ICanMessage.RemoteTransmissionRequest
            Get
                Return Remote
            End Get
        End Property

        Default Public Property Item(ByVal index As Integer) As Byte Implements ICanMessage.Item
            Get
                Return m_Data(index)
            End Get
            Set(ByVal value As Byte)
                m_Data(index) = value
            End Set
        End Property

        ' The link's 16-byte form of a frame.
        Friend Shared Function ToFrame(ByVal msg As ICanMessage) As Byte()
            Dim frame(15) As Byte
            Dim m As CanMessage = TryCast(msg, CanMessage)
            BitConverter.GetBytes(msg.Identifier).CopyTo(frame, 0)
            frame(4) = Math.Min(msg.DataLength, CByte(8))
            If msg.RemoteTransmissionRequest Then frame(5) = frame(5) Or CByte(1)
            If m IsNot Nothing AndAlso m.Extended Then frame(5) = frame(5) Or CByte(2)
            For i As Integer = 0 To frame(4) - 1
                frame(8 + i) = msg(i)
            Next
            Return frame
        End Function

        Friend Shared Function FromFrame(ByVal frame As Byte()) As CanMessage
            Dim m As New CanMessage()
            m.Identifier = BitConverter.ToUInt32(frame, 0)
            m.DataLength = Math.Min(frame(4), CByte(8))
            m.Remote = (frame(5) And 1) <> 0
            m.Extended = (frame(5) And 2) <> 0
            ' Every received frame is typed Data here, so no Info, Error or Status frames appear,
            ' even with ErrFrame mode set. The real controller reports line events and, in
            ' ErrFrame mode, bus errors as frames of those types.
            m.FrameType = CanMsgFrameType.Data
            For i As Integer = 0 To m.DataLength - 1
                m.m_Data(i) = frame(8 + i)
            Next
            m.TimeStamp = CanControl.Now()
            Return m
        End Function

    End Class

    ''' <summary>The controller of the one CAN line; every control socket opened on it shares its state.</summary>
    Friend Class CanControl
        Implements ICanControl

        Private Shared ReadOnly s_Clock As Stopwatch = Stopwatch.StartNew()
        Private Shared s_Started As Boolean
        Private Shared s_Modes As CanOperatingModes
        Private Shared s_AccCode As UInteger
        Private Shared s_AccMask As UInteger

        ' Microseconds since the driver was loaded.
        Friend Shared Function Now() As UInteger
            Return CUInt((s_Clock.Elapsed.Ticks \ 10) And &HFFFFFFFFL)
        End Function

        ' Whether the started line takes this frame in: standard frames pass the acceptance filter
        ' (mask bits 1 are compared with the code), extended ones need the Extended mode.
        Friend Shared Function Accepts(ByVal msg As CanMessage) As Boolean
            If Not s_Started Then Return False
            If msg.Extended Then Return (s_Modes And CanOperatingModes.Extended) <> 0
            Return (s_Modes And CanOperatingModes.Standard) <> 0 AndAlso (msg.Identifier And s_AccMask) = (s_AccCode And s_AccMask)
        End Function

        Friend Shared ReadOnly Property Started As Boolean
            Get
                Return s_Started
            End Get
        End Property

        Friend Shared ReadOnly Property Status As CanLineStatus
            Get
                Return New CanLineStatus(Not s_Started)
            End Get
        End Property

        ' The link has no bit timing: any bit rate is taken.
        Public Sub InitLine(ByVal operatingMode As CanOperatingModes, ByVal bitrate As CanBitrate) Implements ICanControl.InitLine
            ResetLine()
            s_Modes = operatingMode
        End Sub

        ''' <summary>
        ''' The filter argument is ignored. One code and mask apply to standard frames only, and
        ''' extended frames pass unfiltered whenever Extended mode is set. The real controller keeps
        ''' separate standard and extended filters, chosen by this argument.
        ''' </summary>
        Public Sub SetAccFilter(ByVal filter As CanFilter, ByVal accCode As UInteger, ByVal accMask As UInteger) Implements ICanControl.SetAccFilter
            s_AccCode = accCode
            s_AccMask = accMask
        End Sub

        Public Sub StartLine() Implements ICanControl.StartLine
            s_Started = True
        End Sub

        Public Sub StopLine() Implements ICanControl.StopLine
            s_Started = False
        End Sub

        ' Back to init mode, filter open.
        Public Sub ResetLine() Implements ICanControl.ResetLine
            s_Started = False
            s_AccCode = 0
            s_AccMask = 0
        End Sub

        Public ReadOnly Property LineStatus As CanLineStatus Implements ICanSocket.LineStatus
            Get
                Return Status
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    ''' <summary>A message channel on the line: its TCP link(s) to the drive stand-in, its reader and its writer.</summary>
    Friend Class CanChannel
        Implements ICanChannel

        Private ReadOnly m_Reader As New CanMessageReader()
        Private ReadOnly m_Writer As CanMessageWriter
        Private ReadOnly m_Links As New List(Of TcpClient)()
        Private ReadOnly m_Streams As New List(Of NetworkStream)()
        Private m_Active As Boolean

        Public Sub New()
            m_Writer = New CanMessageWriter(Me)
        End Sub

        Friend Shared Function LinkAddress() As String
            Dim link As String = Environment.GetEnvironmentVariable("VCI_CAN_LINK")
            If String.IsNullOrEmpty(link) Then link = "127.0.0.1:29500"
            Return link
        End Function

        ''' <summary>
        ''' Only the transmit size is kept. receiveFifoSize and exclusive are ignored, so the
        ''' receive queue grows without bound and never reports a data overrun. The real driver
        ''' sizes the receive FIFO from receiveFifoSize and flags an overrun when it fills.
        ''' </summary>
        Public Sub Initialize(ByVal receiveFifoSize As UShort, ByVal transmitFifoSize As UShort, ByVal exclusive As Boolean) Implements ICanChannel.Initialize
            m_Writer.Size = transmitFifoSize
        End Sub

        Public Function GetMessageReader() As ICanMessageReader Implements ICanChannel.GetMessageReader
            Return m_Reader
        End Function

        Public Function GetMessageWriter() As ICanMessageWriter Implements ICanChannel.GetMessageWriter
            Return m_Writer
        End Function

        ' Opens the link, or one to each address where VCI_CAN_LINK lists several (comma separated: a bus
        ' of several stand-in nodes). Where nobody listens the channel has no partner there.
        Public Sub Activate() Implements ICanChannel.Activate
            If m_Active Then Exit Sub
            m_Active = True
            For Each address As String In LinkAddress().Split(","c)
                Try
                    Dim colon As Integer = address.LastIndexOf(":"c)
                    Dim link As New TcpClient()
                    link.NoDelay = True
                    m_Links.Add(link)
                    link.Connect(address.Substring(0, colon).Trim(), CInt(address.Substring(colon + 1)))
                    Dim stream As NetworkStream = link.GetStream()
                    m_Streams.Add(stream)
                    Dim rx As New Thread(AddressOf ReceiveLoop)
                    rx.IsBackground = True
                    rx.Start(stream)
                Catch ex As Exception
                End Try
            Next
        End Sub

        Private Sub ReceiveLoop(ByVal stream As Object)
            Dim s As NetworkStream = CType(stream, NetworkStream)
            Dim frame(15) As Byte
            Try
                Do
                    Dim got As Integer = 0
                    While got < 16
                        Dim n As Integer = s.Read(frame, got, 16 - got)
                        If n <= 0 Then Exit Sub
                        got += n
                    End While
                    Dim msg As CanMessage = CanMessage.FromFrame(frame)
                    If CanControl.Accepts(msg) Then m_Reader.Add(msg)
                Loop
            Catch ex As Exception
                ' link closed
            End Try
        End Sub

        ' False while the line is not started. A frame put on a bus with no partner is lost.
        Friend Function Send(ByVal msg As ICanMessage) As Boolean
            If Not CanControl.Started Then Return False
            Dim frame As Byte() = CanMessage.ToFrame(msg)
            Dim sent As Boolean = False
            SyncLock m_Streams
                For Each stream As NetworkStream In m_Streams.ToArray()
                    Try
                        stream.Write(frame, 0, frame.Length)
                        sent = True
                    Catch ex As Exception
                        m_Streams.Remove(stream)
                    End Try
                Next
            End SyncLock
            If sent AndAlso msg.SelfReceptionRequest Then
                Dim echo As CanMessage = CanMessage.FromFrame(frame)
                echo.SelfReceptionRequest = True
                m_Reader.Add(echo)
            End If
            Return True
        End Function

        Public ReadOnly Property LineStatus As CanLineStatus Implements ICanSocket.LineStatus
            Get
                Return CanControl.Status
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            SyncLock m_Streams
                m_Streams.Clear()
            End SyncLock
            For Each link As TcpClient In m_Links
                link.Close()
            Next
        End Sub

    End Class

    ''' <summary>The channel's receive queue. The event is signalled while it holds Threshold frames or more.</summary>
    Friend Class CanMessageReader
        Implements ICanMessageReader

        Private ReadOnly m_Queue As New Queue(Of ICanMessage)()
        Private m_Event As AutoResetEvent

        Public Property Threshold As UShort = 1 Implements ICanMessageReader.Threshold

        Public Sub AssignEvent(ByVal rxEvent As AutoResetEvent) Implements ICanMessageReader.AssignEvent
            m_Event = rxEvent
        End Sub

        Friend Sub Add(ByVal msg As ICanMessage)
            SyncLock m_Queue
                m_Queue.Enqueue(msg)
                Signal()
            End SyncLock
        End Sub

        Private Sub Signal()
            If m_Event IsNot Nothing AndAlso m_Queue.Count > 0 AndAlso m_Queue.Count >= Threshold Then m_Event.Set()
        End Sub

        Public Function ReadMessage(ByRef msg As ICanMessage) As Boolean Implements ICanMessageReader.ReadMessage
            SyncLock m_Queue
                If m_Queue.Count = 0 Then Return False
                msg = m_Queue.Dequeue()
                Signal()
                Return True
            End SyncLock
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Friend Class CanMessageWriter
        Implements ICanMessageWriter

        Private ReadOnly m_Channel As CanChannel
        Friend Size As UShort

        Friend Sub New(ByVal channel As CanChannel)
            m_Channel = channel
        End Sub

        Public Property Threshold As UShort Implements ICanMessageWriter.Threshold

        ' Frames leave at once, so the whole transmit FIFO is always free.
        Public ReadOnly Property Capacity As UShort Implements ICanMessageWriter.Capacity
            Get
                Return Size
            End Get
        End Property

        Public Function SendMessage(ByVal msg As ICanMessage) As Boolean Implements ICanMessageWriter.SendMessage
            Return m_Channel.Send(msg)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
