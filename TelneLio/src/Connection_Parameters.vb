Imports System.IO
Imports Ixxat.Vci4

''' <summary>
''' Connection settings window (ConnPar): Modbus RTU, Modbus TCP or CANopen, one at a time. The
''' settings are kept in ConnMeM.txt in the current directory, one value a line, written when the
''' window is closed and read back at start-up.
''' </summary>
Public Class Connection_Parameters

    Dim MemoryFile As String = "ConnMeM.txt"

    ''' <summary> Lists the serial ports and selects the last one, as the uploader does. </summary>
    Public Sub GetSerialPortNames()
        M_PortComboBox1.Items.Clear()
        For Each sp As String In My.Computer.Ports.SerialPortNames
            M_PortComboBox1.Items.Add(sp)
        Next
        If M_PortComboBox1.Items.Count > 0 Then
            M_PortComboBox1.SelectedItem = M_PortComboBox1.Items.Item(M_PortComboBox1.Items.Count - 1)
        End If
    End Sub

    Delegate Sub FillListBoxWithInterFacesCallBack()

    ''' <summary> Lists the CAN interfaces; each item's Tag holds the VciObjectId that SelectDevice matches. </summary>
    Public Sub FillListBoxWithInterFaces()
        If ListViewAvailInterfaces.InvokeRequired Then
            Invoke(New FillListBoxWithInterFacesCallBack(AddressOf FillListBoxWithInterFaces), New Object() {})
            Return
        End If

        ListViewAvailInterfaces.Items.Clear()
        Try
            Dim deviceEnum As IEnumerator = VciServer.Instance().DeviceManager.GetDeviceList().GetEnumerator()
            deviceEnum.Reset()
            While deviceEnum.MoveNext()
                Dim mDevice As IVciDevice = deviceEnum.Current
                Dim newItem = New ListViewItem()
                newItem.Tag = mDevice.VciObjectId
                newItem.Text = mDevice.Description
                ListViewAvailInterfaces.Items.Add(newItem)
            End While
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary> Writes the settings in the order Read_MemoryFile reads them. </summary>
    Public Sub Write_MemoryFile()
        Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(MemoryFile, False)
        writer.WriteLine(RTUCheckBox.Checked)
        writer.WriteLine(TCPCheckBox.Checked)
        writer.WriteLine(CanOpenCheckBox.Checked)
        writer.WriteLine(M_PortComboBox1.Text)
        writer.WriteLine(M_AddressTextBox1.Text)
        writer.WriteLine(M_BaudRateComboBox.SelectedItem)
        writer.WriteLine(M_TimeoutTextBox1.Text)
        writer.WriteLine(MainTimer_TextBox.Text)
        writer.WriteLine(M_AddressIPTextBox.Text)
        writer.WriteLine(M_PortTextBox.Text)
        writer.WriteLine(M_AddressTextBox2.Text)
        writer.WriteLine(M_TimeoutTextBox2.Text)
        writer.WriteLine(TCPMainTimer_TextBox.Text)
        writer.WriteLine(NodeIDSelector.Value)
        writer.WriteLine(C_MainTimer_TextBox.Text)
        writer.Close()
    End Sub

    ''' <summary> Loads the saved settings; without a file the window keeps its defaults. </summary>
    Public Sub Read_MemoryFile()
        If Not File.Exists(MemoryFile) Then Exit Sub
        Dim lines As String() = File.ReadAllLines(MemoryFile)
        If lines.Length < 15 Then Exit Sub

        RTUCheckBox.Checked = CBool(lines(0))
        TCPCheckBox.Checked = CBool(lines(1))
        CanOpenCheckBox.Checked = CBool(lines(2))
        M_PortComboBox1.SelectedItem = lines(3)
        M_AddressTextBox1.Text = lines(4)
        M_BaudRateComboBox.SelectedItem = lines(5)
        M_TimeoutTextBox1.Text = lines(6)
        MainTimer_TextBox.Text = lines(7)
        M_AddressIPTextBox.Text = lines(8)
        M_PortTextBox.Text = lines(9)
        M_AddressTextBox2.Text = lines(10)
        M_TimeoutTextBox2.Text = lines(11)
        TCPMainTimer_TextBox.Text = lines(12)
        NodeIDSelector.Value = CDec(lines(13))
        C_MainTimer_TextBox.Text = lines(14)
    End Sub

    ''' <summary>
    ''' One connection type at a time. Choosing CANopen in the window runs Search_CANInterface (the
    ''' device list ConnectCanOpen selects from), as MainForm_Load does for a saved CANopen choice.
    ''' </summary>
    Private Sub ConnectionType_CheckedChanged(sender As Object, e As EventArgs) Handles RTUCheckBox.CheckedChanged, TCPCheckBox.CheckedChanged, CanOpenCheckBox.CheckedChanged
        If sender.Checked = False Then Exit Sub
        If sender IsNot RTUCheckBox Then RTUCheckBox.Checked = False
        If sender IsNot TCPCheckBox Then TCPCheckBox.Checked = False
        If sender IsNot CanOpenCheckBox Then CanOpenCheckBox.Checked = False
        If sender Is CanOpenCheckBox Then
            If Visible And interfaceChangeThread Is Nothing Then Search_CANInterface() Else FillListBoxWithInterFaces()
        End If
    End Sub

    Private Sub ConnParCloseButton_Click(sender As Object, e As EventArgs) Handles ConnParCloseButton.Click
        ' Hides instead of closing, so the form survives to be shown again.
        Write_MemoryFile()
        Me.Hide()
    End Sub
End Class
