Imports System.Collections
Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can
Imports System.Threading
''' <summary>
''' Holds a single CAN connection as module-wide state. Upload and download share the transfer
''' fields below, so only one transfer may be in progress at a time.
''' </summary>
Module Can_Open

    Public deviceEnum As IEnumerator = Nothing
    Public deviceManager As IVciDeviceManager = Nothing
    Public deviceList As IVciDeviceList = Nothing

    Public mDevice As IVciDevice = Nothing
    Private mBal As IBalObject = Nothing

    ''' <summary>
    ''' InitSocket opens the channel, reader, writer and control together, and CloseVciObjects
    ''' releases them together.
    ''' </summary>
    Public mCanChn As ICanChannel = Nothing
    Public mReader As ICanMessageReader = Nothing
    Public mWriter As ICanMessageWriter = Nothing
    Public mCanCtl As ICanControl = Nothing
    Public mRxEvent As AutoResetEvent = Nothing
    Public rxThread As Thread = Nothing
    ''' <summary>
    ''' Starts signalled. Search_CANInterface replaces it with an unsignalled event assigned to the
    ''' device list.
    ''' </summary>
    Public changeEvent As New AutoResetEvent(True)
    Public interfaceChangeThread As Thread = Nothing


    Private DeviceTypeInfo As Boolean = False


    Public SegmentAckReceived As Boolean = False
    Public ActualSegment As Integer = 0
    Public ActualByte As Integer = 0
    Public valTOSEND() As Short
    Public Address As Integer = 0       'Variable of the starting address 
    Public numBytestoSend As Integer = 0
    Public functionCode As Integer = 0      'Used for defining write or read
    Private Valbytes() As Byte
    Public CanCOM_Active As Boolean = False
    Public DownloadIndex As Integer = 0
    Public DownloadReady As Boolean = False
    Public DownloadLastResponse As Boolean = False
    ''' <summary>
    ''' Copied by SDO_InitiateUpload so the upload loop can pass them to SDO_SegmentUpload.
    ''' </summary>
    Public StartingAddr As Integer = 0
    Public QofReg As Short = 0
    Public BytetoREAD As Integer = 0
    Public BytetoADD As Integer = 0
    Public NotDATABytes As Integer = 0
    Public ReceivedDATA() As Integer
    Public ReceivedDATAready As Boolean = False                   'Ready to process the received Datas
    Public UploadReady As Boolean = False
    ''' <summary>
    ''' If the list has interfaces but none is selected, the first one is used. Any earlier
    ''' controller is closed before the new device is opened on socket 0.
    ''' </summary>
    Public Sub ConnectCanOpen(ByVal main As MainForm)
        On Error GoTo AnErrorHasOccured


        ConnPar.Show()
        Dim selectedInterface As ListViewItem
        If ConnPar.ListViewAvailInterfaces.Items.Count >= 1 Then
            If ConnPar.ListViewAvailInterfaces.SelectedItems.Count > 0 Then
                selectedInterface = ConnPar.ListViewAvailInterfaces.SelectedItems(0)
            Else
                ConnPar.ListViewAvailInterfaces.Items(0).Selected = True
                selectedInterface = ConnPar.ListViewAvailInterfaces.SelectedItems(0)

            End If
        Else
            MsgBox("No CAN interface Detected")
            Exit Sub

        End If
        ConnPar.Hide()
        ' The identity read below runs between StopCanOpenTask and StartCanOpenTask.
        main.StopCanOpenTask()

        CloseCurrentExistingController()
        If Not (selectedInterface Is Nothing) Then
            'get a adapter selection. No selection or the ResourceManager's device
            ' have the First Enumeration number 0, all other devices a number grater equal 1000!
            SelectDevice(selectedInterface.Tag)
            InitSocket(0)
            ' Nine registers from 0x280. Word 0 is the firmware version, and words 1 to 8 are low
            ' and high word pairs.
            Dim Answer As Object = SDO_Upload(&H280, 9, "INIT", main)
            main.StartCanOpenTask()
            If ((mCanCtl IsNot Nothing) And (Answer IsNot Nothing)) Then
                CanCOM_Active = True
                ModbusRTU.m_CONNECTED = True
                Firmware_Ver = Answer(0)                       'Firmware version of BLDC742A CAN
                ' And &HFFFF turns a word returned as negative into its unsigned value before
                ' combining. Example: &H12 and &H1 give 65554, and -1 becomes 65535.
                VendorID = ((Answer(1) And &HFFFF) + (((Answer(2) And &HFFFF)) * 65536))
                ProductCode = ((Answer(3) And &HFFFF) + (((Answer(4) And &HFFFF)) * 65536))
                RevNumber = ((Answer(5) And &HFFFF) + (((Answer(6) And &HFFFF)) * 65536))
                SerialNo = ((Answer(7) And &HFFFF) + (((Answer(8) And &HFFFF)) * 65536))
                m_Details.FirmwareVersionTextBox.Text = Point_FirmwareVersion(Firmware_Ver)
                m_Details.VendorIDTextBox.Text = VendorID
                m_Details.ProductCodeTextBox.Text = ProductCode
                m_Details.RevNoTextBox.Text = RevNumber
                m_Details.SerialNoTextBox.Text = SerialNo
                ' Answer must hold at least 9 words. If it holds fewer, the index error goes to
                ' the handler below.
                For i = 0 To 8
                    Generic_Outputs(i) = Answer(i)
                Next
                ' If this read returns Nothing, Answer(0) raises and the handler reports
                ' Connection Failed.
                Answer = SDO_Upload(&H29A, 2, "INIT", main)
                Bootloader_Ver = Answer(0) And &HFFFF
                ' The interval is converted from the text box text, so non-numeric text raises and
                ' goes to the handler.
                main.Timer.Interval = ConnPar.C_MainTimer_TextBox.Text
                ' This overwrites the ProductCode read from 0x280, and it is this value that
                ' drives drive detection.
                Answer = SDO_Upload(&H283, 2, "INIT", main)
                ProductCode = ((Answer(0) And &HFFFF) + (((Answer(1) And &HFFFF)) * 65536))
                ModbusRTU.Connect_ServoDrive_Detection(ProductCode, main)
                If main.Timer.Enabled Then
                    main.AX1Panel.Visible = True
                    main.Ax1StatusPictureBox.Visible = True
                    main.Axis1StatusLabel.Visible = True
                    main.Scope_Load()
                    CallChart()

                    main.SplitterPictureBox.Visible = True
                    main.StopAxisButton.Visible = True
                    main.WELVINIA550TreeView.ExpandAll()
                    main.WELVINIATreeView.ExpandAll()
                    main.WELVINIA550TreeView.SelectedNode = Nothing
                    main.WELVINIATreeView.SelectedNode = Nothing
                    MemoryReg.Dump_LoadData()
                    AdvancedParam_Unlock()
                End If
                main.okPictureBox.Visible = True
                currentDate = Date.Now
            ElseIf Answer Is Nothing Then
                main.ModbusTextBox.AppendText("Can't read anything through CAN communication" & Environment.NewLine)
                ModbusRTU.Disconnect(main)
                Exit Sub
            Else
                main.ModbusTextBox.AppendText("Attention! The Drive Connected is not configured Correctly!" & Environment.NewLine)
                Exit Sub
            End If


        End If
        Exit Sub
        'call appropriate error handler
AnErrorHasOccured:
        ' The handler only writes to the log. Objects opened before the failure stay open, and
        ' CanCOM_Active is left unchanged.
        If TypeOf Err.GetException() Is System.Exception Then
            Dim currException As System.Exception
            currException = Err.GetException()
            ' display message with detailed informations
            main.ModbusTextBox.AppendText(currException.Message & Environment.NewLine)
            main.ModbusTextBox.AppendText("Connection Failed" & Environment.NewLine)
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Any index above 3, including -1 when nothing is selected, gives 1000 kbit.
    ''' Search_CANInterface preselects index 1, which is 250 kbit.
    ''' </summary>
    Private Function GetSelectedBaudRate() As CanBitrate

        Dim baud As CanBitrate

        ' select the baud rate
        Select Case (ConnPar.ListBoxBaudrate.SelectedIndex)
            Case 0
                baud = CanBitrate.Cia125KBit
            Case 1
                baud = CanBitrate.Cia250KBit
            Case 2
                baud = CanBitrate.Cia500KBit
            Case 3
                baud = CanBitrate.Cia800KBit
            Case Else
                baud = CanBitrate.Cia1000KBit
        End Select

        ' return function value
        Return baud
    End Function
    '********************************************************************
    ' FillListBoxWithInterFacesCallBack
    '
    ' handles part of the system adapter management
    '********************************************************************
    Public Delegate Sub FillListBoxWithInterFacesCallBack()

    ''' <summary>
    ''' WaitOne(-1) waits with no time limit, so the loop ends only when the thread is aborted.
    ''' </summary>
    Public Sub InterfaceChangeThreadFunc()

        While True
            Dim ev As Boolean = changeEvent.WaitOne(-1, False)

            If (ev = True) Then
                ConnPar.FillListBoxWithInterFaces()
            End If
        End While

    End Sub
    Public Sub Search_CANInterface()
        If ConnPar.CanOpenCheckBox.Checked Then
            DisposeVciObject(deviceList)
            DisposeVciObject(deviceManager)
            deviceManager = VciServer.Instance().DeviceManager
            'Retrieve device list and assign change event
            deviceList = deviceManager.GetDeviceList()
            ' From now on, the device list signals this event whenever an adapter is added or
            ' removed.
            changeEvent = New AutoResetEvent(False)
            deviceList.AssignEvent(changeEvent)

            'Fill the ListBox with the interface name
            ConnPar.FillListBoxWithInterFaces()
            ' Index 1 maps to 250 kbit in GetSelectedBaudRate.
            ConnPar.ListBoxBaudrate.SelectedIndex = 1
            If ConnPar.ListViewAvailInterfaces.Items.Count > 0 Then
                ConnPar.ListViewAvailInterfaces.Items.Item(0).Selected = True
            End If
            interfaceChangeThread = New Thread(AddressOf InterfaceChangeThreadFunc)
            interfaceChangeThread.Start()
        End If

    End Sub
    ''' <summary>
    ''' Example: node ID 1 gives identifier 0x680. The text is converted to a number, so non-numeric
    ''' text raises.
    ''' </summary>
    Public Sub DeviceCheck()
        'What follows is the code for creating the message
        Dim message As ICanMessage = VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage))

        ' set message values
        message.Identifier = &H67F + (ConnPar.NodeIDSelector.Text) 'variable to be modified if different node is wanted
        message.FrameType = 0 'CAN 2.0 message
        message.DataLength = 8
        ' With self reception the sent frame also reaches mReader. The receive loops filter it out
        ' by identifier.
        message.SelfReceptionRequest = True
        message.SingleShotMode = False

        ' Data for 0x1000 - Device Type register 

        'Defining the Bytes
        '1)Command Specifier
        message.Item(0) = &H40
        '2)Index First Half
        message.Item(1) = &H0
        '3)Index Second Half
        message.Item(2) = &H10
        '4)Subindex
        message.Item(3) = &H0
        '5)No Data
        message.Item(4) = &H0
        message.Item(5) = &H0
        message.Item(6) = &H0
        message.Item(7) = &H0


        ' send the message
        If mWriter.Capacity > 0 Then
            mWriter.SendMessage(message)
        End If
        DeviceTypeInfo = True
    End Sub

    ''' <summary>
    ''' Red means the condition is present and green means it is absent. Any exception, for example
    ''' from a closed controller, turns every indicator black.
    ''' </summary>
    Public Sub CanOpen_Status(ByVal main As MainForm)
        If m_CONNECTED = True Then

            Try
                'Show the status of CANOpen connection
                Dim canStatus As CanLineStatus
                canStatus = mCanCtl.LineStatus

                If (canStatus.IsInInitMode()) Then
                    main.InitModePictureBox.Image = My.Resources.quadrato_rosso
                Else
                    main.InitModePictureBox.Image = My.Resources.quadrato_verde
                End If

                If (canStatus.IsTransmitPending()) Then
                    main.TxPendingPictureBox.Image = My.Resources.quadrato_rosso
                Else
                    main.TxPendingPictureBox.Image = My.Resources.quadrato_verde
                End If

                If (canStatus.HasDataOverrun()) Then
                    main.DataOverrPictureBox.Image = My.Resources.quadrato_rosso
                Else
                    main.DataOverrPictureBox.Image = My.Resources.quadrato_verde
                End If
                If (canStatus.HasErrorOverrun()) Then
                    main.WarningLevelPictureBox.Image = My.Resources.quadrato_rosso
                Else
                    main.WarningLevelPictureBox.Image = My.Resources.quadrato_verde
                End If
                If (canStatus.IsBusOff()) Then
                    main.BusOFFPictureBox.Image = My.Resources.quadrato_rosso
                Else
                    main.BusOFFPictureBox.Image = My.Resources.quadrato_verde
                End If

            Catch ex As Exception
                main.InitModePictureBox.Image = My.Resources.quadrato_nero
                main.TxPendingPictureBox.Image = My.Resources.quadrato_nero
                main.DataOverrPictureBox.Image = My.Resources.quadrato_nero
                main.WarningLevelPictureBox.Image = My.Resources.quadrato_nero
                main.BusOFFPictureBox.Image = My.Resources.quadrato_nero

            End Try
        End If
    End Sub
    ''' <summary>
    ''' The line is stopped first, then the receive thread is aborted, and only then are the objects
    ''' disposed. This way no thread is still reading when the reader is released.
    ''' </summary>
    Public Sub CloseCurrentExistingController()


        If (Not mCanCtl Is Nothing) Then
            Try
                mCanCtl.StopLine()
                mCanCtl.ResetLine()
            Catch ex As Exception
            End Try
        End If

        ' kill up the thread 
        If (Not rxThread Is Nothing) Then
            rxThread.Abort()
            ' Join waits until the abort has actually ended the thread.
            rxThread.Join()
            rxThread = Nothing
        End If

        ' close the created VCI objects
        CloseVciObjects(False)

    End Sub
    ''' <summary>
    ''' Reader and writer are released before the channel, the channel before the control, and the
    ''' device last.
    ''' </summary>
    Public Sub CloseVciObjects(ByVal closeVciObject As Boolean)
        ' dispose all VCI objects
        If (Not mReader Is Nothing) Then
            DisposeVciObject(mReader)
            mReader = Nothing
        End If

        If (Not mWriter Is Nothing) Then
            DisposeVciObject(mWriter)
            mWriter = Nothing
        End If

        If (Not mCanChn Is Nothing) Then
            DisposeVciObject(mCanChn)
            mCanChn = Nothing
        End If

        If (Not mCanCtl Is Nothing) Then
            DisposeVciObject(mCanCtl)
            mCanCtl = Nothing
        End If

        If (Not mBal Is Nothing) Then
            DisposeVciObject(mBal)
            mBal = Nothing
        End If

        ' dispose the device
        DisposeVciObject(mDevice)
    End Sub
    Public Sub DisposeVciObject(ByVal obj As Object)
        If (Not obj Is Nothing) Then
            Dim disposable As IDisposable = CType(obj, IDisposable)

            If (Not disposable Is Nothing) Then
                disposable.Dispose()
                ' This clears only the local parameter. The caller's field keeps its reference, so
                ' mDevice still refers to the disposed device.
                obj = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' The whole list is scanned, so the last match wins. With no match, mDevice keeps its previous
    ''' value. Errors are ignored.
    ''' </summary>
    Public Sub SelectDevice(ByVal DeviceEnumNumber As Long)
        Dim device As IVciDevice = Nothing

        ' get a adapter selection. No selection or the ResourceManager's device
        ' have the First Enumeration number 0, all other devices a number grater equal 1000!

        Try
            ' get the enumerator out of the DeviceList
            deviceEnum = deviceList.GetEnumerator()
            ' enumerate the DeviceList
            deviceEnum.Reset()
            While deviceEnum.MoveNext
                ' get a device
                device = CType(deviceEnum.Current, IVciDevice)
                ' compare selected enumeration number with this device enumeration number otherwise take this one
                If device.VciObjectId = DeviceEnumNumber Then
                    mDevice = device
                    Dim userItem As Object = device.UniqueHardwareId
                    If TypeOf userItem Is Guid Then
                        Dim hwId As Guid = DirectCast(userItem, Guid)
                        ConnPar.LblHWID.Text = "Hardware ID / Serial Number: " & GetSerialNumber(hwId)
                    Else
                        ConnPar.LblHWID.Text = userItem.ToString()
                    End If
                End If
            End While

        Catch ex As Exception
        End Try
    End Sub

    Private Function GetSerialNumber(ByVal inputGuid As Guid) As String
        Dim outputString As String

        ' When the GUID bytes start with "HW", all 16 bytes are shown as ASCII. Otherwise the
        ' standard GUID text is shown.
        Dim inputBytes() As Byte = inputGuid.ToByteArray()
        'we compare the first two bytes
        If Chr(inputBytes(0)) = "H" And Chr(inputBytes(1)) = "W" Then
            'Ixxat USB-To-CAN GUID is ASCII encoded
            'Generate Serial number from GUID by decoding the ASCII bytes
            outputString = System.Text.ASCIIEncoding.ASCII.GetString(inputBytes)
        Else
            outputString = inputGuid.ToString()
        End If

        Return outputString
    End Function
    Public Sub InitSocket(ByVal canNo As Byte)
        Dim canChnType = GetType(ICanChannel)

        Try
            ' open a CAN communication object
            Dim bal As IBalObject = mDevice.OpenBusAccessLayer()
            mBal = bal
            mCanChn = bal.OpenSocket(canNo, canChnType)
            ' initialize the command channel
            mCanChn.Initialize(1024, 128, False)

            mReader = mCanChn.GetMessageReader()
            ' A threshold of 1 signals mRxEvent for every single message.
            mReader.Threshold = 1

            ' create a new eventhandler object
            mRxEvent = New AutoResetEvent(False)
            ' initialize the event handler
            mReader.AssignEvent(mRxEvent)

            ' open the message writer
            mWriter = mCanChn.GetMessageWriter()
            mWriter.Threshold = 1

            ' activate the channel
            mCanChn.Activate()

            Dim ctrlType = GetType(ICanControl)
            ' open a CAN communication object
            mCanCtl = bal.OpenSocket(canNo, ctrlType)
            Dim baud As CanBitrate
            baud = GetSelectedBaudRate()
            ' initialize the CAN controller (Start in Active Mode)
            mCanCtl.InitLine(CanOperatingModes.Standard, baud)

            'set acceptance filter
            Dim acccode As UInt32 = &H100 + (ConnPar.NodeIDSelector.Text)
            ' With mask 0 no identifier bit is compared, so the identifier checks in SDO_Upload
            ' and SDO_Download do the selection.
            Dim accmask As UInt32 = &H0     'Parameter to be defined -> Acceptance code (Filter) of the specific messages we want to receive
            ' The filter is changed while the line is stopped, then the line is started again.
            mCanCtl.StopLine()
            mCanCtl.SetAccFilter(CanFilter.Std, acccode, accmask)
            mCanCtl.StartLine()

            ' everything is ok 
        Catch ex As Exception
            ' If opening fails partway, the fields set so far stay assigned. mCanCtl stays Nothing
            ' if the control socket was never opened, and ConnectCanOpen checks for that.
            Dim Message As Windows.Forms.DialogResult = MessageBox.Show(ex.ToString())
        End Try
    End Sub

    Public Sub CloseAll(ByVal main As MainForm)

        If (Not mCanCtl Is Nothing) Then

            Try
                mCanCtl.StopLine()
                mCanCtl.ResetLine()

            Catch ex As Exception
            End Try

        End If
        main.StopCanOpenTask()
        ' kill up the thread 
        If (Not rxThread Is Nothing) Then
            rxThread.Abort()
            rxThread.Join()
            rxThread = Nothing
        End If

        If (Not interfaceChangeThread Is Nothing) Then
            interfaceChangeThread.Abort()
            interfaceChangeThread.Join()
            interfaceChangeThread = Nothing
        End If

        ' close the created VCI objects
        CloseVciObjects(True)

    End Sub
    ''' <summary>
    ''' The charts are stopped before CloseAll releases the objects. m_CONNECTED is cleared only
    ''' after they are released.
    ''' </summary>
    Public Sub DisconnectCanOpen(ByVal main As MainForm)
        main.InitModePictureBox.Image = My.Resources.quadrato_nero
        main.TxPendingPictureBox.Image = My.Resources.quadrato_nero
        main.DataOverrPictureBox.Image = My.Resources.quadrato_nero
        main.WarningLevelPictureBox.Image = My.Resources.quadrato_nero
        main.BusOFFPictureBox.Image = My.Resources.quadrato_nero
        main.StopCanOpenTask()
        main.TableLayoutPanelCANStatus.Visible = False
        If (Not interfaceChangeThread Is Nothing) Then interfaceChangeThread.Abort()
        main.okPictureBox.Visible = False
        If DUETEnable Then
            main.WELVINIATreeView.SelectedNode = Nothing
        Else
            main.WELVINIA550TreeView.SelectedNode = Nothing
        End If


        main.SplitContainer1.Panel2.Controls.Clear()
        CanCOM_Active = False

        StopChart_FunctionAX1()
        StopChart_FunctionAX2()
        CloseAll(main)
        m_CONNECTED = False
        main.ModbusTextBox.AppendText("Device DISCONNECTED" & Environment.NewLine)
        ModbusRTU.Disconnect_ServoDrive_Detection(ProductCode)
        Fault_Management.DisableFaults()

        main.SplitContainer1.Panel2.Visible = False
        main.AX1Panel.Visible = False
        main.SplitterPictureBox.Visible = False
        main.StopAxisButton.Visible = False
        ChartFunctions.ClearChartAX1()
        ChartFunctions.ClearChartAX2()
        main.RealTime_Charts.SelectedIndex = 0
        main.ConnStatusLabel.Text = "Connect to drive..."
    End Sub

    ''' <summary>
    ''' Command 0x21 starts a segmented download to index 0x2F85, subindex 0. The size is sent as 4
    ''' bytes, low byte first. Example: 6 gives 06 00 00 00.
    ''' </summary>
    Public Sub SDO_InitiateDownload(ByVal size As Integer)
        ' ###################################################
        ' SDO download request
        ' ###################################################

        Dim message As ICanMessage = VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage))

        ' set message values
        message.Identifier = &H67F + (ConnPar.NodeIDSelector.Text)
        message.FrameType = 0 'CAN 2.0 message
        message.DataLength = 8
        message.SelfReceptionRequest = True
        message.SingleShotMode = False

        'Defining the Bytes
        Dim vals As Byte() = BitConverter.GetBytes(size)

        ' 1) WRITE: Command Specifier and Index of the register where to write
        message.Item(0) = &H21
        '2
        message.Item(1) = &H85
        '3
        message.Item(2) = &H2F
        '4
        message.Item(3) = &H0

        '5 Define the size (4 bytes) of the data to write
        message.Item(4) = vals(0)
        message.Item(5) = vals(1)
        message.Item(6) = vals(2)
        message.Item(7) = vals(3)


        ' send the message
        If mWriter.Capacity > 0 Then
            mWriter.SendMessage(message)
        End If
    End Sub
    ''' <summary>
    ''' Called once for each reply from the drive, and it sends at most one frame per call.
    ''' DownloadIndex, ActualSegment and DownloadLastResponse carry the progress between calls.
    ''' </summary>
    Public Sub SDO_SegmentDownload(ByVal StartingAddress As Integer, ByVal value() As Short, ByVal ReceivedMessage As Ixxat.Vci4.Bal.Can.ICanMessage)

        'Create a new variable for the Segment Download 
        Dim message As ICanMessage = VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage))

        ' set message values
        message.Identifier = &H67F + (ConnPar.NodeIDSelector.Text)
        message.FrameType = 0 'CAN 2.0 message
        message.DataLength = 8
        message.SelfReceptionRequest = True
        message.SingleShotMode = False

        ' Example: three Int32 values give 6 data bytes plus 7 header bytes, which is 13. That
        ' gives NumBtREM 6 and 2 segments. A single Int16 gives 2 plus 4, which is 6, so 1
        ' segment.
        Dim NumBtREM As Integer = numBytestoSend Mod 7   'Number of remainder byte in the last Message
        Dim numSegments As Integer     'Number of total segments
        Dim ReadWrite As Integer = 247       'Used for signaling if the message is write/read


        'if the remainder is 0, then there is an extra segment to add, otherwise it can goes on
        If (NumBtREM = 0) Then
            numSegments = numBytestoSend \ 7
        Else
            numSegments = (numBytestoSend \ 7) + 1
        End If
        If (numSegments = 1) Then       'CASE OF ONLY A SEGMENT TO SEND
            ' Shifting right by 5 keeps the top three bits of the reply, so 0x60 gives 3, and 0x20
            ' or 0x30 gives 1.
            If ((ReceivedMessage.Item(0) >> 5) = 3) Then      'IS A DOWNLOAD INITIATE MESSAGE
                'Defining the Bytes
                '1) Specifying if it needs to be read or write an register
                message.Item(0) = 3                                                       'LAST DATA LENGHT SEGMENT AND C BIT = 1
                '2) Function Code
                message.Item(1) = ReadWrite
                '3) Action Code (0x06 for single segment and 0x10 for multiple segments)
                message.Item(2) = functionCode
                '4) Starting Address first half
                message.Item(3) = (StartingAddress >> 8) And &HFF
                '5) Starting Address second half
                message.Item(4) = (StartingAddress) And &HFF
                '6 7 8)
                message.Item(5) = (value(0) And &HFF)
                message.Item(6) = (value(1) And &HFF)
                message.Item(7) = 0              'Doesn't matter what the value is, the datagrams are read only if the Length is correct
                DownloadReady = True
            ElseIf (((ReceivedMessage.Item(0) >> 5) = 1) And ((ReceivedMessage.Item(0) And &HA) = 0)) Then      'IS A DOWNLOAD RESPONSE MESSAGE
                'This message is needed only for opening the communication with the ESDO. The answer message will be discarded.
                ReceivedDATAready = True
                ActualSegment = 0
                Exit Sub
            End If
        Else
            If ((ReceivedMessage.Item(0) >> 5) = 3) Then           'Receive from the Master a third kind message:
                'Defining the Bytes
                '1) Specifying if it needs to be read or write an register
                message.Item(0) = 0                                                       'LAST DATA LENGHT SEGMENT AND C BIT = 0
                '2) Function Code
                message.Item(1) = ReadWrite
                '3) Action Code (0x06 for single segment and 0x10 for multiple segments)
                message.Item(2) = functionCode
                '4) Starting Address first half
                message.Item(3) = (StartingAddress >> 8) And &HFF
                '5) Starting Address second half
                message.Item(4) = (StartingAddress) And &HFF
                '6 Length of values first segment second half 
                message.Item(5) = ((valTOSEND.Length / 2) >> 8) And &HFF
                '7 Length of values first segment first half 
                message.Item(6) = (valTOSEND.Length / 2) And &HFF
                '8 Length of values first segment first half 
                message.Item(7) = valTOSEND.Length
                DownloadReady = True
                ' DownloadIndex restarts at 0 so the data segments begin at valTOSEND(0).
                If DownloadIndex <> 0 Then
                    DownloadIndex = 0
                End If
            ElseIf (((ReceivedMessage.Item(0) >> 5) = 1) And ((ReceivedMessage.Item(0) And &H10) = 0) And Not DownloadLastResponse) Then          'Is an ACK on the first Message or the others until the last segment
                ' ActualSegment is increased after every frame sent on this path, including the
                ' header. With 2 segments, the first acknowledgement arrives with ActualSegment 1,
                ' which counts as the last segment.
                If (ActualSegment = numSegments - 1) And NumBtREM = 0 Then
                    message.Item(0) = &H11              'Indifferent what's the toggle bit, the length indicator is 1 so it has the num
                    'of segments and therefore the value of the command specifier is 0x11
                    For i = 1 To 7
                        message.Item(i) = (value(DownloadIndex) And &HFF)
                        DownloadIndex += 1
                    Next
                    DownloadLastResponse = True
                ElseIf (ActualSegment = numSegments - 1) And NumBtREM <> 0 Then
                    ' Bit 0 marks the last segment, bits 1 to 3 hold NumBtREM, and bit 4 is the
                    ' toggle. For example, NumBtREM 3 gives 16 + 7, which is 0x17.
                    message.Item(0) = 16 + ((NumBtREM << 1) + 1)
                    For i = 1 To (7 - NumBtREM + 1)
                        ' numBytestoSend minus 7 is the length of valTOSEND. Once every byte has
                        ' been consumed, the rest of the frame is padded with 0 instead of being
                        ' read past the end.
                        If DownloadIndex = numBytestoSend - 7 Then
                            message.Item(i) = 0
                        Else
                            message.Item(i) = (value(DownloadIndex) And &HFF)
                            DownloadIndex += 1
                        End If

                    Next
                    'Length Indicator = True C bit = False, last message so I could send even 0
                    DownloadLastResponse = True
                Else
                    message.Item(0) = &H10              'Indifferent what's the toggle bit, the length indicator is 1 so it has the num
                    'of segments and therefore the value of the command specifier is 0x10
                    For i = 1 To 7
                        message.Item(i) = (value(DownloadIndex) And &HFF)
                        DownloadIndex += 1
                    Next
                End If
                DownloadReady = True
            ElseIf (((ReceivedMessage.Item(0) >> 5) = 1) And ((ReceivedMessage.Item(0) And &H10) = 16) And Not DownloadLastResponse) Then           'Receive the ACK with a different Toggle Bit 0x10
                If (ActualSegment = numSegments - 1) And NumBtREM = 0 Then
                    message.Item(0) = 1              'Indifferent what's the toggle bit, the length indicator is 1 so it has the num
                    'of segments and therefore the value of the command specifier is 0x01
                    For i = 1 To 7
                        message.Item(i) = (value(DownloadIndex) And &HFF)
                        DownloadIndex += 1
                    Next
                    DownloadLastResponse = True
                ElseIf (ActualSegment = numSegments - 1) And NumBtREM <> 0 Then
                    message.Item(0) = ((NumBtREM << 1) + 1)
                    For i = 1 To (7 - NumBtREM + 1)
                        If DownloadIndex = numBytestoSend - 7 Then
                            message.Item(i) = 0
                        Else
                            message.Item(i) = (value(DownloadIndex) And &HFF)
                            DownloadIndex += 1
                        End If
                    Next
                    DownloadLastResponse = True
                Else
                    message.Item(0) = 0              'Indifferent what's the toggle bit, the length indicator is 1 so it has the num
                    'of segments and therefore the value of the command specifier is 0x00
                    For i = 1 To 7
                        message.Item(i) = (value(DownloadIndex) And &HFF)
                        DownloadIndex += 1
                    Next
                End If
                DownloadReady = True

            ElseIf (DownloadLastResponse) Then                  'DOWNLOAD FINISHED, EXIT THE LOOP
                'Here I should reset all the variables even if they're already set in the download function
                ReceivedDATAready = True
                ActualSegment = 0
                DownloadIndex = 0
                DownloadLastResponse = False
                Exit Sub
            End If
            ActualSegment += 1
        End If


        ' send the message
        If mWriter.Capacity > 0 Then
            ' Waits at least 1 ms before each reply.
            System.Threading.Thread.Sleep(1)
            mWriter.SendMessage(message)
        End If

    End Sub
    ''' <summary>
    ''' Writes to index 0x2F85 like the download does, but bytes 4 to 7 carry the start address and
    ''' register count, high byte first. UploadReady is set even when the frame is dropped.
    ''' </summary>
    Public Sub SDO_InitiateUpload(ByVal startingAddress As Integer, ByVal QofRegister As Short)
        Dim message As ICanMessage = VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage))

        ' set message values
        message.Identifier = &H67F + (ConnPar.NodeIDSelector.Text)
        message.FrameType = 0 'CAN 2.0 message
        message.DataLength = 8
        message.SelfReceptionRequest = True
        message.SingleShotMode = False

        StartingAddr = startingAddress
        QofReg = QofRegister

        'Defining the Bytes
        '1)Command Specifier
        message.Item(0) = &H40
        '2)Index First Half
        message.Item(1) = &H85
        '3)Index Second Half
        message.Item(2) = &H2F
        '4)Subindex
        message.Item(3) = &H0
        '5)Address Byte MSB
        message.Item(4) = (startingAddress >> 8) And &HFF
        '6)Address Byte LSB
        message.Item(5) = (startingAddress) And &HFF
        '7) Quantity of Registers (2Bytes -> LSB)
        message.Item(6) = ((QofRegister >> 8) And &HFF)
        message.Item(7) = (QofRegister And &HFF)

        ' send the message
        If mWriter.Capacity > 0 Then
            mWriter.SendMessage(message)
        End If
        UploadReady = True
    End Sub
    Public Sub SDO_SegmentUpload(ByVal startingAddress As Integer, ByVal QofRegister As Short, ByVal ReceivedMessage As Ixxat.Vci4.Bal.Can.ICanMessage)
        On Error GoTo AnErrorHasOccured

        Dim message As ICanMessage = VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage))

        ' set message values
        message.Identifier = &H67F + (ConnPar.NodeIDSelector.Text)
        message.FrameType = 0 'CAN 2.0 message
        message.DataLength = 8
        message.SelfReceptionRequest = True
        message.SingleShotMode = False
        'In my case this is composed by a single byte
        Dim command As Byte = ReceivedMessage.Item(0)
        ' Taken when bit 0 is set and bit 6 is clear. The negated comparison gives 1 or 0, so it
        ' masks the whole test. For example, 0x0B is handled here, while 0x41 falls through to the
        ' next branch.
        If command And &H1 And -(((command >> 5) And &H2) <> 2) Then           'Answer with Data Segmentation
            'There are two possibilities: read the length or store the datas
            NotDATABytes = ((command >> 1) And &H7)      'Find out the not-data bytes and length validation
            ' Taken when the first frame seen is already a last segment. Byte 3 holds the byte
            ' count, and only 2 or 4 bytes are copied from bytes 4 to 7.
            If (BytetoREAD = 0) And (BytetoADD = 0) Then            'First Time'
                BytetoREAD = ReceivedMessage.Item(3)     ' Length of bytes to read
                ' A byte count of 0 gives an empty array. SDO_Upload then treats it as no data and
                ' returns Nothing.
                ReDim ReceivedDATA(BytetoREAD - 1)           'Dynamic Array on the size of the datas
                If (BytetoREAD <= 2) Then
                    For i = 4 To 5
                        ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                        BytetoADD += 1
                    Next
                Else
                    For i = 4 To 7
                        ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                        BytetoADD += 1
                    Next
                End If
            Else
                ' BytetoREAD here is what is left after earlier segments. Bytes 1 to 7 are the
                ' only data bytes in a frame.
                For i = 1 To BytetoREAD
                    ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                    BytetoADD += 1
                Next
            End If
            'Fine Data Reception
            BytetoREAD = 0
            BytetoADD = 0
            UploadReady = False
            ReceivedDATAready = True
        ElseIf (command And &H41) Then                              'Answer with Data Expedited
            message.Item(0) = &H60
            For i = 1 To 7
                message.Item(i) = 0
            Next
            ' send the message
            If mWriter.Capacity > 0 Then
                System.Threading.Thread.Sleep(1)
                mWriter.SendMessage(message)
            End If
            UploadReady = True
        ElseIf ((command And 1) = 0) And (command And &H10) Then      'Receiving Segments with toggle bit 16
            ' If fewer than 7 bytes remain, this segment is acknowledged but nothing is stored.
            If (BytetoREAD >= 7) Then
                For i = 1 To 7
                    ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                    BytetoADD += 1
                Next
                BytetoREAD -= 7
            End If
            message.Item(0) = &H60
            For i = 1 To 7
                message.Item(i) = 0
            Next
            ' send the message
            If mWriter.Capacity > 0 Then
                System.Threading.Thread.Sleep(1)
                mWriter.SendMessage(message)
            End If
            UploadReady = True
        ElseIf ((command And 1) = 0) And ((command And &H10) = 0) Then     'ACK without Toggle bit
            ' The first segment carries the byte count in byte 3 and the first 4 data bytes in
            ' bytes 4 to 7. If byte 3 reports 18, this leaves 14, and each full segment after it
            ' takes 7.
            If (BytetoREAD = 0) Then     'First Element of upload
                BytetoREAD = ReceivedMessage.Item(3)     ' Length of bytes to read
                ReDim ReceivedDATA(BytetoREAD - 1)           'Dynamic Array on the size of the datas
                For i = 4 To 7
                    ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                    BytetoADD += 1
                Next
                BytetoREAD -= 4
            ElseIf (BytetoREAD >= 7) Then       'Normal Segments 
                For i = 1 To 7
                    ReceivedDATA(BytetoADD) = ReceivedMessage.Item(i)
                    BytetoADD += 1
                Next
                BytetoREAD -= 7
            End If
            ' The requests alternate the toggle. A segment with the toggle clear is answered with
            ' 0x70, and one with the toggle set is answered with 0x60.
            message.Item(0) = &H70
            For i = 1 To 7
                message.Item(i) = 0
            Next
            ' send the message
            If mWriter.Capacity > 0 Then
                System.Threading.Thread.Sleep(1)
                mWriter.SendMessage(message)
            End If
            UploadReady = True
        End If
        Exit Sub
        'call appropriate error handler
AnErrorHasOccured:
        If TypeOf Err.GetException() Is System.Exception Then
            Dim currException As System.Exception
            currException = Err.GetException()
            ' display message with detailed informations
            MainForm.ModbusTextBox.AppendText(currException.Message & Environment.NewLine)
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' value may be an Int16 or an Int32 array. Any other type leaves lenByteToWrite at 0 and
    ''' valTOSEND unchanged, and it is then sent as a single segment of 4 bytes. No result is ever
    ''' assigned, so the function always returns False.
    ''' </summary>
    Function SDO_Download(ByVal StartingAddress As Integer, ByVal value As Object, ByVal state As String, ByVal main As MainForm) As Boolean
        Dim lenByteToWrite As Integer
        Dim byteVals As Byte()
        Dim valueSendType As Type = value.GetType
        StartingAddr = StartingAddress
        Select Case state
            Case "INIT"         'Initiate Communication to start the writing procedure
                If (valueSendType.FullName = "System.Int16") Then
                    lenByteToWrite = 2
                    ReDim valTOSEND(lenByteToWrite - 1)
                    ReDim byteVals(lenByteToWrite - 1)
                    For i As Integer = 0 To lenByteToWrite - 1
                        byteVals(0) = CByte(value And &HFF)
                        byteVals(1) = CByte((value >> 8) And &HFF)
                    Next
                    valTOSEND(0) = byteVals(1)
                    valTOSEND(1) = byteVals(0)
                ElseIf (valueSendType.FullName = "System.Int32[]") Then
                    ' Only the low 16 bits of each Int32 are sent, high byte first. valTOSEND then
                    ' holds one byte per element. Example: {&H1234, &H56} gives 12 34 00 56, and
                    ' lenByteToWrite 4.
                    Dim Intvalues As Int32() = CType(value, Int32())
                    lenByteToWrite = (Intvalues.Length * 2)
                    ReDim valTOSEND((lenByteToWrite - 1))
                    ReDim byteVals((lenByteToWrite - 1))
                    For i As Integer = 0 To Intvalues.Length - 1
                        byteVals(i * 2 + 1) = (Intvalues(i) And &HFF)
                        byteVals((i * 2)) = ((Intvalues(i) >> 8) And &HFF)
                    Next
                    For i As Integer = 0 To lenByteToWrite - 1
                        valTOSEND(i) = byteVals(i)
                    Next
                End If
                If (lenByteToWrite <= 2) Then        'Number of data <= 2 (1Bytes regist. = 2 bytes) so SINGLE SEGMENT
                    numBytestoSend = lenByteToWrite + 4 'Bytes + Command specifier + Address + Qof registers;
                    functionCode = 6
                    SDO_InitiateDownload(numBytestoSend)
                    DownloadReady = True
                Else
                    functionCode = 16
                    ' Example: 4 data bytes plus 7 gives numBytestoSend 11.
                    numBytestoSend = lenByteToWrite + 7 'Command specifier + LENGTH (2 words Segment + register length) + Address + Qof registers;
                    SDO_InitiateDownload(numBytestoSend)
                    DownloadReady = True
                End If
                SDO_Download(StartingAddress, value, "PROCESSING", main)
            Case "PROCESSING"           'Starting of the segments by the Master until the end of the Device Segment
                Dim startDtTime As DateTime = DateAndTime.Now
                ' ReadMessage is polled without waiting on mRxEvent, so this loop spins on the
                ' calling thread for up to 1000 ms.
                While ReceivedDATAready = False
                    If mReader.ReadMessage(MainForm.RXcanMessage) Then
                        ShowReceivedMessage(MainForm.RXcanMessage)
                        If ((MainForm.RXcanMessage.Identifier = (&H100 + (ConnPar.NodeIDSelector.Text))) And DownloadReady = True) And (MainForm.RXcanMessage.Item(0) <> 128) Then
                            DownloadReady = False
                            SDO_SegmentDownload(StartingAddr, valTOSEND, MainForm.RXcanMessage)
                        End If
                    End If
                    ' The 1000 ms limit covers the whole download. Each timeout adds 1 to
                    ' ErrorCounter, and the third one disconnects.
                    If (DateAndTime.Now - startDtTime).TotalMilliseconds > 1000 Then
                        DownloadReady = False
                        main.ModbusTextBox.AppendText("The message was NOT sent successfully." & Environment.NewLine)
                        ErrorCounter += 1
                        If ErrorCounter > 2 Then
                            ModbusRTU.Disconnect(main)
                            Exit Function
                        End If
                        Exit While
                    End If
                End While
                SDO_Download(StartingAddress, value, "ENDREQ", main)
            Case "ENDREQ"            'Ending the Communication of the Master after the endSegment
                'Here I have just to reset all the Upload global variables
                ReceivedDATAready = False
        End Select
    End Function
    ''' <summary>
    ''' The states run through recursive calls, from INIT to PROCESSING to ENDREQ. Each level also
    ''' runs the conversion below its Select, so the outermost INIT call returns the array built
    ''' from ReceivedDATA as it stands when control gets back to it.
    ''' </summary>
    Function SDO_Upload(ByVal startingAddress As Integer, ByVal QofRegister As Short, ByVal state As String, ByVal main As MainForm) As Integer()
        Dim Ints() As Int32
        Select Case state
            Case "INIT"         'Initiate Communication to start the writing procedure
                CAN_COM_State = "INIT"
                SDO_InitiateUpload(startingAddress, QofRegister)
                SDO_Upload(startingAddress, QofRegister, "PROCESSING", main)          'Go to the next State
            Case "PROCESSING"           'Starting of the segments by the Master until the end of the Device Segment
                Dim startDtTime As DateTime = DateAndTime.Now
                CAN_COM_State = "PROCESSING"
                While ReceivedDATAready = False
                    If mReader.ReadMessage(MainForm.RXcanMessage) Then
                        ShowReceivedMessage(MainForm.RXcanMessage)
                        ' Frames with this channel's own identifier, 0x67F plus the node ID, come
                        ' back through self reception and fail this identifier test. A frame whose
                        ' byte 0 is exactly 0x80 is skipped, so the loop then runs until the
                        ' timeout.
                        If ((MainForm.RXcanMessage.Identifier = (&H100 + (ConnPar.NodeIDSelector.Text)))) And (UploadReady = True) And (MainForm.RXcanMessage.Item(0) <> 128) Then
                            UploadReady = False
                            SDO_SegmentUpload(StartingAddr, QofReg, MainForm.RXcanMessage)
                        End If
                    End If
                    ' The 500 ms limit covers the whole upload, not each segment. After three
                    ' timeouts in total, ModbusRTU.Disconnect is called, and this code never
                    ' resets ErrorCounter.
                    If (DateAndTime.Now - startDtTime).TotalMilliseconds > 500 Then
                        DownloadReady = False
                        BytetoREAD = 0
                        BytetoADD = 0
                        ReceivedDATA = Nothing
                        main.ModbusTextBox.AppendText("The message was NOT received successfully." & Environment.NewLine)
                        ErrorCounter += 1
                        If ErrorCounter > 2 Then
                            ModbusRTU.Disconnect(main)
                            Exit Function
                        End If
                        Exit While
                    End If
                End While
                SDO_Upload(startingAddress, QofRegister, "ENDREQ", main)         'Go to the next State
            Case "ENDREQ"
                CAN_COM_State = "ENDREQ"
            Case Else
        End Select

        If ReceivedDATA IsNot Nothing Then
            ' DisconnectCAN and ResetCANGlobalVar leave a one-element array behind, and this check
            ' treats that as no data.
            If (ReceivedDATA.Length > 1) Then
                ' Example: 18 received bytes give Ints(8), which is 9 words.
                ReDim Ints(CInt(((ReceivedDATA.Length / 2) - 1)))
            Else
                main.ModbusTextBox.AppendText("CAN connection ERROR" & Environment.NewLine)
                main.ModbusTextBox.AppendText("Check CAN connection parameters" & Environment.NewLine)
                ReceivedDATAready = False
                Return Nothing                          'This is a dodgy solution to solve the connection problems
            End If
        Else
            main.ModbusTextBox.AppendText("CAN connection ERROR" & Environment.NewLine)
            main.ModbusTextBox.AppendText("Check CAN connection parameters" & Environment.NewLine)
            ReceivedDATAready = False
            Return Nothing                          'This is a dodgy solution to solve the connection problems
        End If
        ' Bytes are paired high byte first, so ReceivedDATA is expected to have an even length.
        ' Example: 0x01, 0x2C gives 300 before SignedValue is applied.
        For i As Integer = 0 To (ReceivedDATA.Length - 1) Step 2             'The SignedValue has to be called only here
            Ints(i \ 2) = SignedValue(((ReceivedDATA(i) And &HFF) << 8) + ReceivedDATA(i + 1))
        Next
        ReceivedDATAready = False
        Return Ints
    End Function
    ''' <summary>
    ''' The loop count is the milliseconds divided by 500, rounded to the nearest whole number.
    ''' Example: 1300 gives 3 sleeps, 1500 ms in total, and anything under 250 gives none. DoEvents
    ''' keeps the form responsive between sleeps.
    ''' </summary>
    Public Sub ResponsiveSleep(ByRef iMilliSeconds As Integer)

        Dim iCounter As Integer
        For iCounter = 1 To iMilliSeconds / 500
            Thread.Sleep(500)
            Application.DoEvents()
        Next

    End Sub
    Public Sub ShowReceivedMessage(ByVal canMessage As ICanMessage)

        Select Case canMessage.FrameType
            ' Data frames are not written to the log here.
            Case CanMsgFrameType.Data
            Case CanMsgFrameType.Info
                ShowInfoMessage(canMessage)

            Case CanMsgFrameType.[Error]
                ShowErrorMessage(canMessage)
            Case CanMsgFrameType.Status
                ShowStatusMessage(canMessage)
        End Select

    End Sub
    Public Sub ShowDataMessage(ByVal canMessage As ICanMessage)
        ' add the common CAN data 
        Dim info As String = "Time: " + _
          canMessage.TimeStamp.ToString() + " ID: " + _
          canMessage.Identifier.ToString("X3") + "h"

        ' check if the received CAN message is a Remote Request Transmisson  
        If canMessage.RemoteTransmissionRequest() Then
            info = info + " Remote Request" & _
                   " Data Length: " + _
                   canMessage.DataLength.ToString()
        Else
            ' append the content (data bytes) of the data message
            For index As Byte = 1 To canMessage.DataLength
                info = info & " " & canMessage.Item(index - 1).ToString("X2")
            Next
        End If
        If canMessage.SelfReceptionRequest() Then
            info += " Self Reception"
        End If

        ' insert data message into the received data list
        MainForm.ModbusTextBox.AppendText(info & Environment.NewLine)
    End Sub
    Public Sub ShowErrorMessage(ByVal canMessage As ICanMessage)
        Dim errorString As String

        Select Case canMessage.Item(0)
            Case CanMsgError.Acknowledge
                ' vbCrLf plus Environment.NewLine leaves a blank line after each entry. Error
                ' codes not listed here are not logged.
                errorString = "❌ Error: Acknowledge" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
            Case CanMsgError.Bit
                errorString = "❌ Error: Bit" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
            Case CanMsgError.Crc
                errorString = "❌ Error: Crc" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
            Case CanMsgError.Form
                errorString = "❌ Error: Form" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
            Case CanMsgError.Other
                errorString = "❌ Error: Other" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
            Case CanMsgError.Stuff
                errorString = "❌ Error: Stuff" & vbCrLf
                MainForm.ModbusTextBox.AppendText(errorString & Environment.NewLine)
                Exit Select
        End Select

    End Sub
    Private Sub ShowInfoMessage(ByVal canMessage As ICanMessage)
        Dim infoString As String

        Select Case canMessage.Item(0)
            Case CanMsgInfoValue.[Stop]
                infoString = "✅ Info: Stop of CAN controller" & vbCrLf
                MainForm.ModbusTextBox.AppendText(infoString & Environment.NewLine)
                Exit Select
            Case CanMsgInfoValue.Start
                infoString = "✅ Info: Start of CAN controller" & vbCrLf
                MainForm.ModbusTextBox.AppendText(infoString & Environment.NewLine)
                Exit Select
            Case CanMsgInfoValue.Reset
                infoString = "✅ Info: Reset of CAN controller" & vbCrLf
                MainForm.ModbusTextBox.AppendText(infoString & Environment.NewLine)
                Exit Select
        End Select
    End Sub
    Private Sub ShowStatusMessage(ByVal canMessage As ICanMessage)
        Dim ctrlStatus As CanCtrlStatus
        Dim statusString As String
        ' get the controller status
        ctrlStatus = CType(canMessage.Item(0), CanCtrlStatus)

        ' Only a status byte equal to exactly one of these values is logged.
        Select Case ctrlStatus
            Case CanCtrlStatus.TransmPending

                statusString = "⚠️ Status: Transmission pending"
                MainForm.ModbusTextBox.AppendText(statusString & Environment.NewLine)
                Exit Select
            Case CanCtrlStatus.Overrun

                statusString = "⚠️ Status: Data overrun occurred"
                MainForm.ModbusTextBox.AppendText(statusString & Environment.NewLine)
                Exit Select
            Case CanCtrlStatus.ErrLimit

                statusString = "⚠️ Status: Error warning limit exceeded"
                MainForm.ModbusTextBox.AppendText(statusString & Environment.NewLine)
                Exit Select
            Case CanCtrlStatus.BusOff

                statusString = "⚠️ Status: Bus off status"
                MainForm.ModbusTextBox.AppendText(statusString & Environment.NewLine)
                Exit Select
            Case CanCtrlStatus.BusCoupling

                statusString = "⚠️ Status: Bus coupling Error"
                MainForm.ModbusTextBox.AppendText(statusString & Environment.NewLine)
                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' Unlike DisconnectCanOpen, this leaves m_CONNECTED unchanged.
    ''' </summary>
    Public Sub DisconnectCAN(ByVal main As MainForm)
        main.InitModePictureBox.Image = My.Resources.quadrato_nero
        main.TxPendingPictureBox.Image = My.Resources.quadrato_nero
        main.DataOverrPictureBox.Image = My.Resources.quadrato_nero
        main.WarningLevelPictureBox.Image = My.Resources.quadrato_nero
        main.BusOFFPictureBox.Image = My.Resources.quadrato_nero
        main.StopCanOpenTask()
        CanCOM_Active = False
        ConnPar.AutoNID.Enabled = False
        main.ConnStatusLabel.Text = "Connection closed"
        If ReceivedDATA IsNot Nothing Then
            ' The array is left with one element, which SDO_Upload treats as no data.
            ReDim ReceivedDATA(0)
        End If
        CAN_COM_State = ""
        CAN_CloseAll(main)
    End Sub
    Public Sub CAN_CloseAll(ByVal main As MainForm)

        If (Not mCanCtl Is Nothing) Then

            Try
                mCanCtl.StopLine()
                mCanCtl.ResetLine()

            Catch ex As Exception
            End Try

        End If
        main.StopCanOpenTask()
        If (Not rxThread Is Nothing) Then
            rxThread.Abort()
            rxThread.Join()
            rxThread = Nothing
        End If

        If (Not interfaceChangeThread Is Nothing) Then
            interfaceChangeThread.Abort()
            interfaceChangeThread.Join()
            interfaceChangeThread = Nothing
        End If

        ' close the created VCI objects
        CloseVciObjects(True)

    End Sub
    ''' <summary>
    ''' The arrays are resized to one element rather than set to Nothing. SDO_Upload treats both the
    ''' same way.
    ''' </summary>
    Public Sub ResetCANGlobalVar()
        DeviceTypeInfo = False
        SegmentAckReceived = False
        ActualSegment = 0
        ActualByte = 0
        ReDim valTOSEND(0)
        Address = 0       'Variable of the starting address 
        numBytestoSend = 0
        functionCode = 0      'Used for defining write or read
        ReDim Valbytes(0)
        CanCOM_Active = False
        DownloadIndex = 0
        DownloadReady = False
        DownloadLastResponse = False
        StartingAddr = 0
        QofReg = 0
        BytetoREAD = 0
        BytetoADD = 0
        NotDATABytes = 0
        ReDim ReceivedDATA(0)
        ReceivedDATAready = False
        UploadReady = False
    End Sub

End Module
