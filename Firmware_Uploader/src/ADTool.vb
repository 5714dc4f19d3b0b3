''' <summary>
''' Pads a chosen binary file with 0xFF bytes up to a target length and writes the result as a new
''' file beside it, leaving the source unchanged. The target is the length from Find_Dimension for
''' the size picked in FlSize, minus the value in KbToRm.
''' </summary>
Public Class ADTool

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        If FlSize.SelectedItem = Nothing Then
            MsgBox("Missing flash size")
            Exit Sub
        End If
        ' Target length in bytes; e.g. picking 64 with KbToRm at 1024 gives 65536 - 1024 = 64512.
        Dim ExtraBytes = Find_Dimension(FlSize.SelectedItem) - CInt(KbToRm.Value)
        BytesLabel.Text = "Final binary size is " & ExtraBytes
        Dim BaseFile = IO.Path.Combine(Application.StartupPath, "*.bin")

        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Dim filePath As String = OpenFileDialog.FileName

            If Not IO.File.Exists(filePath) Then
                BytesLabel.Text = "File non trovato."
                Exit Sub
            End If

            Dim originalFileSize As Long = New IO.FileInfo(filePath).Length

            ' Only the gap is filled; a file already at or over the target is rejected below, so
            ' nothing is truncated.
            Dim bytesToAdd As Long = ExtraBytes - originalFileSize

            If bytesToAdd <= 0 Then
                MsgBox("Il file è già della dimensione desiderata o più grande.")
                Exit Sub
            End If
            Dim BytesFiller() As Byte = New Byte(bytesToAdd - 1) {}

            ' Every padding byte is 0xFF, so the output is the original content followed by a run
            ' of 0xFF.
            For IndexByte As Long = 0 To bytesToAdd - 1
                BytesFiller(IndexByte) = &HFF
            Next

            ' Drops the last four characters of the path and appends _FILLED.bin, so app.bin
            ' becomes app_FILLED.bin; an existing file of that name is overwritten.
            Dim ExtendedFile = IO.File.Create(filePath.Remove(filePath.Length - 4) & "_FILLED.bin")

            Dim BaseBinary = IO.File.Open(filePath, IO.FileMode.Open, IO.FileAccess.Read)
            Dim BaseBytes() As Byte = New Byte(BaseBinary.Length - 1) {}
            BaseBinary.Read(BaseBytes, 0, BaseBytes.Length)
            BaseBinary.Close()
            Dim BytesLast() As Byte = New Byte(BaseBytes.Length + BytesFiller.Length - 1) {}

            Array.Copy(BaseBytes, BytesLast, BaseBytes.Length)
            Array.Copy(BytesFiller, 0, BytesLast, BaseBytes.Length, BytesFiller.Length)

            ExtendedFile.Write(BytesLast, 0, BytesLast.Length)

            ExtendedFile.Close()

            MsgBox("File generated!")
            BytesLabel.Text = "Operazione completata. File esteso a " & ExtraBytes & " byte."

        End If


    End Sub
    ''' <summary>
    ''' Returns the argument times 1024 for powers of two from 1 to 1024, e.g. 16 gives 16384; any
    ''' other value matches no case and yields 0.
    ''' </summary>
    Private Function Find_Dimension(Nbytes As Integer) As Integer
        Select Case Nbytes

            Case &H1
                Find_Dimension = &H400

            Case &H2
                Find_Dimension = &H800

            Case &H4
                Find_Dimension = &H1000

            Case &H8
                Find_Dimension = &H2000

            Case &H10
                Find_Dimension = &H4000

            Case &H20
                Find_Dimension = &H8000

            Case &H40
                Find_Dimension = &H10000

            Case &H80
                Find_Dimension = &H20000

            Case &H100
                Find_Dimension = &H40000

            Case &H200
                Find_Dimension = &H80000

            Case &H400
                Find_Dimension = &H100000

        End Select
    End Function
End Class
