' Rewrites the two-byte CRC at the end of a firmware image, either in a binary file or inside the
' last data record of an Intel HEX file. The button handler picks the path from the combo box
' index, which the load handler sets to 0. Both paths read the BIN file, drop its last two bytes,
' pass the rest to ModCRC and split the result into a low and a high byte. The binary path appends
' those bytes and saves a new file. The HEX path patches the final two data bytes of the last type
' 00 record and rebuilds that line's checksum through RecalculateHexLine.
Imports System.IO
Imports DevExpress.PivotGrid.OLAP.Mdx

Public Class Generate
    Private Sub ChooseBinButton_Click(sender As Object, e As EventArgs) Handles ChooseBinButton.Click
        ' Index 0 produces a patched binary and index 1 a patched HEX file; any other index does
        ' nothing.
        Select Case FileTypeComboBox.SelectedIndex

            Case 0
                Dim InitialDirectory = Path.Combine(Application.StartupPath, "*.bin")
                OpenFileDialog.FileName = ""
                OpenFileDialog.Filter = "Binary files (*.bin)|*.bin|All files (*.*)|*.*"

                If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Dim InputFile As String
                    Dim crcResult As Integer
                    Dim ByteWithCRC() As Byte

                    InputFile = OpenFileDialog.FileName
                    TextBox.AppendText(Environment.NewLine & "Opened file: " & InputFile)

                    'Read Byte of file
                    ByteWithCRC = My.Computer.FileSystem.ReadAllBytes(InputFile)
                    TextBox.AppendText(Environment.NewLine & "Lenght of file with CRC: " & ByteWithCRC.Length.ToString)

                    'Resize the original array to remove the last 2 bytes (the original CRC)
                    Array.Resize(ByteWithCRC, ByteWithCRC.Length - 2)
                    TextBox.AppendText(Environment.NewLine & "Lenght of file without CRC: " & ByteWithCRC.Length.ToString)

                    crcResult = ModCRC(ByteWithCRC)
                    TextBox.AppendText(Environment.NewLine & "Calculated CRC: " & crcResult.ToString)


                    ' The array grows back to its original length, so the output is the same size
                    ' as the input, with only its last two bytes replaced.
                    Array.Resize(ByteWithCRC, ByteWithCRC.Length + 2)


                    ' The CRC is stored low byte first; for a result of &H1234 the last two bytes
                    ' become &H34 then &H12.
                    ByteWithCRC(ByteWithCRC.Length - 2) = Convert.ToByte(crcResult And &HFF)
                    ByteWithCRC(ByteWithCRC.Length - 1) = CByte((crcResult >> 8) And &HFF)


                    If GenerateSaveFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        ' File.Create overwrites any existing file at the chosen path.
                        Dim fsNew As FileStream = File.Create(GenerateSaveFileDialog.FileName)


                        fsNew.Write(ByteWithCRC, 0, ByteWithCRC.Length)


                        TextBox.AppendText(Environment.NewLine & "Binary file GENERATED")


                        fsNew.Close()
                    Else
                        TextBox.AppendText(Environment.NewLine & "No directory or valid name selected")
                    End If
                Else
                    MsgBox("File not selected" & System.Environment.NewLine & "Select file")
                    TextBox.AppendText(Environment.NewLine & "File not selected")
                End If

            Case 1
                OpenFileDialog.FileName = ""
                OpenFileDialog.Filter = "Binary files (*.bin)|*.bin|All files (*.*)|*.*"
                OpenHEXFileDialog.FileName = ""
                OpenHEXFileDialog.Filter = "HEX files (*.hex)|*.hex|All files (*.*)|*.*"

                ' With the non-short-circuit And, the HEX dialog is shown even after the BIN
                ' dialog is cancelled, and both must return OK to continue.
                If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK And OpenHEXFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    Dim InputFile As String
                    Dim crcResult As Integer
                    Dim ByteWithCRC() As Byte
                    Dim crcLow As Byte
                    Dim crcHigh As Byte

                    InputFile = OpenFileDialog.FileName
                    TextBox.AppendText(Environment.NewLine & "Opened BIN file: " & InputFile)

                    Dim InputHEXFile As String = OpenHEXFileDialog.FileName
                    TextBox.AppendText(Environment.NewLine & "Opened HEX file: " & InputHEXFile)

                    InputFile = OpenFileDialog.FileName
                    TextBox.AppendText(Environment.NewLine & "Opened file: " & InputFile)

                    'Read Byte of file
                    ByteWithCRC = My.Computer.FileSystem.ReadAllBytes(InputFile)
                    TextBox.AppendText(Environment.NewLine & "Lenght of file with CRC: " & ByteWithCRC.Length.ToString)

                    'Resize the original array to remove the last 2 bytes (the original CRC)
                    Array.Resize(ByteWithCRC, ByteWithCRC.Length - 2)
                    TextBox.AppendText(Environment.NewLine & "Lenght of file without CRC: " & ByteWithCRC.Length.ToString)

                    crcResult = ModCRC(ByteWithCRC)
                    TextBox.AppendText(Environment.NewLine & "Calculated CRC: " & crcResult.ToString)
                    ' Same byte split as the binary path; these two bytes are written into the HEX
                    ' record as text, low byte first.
                    crcLow = Convert.ToByte(crcResult And &HFF)
                    crcHigh = CByte((crcResult >> 8) And &HFF)

                    Dim lines As List(Of String) = New List(Of String)()


                    Using reader As StreamReader = New StreamReader(OpenHEXFileDialog.FileName, System.Text.Encoding.ASCII)
                        While Not reader.EndOfStream
                            ' Lines are trimmed on read, so the fixed offsets used below assume
                            ' the record starts with the colon.
                            lines.Add(reader.ReadLine().Trim())
                        End While
                    End Using


                    Dim fileUpdated As Boolean = False


                    ' The last data record is the last line with record type 00. When no such
                    ' line exists, no record is updated.
                    Dim lastDataLineIndex As Integer = lines.Count - 1
                    ' Characters 7 and 8 of a record hold its type, so the length check of at
                    ' least 9 keeps Substring from throwing on short lines.
                    While lastDataLineIndex >= 0 AndAlso Not (lines(lastDataLineIndex).StartsWith(":") AndAlso lines(lastDataLineIndex).Length >= 9 AndAlso lines(lastDataLineIndex).Substring(7, 2) = "00")
                        lastDataLineIndex -= 1
                    End While
                    ' When no data record is found, lastLine is empty, the StartsWith test below
                    ' fails and fileUpdated stays False.
                    Dim lastLine As String = If(lastDataLineIndex >= 0, lines(lastDataLineIndex).Trim(), "")


                    If lastLine.StartsWith(":") Then
                        Dim byteCount As Integer = Convert.ToInt32(lastLine.Substring(1, 2), 16)
                        Dim addressPart As String = lastLine.Substring(3, 4)
                        Dim recordType As Integer = Convert.ToInt32(lastLine.Substring(7, 2), 16)
                        ' The data field starts after the colon, the count, the address and the
                        ' type, at offset 9, and holds two hex characters per byte.
                        Dim dataPart As String = lastLine.Substring(9, byteCount * 2)

                        ' The last four hex characters (two bytes) are replaced; data "AABBCCDD"
                        ' with CRC &H1234 becomes "AABB3412". A record with fewer than two data
                        ' bytes makes this Substring throw.
                        dataPart = dataPart.Substring(0, dataPart.Length - 4) & crcLow.ToString("X2") & crcHigh.ToString("X2")


                        Dim newLine As String = RecalculateHexLine(addressPart, recordType, dataPart)
                        lines(lastDataLineIndex) = newLine
                        fileUpdated = True
                    End If


                    ' The save dialog is shown even when no record was patched; in that case the
                    ' "no directory" message is logged instead of a file being written.
                    If GenerateHEXSaveFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK And fileUpdated = True Then

                        File.WriteAllLines(GenerateHEXSaveFileDialog.FileName, lines, System.Text.Encoding.ASCII)
                        TextBox.AppendText(Environment.NewLine & "File HEX aggiornato con CRC salvato in: " & GenerateHEXSaveFileDialog.FileName)


                    Else
                        TextBox.AppendText(Environment.NewLine & "No directory or valid name selected")
                    End If

                End If

        End Select
    End Sub

    ''' <summary>
    ''' Builds a complete record from its parts. The checksum is the two's complement of the low
    ''' byte of the sum of the count, both address bytes, the type and every data byte.
    ''' </summary>
    Private Function RecalculateHexLine(addressPart As String, recordType As Integer, dataPart As String) As String

        Dim num As Integer = dataPart.Length \ 2
        ' The address hex text is split into its high and low bytes, because the checksum adds
        ' them as separate bytes.
        Dim i As Integer = Convert.ToInt32(addressPart.Substring(0, 2), 16)
        Dim j As Integer = Convert.ToInt32(addressPart.Substring(2, 2), 16)
        Dim checksumdec As UInteger = CType(num, UInteger) + CType(i, UInteger) + CType(j, UInteger) + CType(recordType, UInteger)

        For a = 0 To dataPart.Length - 1 Step 2
            checksumdec += CType(Convert.ToInt32(dataPart.Substring(a, 2), 16), UInteger)
        Next

        Dim checksumLessSignBits As Integer = CInt(checksumdec And &HFF)
        ' Example: count 2, address "0010", type 0, data "AABB" sum to &H177; the low byte &H77
        ' gives &H100 - &H77 = &H89.
        Dim checksumCalculated As Integer = (&H100 - checksumLessSignBits) And &HFF


        ' That example yields ":02001000AABB89". The count is rebuilt from the data length, so it
        ' stays correct if the data part changes size.
        Return ":" & (num And &HFF).ToString("X2") & addressPart.PadLeft(4, "0"c) & recordType.ToString("X2") & dataPart & checksumCalculated.ToString("X2")

    End Function

    Private Sub ADSettingsButton_Click(sender As Object, e As EventArgs) Handles ADSettingsButton.Click
        ' Each click creates a new modeless ADTool window, so several can be open at once.
        Dim ADForm As New ADTool

        ADForm.Show()
    End Sub

    Private Sub Generate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FileTypeComboBox.SelectedIndex = 0
    End Sub
End Class
