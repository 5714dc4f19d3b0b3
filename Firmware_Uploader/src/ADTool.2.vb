Public Class ADTool

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        'This solution fills the file with some 0xFF to fill the binary format on flash memory, actually it always do it even though the remaining bytes are not maximum possible value (in case of the flash size has been overcome)
        If FlSize.SelectedItem = Nothing Then MsgBox("Missing flash size") : Exit Sub

        ' This control is needed to check if number of bytes is bigger or smaller of chip memory
        Dim Nbytes = Find_Dimension(CInt(FlSize.SelectedItem)) - Find_Dimension(CInt(KbToRm.SelectedItem))
        BytesLabel.Text = "Final binary size is " & Nbytes
        If Nbytes < 0 Then MsgBox("Size to remove exceeds flash size") : Exit Sub

        ' Example: a 64 KB flash minus 16 KB removed gives 65536 - 16384 = 49152 bytes.
        Dim BytesArray(Nbytes - 1) As Byte
        'Filling all elements of array with 0xFF as defauìlt value
        For i = 0 To Nbytes - 1 Step 1
            BytesArray(i) = 255
        Next
        Dim BinPath As String = IO.Path.Combine(Application.StartupPath, "MPC_DriveBinary_Calculated.bin")

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FlPath As String = OpenFileDialog.FileName

            ' The file's bytes overwrite the start of the image and the rest stays 0xFF. A file
            ' longer than the image is reported and nothing is written.
            Dim FileBytes As Byte() = My.Computer.FileSystem.ReadAllBytes(FlPath)
            If FileBytes.Length > BytesArray.Length Then MsgBox("File is larger than final binary size") : Exit Sub
            FileBytes.CopyTo(BytesArray, 0)
            ' File.Create overwrites any earlier image at this path.
            Dim stream As IO.FileStream = IO.File.Create(BinPath)
            stream.Write(BytesArray, 0, BytesArray.Length)
            stream.Close()
            MsgBox("File generated!")
        End If

    End Sub


    ''' <summary>
    ''' Maps a size in KB from the combo lists to bytes; unlisted values, including 0, return 0.
    ''' </summary>
    Private Function Find_Dimension(ByVal Nbytes As Integer) As Integer
        Dim FlashSize As Integer

        Select Case Nbytes
            Case 1
                FlashSize = 1024
            Case 2
                FlashSize = 2048
            Case 4
                FlashSize = 4096
            Case 8
                FlashSize = 8192
            Case 16
                FlashSize = 16384
            Case 32
                FlashSize = 32768
            Case 64
                FlashSize = 65536
            Case 128
                FlashSize = 131072
            Case 256
                FlashSize = 262144
            Case 512
                FlashSize = 524288
            Case 1024
                FlashSize = 1048576
        End Select

        Return FlashSize
    End Function

    Private Sub ADTool_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is "0", so by default nothing is removed.
        KbToRm.SelectedIndex = 0
    End Sub
End Class
