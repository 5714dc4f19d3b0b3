' Stands in for the IXXAT VCI4 driver (its .NET API) and a CAN interface in this project: the bus access
' layer of the one interface, which has one CAN line (socket 0).
Imports Ixxat.Vci4.Bal.Can

Namespace Ixxat.Vci4.Bal

    Public Interface IBalObject
        Inherits IDisposable
        Function OpenSocket(ByVal portNo As Byte, ByVal socketType As Type) As ICanSocket
    End Interface

    Friend Class BalObject
        Implements IBalObject

        Public Function OpenSocket(ByVal portNo As Byte, ByVal socketType As Type) As ICanSocket Implements IBalObject.OpenSocket
            If portNo <> 0 Then
                Throw New ArgumentOutOfRangeException("portNo", "The interface has one CAN line, socket 0")
            End If
            If socketType Is GetType(ICanChannel) Then
                Return New CanChannel()
            ElseIf socketType Is GetType(ICanControl) Then
                Return New CanControl()
            End If
            Throw New NotSupportedException("No socket of type " & socketType.FullName)
        End Function

        ' The sockets hold the link themselves; the layer has nothing of its own to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
