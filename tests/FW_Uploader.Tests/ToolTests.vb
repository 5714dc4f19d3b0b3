Imports System.IO
Imports Firmware_Uploader

''' <summary>
''' Each test shows real forms and clicks their buttons as a user would, with Ui answering any
''' dialog they open; Dispose runs after every test and closes every open form, so no window carries
''' over into the next test.
''' </summary>
Public Class ToolTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Works through the first count bytes, starting from FFFF: each byte is XORed into the low
    ''' bits, then eight times the value shifts right one bit, XORing A001 whenever the bit shifted
    ''' out was 1. The result fits in 16 bits, and the asserts compare its low byte first and then
    ''' its high byte.
    ''' </summary>
    Private Shared Function Crc(data() As Byte, count As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To count - 1
            c = c Xor data(i)
            For b = 0 To 7
                c = If((c And 1) = 1, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function

    <Fact>
    Public Sub MainWindowButtonsOpenTheirWindows()
        ' With no paths queued, any file dialog gets Cancel, so only the forms the buttons open
        ' are checked.
        Reset()
        Dim main As New MainWindow
        main.Show()
        main.GenerateButton.PerformClick()
        main.SerialButton.PerformClick()
        main.IndEthButton.PerformClick()
        main.UploadButton.PerformClick()
        ' Lets the forms opened by the clicks finish showing before OpenForms is searched.
        Application.DoEvents()
        Assert.NotNull(OpenForm(Of Generate))
        Assert.NotNull(OpenForm(Of Upload))
        Assert.NotNull(OpenForm(Of Ind_EthForm))
        Dim chooser = OpenForm(Of COMchoice)()
        Assert.NotNull(chooser)
        ' The chooser is expected to close itself and open Mod_TCPForm in its place, as the next
        ' two checks require.
        chooser.TCPButton.PerformClick()
        Application.DoEvents()
        Assert.Null(OpenForm(Of COMchoice))
        Dim tcp = OpenForm(Of Mod_TCPForm)()
        tcp.IPScanner.PerformClick()
        Assert.NotNull(OpenForm(Of IPScanner))
        OpenForm(Of Generate).ADSettingsButton.PerformClick()
        Assert.NotNull(OpenForm(Of ADTool))
        OpenForm(Of Ind_EthForm).AboutToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal("FW_Uploader", OpenForm(Of AboutForm).NameAppLabel.Text)
    End Sub

    <Fact>
    Public Sub GeneratePutsTheCrcIntoTheLastTwoBytesOfABin()
        Dim dir = NewFolder()
        Dim input = Path.Combine(dir, "fw.bin"), output = Path.Combine(dir, "out.bin")
        Dim data = Image(1000)
        File.WriteAllBytes(input, data)
        ' The paths are queued in the order the dialogs ask for them: the first dialog opens
        ' fw.bin and the second saves out.bin.
        Reset(input, output)
        Dim gen As New Generate
        gen.Show()
        gen.ChooseBinButton.PerformClick()
        Dim result = File.ReadAllBytes(output)
        ' The file keeps its 1000-byte length: bytes 0 to 997 are unchanged, and the CRC of those
        ' 998 bytes replaces the last two.
        Dim c = Crc(data, 998)
        Assert.Equal(1000, result.Length)
        Assert.Equal(data.Take(998), result.Take(998))
        Assert.Equal(New Byte() {CByte(c And &HFF), CByte(c >> 8)}, result.Skip(998).ToArray())
    End Sub

    <Fact>
    Public Sub GeneratePutsTheCrcIntoTheLastDataRecordOfAHexFile()
        Dim dir = NewFolder()
        Dim bin = Path.Combine(dir, "fw.bin"), hex = Path.Combine(dir, "fw.hex"), output = Path.Combine(dir, "out.hex")
        Dim data = Image(32)
        File.WriteAllBytes(bin, data)
        ' The file holds two 16-byte data records, at 0000 and 0010, then a type 05 record and an
        ' end-of-file record.
        File.WriteAllLines(hex, {":10000000" & BitConverter.ToString(data, 0, 16).Replace("-", "") & "00",
                                 ":10001000" & BitConverter.ToString(data, 16, 16).Replace("-", "") & "00",
                                 ":0400000500000000F7", ":00000001FF"})
        Reset(bin, hex, output)
        Dim gen As New Generate
        gen.Show()
        ' Index 1 selects hex input, which takes three dialogs, answered in the order bin, hex,
        ' output.
        gen.FileTypeComboBox.SelectedIndex = 1
        gen.ChooseBinButton.PerformClick()
        Dim lines = File.ReadAllLines(output)
        Dim c = Crc(data, 30)
        ' Decodes the second output record into its 21 bytes: count, two address bytes, type, 16
        ' data bytes and checksum. Bytes 18 and 19 are data bytes 14 and 15, which are image bytes
        ' 30 and 31, so the CRC covers image bytes 0 to 29.
        Dim record = Enumerable.Range(0, 21).Select(Function(i) Convert.ToByte(lines(1).Substring(1 + 2 * i, 2), 16)).ToArray()
        Assert.Equal(4, lines.Length)
        Assert.Equal(lines(0), File.ReadAllLines(hex)(0))
        Assert.Equal(New Byte() {CByte(c And &HFF), CByte(c >> 8)}, record.Skip(18).Take(2).ToArray())
        ' A valid hex record's bytes, checksum included, sum to 0 modulo 256.
        Assert.Equal(0, record.Sum(Function(b) CInt(b)) And &HFF)
    End Sub

    <Fact>
    Public Sub GeneratePutsTheCrcIntoTheLastDataRecordOfAHexFileEndingInData()
        Dim dir = NewFolder()
        Dim bin = Path.Combine(dir, "fw.bin"), hex = Path.Combine(dir, "fw.hex"), output = Path.Combine(dir, "out.hex")
        Dim data = Image(32)
        File.WriteAllBytes(bin, data)
        File.WriteAllLines(hex, {":10000000" & BitConverter.ToString(data, 0, 16).Replace("-", "") & "00",
                                 ":10001000" & BitConverter.ToString(data, 16, 16).Replace("-", "") & "00", ":00000001FF"})
        Reset(bin, hex, output)
        Dim gen As New Generate
        gen.Show()
        gen.FileTypeComboBox.SelectedIndex = 1
        gen.ChooseBinButton.PerformClick()
        Dim lines = File.ReadAllLines(output)
        Dim c = Crc(data, 30)
        Dim record = Enumerable.Range(0, 21).Select(Function(i) Convert.ToByte(lines(1).Substring(1 + 2 * i, 2), 16)).ToArray()
        ' Without a type 05 record, the second data record is the last one; every other line must
        ' come through unchanged.
        Assert.Equal(File.ReadAllLines(hex).Where(Function(l, i) i <> 1), lines.Where(Function(l, i) i <> 1))
        Assert.Equal(New Byte() {CByte(c And &HFF), CByte(c >> 8)}, record.Skip(18).Take(2).ToArray())
        Assert.Equal(0, record.Sum(Function(b) CInt(b)) And &HFF)
    End Sub

    <Fact>
    Public Sub ADToolPadsWithFFToTheFlashSizeLessTheBytesKeptFree()
        Dim dir = NewFolder()
        Dim input = Path.Combine(dir, "fw.bin")
        Dim data = Image(300)
        File.WriteAllBytes(input, data)
        ' For "1", the expected length is 1024 − 24 = 1000 bytes; for "4", it is 4096 − 24 = 4072.
        ' The path is queued again on each pass because the first pass uses it up.
        For Each size In {"1", "4"}
            Reset(input)
            Dim tool As New ADTool
            tool.Show()
            tool.FlSize.SelectedItem = size
            tool.KbToRm.Value = 24
            tool.GenerateButton.PerformClick()
            ' The output is written next to the input, named after it with "_FILLED".
            Dim result = File.ReadAllBytes(Path.Combine(dir, "fw_FILLED.bin"))
            Assert.Equal(CInt(size) * 1024 - 24, result.Length)
            Assert.Equal(data, result.Take(300).ToArray())
            Assert.All(result.Skip(300), Sub(b) Assert.Equal(&HFF, CInt(b)))
            tool.Close()
        Next
    End Sub

    <Fact>
    Public Sub ADToolKeepsTheBoxsNumberWhenItsTextIsEmptied()
        Dim dir = NewFolder()
        Dim input = Path.Combine(dir, "fw.bin")
        File.WriteAllBytes(input, Image(300))
        Reset(input)
        Dim tool As New ADTool
        tool.Show()
        tool.FlSize.SelectedItem = "1"
        tool.KbToRm.Value = 24
        ' Empties the NumericUpDown's inner text box; the generated length must still use 24.
        tool.KbToRm.Controls.OfType(Of TextBox).First().Text = ""
        tool.GenerateButton.PerformClick()
        Assert.Equal(1024 - 24, File.ReadAllBytes(Path.Combine(dir, "fw_FILLED.bin")).Length)
    End Sub

    <Fact>
    Public Sub ADToolWritesNothingForAFileAlreadyAtTheTargetSize()
        Dim dir = NewFolder()
        Dim input = Path.Combine(dir, "fw.bin")
        ' 2048 bytes is exactly the 2 KB choice with the box left as it starts, so the test
        ' expects no output file and a message instead.
        File.WriteAllBytes(input, Image(2048))
        Reset(input)
        Dim tool As New ADTool
        tool.Show()
        tool.FlSize.SelectedItem = "2"
        tool.GenerateButton.PerformClick()
        Assert.False(File.Exists(Path.Combine(dir, "fw_FILLED.bin")))
        Assert.Contains(Messages, Function(m) m.Contains("dimensione desiderata"))
    End Sub

    <Fact>
    Public Sub UploadBootModeWithNoPortSaysSo()
        Reset()
        Dim frm As New Upload
        frm.Show()
        frm.M_PortComboBox.Items.Clear()
        ' Cleared again after Show, so only messages raised by the BootMode click are checked.
        Messages.Clear()
        frm.BootMode.PerformClick()
        Assert.Contains("No COM port detected", Messages)
    End Sub
End Class
