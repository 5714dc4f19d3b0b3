' Stands in for the IXXAT VCI4 driver (its .NET API) and a CAN interface in this project: neither is to be
' had here. Written from the calls of TelneLio (Can_Open.vb) and CanFW_Uploader (MainForm.vb). The server
' lists exactly one interface; its CAN line is a loopback TCP link to the drive stand-in, at the address
' in the environment variable VCI_CAN_LINK (host:port, default 127.0.0.1:29500; several, comma separated,
' make a bus of several stand-in nodes).
Imports System.Collections
Imports System.Threading
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can

Namespace Ixxat.Vci4

    Public NotInheritable Class VciServer

        Private Shared ReadOnly m_Instance As New VciServer()
        Private ReadOnly m_DeviceManager As New VciDeviceManager()
        Private ReadOnly m_MsgFactory As New MessageFactory()

        Private Sub New()
        End Sub

        Public Shared Function Instance() As VciServer
            Return m_Instance
        End Function

        Public ReadOnly Property DeviceManager As IVciDeviceManager
            Get
                Return m_DeviceManager
            End Get
        End Property

        Public ReadOnly Property MsgFactory As MessageFactory
            Get
                Return m_MsgFactory
            End Get
        End Property

    End Class

    Public NotInheritable Class MessageFactory

        Friend Sub New()
        End Sub

        ' Only CAN messages are made.
        Public Function CreateMsg(ByVal msgType As Type) As Object
            If msgType Is GetType(ICanMessage) Then
                Return New CanMessage()
            End If
            Throw New NotSupportedException("No message of type " & msgType.FullName)
        End Function

    End Class

    Public Interface IVciDeviceManager
        Inherits IDisposable
        Function GetDeviceList() As IVciDeviceList
    End Interface

    ''' <summary>The interfaces present; the event is signalled when one is added or removed.</summary>
    Public Interface IVciDeviceList
        Inherits IEnumerable, IDisposable
        Sub AssignEvent(ByVal changeEvent As AutoResetEvent)
    End Interface

    Public Interface IVciDevice
        Inherits IDisposable
        ReadOnly Property VciObjectId As Long
        ReadOnly Property Description As String
        ReadOnly Property UniqueHardwareId As Object
        Function OpenBusAccessLayer() As IBalObject
    End Interface

    Friend Class VciDeviceManager
        Implements IVciDeviceManager

        Public Function GetDeviceList() As IVciDeviceList Implements IVciDeviceManager.GetDeviceList
            Return New VciDeviceList()
        End Function

        ' One manager serves every caller; it is kept for the next one.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Friend Class VciDeviceList
        Implements IVciDeviceList

        ' The one interface, the same object in every list.
        Private Shared ReadOnly m_Devices As IVciDevice() = {New VciDevice()}
        Private m_ChangeEvent As AutoResetEvent

        ' The single interface is never plugged in or out, so the event is kept and never signalled.
        Public Sub AssignEvent(ByVal changeEvent As AutoResetEvent) Implements IVciDeviceList.AssignEvent
            m_ChangeEvent = changeEvent
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_Devices.GetEnumerator()
        End Function

        ' The list holds the shared interface object, which stays open for the next list.
        Public Sub Dispose() Implements IDisposable.Dispose
            m_ChangeEvent = Nothing
        End Sub

    End Class

    Friend Class VciDevice
        Implements IVciDevice

        Public ReadOnly Property VciObjectId As Long Implements IVciDevice.VciObjectId
            Get
                Return 1000
            End Get
        End Property

        Public ReadOnly Property Description As String Implements IVciDevice.Description
            Get
                Return "CAN interface stand-in (TCP " & CanChannel.LinkAddress() & ")"
            End Get
        End Property

        ' 16 ASCII bytes starting with "HW", as the callers decode a hardware id.
        Public ReadOnly Property UniqueHardwareId As Object Implements IVciDevice.UniqueHardwareId
            Get
                Return New Guid(System.Text.Encoding.ASCII.GetBytes("HW-LOOPBACK-0001"))
            End Get
        End Property

        Public Function OpenBusAccessLayer() As IBalObject Implements IVciDevice.OpenBusAccessLayer
            Return New BalObject()
        End Function

        ' The interface stays listed and can be opened again after this.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
