''' <summary>
''' Form with two actions. One replaces a chosen binary's final two bytes with a CRC that ModCRC
''' computes over all the preceding bytes, and saves the result to a fixed file in the startup
''' folder. The other opens the ADTool window.
''' </summary>
Public Class Generate
    Private Sub ChooseBinButton_Click(sender As Object, e As EventArgs) Handles ChooseBinButton.Click
        Dim OpenFilePath As String
        Dim CRC_XMODEM_Value As Integer
        Dim StartUpPath As String
        ' The output path is fixed, so each run overwrites the previous file.
        StartUpPath = IO.Path.Combine(Application.StartupPath, "IXVOTRA_DriveBin.bin")
        OpenFileDialog.FileName = ""
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            OpenFilePath = OpenFileDialog.FileName


            TextBox.AppendText(Environment.NewLine + "Opened file: " + OpenFilePath)


            Dim by() As Byte = My.Computer.FileSystem.ReadAllBytes(OpenFilePath)
            TextBox.AppendText(Environment.NewLine + "Lenght of file with CRC: " + by.Length.ToString())
            ' The last two bytes are dropped before the CRC is computed; a file shorter than two
            ' bytes makes this resize throw.
            Array.Resize(Of Byte)(by, by.Length - 2)
            TextBox.AppendText(Environment.NewLine + "Lenght of file without CRC: " + by.Length.ToString())
            CRC_XMODEM_Value = ModCRC(by)

            TextBox.AppendText(Environment.NewLine + "Calculated CRC: " + CRC_XMODEM_Value.ToString())
            Array.Resize(Of Byte)(by, by.Length + 2)
            ' The CRC is stored low byte first, then high byte, which is the order Modbus uses.
            by(by.Length - 2) = Convert.ToByte(CRC_XMODEM_Value And &HFF)
            by(by.Length - 1) = (CRC_XMODEM_Value >> 8) And &HFF
            Dim filestreamBin As IO.FileStream = IO.File.Create(StartUpPath)
            filestreamBin.Write(by, 0, by.Length)
            TextBox.AppendText(Environment.NewLine + "File IXVOTRA_DriveBin.bin GENERATED  ")
            filestreamBin.Close()
        Else
            MsgBox("File not selected" + Environment.NewLine + "Select file")
            TextBox.AppendText(Environment.NewLine + "File not selected")
        End If
    End Sub

    Private Sub ADSettingsButton_Click(sender As Object, e As EventArgs) Handles ADSettingsButton.Click
        Dim WinSelect As ADTool
        WinSelect = New ADTool
        ' Shown non-modally, so this form stays usable while ADTool is open.
        WinSelect.Show()
    End Sub
End Class
