' Replaces the EasyModbus library for this project (with ModbusClient.vb): the exception type
' TelneLio catches by type when a Modbus TCP connection cannot be made ("connection timed out").
Namespace EasyModbus.Exceptions

    Public Class ConnectionException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

    End Class

End Namespace
