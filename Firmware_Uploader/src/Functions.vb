''' <summary>
''' Computes the CRC-16 used by Modbus over a whole byte array: it starts at FFFF hex, shifts right
''' once per bit, and XORs in A001 hex whenever the bit shifted out was 1.
''' </summary>
Module Functions
    Public Function ModCRC(ByVal Buffer() As Byte) As Integer
        ' http://www.modbusdriver.com/diagnostic.html

        Dim cnt As Integer
        Dim Result As Long
        Dim CrcOk As Integer
        Dim Flag As Long

        Result = &HFFFF

        ' An empty array skips the loop and returns FFFF hex.
        For cnt = 0 To UBound(Buffer)
            Result = Result Xor Buffer(cnt)

            For CrcOk = 0 To 7
                Flag = Result And 1
                Result = ((Result And &HFFFE) / 2) And &H7FFF

                If Flag > 0 Then
                    Result = Result Xor &HA001
                End If
            Next CrcOk
        Next cnt
        ModCRC = Result
    End Function
End Module
