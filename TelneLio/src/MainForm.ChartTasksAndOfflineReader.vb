' Handles the axis pages of the main form. The ECAX Apply buttons do a read-modify-write of a
' 52-register block at each axis's parameter base + 136, filling in PDO counts and mapping entries
' taken from four list views. Other handlers open chart, login, temperature and fault-history
' windows, and an offline loader parses a parameter file into the generic and per-axis arrays
' before putting the form in a read-only mode. Three background loops are each owned by a
' CancellationTokenSource field: Start creates one only while that field is Nothing, and Stop
' cancels it, disposes it and clears it, so calling Start after Stop begins a fresh loop. The
' chart loops pass their work to the UI thread through Me.Invoke.
Imports System.ComponentModel
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroFramework
Imports System.IO.Ports
Imports System.IO
Imports System.Drawing

Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm


    'Required by the Windows Form Designer

    Private Sub ECAX1_ApplyButton_Click(sender As Object, e As EventArgs) Handles ECAX1_ApplyButton.Click
        ' The 52 registers at Axis1AddressPar + 136 are read first, so every slot the lists don't
        ' fill is written back unchanged; if the read yields Nothing, nothing is written. Counts
        ' go in Data(6), Data(7), Data(34) and Data(35). Each entry takes a pair of slots: the
        ' lower index holds subindex and size, and the next index holds the object address.
        Dim Data As Object

        If ModbusRTU.m_CONNECTED = True Then
            Data = ReadRegisters(Axis1AddressPar + 136, 52, Me)
            If Data Is Nothing Then Exit Sub
            ' RPDO1 pairs start at Data(8). The first item lands in Data(8) and Data(9), the
            ' second in Data(10) and Data(11), and a fourth in Data(14) and Data(15), just below
            ' the RPDO2 block at 16.
            Data(6) = EthAX1RPDO1ListView.Items.Count
            For i = 1 To EthAX1RPDO1ListView.Items.Count
                ' The "0x" prefix is dropped from the front of the text and the rest is parsed as
                ' hex, as the CANopen Apply does.
                Data(9 + ((i - 1) * 2)) = Convert.ToInt32(EthAX1RPDO1ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                ' The subindex goes into the high byte and the size into the low byte; e.g. 0x2 and
                ' 0x10 give (2 << 8) + 16 = &H0210.
                Data(8 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX1RPDO1ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX1RPDO1ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            ' The RPDO2 count goes in Data(7), and its pairs start at Data(16) with the same
            ' even/odd layout.
            Data(7) = EthAX1RPDO2ListView.Items.Count
            For i = 1 To EthAX1RPDO2ListView.Items.Count

                Data(17 + ((i - 1) * 2)) = Convert.ToInt32(EthAX1RPDO2ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(16 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX1RPDO2ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX1RPDO2ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            ' The transmit side has its own block. TPDO1 stores its count in Data(34) with pairs
            ' from Data(36), and TPDO2 stores its count in Data(35) with pairs from Data(44).
            Data(34) = EthAX1TPDO1ListView.Items.Count
            For i = 1 To EthAX1TPDO1ListView.Items.Count
                Data(37 + ((i - 1) * 2)) = Convert.ToInt32(EthAX1TPDO1ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(36 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX1TPDO1ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX1TPDO1ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            Data(35) = EthAX1TPDO2ListView.Items.Count
            For i = 1 To EthAX1TPDO2ListView.Items.Count
                Data(45 + ((i - 1) * 2)) = Convert.ToInt32(EthAX1TPDO2ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(44 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX1TPDO2ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX1TPDO2ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            ' The whole buffer is written back in one call, starting at the same address it was
            ' read from.
            WriteMultipleRegisters(Axis1AddressPar + 136, Data, Me)
        End If

    End Sub
    ''' <summary>
    ''' Same register layout and read-modify-write as the axis 1 handler, but using Axis2AddressPar
    ''' and the EthAX2 lists.
    ''' </summary>
    Private Sub ECAX2_ApplyButton_Click(sender As Object, e As EventArgs) Handles ECAX2_ApplyButton.Click
        Dim Data As Object
        If ModbusRTU.m_CONNECTED = True Then
            Data = ReadRegisters(Axis2AddressPar + 136, 52, Me)
            If Data Is Nothing Then Exit Sub
            Data(6) = EthAX2RPDO1ListView.Items.Count
            For i = 1 To EthAX2RPDO1ListView.Items.Count
                Data(9 + ((i - 1) * 2)) = Convert.ToInt32(EthAX2RPDO1ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(8 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX2RPDO1ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX2RPDO1ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            Data(7) = EthAX2RPDO2ListView.Items.Count
            For i = 1 To EthAX2RPDO2ListView.Items.Count

                Data(17 + ((i - 1) * 2)) = Convert.ToInt32(EthAX2RPDO2ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(16 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX2RPDO2ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX2RPDO2ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            Data(34) = EthAX2TPDO1ListView.Items.Count
            For i = 1 To EthAX2TPDO1ListView.Items.Count
                Data(37 + ((i - 1) * 2)) = Convert.ToInt32(EthAX2TPDO1ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(36 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX2TPDO1ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX2TPDO1ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            Data(35) = EthAX2TPDO2ListView.Items.Count
            For i = 1 To EthAX2TPDO2ListView.Items.Count
                Data(45 + ((i - 1) * 2)) = Convert.ToInt32(EthAX2TPDO2ListView.Items(i - 1).SubItems(0).Text.Remove(0, 2), 16) ' Get object address
                Data(44 + ((i - 1) * 2)) = (Convert.ToInt32(EthAX2TPDO2ListView.Items(i - 1).SubItems(1).Text.Remove(0, 2), 16) << 8) + Convert.ToInt32(EthAX2TPDO2ListView.Items(i - 1).SubItems(2).Text.Remove(0, 2), 16) ' Get subidx and size data 
            Next i
            WriteMultipleRegisters(Axis2AddressPar + 136, Data, Me)
        End If

    End Sub
    ''' <summary>
    ''' Only the lists on the form are cleared. The drive keeps its mapping until Apply writes the
    ''' emptied lists, which sets all four counts to 0 and leaves the old entry slots as read.
    ''' </summary>
    Private Sub ECAX1_ResetButton_Click(sender As Object, e As EventArgs) Handles ECAX1_ResetButton.Click
        EthAX1RPDO1ListView.Items.Clear()
        EthAX1RPDO2ListView.Items.Clear()
        EthAX1TPDO1ListView.Items.Clear()
        EthAX1TPDO2ListView.Items.Clear()
    End Sub
    Private Sub ECAX2_ResetButton_Click(sender As Object, e As EventArgs) Handles ECAX2_ResetButton.Click
        EthAX2RPDO1ListView.Items.Clear()
        EthAX2RPDO2ListView.Items.Clear()
        EthAX2TPDO1ListView.Items.Clear()
        EthAX2TPDO2ListView.Items.Clear()
    End Sub
    Private Sub ChartSettingsButtonAX2_Click(sender As Object, e As EventArgs) Handles ChartSettingsButtonAX2.Click
        MyChart2.Show()
    End Sub

    ''' <summary>
    ''' Either the button or the menu item creates and shows a new modeless LogIn window on every
    ''' click.
    ''' </summary>
    Private Sub PasswordButton_Click(sender As Object, e As EventArgs) Handles PasswordButton.Click, LoginToolStripMenuItem.Click

        Dim PassWin As New LogIn
        PassWin.Show()
    End Sub

    'AXIS1
    Private Sub RealTimeValue_Chart_Click(sender As Object, e As EventArgs) Handles RealTimeValue_Chart.DoubleClick
        ' Double-clicking the small chart opens the enlarged window and copies the names of the
        ' first two series so they match. Both charts need at least two series, or the Series(1)
        ' index throws.
        MaxAX1_Chart.Text = "Axis #1 Chart 1"
        MaxAX1_Chart.ChartControl1.Series(0).Name = RealTimeValue_Chart.Series(0).Name
        MaxAX1_Chart.ChartControl1.Series(1).Name = RealTimeValue_Chart.Series(1).Name
        MaxAX1_Chart.Show()
    End Sub
    Private Sub RealTimeValue_Chart2_Click(sender As Object, e As EventArgs) Handles RealTimeValue_Chart2.DoubleClick
        MaxAX1_Chart2.Text = "Axis #1 Chart 2"
        MaxAX1_Chart2.ChartControl1.Series(0).Name = RealTimeValue_Chart2.Series(0).Name
        MaxAX1_Chart2.ChartControl1.Series(1).Name = RealTimeValue_Chart2.Series(1).Name
        MaxAX1_Chart2.Show()
    End Sub

    ''' <summary>
    ''' The timer passes its own Interval, so the chart routine gets the same period the timer ticks
    ''' at.
    ''' </summary>
    Private Sub Charts_TimerAX2_Tick(sender As Object, e As EventArgs) Handles Charts_TimerAX2.Tick
        Call DataChartAX2(Charts_TimerAX2.Interval)
    End Sub
    Private Sub RealTimeValue_ChartAX2_Click(sender As Object, e As EventArgs) Handles RealTimeValue_ChartAX2.DoubleClick
        MaxAX2_Chart.Text = "Axis #2 Chart 1"
        MaxAX2_Chart.ChartControl1.Series(0).Name = RealTimeValue_ChartAX2.Series(0).Name
        MaxAX2_Chart.ChartControl1.Series(1).Name = RealTimeValue_ChartAX2.Series(1).Name
        MaxAX2_Chart.Show()
    End Sub
    Private Sub RealTimeValue_Chart2AX2_Click(sender As Object, e As EventArgs) Handles RealTimeValue_Chart2AX2.DoubleClick
        MaxAX2_Chart2.Text = "Axis #2 Chart 2"
        MaxAX2_Chart2.ChartControl1.Series(0).Name = RealTimeValue_Chart2AX2.Series(0).Name
        MaxAX2_Chart2.ChartControl1.Series(1).Name = RealTimeValue_Chart2AX2.Series(1).Name
        MaxAX2_Chart2.Show()
    End Sub
    Private Sub RestoreDefaultParametersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultParametersToolStripMenuItem.Click
        Call Restore_Default_Parameters()
    End Sub


    ''' <summary>
    ''' A new Temperature_control window is created on every click, so repeated clicks open several.
    ''' </summary>
    Private Sub TemperatureStripMenuItem_Click(sender As Object, e As EventArgs) Handles TemperatureStripMenuItem.Click
        Dim TemperatureWin As New Temperature_control
        TemperatureWin.Show()
    End Sub

    Public Sub Start_AX1_Charts()

        Dim cancellationToken As CancellationToken
        ' A field that is Nothing is the only guard against a second loop, so a repeated call
        ' while the loop is running does nothing.
        If AX1_ChartTaskCts Is Nothing Then
            AX1_ChartTaskCts = New CancellationTokenSource()
            cancellationToken = AX1_ChartTaskCts.Token

            ' The loop runs on a thread-pool thread. Me.Invoke blocks it until DataChartAX1 has
            ' finished on the UI thread, so each sample completes before the delay starts.
            Task.Run(Async Function()
                         While Not cancellationToken.IsCancellationRequested
                             ' While disconnected or while no device tree is shown, the loop only
                             ' waits and checks again.
                             If ModbusRTU.m_CONNECTED And (WELVINIATreeView.Visible = True Or WELVINIA550TreeView.Visible = True) Then
                                 Me.Invoke(Sub() ChartFunctions.DataChartAX1(AX1_ChartDelay))

                             End If

                             ' The delay is read on every pass, so changing AX1_ChartDelay
                             ' changes the sample rate without a restart.
                             Await Task.Delay(AX1_ChartDelay)
                         End While
                     End Function, cancellationToken)
        End If

    End Sub
    ''' <summary>
    ''' Cancel only sets the token, so the loop exits at its next While check. Because Task.Delay is
    ''' not given the token, that can be up to one AX1_ChartDelay later. Clearing the field lets
    ''' Start_AX1_Charts create a new loop.
    ''' </summary>
    Public Sub StopAX1_ChartsTask()
        If AX1_ChartTaskCts IsNot Nothing Then
            AX1_ChartTaskCts.Cancel()
            AX1_ChartTaskCts.Dispose()
            AX1_ChartTaskCts = Nothing
        End If
    End Sub

    Public Sub Start_AX2_Charts()

        Dim cancellationToken As CancellationToken
        If AX2_ChartTaskCts Is Nothing Then
            AX2_ChartTaskCts = New CancellationTokenSource()
            cancellationToken = AX2_ChartTaskCts.Token

            Task.Run(Async Function()
                         While Not cancellationToken.IsCancellationRequested
                             ' Mirrors the axis 1 loop, but runs only while WELVINIA550TreeView is
                             ' visible.
                             If ModbusRTU.m_CONNECTED And (WELVINIA550TreeView.Visible = True) Then

                                 ' Charts_TimerAX2.Interval serves both as the period passed to
                                 ' DataChartAX2 and as the wait between passes, so changing the
                                 ' timer's interval also changes this loop's rate.
                                 Me.Invoke(Sub() ChartFunctions.DataChartAX2(Charts_TimerAX2.Interval))

                             End If

                             Await Task.Delay(Charts_TimerAX2.Interval)
                         End While
                     End Function, cancellationToken)
        End If

    End Sub
    ''' <summary>
    ''' Same teardown as StopAX1_ChartsTask: cancel, dispose, then clear the field so the loop can
    ''' be started again.
    ''' </summary>
    Public Sub StopAX2_ChartsTask()
        If AX2_ChartTaskCts IsNot Nothing Then
            AX2_ChartTaskCts.Cancel()
            AX2_ChartTaskCts.Dispose()
            AX2_ChartTaskCts = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The loop polls every 200 ms, but does work only while CanCOM_Active is set and
    ''' Axis1_Outputs(38) equals 5. Which axes and lists it updates depends on the PALLET or DUET
    ''' flag.
    ''' </summary>
    Public Sub StartCanOpenTask()
        Dim cancellationToken As CancellationToken
        If CanOpenTaskCts Is Nothing Then
            CanOpenTaskCts = New CancellationTokenSource()
            cancellationToken = CanOpenTaskCts.Token

            Task.Run(Async Function()
                         ' The declared 32-slot buffer is simply replaced by each ReadRegisters
                         ' result.
                         Dim SYNCData(31) As Integer

                         While Not cancellationToken.IsCancellationRequested
                             If CanCOM_Active And Axis1_Outputs(38) = 5 Then

                                 If PALLETEnable Then

                                     ' Slots 6 to 9 of the 32 registers read from base + 32 feed
                                     ' RPDO1, RPDO2, TPDO1 and TPDO2. Each value is shown as
                                     ' upper-case hex after "0x", so 128 becomes "0x80". Each
                                     ' value goes into a fixed row (12, 22, 11 or 29) of its list,
                                     ' so those lists must already hold that many rows.
                                     SYNCData = ReadRegisters(Axis1AddressPar + 32, 32, Me)


                                     'CAN SYNC RPDO IDs assignement
                                     AX1RPDO1ListView.Items(12).text = "0x" & Convert.ToString(SYNCData(6), 16).ToUpper

                                     AX1RPDO2ListView.Items(22).text = "0x" & Convert.ToString(SYNCData(7), 16).ToUpper
                                     'CAN SYNC TPDO IDs assignement
                                     AX1TPDO1ListView.Items(11).text = "0x" & Convert.ToString(SYNCData(8), 16).ToUpper
                                     AX1TPDO2ListView.Items(29).text = "0x" & Convert.ToString(SYNCData(9), 16).ToUpper

                                     ' The second axis is read from Axis2AddressPar + 32, using
                                     ' the same slots and the same target rows.
                                     SYNCData = ReadRegisters(Axis2AddressPar + 32, 32, Me)

                                     'CAN SYNC RPDO IDs assignement
                                     AX2RPDO1ListView.Items(12).text = "0x" & Convert.ToString(SYNCData(6), 16).ToUpper
                                     AX2RPDO2ListView.Items(22).text = "0x" & Convert.ToString(SYNCData(7), 16).ToUpper
                                     'CAN SYNC TPDO IDs assignement
                                     AX2TPDO1ListView.Items(11).text = "0x" & Convert.ToString(SYNCData(8), 16).ToUpper
                                     AX2TPDO2ListView.Items(29).text = "0x" & Convert.ToString(SYNCData(9), 16).ToUpper
                                 ElseIf DUETEnable Then

                                     ' In the DUET branch only axis 1 is updated, and its RPDO2
                                     ' row is left as it was.
                                     SYNCData = ReadRegisters(Axis1AddressPar + 32, 32, Me)

                                     'CAN SYNC RPDO IDs assignement
                                     AX1RPDO1ListView.Items(12).text = "0x" & Convert.ToString(SYNCData(6), 16).ToUpper
                                     'CAN SYNC TPDO IDs assignement
                                     AX1TPDO1ListView.Items(11).text = "0x" & Convert.ToString(SYNCData(8), 16).ToUpper
                                     AX1TPDO2ListView.Items(29).text = "0x" & Convert.ToString(SYNCData(9), 16).ToUpper

                                 End If
                             End If

                             ' This fixed wait sets the polling rate whether or not the conditions
                             ' above held.
                             Await Task.Delay(200)
                         End While
                     End Function, cancellationToken)
        End If


    End Sub

    ''' <summary>
    ''' Same teardown as the chart loops, which lets StartCanOpenTask create a new loop afterwards.
    ''' </summary>
    Public Sub StopCanOpenTask()
        If CanOpenTaskCts IsNot Nothing Then
            CanOpenTaskCts.Cancel()
            CanOpenTaskCts.Dispose()
            CanOpenTaskCts = Nothing
        End If
    End Sub

    Private Sub PRMOfflineReader_Click(sender As Object, e As EventArgs) Handles PRMOfflineReader.Click

        ' The file path is taken from the reader window's OfflinePRMFile right after Show. When it
        ' is Nothing, the handler stops after logging the prompt and changes nothing else.
        Dim PrmReaderWin As New OfflinePRMReader
        PrmReaderWin.Show()


        Dim OPMFile As String
        Dim Temp As String()
        ' Data holds 513 values, indices 0 to 512, filled in file order. The counter i advances
        ' both for each value stored and for each "[INFO]" line seen.
        Dim Data(512) As Integer
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim Loader As New Load_Parameter

        ModbusTextBox.AppendText("Choose a parameters file to read" & Environment.NewLine)
        Dim ProductType As Integer = 0

        OPMFile = PrmReaderWin.OfflinePRMFile
        If OPMFile Is Nothing Then Exit Sub

        ModbusTextBox.AppendText(OPMFile & " OPENED" & Environment.NewLine)
        ' For each "key=value;comment" line, the text from the first ";" on is dropped and the
        ' value is stored, so "P5=300;speed" stores 300 in Data(i).
        For Each line As String In File.ReadAllLines(OPMFile)
            If line.Contains("[INFO]") Then i = i + 1 : Continue For
            ' Firmware is taken only when the counter is exactly 513; the dots
            ' Point_FirmwareVersion put in (1000 -> "1.00.0") are taken out again.
            If (line.Contains("Firmware=")) And (i = 513) Then
                Temp = Split(line, "=")
                Firmware_Ver = CInt(Temp(1).Replace(".", ""))
                i = i + 1 : Continue For
            End If
            ' The first "Product Code" line ends the parse. ProductType becomes i + 1, so it is at
            ' least 1 once this line is found. If the file has none, ProductType stays 0 and the
            ' WELVINIA550/PALLET copy below is skipped.
            If (line.Contains("Product Code")) Then
                Temp = Split(line, "=")
                ProductCode = CInt(Temp(1))
                ProductType = i + 1
                i = 0
                Exit For
            End If

            If (line.Contains("=")) Then
                Temp = Split(Split(line, ";", -1, Microsoft.VisualBasic.CompareMethod.Binary)(0), "=")
                Data(i) = CInt(Temp(1)) : i = i + 1 : Continue For
            End If
        Next

        ' Detection runs with the file's product code before the family flags are tested below,
        ' and the polling timer is then switched off.
        Call Connect_ServoDrive_Detection(ProductCode, Me)
        Timer.Enabled = False

        ' The flat array is split in order. Data(0..127) goes to Generic_Parameters(0..127),
        ' Data(128..319) to Axis1_Parameters(0..191), and Data(320..511) to
        ' Axis2_Parameters(0..191). The index j restarts at 0 after each block.
        If (WELVINIA550Enable) Or (PALLETEnable) Then
            If ProductType > 0 Then
                For i = 0 To 127 '1 to 128
                    Generic_Parameters(j) = Data(i)
                    j = j + 1
                    If i = 127 Then j = 0
                Next
                For i = 128 To 319 ' 129 to 320
                    Axis1_Parameters(j) = Data(i)
                    j = j + 1
                    If i = 319 Then j = 0
                Next

                For i = 320 To 511 ' 321 to 512
                    Axis2_Parameters(j) = Data(i)
                    j = j + 1
                    If i = 511 Then j = 0
                Next


            End If
        Else 'DUET
            ' Other families get only the generic and axis 1 blocks, and Data(320..511) is not
            ' copied.
            For i = 0 To 127 '1 to 128
                Generic_Parameters(j) = Data(i)
                j = j + 1
                If i = 127 Then j = 0
            Next

            For i = 128 To 319 ' 129 to 320
                Axis1_Parameters(j) = Data(i)
                j = j + 1
                If i = 319 Then j = 0
            Next


        End If
        ' OfflineActive marks file mode. The tree for the detected family then has Remove_Node
        ' applied, and both trees are expanded.
        OfflineActive = True

        If (PALLETEnable = True) Or (WELVINIA550Enable = True) Then
            Call Remove_Node(WELVINIA550TreeView)
        ElseIf (DUETEnable = True) Then
            Call Remove_Node(WELVINIATreeView)
        End If
        WELVINIA550TreeView.ExpandAll()
        WELVINIATreeView.ExpandAll()

        ' Hiding the axis panels and disabling Connect and Save keeps the loaded values read only.
        ' The log tells the user that Disconnect leaves this mode.
        AX1Panel.Visible = False
        AX2Panel.Visible = False
        ConnectButton.Enabled = False
        SaveButton.Enabled = False
        ModbusTextBox.AppendText("READ ONLY file mode" & Environment.NewLine)
        ModbusTextBox.AppendText("Press disconnect to close file" & Environment.NewLine)
        ConnStatusLabel.Text = "Offline parameter file Mode"
    End Sub
    Private Sub Mainform_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Dim Width As Integer

        ' Each list's width, minus a vertical scroll bar, is split across three columns. Because
        ' "/" yields a Double that is rounded on assignment, 300 gives 100 per column, while 311
        ' gives 103.67, which rounds to three columns of 104.
        Width = AX1RPDO1ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX1RPDO1ListView.Columns(0).Width = Width / 3
        AX1RPDO1ListView.Columns(1).Width = Width / 3
        AX1RPDO1ListView.Columns(2).Width = Width / 3

        Width = AX1RPDO2ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX1RPDO2ListView.Columns(0).Width = Width / 3
        AX1RPDO2ListView.Columns(1).Width = Width / 3
        AX1RPDO2ListView.Columns(2).Width = Width / 3

        Width = AX1TPDO1ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX1TPDO1ListView.Columns(0).Width = Width / 3
        AX1TPDO1ListView.Columns(1).Width = Width / 3
        AX1TPDO1ListView.Columns(2).Width = Width / 3

        Width = AX1TPDO2ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX1TPDO2ListView.Columns(0).Width = Width / 3
        AX1TPDO2ListView.Columns(1).Width = Width / 3
        AX1TPDO2ListView.Columns(2).Width = Width / 3

        Width = AX2RPDO2ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX2RPDO1ListView.Columns(0).Width = Width / 3
        AX2RPDO1ListView.Columns(1).Width = Width / 3
        AX2RPDO1ListView.Columns(2).Width = Width / 3

        Width = AX2RPDO2ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX2RPDO2ListView.Columns(0).Width = Width / 3
        AX2RPDO2ListView.Columns(1).Width = Width / 3
        AX2RPDO2ListView.Columns(2).Width = Width / 3

        Width = AX2TPDO1ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX2TPDO1ListView.Columns(0).Width = Width / 3
        AX2TPDO1ListView.Columns(1).Width = Width / 3
        AX2TPDO1ListView.Columns(2).Width = Width / 3

        Width = AX2TPDO2ListView.Width - SystemInformation.VerticalScrollBarWidth
        AX2TPDO2ListView.Columns(0).Width = Width / 3
        AX2TPDO2ListView.Columns(1).Width = Width / 3
        AX2TPDO2ListView.Columns(2).Width = Width / 3


        ' After the columns are sized, each group box, tab control and list is passed the current
        ' client size.
        Call MainAdjustFontSize(AX1InfoGroupBox, Me.ClientSize)
        Call MainAdjustFontSize(AX1TabControl, Me.ClientSize)
        Call MainAdjustFontSize(AX1RPDO1ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX1RPDO2ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX1TPDO1ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX1TPDO2ListView, Me.ClientSize)

        Call MainAdjustFontSize(AX2InfoGroupBox, Me.ClientSize)
        Call MainAdjustFontSize(AX2TabControl, Me.ClientSize)
        Call MainAdjustFontSize(AX2RPDO1ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX2RPDO2ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX2TPDO1ListView, Me.ClientSize)
        Call MainAdjustFontSize(AX2TPDO2ListView, Me.ClientSize)

    End Sub

    ''' <summary>
    ''' The fault history window opens only while the Modbus link is connected; otherwise the click
    ''' does nothing.
    ''' </summary>
    Private Sub FaultHistoryButton_Click(sender As Object, e As EventArgs) Handles FaultHistoryButton.Click
        If ModbusRTU.m_CONNECTED = True Then
            Dim FaultHistoryWin As New Fault_History
            FaultHistoryWin.Show()
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
