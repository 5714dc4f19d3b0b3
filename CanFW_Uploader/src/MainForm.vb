Imports System.IO
Imports System.Text
Imports System.Threading
Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can

Public Class MainForm
#Region "data"

    ''' <summary> Message object for received data. </summary>
    Public Shared RXcanMessage As ICanMessage = Nothing
    Public mDevice As IVciDevice = Nothing
    Public mCanChn As ICanChannel = Nothing
    Public mReader As ICanMessageReader = Nothing
    Public mWriter As ICanMessageWriter = Nothing
    Public mCanCtl As ICanControl = Nothing
    Public mRxEvent As AutoResetEvent = Nothing
    Public rxThread As Thread = Nothing

    '' Global Application settings
    ''' <summary> Manages the access to available interfaces. </summary>
    Public deviceManager As IVciDeviceManager = Nothing

    ''' <summary> Holds the information about interfaces detected by the device manager. </summary>
    Public deviceList As IVciDeviceList = Nothing

    Public deviceEnum As IEnumerator = Nothing
    ''' <summary> Global Safe Event for reports a (local or remote) device change. </summary>
    Public changeEvent As AutoResetEvent = New AutoResetEvent(True)
    Public interfaceChangeThread As Thread = Nothing
#End Region


#Region "Variabili"
    Private DeviceTypeInfo As Boolean = False
    Private AutoNIDActive As Boolean = False

    Public ReceivedDATAready As Boolean = False
    Public BootloaderMode As Boolean = False
    Public FlashErase As Boolean = False


    Public LastIDsent As Integer = 0
    Private Filesize As Integer = 0
    Private bytes() As Byte
    Private FirstMessage As Boolean = False
    ''' <summary>
    ''' Handshake between BlockDownload and the receive thread: set after each send, cleared when
    ''' the next frame arrives.
    ''' </summary>
    Public Receive As Boolean
    Private EndTransmissionStatus As Boolean = False

    Public Global_MUEnabled As Boolean = False
    ''' <summary>
    ''' Devices_Counter is the zero-based position in the multiple upload; Devices_Number is the
    ''' node count.
    ''' </summary>
    Public Global_StartNID As Integer = 1, Global_FinalNID As Integer = 2, Devices_Number As Integer = 0, Devices_Counter As Integer = 0
    Public CurrentNID As Integer = 0
    Public MUP_EndTransmissionStatus As Boolean = False

    Public Global_AppPath As String = ""
    Public Global_InquireCS As Integer = 0
    Public Global_InquiredDATA As String = ""

#End Region

#Region "Funzioni per Uploader"

    'Funzione che si avvia con l'apertura del progamma
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load 'Equivale a apri un nuovo Form
        FWVerLabel.Text = "FW Ver.: A.1.0b"
        Name = "Can Open - FW Uploader"
        deviceManager = VciServer.Instance().DeviceManager
        deviceList = deviceManager.GetDeviceList()

        ' create event instance for the device change notification
        changeEvent = New AutoResetEvent(False)
        ' assign device change event
        deviceList.AssignEvent(changeEvent)
        FillListBoxWithInterFaces()
        ' Index 2 is the third list item, 500 kbit/s.
        ListBoxBaudrate.SelectedIndex = 2 'Setta il Baudrate su 500k al primo avvio del programma

        Read_MemoryFile()
        ' Ricarica il valore del Baudrate memorizzato 

        ' create thread to manage interface changes
        interfaceChangeThread = New Thread(AddressOf InterfaceChangeThreadFunc)
        ' The event is assigned before the thread starts, so a change during start-up is not lost.
        ' Only CloseAll ends this thread, by Abort.
        interfaceChangeThread.Start()
    End Sub

    Private Sub Connect_Click(sender As Object, e As EventArgs) Handles Connect.Click
        If Global_MUEnabled Then
            NodeIDSelector.Value = Global_StartNID
            CurrentNID = Global_StartNID
        End If
        Connect_CAN()
    End Sub
    ''' <summary>
    ''' Opens the selected interface, or the first if none is selected, and checks the node with one
    ''' SDO request. In multiple upload the node is Global_StartNID + Devices_Counter, e.g. start 10
    ''' and counter 2 give node 12. Nodes after the first start the transfer at once.
    ''' </summary>
    Private Sub Connect_CAN()


        ' Controllo se l'interfaccia è presente
        Dim actItem As ListViewItem

        If ListViewAvailInterfaces.Items.Count >= 1 Then

            If ListViewAvailInterfaces.SelectedItems.Count > 0 Then
                actItem = ListViewAvailInterfaces.SelectedItems(0)
            Else
                ListViewAvailInterfaces.Items(0).Selected = True
                actItem = ListViewAvailInterfaces.SelectedItems(0)
            End If
        Else
            SetLabelText("No Interface detected")
            Exit Sub
        End If

        'MUP
        If Global_MUEnabled Then

            CurrentNID = Global_StartNID + Devices_Counter
            NodeIDSelector.Value = CurrentNID
        End If

        TimerGetStatus.Enabled = False

        Dim statusText As String = "Select Node ID and, if it is necessary check AutoNID"
        SetLabelText(statusText)


        CloseCurrentExistingController()


        If Not (actItem Is Nothing) Then

            ' SelectDevice must run before InitSocket, because it points mDevice at the chosen
            ' interface. FillListBoxWithInterFaces leaves mDevice on the last one listed.
            SelectDevice(actItem.Tag) ' Seleziona il device basandosi sul tag 
            InitSocket(0)                       ' Inizializza la socket classica 0
            If DirectionLabel.Text <> "Ixxat device is busy, try again to connect" Then

                Connect.Enabled = False
                TimerGetStatus.Enabled = True
                Disconnect.Enabled = True
                NodeIDSelector.Enabled = False
                AppTransferButton.Enabled = True

                DeviceCheck()                       'Richiedi l'accesso al device

                ReceivedDATAready = False
                Thread.Sleep(20)
                ReceiveFunc()
                If Global_MUEnabled = True And Devices_Counter <> 0 And Not mWriter Is Nothing Then
                    TransmitApplication_Function()

                End If



            Else
                Exit Sub

            End If

        End If

    End Sub
    ''' <summary>
    ''' Polls the reader on the calling thread until a matching reply sets ReceivedDATAready or 2 s
    ''' pass without one. DeviceTypeInfo decides whether an SDO reply is only a connection check or
    ''' also reports the device mode.
    ''' </summary>
    Public Sub ReceiveFunc()
        ' Static, so the error count shown in the label keeps growing across calls.
        Static tmp As Integer = 0
        Dim tmr As New DateTime
        tmr = DateTime.Now


        ' Frames count only while LastIDsent minus 1536 equals the selected node, i.e. the last
        ' DeviceCheck went to this node. The identifier, masked to 11 bits, then picks the branch:
        ' 1408 + node is the SDO reply, 1792 + node the heartbeat, 128 + node an emergency frame.
        ' For node 5 these are 1413, 1797 and 133.
        Do Until ReceivedDATAready = True

            ' Check if the oldest message was read.
            If mReader.ReadMessage(RXcanMessage) Then

                'Se il messaggio viene correttamente letto inizio a convalidare il messaggio
                ' Convalido l'ID per assicurarmi che sia il messaggio desiderato
                If ((LastIDsent - 1536)) = CInt(NodeIDSelector.Text) And (RXcanMessage.Identifier And &HFFFUI) <> 2020 Then

                    ' Devo far passare almeno due messaggi: Heartbeat di risposta e SDOresponse per poter dire che sono connesso
                    If ((RXcanMessage.Identifier And &HFFFUI) - 1408) = CInt(NodeIDSelector.Text) Then
                        ' Any SDO reply from the node counts as connected. With DeviceTypeInfo
                        ' set, byte 5 then tells application (1) from bootloader (2), as the
                        ' status texts show.
                        ReceivedDATAready = True
                        SetLabelText("Device connected")

                        If DeviceTypeInfo = True Then

                            If RXcanMessage(5) = 1 Then

                                SetLabelText("You're in the APPLICATION, BOOTLOADER MODE...")
                                Thread.Sleep(200)
                                'Sono in modalità APPLICAZIONE è necessario andare in modalità Bootloader
                                Bootloader_Mode()
                                ' Bootloader_Mode has already waited and set BootloaderMode, so
                                ' the caller sends DeviceCheck again and waits for the node to
                                ' return.
                                Exit Do


                            ElseIf RXcanMessage(5) = 2 Then
                                'Sono in modalità Bootloader devo cancellare il flash 
                                SetLabelText("You're in the BOOTLOADER, ERASE\CHECK APP...")
                                Thread.Sleep(200)
                                FlashErase = True
                                DeviceTypeInfo = False
                                ' The 2 s timeout restarts from this reply; ReceivedDATAready is
                                ' already True, so the loop ends at its next test.
                                tmr = DateTime.Now
                            Else
                                MsgBox("There is an error, restart the drive")
                                SetLabelText("Restart drive and this program")
                                DeviceTypeInfo = False  ' stop device check

                            End If

                            'Se non richiedo informazioni sul device, allora controllo semplicemente la connessione.
                            'cerco per forza una SDOresponse 
                        End If
                    ElseIf ((RXcanMessage.Identifier And &HFFFUI) - 1792) = CInt(NodeIDSelector.Text) Then

                        ' A heartbeat ends the wait only right after Bootloader_Mode. Otherwise
                        ' ReceivedDATAready is cleared again and the loop keeps waiting for the
                        ' SDO reply.
                        ReceivedDATAready = True


                        ' At the end, to erase the app in the bootloader mode, I will need to wait for a grandeheartbeat from a node that started
                        ' later i boot 
                        If BootloaderMode = True Then

                            BootloaderMode = False
                            DeviceTypeInfo = False
                            FlashErase = True
                            SetLabelText("You're in the BOOTLOADER, ERASE\CHECK APP...")
                        Else
                            ReceivedDATAready = False

                        End If

                    ElseIf (RXcanMessage.Identifier And &HFFUI) = (128 + CInt(NodeIDSelector.Text)) Then
                        ' This test masks with 0xFF, not 0xFFF, so 1408 + node would match it too.
                        ' It must stay after the SDO reply test.
                        SetLabelText("Error " & tmp.ToString & " on CAN message")
                        tmp += 1
                    End If


                ElseIf (RXcanMessage.Identifier And &HFFFUI) = 2020 Then
                    ' LSS inquire control
                    ReceivedDATAready = True
                    ' Reached for every LSS reply, also after a DeviceCheck to the selected node. 2020
                    ' is the LSS reply to requests on 0x7E5. For command 0x5E, byte 1 is the node
                    ' ID. Other inquiries return a 32-bit value in bytes 1 to 4, low byte first;
                    ' e.g. 78 56 34 12 becomes 305419896.
                    If RXcanMessage(0) = &H5E Then
                        Global_InquiredDATA = RXcanMessage(1).ToString
                    Else

                        Global_InquiredDATA = (Convert.ToUInt32(RXcanMessage(1)) Or Convert.ToUInt32(RXcanMessage(2)) << 8 Or Convert.ToUInt32(RXcanMessage(3)) << 16 Or Convert.ToUInt32(RXcanMessage(4)) << 24).ToString
                    End If

                End If

            End If
            ' Dopo che le condizioni precedenti non si verificano Da un messaggio di errore

            If (DateTime.Now - tmr).TotalMilliseconds > 2000 Then
                ' No matching frame within 2000 ms: both mode flags are cleared and the connection
                ' closed, so FlashErase stays False and the caller skips erase and transfer.
                MsgBox("Error, no messages received ")
                SetLabelText("Error in the node ID, check the node ID or CAN Baudrate")
                BootloaderMode = False
                FlashErase = False
                Disconnect_CAN()
                Exit Do
            End If

        Loop

        ' Cleared on every exit so the next call waits for a new reply.
        ReceivedDATAready = False

    End Sub

    ''' <summary>
    ''' The inquiry is broadcast and the first reply's node ID goes into the selector, so exactly
    ''' one node should be on the bus.
    ''' </summary>
    Private Sub AutoNID()
        SetLabelText("Auto node ID process...")
        LSS_ConfigState()
        Global_InquireCS = &H5E
        Global_InquiredDATA = ""
        LSS_Inquire()

        If Global_InquiredDATA <> "" Then
            NodeIDSelector.Value = Convert.ToInt32(Global_InquiredDATA)
        End If

    End Sub

    Private Sub Disconnect_Click(sender As Object, e As EventArgs) Handles Disconnect.Click

        Disconnect_CAN()
        ' CloseAll aborts the interface watcher thread, so it is started again here to keep the
        ' list current.
        interfaceChangeThread = New Thread(AddressOf InterfaceChangeThreadFunc)
        interfaceChangeThread.Start()
    End Sub


    Private Sub Close_MainForm(sender As Object, e As EventArgs) Handles MyBase.Closed
        Write_MemoryFile(ListBoxBaudrate.SelectedIndex)
        Disconnect_CAN()
    End Sub
    Private Sub Disconnect_CAN()

        CloseAll()
        InitModePictureBox.Image = My.Resources.quadrato_nero
        TxPendingPictureBox.Image = My.Resources.quadrato_nero
        DataOverrPictureBox.Image = My.Resources.quadrato_nero
        WarningLevelPictureBox.Image = My.Resources.quadrato_nero
        BusOFFPictureBox.Image = My.Resources.quadrato_nero

        ' Final state: Connect enabled, Disconnect and transfer disabled, node selector editable.
        Connect.Enabled = False
        Disconnect.Enabled = True
        Connect.Enabled = True
        AppTransferButton.Enabled = False
        TimerGetStatus.Enabled = False
        Disconnect.Enabled = False
        NodeIDSelector.Enabled = True

    End Sub
    Delegate Sub FillListBoxWithInterFacesCallBack()

    ''' <summary> Discovers the available interfaces and fill the list box with their information. </summary>
    Public Sub FillListBoxWithInterFaces()
        ' Invoke the callback method on the UI thread.

        If ListViewAvailInterfaces.InvokeRequired Then

            ' Called from interfaceChangeThread, so it re-runs itself on the UI thread and
            ' returns.
            Dim callback As FillListBoxWithInterFacesCallBack = New FillListBoxWithInterFacesCallBack(AddressOf FillListBoxWithInterFaces)
            Invoke(callback, New Object() {})
            Return

        End If

        ListViewAvailInterfaces.Items.Clear()

        Try
            deviceManager = VciServer.Instance().DeviceManager

            ' retrieve the list of available interfaces (e.g. ip addresses)
            deviceList = deviceManager.GetDeviceList()

            ' enumerate the entries in the list, print them out and add them into the device list box
            deviceEnum = deviceList.GetEnumerator()
            ' set the enumerator to its initial position, which is before the
            ' first element in the collection. 
            deviceEnum.Reset()

            ' process all interfaces
            While deviceEnum.MoveNext()

                ' retrieve the current interface description
                mDevice = deviceEnum.Current
                ' get an item representing the interface
                Dim newItem = New ListViewItem()

                ' set the Tag data
                newItem.Tag = mDevice.VciObjectId
                ' Tag holds VciObjectId, which SelectDevice matches to reopen the same device.
                newItem.Text = mDevice.Description

                ListViewAvailInterfaces.Items.Add(newItem)

            End While

        Catch ex As Exception
            ' error 
        End Try

    End Sub  ' DONE

    Public Sub InterfaceChangeThreadFunc()

        While (True)

            If (changeEvent.WaitOne(-1, False)) Then

                ' device change notification
                FillListBoxWithInterFaces()
            End If

        End While

    End Sub

    Delegate Sub SetLabelTextCallback(ByVal [text] As String)
    ''' <summary>
    ''' Invoke is synchronous, so a worker thread calling this waits until the UI thread has updated
    ''' the label.
    ''' </summary>
    Public Sub SetLabelText(ByVal [text] As String)
        ' Invoke the callback method on the UI thread.
        If DirectionLabel.InvokeRequired Then

            Dim callback As SetLabelTextCallback = New SetLabelTextCallback(AddressOf SetLabelText)
            Invoke(callback, New Object() {[text]})

            Return

        End If

        DirectionLabel.Text = [text]

    End Sub 'Done
    Delegate Sub SetTextCallback(ByVal [text] As String)

    ''' <summary>
    ''' Same teardown as CloseAll, except that interfaceChangeThread keeps running so the list stays
    ''' live while reconnecting.
    ''' </summary>
    Public Sub CloseCurrentExistingController()

        If Not (mCanCtl Is Nothing) Then

            Try

                ' stop the CAN-Controller before the channel is closed. Not
                ' necessary but it avoids an access to a closed controller
                mCanCtl.StopLine()

            Catch ex As Exception
                ' error 
            End Try

        End If


        ' and the reader thread
        If Not (rxThread Is Nothing) Then

            ' Join waits until the aborted thread has stopped before the reader it uses is
            ' disposed.
            rxThread.Abort()
            rxThread.Join()
            rxThread = Nothing

        End If

        ' close all VCI objects
        CloseVciObjects(False)

    End Sub 'Done
    Public Sub CloseVciObjects(ByVal closeVciObject As Boolean)

        If Not (mReader Is Nothing) Then

            ' dispose Objects
            DisposeVciObject(mReader)
            mReader = Nothing
        End If

        If Not (mWriter Is Nothing) Then

            ' dispose Objects
            DisposeVciObject(mWriter)
            mWriter = Nothing

        End If

        If Not (mCanChn Is Nothing) Then

            ' dispose Objects
            DisposeVciObject(mCanChn)
            mCanChn = Nothing


        End If

        If Not (mCanCtl Is Nothing) Then

            ' dispose Objects
            DisposeVciObject(mCanCtl)
            mCanCtl = Nothing

        End If

        ' dispose Objects


        DisposeVciObject(mDevice)
    End Sub 'DONE

    ''' <summary> Disposes the specified object. </summary>
    ''' <param name="obj">Object to be disposed.</param>
    Public Sub DisposeVciObject(ByVal obj As Object)

        Dim disposable As IDisposable

        If Not (obj Is Nothing) Then

            disposable = obj

            If Not (disposable Is Nothing) Then

                disposable.Dispose()
                ' obj is ByVal, so this clears only the local copy; callers reset their own
                ' fields.
                obj = Nothing
            End If

        End If

    End Sub 'DONE
    ''' <summary> Selects the device which is to be used.
    '''           Gets unique hardware id of the selected device. Note: This property is not
    '''           supported by all devices, in that case the property is set to an empty Guid.
    ''' </summary>
    '''
    ''' <param name="DeviceEnumNumber">The device to be selected.</param>
    Public Sub SelectDevice(ByVal DeviceEnumNumber As Long)

        Dim device As IVciDevice = Nothing
        Dim uniqueHardwareID As Object

        Try

            ' enumerate the entries in the list e.g. ip addresses
            deviceEnum = deviceList.GetEnumerator()

            ' set the enumerator to its initial position, which is before the
            ' first element in the collection. 
            deviceEnum.Reset()

            ' process all interfaces
            While deviceEnum.MoveNext()

                ' retrieve the current interface description
                device = deviceEnum.Current

                ' On a match mDevice becomes this device. Exceptions, e.g. from UniqueHardwareId,
                ' are swallowed and leave the label unchanged.
                If device.VciObjectId = DeviceEnumNumber Then

                    ' take this device to open the message channel
                    mDevice = device
                    ' to retrieve the unique hardware ID the device needs to be accessible
                    ' the call of the UniqueHardwareId property need a connection to the device
                    uniqueHardwareID = device.UniqueHardwareId

                    If TypeOf uniqueHardwareID Is Guid Then

                        ' get the serial number and remove symbol H and leading zeros
                        LblHWID.Text = "Hardware ID / Serial Number:" & (GetSerialNumber(CType(uniqueHardwareID, Guid)))

                    Else

                        LblHWID.Text = "Hardware ID / Serial Number:" & uniqueHardwareID.ToString

                    End If

                End If

            End While

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' When the first two GUID bytes are ASCII 'H' and 'W', all 16 bytes are shown as text;
    ''' otherwise the GUID string is shown.
    ''' </summary>
    Private Function GetSerialNumber(ByVal inputGuid As Guid) As String

        Dim output As String
        Dim bytes As Byte()

        output = ""

        ' convert to byte array
        bytes = inputGuid.ToByteArray()

        ' check if the first two bytes contains 'H','W'
        If Chr(bytes(0)) = "H" And Chr(bytes(1)) = "W" Then

            ' get the serialnumber in form of a string
            output = Encoding.ASCII.GetString(bytes)

        Else

            output = inputGuid.ToString()

        End If

        Return output

    End Function 'Done

    ''' <summary> Initializes the Can socket.
    ''' </summary>
    ''' <param name="canNo">CanNo of the socket, (e.g. 0 means initialize SocketCAN0).</param>
    Public Sub InitSocket(ByVal canNo As Byte)

        Dim busAccessLayer As IBalObject
        Dim type1 As Type
        Dim type2 As Type

        ' Note:
        ' For device types, this is always a message channel! It will not
        ' work with a LIN channel. If you want to use a LIN channel use
        ' TYPE = LinChannel
        type1 = GetType(ICanChannel)
        Try

            busAccessLayer = mDevice.OpenBusAccessLayer()

            ' store the reference to our CAN socket
            mCanChn = CType(busAccessLayer.OpenSocket(canNo, type1), ICanChannel)

            ' initialize the channel before using it
            ' for devices that support acceptance filtering, an open network socket
            ' accepts all CAN frames by default. So no acceptance filtering is applied 
            ' at the beginning.
            ' Note: The amount of messages within the receive FIFO and the 
            ' amount of messages within the transmit FIFO may be different on the
            ' various CAN devices. Please check the readme or the device specific
            ' documentation for the possible CAN Cores.
            ' Here the receive FIFO is set to 1024 and the transmit FIFO
            ' is set to 128 to have a small demand of memory and to assure 
            ' the device the possibility to store the data.
            mCanChn.Initialize(1024, 128, False)

            ' for this controller version the message reader interface is used
            ' the message reader supports the IAssignEvent interface the user can provide
            ' a event beside waiting for messages to receive
            mReader = mCanChn.GetMessageReader()
            ' Threshold 1 signals mRxEvent for every received frame, which ReceiveThreadFunc waits
            ' on.
            mReader.Threshold = 1

            ' Create the event handle that can be used to wait for changes
            mRxEvent = New AutoResetEvent(False)

            ' Assign an automatic reset event to the message reader. The event
            ' wakes up the thread as soon as the status of the event
            ' is signaled by the message reader.
            mReader.AssignEvent(mRxEvent)

            ' get the message writer the user can send messages to 
            ' the CAN controller and thus to the bus
            mWriter = mCanChn.GetMessageWriter()
            mWriter.Threshold = 1

            ' activate the CAN channel socket
            mCanChn.Activate()

            type2 = GetType(ICanControl)

            ' store the reference to our CAN socket
            mCanCtl = CType(busAccessLayer.OpenSocket(canNo, type2), ICanControl)

            ' Initialize the CAN control it is setting up the desired Baud rate for the 
            ' CAN controller. The current HW version does not support multiple baud 
            ' rates in different open sockets. In this release the baud rate of the last
            ' initialization will be used.
            Dim CANmode_byte As Byte = CanOperatingModes.Standard Or CanOperatingModes.Extended Or CanOperatingModes.ErrFrame

            Dim baudRate As CanBitrate = GetSelectedBaudRate()
            mCanCtl.InitLine(CANmode_byte, baudRate)

            ' set the filter mode to standard and the filter to 
            ' pass all messages
            Dim accCode As UInt32 = 0

            ' Filter are being bypassed to pass all messages can automatically be active.
            ' In this mode, all CAN messages can be received.
            Dim accMask As UInt32 = 0 'bypass filter

            mCanCtl.SetAccFilter(CanFilter.Std, accCode, accMask)

            ' start the CAN-Controller
            mCanCtl.StartLine()


        Catch ex As Exception
            MsgBox("Ixxat device is busy")
            ' Connect_CAN and AutoNIDButton_Click detect this failure only by comparing the label
            ' with this exact text, so the texts must change together.
            SetLabelText("Ixxat device is busy, try again to connect")
        End Try

    End Sub

    ''' <summary>
    ''' Index order must match the list items 125, 250, 500, 800 and 1000. Any other index,
    ''' including -1 when nothing is selected, gives 1000 kbit/s.
    ''' </summary>
    Private Function GetSelectedBaudRate() As CanBitrate
        Dim res As CanBitrate

        Select Case ListBoxBaudrate.SelectedIndex

            Case 0 'Bitrate 125 kBit/sec
                res = CanBitrate.Cia125KBit

            Case 1
                res = CanBitrate.Cia250KBit

            Case 2
                res = CanBitrate.Cia500KBit

            Case 3
                res = CanBitrate.Cia800KBit

            Case Else
                res = CanBitrate.Cia1000KBit
        End Select

        Return res
    End Function

    Private Sub TimerGetStatus_Tick(sender As Object, e As EventArgs) Handles TimerGetStatus.Tick

        If Not mCanCtl Is Nothing Then

            CanOpen_Status(Me)

            If ListViewAvailInterfaces.Items.Count = 0 Then

                Disconnect_CAN()
            Else

                If MUP_EndTransmissionStatus = True Then
                    Disconnect_CAN()
                    Devices_Counter += 1 'Incrementa il contatore

                    ' Connect_CAN computes the next node from the new counter and starts its
                    ' transfer. The flag is cleared once that call has returned.
                    Connect_CAN()
                    MUP_EndTransmissionStatus = False

                End If
            End If
        End If


    End Sub
    ''' <summary>
    ''' Each box shows one LineStatus flag: red when set, green when clear, black when the status
    ''' cannot be read.
    ''' </summary>
    Public Sub CanOpen_Status(main As MainForm)

        Try

            Dim lineStatus As CanLineStatus = CType(Me.mCanCtl, ICanSocket).LineStatus

            ' check if the controller is in bus-off state
            If lineStatus.IsInInitMode = True Then
                main.InitModePictureBox.Image = My.Resources.quadrato_rosso
            Else
                main.InitModePictureBox.Image = My.Resources.quadrato_verde
            End If
            If lineStatus.IsTransmitPending = True Then
                main.TxPendingPictureBox.Image = My.Resources.quadrato_rosso
            Else
                main.TxPendingPictureBox.Image = My.Resources.quadrato_verde
            End If

            If lineStatus.HasDataOverrun = True Then
                main.DataOverrPictureBox.Image = My.Resources.quadrato_rosso
            Else
                main.DataOverrPictureBox.Image = My.Resources.quadrato_verde
            End If
            If lineStatus.HasErrorOverrun = True Then
                main.WarningLevelPictureBox.Image = My.Resources.quadrato_rosso
            Else
                main.WarningLevelPictureBox.Image = My.Resources.quadrato_verde
            End If
            If lineStatus.IsBusOff = True Then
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

    End Sub
    Private Sub TimerSendData_Tick(sender As Object, e As EventArgs) Handles TimerSendData.Tick

        If Not mWriter Is Nothing Then

            ' create and initialize a new can message
            Dim canMsg As ICanMessage

            ' creation of one CAN message defining  the type.
            canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg( _
                GetType(ICanMessage)) _
                , ICanMessage)

            canMsg.TimeStamp = 0
            canMsg.Identifier = 256
            canMsg.FrameType = CanMsgFrameType.Data
            canMsg.DataLength = 8
            canMsg.SelfReceptionRequest = False

            For i As Byte = 0 To 7 Step 1
                canMsg(i) = i 'Aggiunge ad ogni byte il suo valore
            Next

            If Not mWriter.SendMessage(canMsg) Then
                ' writing can message is not possible just stop it
                TimerSendData.Enabled = False
            End If

        End If

    End Sub

#End Region

#Region "CleanUp"
    Public Sub CloseAll()

        If Not (mCanCtl Is Nothing) Then

            Try

                ' stop the CAN-Controller before the channel is closed. Not
                ' necessary but it avoids an access to a closed controller
                mCanCtl.StopLine()

            Catch ex As Exception
                ' error
            End Try

        End If

        ' Disattiva il timer che aggiorna lo Status
        TimerGetStatus.Enabled = False

        ' and the reader thread
        If Not (rxThread Is Nothing) Then

            rxThread.Abort()
            rxThread.Join()
            rxThread = Nothing
        End If

        If Not (interfaceChangeThread Is Nothing) Then

            interfaceChangeThread.Abort()
            interfaceChangeThread.Join()
            interfaceChangeThread = Nothing

        End If

        ' close all VCI objects
        CloseVciObjects(True)

    End Sub
#End Region

#Region "Bootloader and Application Transfer"
    ''' <summary>
    ''' Expedited SDO write (0x22) of value 3 to index 0x1F51 subindex 1, on the request identifier
    ''' 1536 + node. It is sent only when the writer has room.
    ''' </summary>
    Private Sub EraseFlash() ' Does not work without device check
        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of a CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)
        canMsg.Identifier = 1536 + NodeIDSelector.Value
        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False

        canMsg.Item(0) = &H22
        canMsg.Item(1) = &H51
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H1
        canMsg.Item(4) = &H3
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0

        If mWriter.Capacity > 0 Then
            mWriter.SendMessage(canMsg)
        End If

        ' The two 500 ms pauses give the device 1 s to erase before the receive thread and
        ' AppTransfer start.
        Thread.Sleep(500)
        Dim statusText As String = "Transmitting Application..."
        SetLabelText(statusText)

        Thread.Sleep(500)
    End Sub

    ''' <summary>
    ''' SDO upload request (0x40) for index 0x1000 subindex 0; e.g. node 5 sends on 1541.
    ''' </summary>
    Private Sub DeviceCheck() 'This function does not send anything but it asks to device its info 
        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of a CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)
        canMsg.Identifier = (1536 + NodeIDSelector.Value)
        ' ReceiveFunc derives the node from this value, so every wait on this node's replies must
        ' follow a call here.
        LastIDsent = canMsg.Identifier
        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False

        canMsg.Item(0) = &H40
        canMsg.Item(1) = &H0
        canMsg.Item(2) = &H10
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H0
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0

        If mWriter.Capacity > 0 Then
            mWriter.SendMessage(canMsg)
        End If

    End Sub
    ''' <summary>
    ''' Receive thread for the application transfer. It reads one frame per event and moves the
    ''' progress bar while BlockDownload waits on Receive. It hands the first 0xA4 reply to
    ''' BlockDownload. After the transfer it sends TransmissionEnd and, in multiple upload, flags
    ''' the UI timer to move to the next node.
    ''' </summary>
    Public Sub ReceiveThreadFunc()

        ' The 2 ms wait only limits how long each pass sleeps. The loop ends only when
        ' EndTransmissionStatus is found set after a frame is read.
        Do

            ' wait for a receive FIFO event
            If (mRxEvent.WaitOne(2, False)) Then

                ' read out all messages thread are ready
                If mReader.ReadMessage(RXcanMessage) Then

                    If Receive = True Then

                        ' Clearing Receive after the status update releases BlockDownload's wait,
                        ' so this must happen for every reply while a block is in flight.
                        Call StatusBar()
                        Thread.Sleep(10)
                        Receive = False
                    End If

                    ' FirstMessage is True only between the initiate sent by AppTransfer and the
                    ' start of BlockDownload, which clears it. So only the first 0xA4 reply starts
                    ' a transfer.
                    If FirstMessage And EndTransmissionStatus = False AndAlso RXcanMessage(0) = &HA4 Then

                        BlockDownload()

                    End If

                    If EndTransmissionStatus Then
                        If Thread.CurrentThread Is rxThread Then
                            Exit Sub
                        End If
                        Exit Do
                    End If

                End If

            End If

        Loop

        Thread.Sleep(90)
        TransmissionEnd()


        Dim statusText As String = "Application is Ready"
        SetLabelText(statusText)

        ' Both flags are reset so the next upload starts clean; FirstMessage must stay False until
        ' AppTransfer arms it again.
        FirstMessage = False

        EndTransmissionStatus = False
        AppTransferButtonEnable()

        rxThread.Abort() 'Se non disabilito il thread qua e lo rimetto in funzione dopo la connessione e disconnessione consuma piu' RAM ogni volta

        If Global_MUEnabled Then
            SetLabelText("Application Transfer Complete Node ID no." & CurrentNID)
            ' Devices_Counter counts from 0, so the node at Devices_Number - 1 is the last; e.g. 3
            ' devices are counters 0, 1 and 2. A count of 0 (Final below Start) ends after the
            ' first node.
            If (Devices_Counter < (Devices_Number - 1)) Then


                ' Only a flag is set here. TimerGetStatus_Tick does the disconnect, counter step
                ' and reconnect on the UI thread.
                MUP_EndTransmissionStatus = True

            Else
                Global_MUEnabled = False
                Invoke(New MethodInvoker(Sub() MUStripLabel.Text = "Multiple Update Disabled"))
                SetLabelText("Application Transfer Complete Node ID no." & CurrentNID & " Finished")
                MsgBox("Application Transfer Complete")

                ' Reset so the next upload starts at the first node and opens the file dialog
                ' again.
                Devices_Counter = 0
                Devices_Number = 0

            End If
        Else

            MsgBox("Application Transfer Complete")

        End If


    End Sub

    Private Sub AppTransferButton_Click(sender As Object, e As EventArgs) Handles AppTransferButton.Click
        TransmitApplication_Function()
    End Sub

    ''' <summary>
    ''' Full update sequence for the selected node: ask the device type, switch an application into
    ''' the bootloader and ask again, then erase, start the receive thread and send the file. The
    ''' last three steps run only if the bootloader answered.
    ''' </summary>
    Private Sub TransmitApplication_Function()
        AppTransferButton.Enabled = False
        DeviceCheck()
        ' Set after DeviceCheck and before ReceiveFunc so the reply is read as a mode report.
        DeviceTypeInfo = True
        ReceiveFunc()
        ' Bootloader_Mode, run inside ReceiveFunc, sets BootloaderMode. The node restarts, so it
        ' is asked again after 300 ms.
        If BootloaderMode = True Then
            Thread.Sleep(300)
            DeviceCheck()
            Thread.Sleep(20)
            ReceiveFunc()
            BootloaderMode = False
        End If
        If FlashErase = True Then
            ' Controllata modalità bootloader, Procedo alla cancellazione della flash
            Thread.Sleep(200)
            EraseFlash() ' Questo invia il comando e da il tempo alla scheda di cancellare la flash
            ' The receive thread must run before AppTransfer sends the initiate, or the 0xA4 reply
            ' that starts BlockDownload would be missed.
            rxThread = New Thread(AddressOf ReceiveThreadFunc)
            rxThread.IsBackground = True
            rxThread.Start()
            Thread.Sleep(500)
            AppTransfer() ' Questico comando inizia l'invio dell'applicazione

        End If
    End Sub

    ''' <summary>
    ''' Two expedited SDO writes, to index 0x1F5A and then 0x1F5C, subindex 0, 300 ms apart. The 1 s
    ''' pause and BootloaderMode let ReceiveFunc accept the node's heartbeat after the switch.
    ''' </summary>
    Private Sub Bootloader_Mode()

        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)

        ' initialize the identifier of the message
        ' all values of this message are set directly after  
        ' the creation of the message and no longer be changed
        canMsg.Identifier = 1536 + NodeIDSelector.Value

        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8

        ' Tx message is not send back as reception message 
        canMsg.SelfReceptionRequest = False

        ' the message has to be send periodically on a fixed point of 
        ' time, so the flag single shot is set to false
        canMsg.SingleShotMode = False

        canMsg.Item(0) = &H22
        canMsg.Item(1) = &H5A
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H23
        canMsg.Item(5) = &H97
        canMsg.Item(6) = &H8E
        canMsg.Item(7) = &H1

        mWriter.SendMessage(canMsg)

        Thread.Sleep(300)
        canMsg.Item(0) = &H22
        canMsg.Item(1) = &H5C
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H0
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0
        ' the writer interface is used to send a message, the threshold is
        ' valid as required. 
        ' E.g. 
        ' threshold = 1 Data will be send as soon as available
        ' threshold = 2 2 Messages will be grouped together and send to the device
        '               this grouping can be enhance the perfomance
        If mWriter.Capacity > 0 Then

            mWriter.SendMessage(canMsg)

        End If

        Dim StatusText As String = "Erase and Check Flash"
        SetLabelText(StatusText)
        Thread.Sleep(1000)
        BootloaderMode = True
    End Sub

    ''' <summary>
    ''' Sends the block download initiate for index 0x1F50 subindex 1 and arms the receive thread.
    ''' BlockDownload sends the data once the device replies.
    ''' </summary>
    Private Sub AppTransfer()

        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)

        ' initialize the identifier of the message
        ' all values of this message are set directly after  
        ' the creation of the message and no longer be changed
        canMsg.Identifier = 1536 + NodeIDSelector.Value

        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8

        ' Tx message is not send back as reception message 
        canMsg.SelfReceptionRequest = False

        ' the message has to be send periodically on a fixed point of 
        ' time, so the flag single shot is set to false
        canMsg.SingleShotMode = False


        TransmissionStatusBar.Enabled = True
        ' In multiple upload, every node after the first reuses Global_AppPath. The dialog opens
        ' only when the counter is 0 or has reached Devices_Number.
        If Not Devices_Counter = Devices_Number And Devices_Counter <> 0 Then
            'MUP Use Same file for all devices 

        Else
            Dim OFD As New OpenFileDialog
            Dim AppFilenadPath As String

            OFD.InitialDirectory = "c:\\"
            OFD.Filter = "bin files (*.bin)|*.bin"
            OFD.FilterIndex = 2 'Avvio il "filtro" 2 cioè *.bin
            OFD.RestoreDirectory = True

            If OFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                AppFilenadPath = OFD.FileName
            Else
                MsgBox("Select a file for Application Transfer")
                AppTransferButton.Enabled = True
                rxThread.Abort()
                rxThread.Join()
                rxThread = Nothing
                Exit Sub
            End If
            AppFilenadPath = OFD.FileName
            Global_AppPath = AppFilenadPath

        End If
        bytes = IO.File.ReadAllBytes(Global_AppPath)

        Filesize = bytes.Length

        TransmissionStatusBar.Value = 0 'Azzero le barre al Application Transfer
        TransmissionStatusBar.Maximum = Filesize
        Call StatusBar()


        If Not Filesize = 0 Then

            ' 0xC2 is the initiate with the size bit set; the size follows in bytes 4 to 7, low
            ' byte first. Example: 70000 bytes is 0x00011170, sent as 70 11 01 00. An empty file
            ' sends 0xC0 with no size.
            canMsg.Item(0) = &HC2
            Dim byteArray() As Byte = BitConverter.GetBytes(Filesize) 'Converto l'INT in Array di Byte
            canMsg.Item(4) = byteArray(0)
            canMsg.Item(5) = byteArray(1)
            canMsg.Item(6) = byteArray(2)
            canMsg.Item(7) = byteArray(3)


        Else
            canMsg.Item(0) = &HC0
        End If

        ' Bytes 1 to 3 address index 0x1F50 subindex 1, low index byte first.
        canMsg.Item(1) = &H50
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H1
        ' Must be True before the send so the receive thread treats the reply as the start of the
        ' block transfer.
        FirstMessage = True
        If mWriter.Capacity > 0 Then

            mWriter.SendMessage(canMsg)

        End If

        Receive = True
        Dim statusText As String = "Application uploading..."
        SetLabelText(statusText)
    End Sub
    ''' <summary>
    ''' Sent after the last block: the same 0x1F5A write as Bootloader_Mode, then after 300 ms value
    ''' 1 to index 0x1F51 subindex 1.
    ''' </summary>
    Private Sub TransmissionEnd()

        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)

        canMsg.TimeStamp = 0
        canMsg.Identifier = 1536 + NodeIDSelector.Value

        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False

        canMsg.Item(0) = &H22
        canMsg.Item(1) = &H5A
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H23
        canMsg.Item(5) = &H97
        canMsg.Item(6) = &H8E
        canMsg.Item(7) = &H1
        mWriter.SendMessage(canMsg)

        Thread.Sleep(300)

        canMsg.Item(0) = &H22       'klappt
        canMsg.Item(1) = &H51      ' klappt
        canMsg.Item(2) = &H1F
        canMsg.Item(3) = &H1
        canMsg.Item(4) = &H1
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0

        ' the writer interface is used to send a message, the threshold is
        ' valid as required. 
        ' E.g. 
        ' threshold = 1 Data will be send as soon as available
        ' threshold = 2 2 Messages will be grouped together and send to the device
        '               this grouping can be enhance the perfomance
        mWriter.SendMessage(canMsg)


    End Sub

    ''' <summary>
    ''' Runs on the receive thread, which calls it when the device answers the block download
    ''' initiate with 0xA4. It sends the file as 7-byte segments, one block of RX_3rd_BYTE segments
    ''' at a time, and returns only after the last segment and the end frame are sent.
    ''' </summary>
    Private Sub BlockDownload()

        ' The thread that called in stays here until the transfer ends. A fresh ReceiveThreadFunc
        ' is therefore started to keep reading replies and clearing Receive, and rxThread now
        ' refers to that new thread.
        rxThread = New Thread(AddressOf ReceiveThreadFunc)
        rxThread.Start()

        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg(GetType(ICanMessage)), ICanMessage)

        canMsg.Identifier = 1536 + NodeIDSelector.Value
        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False
        FirstMessage = False

        ' Byte 4 of the initiate reply is the block size the device accepts, i.e. how many
        ' segments go out before its acknowledgement. The first block sends no more full segments
        ' than the file holds before its last byte, so the file ends in a later block.
        Dim RX_3rd_BYTE As Short = Math.Min(RXcanMessage(4), Math.Max(1, (Filesize - 1) \ 7))
        ' pos always points just past the current segment, so the segment is bytes(pos - 7) to
        ' bytes(pos - 1). Example: count 0 gives pos 7 and bytes 0..6; count 1 gives pos 14 and
        ' bytes 7..13.
        Dim pos As Integer = 0
        Dim offset As Integer = 7
        Dim count As Integer
        Dim Count2 As Integer = 0
        Dim counter As Integer = 0

        ' The top three bits of byte 0 are the CANopen server command specifier; 5 marks a block
        ' download reply.
        If (RXcanMessage(0) >> 5) = 5 Then

            For count = 0 To RX_3rd_BYTE - 1 Step 1

                pos += offset
                ' Filesize counts the bytes still to send, not the file length; only AppTransfer
                ' reloads it from the file.
                Filesize -= offset
                ' Byte 0 of each segment holds its index within the block.
                canMsg.Item(0) = count

                If count = RX_3rd_BYTE - 1 Then
                    'Ultimo segmento...
                    LastSegment(offset, canMsg, pos, counter)
                    Count2 += 1
                Else

                    canMsg.Item(1) = bytes(pos - 7)
                    canMsg.Item(2) = bytes(pos - 6)
                    canMsg.Item(3) = bytes(pos - 5)
                    canMsg.Item(4) = bytes(pos - 4)
                    canMsg.Item(5) = bytes(pos - 3)
                    canMsg.Item(6) = bytes(pos - 2)
                    canMsg.Item(7) = bytes(pos - 1)

                    mWriter.SendMessage(canMsg)
                    Receive = True

                End If
            Next

            ' Each pass first waits for the device's sub-block reply. Receive stays True until the
            ' other receive thread reads the next frame and clears it, and only then is
            ' RXcanMessage inspected.
            While Filesize >= 0

                'Qua dico di aspettare uno stato di pronto, ovvero che la STM aggiornerà lo stato
                Do While Receive = True
                Loop

                ' Byte 1 of the sub-block reply is the number of segments the device acknowledged.
                ' Any value other than the block size moves pos and Filesize back by one whole
                ' block, e.g. 70 bytes for block size 10, and the block is sent again.
                If RXcanMessage(1) <> RX_3rd_BYTE Then
                    'Mancato uno o piu' messaggi CAN...
                    pos -= offset * RX_3rd_BYTE
                    Filesize += (offset * RX_3rd_BYTE)

                    For count = 0 To RX_3rd_BYTE - 1 Step 1
                        pos += offset
                        Filesize -= offset
                        canMsg.Item(0) = count
                        If count = RX_3rd_BYTE - 1 Then
                            'Ultimo segmento...
                            LastSegment(offset, canMsg, pos, counter)
                        Else
                            canMsg.Item(1) = bytes(pos - 7)
                            canMsg.Item(2) = bytes(pos - 6)
                            canMsg.Item(3) = bytes(pos - 5)
                            canMsg.Item(4) = bytes(pos - 4)
                            canMsg.Item(5) = bytes(pos - 3)
                            canMsg.Item(6) = bytes(pos - 2)
                            canMsg.Item(7) = bytes(pos - 1)

                            mWriter.SendMessage(canMsg)


                            Receive = True
                        End If
                    Next

                Else
                    'tutto ok!
                    RX_3rd_BYTE = RXcanMessage(2)

                    ' Byte 2 of the reply is the block size for the next block. If that many
                    ' 7-byte segments cover what is left, this is the last block; e.g. block size
                    ' 4 covers 28 bytes, so 20 remaining bytes finish here.
                    If RX_3rd_BYTE * 7 >= Filesize Then 'Questo aiuta a vedere se con questo periodo posso finire il file
                        ' check if this is the last segment
                        For count = 0 To RX_3rd_BYTE - 1 Step 1

                            pos += offset
                            ' Filesize shrinks only while more than 7 bytes remain, so the tail is
                            ' still counted in Filesize when the last segment is reached.
                            If Filesize > 7 Then
                                Filesize -= offset
                            End If

                            canMsg.Item(0) = count

                            If count = RX_3rd_BYTE - 1 Or pos >= bytes.Length Then
                                ' Tail of 1 to 7 bytes: pos steps back to the start of the tail,
                                ' offset becomes the number of valid bytes, and the rest of the
                                ' frame is zero-filled.
                                If Filesize < 8 And Filesize <> 0 Then 'Sono nel caso in cui il file sia piu' piccolo di 7 byte
                                    pos -= offset
                                    offset = Math.Abs(Filesize)
                                    Filesize = 0
                                    canMsg.Item(0) = canMsg.Item(0) Or &H80 'Sto inviando l'ultimo messaggio
                                    Dim i As Integer
                                    For i = 1 To offset Step 1

                                        canMsg.Item(i) = bytes(pos + i - 1)

                                    Next

                                    For i = offset + 1 To 7 Step 1

                                        canMsg.Item(i) = 0 'Scrivo 0 su i byte non utilizzati


                                    Next
                                    mWriter.SendMessage(canMsg)
                                    Receive = True

                                    Do
                                    Loop Until Receive = False 'Receiving set back to false

                                    'End of Tx
                                    Dim lastframe As Byte = 8 - offset
                                    ' End frame: 0xC0 with end bit 0x01 and lastframe shifted left
                                    ' by 2. Example: offset 3 gives lastframe 5, so byte 0 = 0xC0
                                    ' Or 0x14 Or 0x01 = 0xD5.
                                    canMsg.Item(0) = &HC0 Or lastframe << 2 Or &H1 'Dichiaro l'ultimo frame
                                    canMsg.Item(1) = bytes(bytes.Length - 2)
                                    canMsg.Item(2) = bytes(bytes.Length - 1)
                                    For i = 3 To 6 Step 1

                                        canMsg.Item(i) = 0

                                    Next

                                    ' Set before the send: the node answers the end frame at once,
                                    ' and an answer read while Receive is False would not clear it.
                                    Receive = True
                                    mWriter.SendMessage(canMsg)

                                    Do
                                    Loop Until Receive = False 'Receiving set back to false

                                    ' This flag makes the newer receive thread leave its loop at
                                    ' its next frame; the calling thread sends TransmissionEnd.
                                    EndTransmissionStatus = True

                                    Exit Sub 'Sto inviando l'ultimo messaggio e poi esco dal ciclo

                                Else
                                    canMsg.Item(0) = canMsg.Item(0) Or &H80 'Sto inviando l'ultimo messaggio
                                    canMsg.Item(1) = bytes(pos - 7)
                                    canMsg.Item(2) = bytes(pos - 6)
                                    canMsg.Item(3) = bytes(pos - 5)
                                    canMsg.Item(4) = bytes(pos - 4)
                                    canMsg.Item(5) = bytes(pos - 3)
                                    canMsg.Item(6) = bytes(pos - 2)
                                    canMsg.Item(7) = bytes(pos - 1)

                                    mWriter.SendMessage(canMsg)
                                    Receive = True

                                    Do
                                    Loop Until Receive = False 'Receiving set back to false

                                    EndTransmissionStatus = True

                                    Exit Sub 'Sto inviando l'ultimo messaggio e poi esco dal ciclo

                                End If

                            Else

                                canMsg.Item(1) = bytes(pos - 7)
                                canMsg.Item(2) = bytes(pos - 6)
                                canMsg.Item(3) = bytes(pos - 5)
                                canMsg.Item(4) = bytes(pos - 4)
                                canMsg.Item(5) = bytes(pos - 3)
                                canMsg.Item(6) = bytes(pos - 2)
                                canMsg.Item(7) = bytes(pos - 1)

                                mWriter.SendMessage(canMsg)
                                Receive = True


                            End If
                        Next
                    Else

                        For count = 0 To RX_3rd_BYTE - 1 Step 1

                            pos += offset
                            Filesize -= offset
                            canMsg.Item(0) = count
                            If count = RX_3rd_BYTE - 1 Then

                                ' This block leaves at least 1 byte, so its last segment is a full
                                ' one; a tail of fewer than 8 bytes goes in the last block.
                                canMsg.Item(0) = canMsg.Item(0) Or &H80 'Sto inviando l'ultimo messaggio
                                canMsg.Item(1) = bytes(pos - 7)
                                canMsg.Item(2) = bytes(pos - 6)
                                canMsg.Item(3) = bytes(pos - 5)
                                canMsg.Item(4) = bytes(pos - 4)
                                canMsg.Item(5) = bytes(pos - 3)
                                canMsg.Item(6) = bytes(pos - 2)
                                canMsg.Item(7) = bytes(pos - 1)

                                mWriter.SendMessage(canMsg)

                                counter += 1
                                Receive = True
                            Else
                                canMsg.Item(1) = bytes(pos - 7)
                                canMsg.Item(2) = bytes(pos - 6)
                                canMsg.Item(3) = bytes(pos - 5)
                                canMsg.Item(4) = bytes(pos - 4)
                                canMsg.Item(5) = bytes(pos - 3)
                                canMsg.Item(6) = bytes(pos - 2)
                                canMsg.Item(7) = bytes(pos - 1)

                                mWriter.SendMessage(canMsg)


                                Receive = True

                            End If

                        Next
                    End If
                End If

            End While

        End If


    End Sub

    ''' <summary>
    ''' Sends the final segment of a block with bit 0x80 in byte 0: the 7 bytes before pos. The
    ''' block is not the file's last, so the bytes still left, even fewer than 8, go in a later
    ''' block. All parameters are ByVal, so changes to len, pos and counter stay local.
    ''' </summary>
    Private Sub LastSegment(len As Integer, canMsg2 As ICanMessage, pos As Integer, counter As Integer)
        Dim dataLen As Integer

        canMsg2.Item(0) = canMsg2.Item(0) Or &H80 'Sto inviando l'ultimo messaggio
        canMsg2.Item(1) = bytes(pos - 7)
        canMsg2.Item(2) = bytes(pos - 6)
        canMsg2.Item(3) = bytes(pos - 5)
        canMsg2.Item(4) = bytes(pos - 4)
        canMsg2.Item(5) = bytes(pos - 3)
        canMsg2.Item(6) = bytes(pos - 2)
        canMsg2.Item(7) = bytes(pos - 1)


        mWriter.SendMessage(canMsg2)
        counter += dataLen + 1

        If counter = 320 Then
            counter = 0
        End If

        Receive = True
    End Sub

    Private Sub BootText()
        If BootVersionLabel.InvokeRequired() Then
            Dim WS As New BootTextCallback(AddressOf BootText)
            Me.Invoke(WS, New Object() {})
        Else
            BootVersionLabel.Text = "BootLoader Version: "
            BootVersionLabel.Text &= Convert.ToString(RXcanMessage(5), 16)
            BootVersionLabel.Text &= "."
            BootVersionLabel.Text &= Convert.ToString(RXcanMessage(4), 16)
            SetLabelText(BootVersionLabel.Text)
        End If
    End Sub
    Delegate Sub BootTextCallback()
    Delegate Sub StatusBarCallBack()
    ' Shows the bytes sent so far: Filesize counts those still to send.
    Public Sub StatusBar()
        If TransmissionStatusBar.InvokeRequired() Then
            Dim WS As New StatusBarCallBack(AddressOf StatusBar)
            Me.Invoke(WS, New Object() {})
        Else
            TransmissionStatusBar.Value = TransmissionStatusBar.Maximum - Filesize
        End If
    End Sub
    Delegate Sub AppTransferbuttonCallback()
    Public Sub AppTransferButtonEnable()
        If AppTransferButton.InvokeRequired() Then
            Dim WS As New AppTransferbuttonCallback(AddressOf AppTransferButtonEnable)
            Me.Invoke(WS, New Object() {})
        Else
            AppTransferButton.Enabled = True
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Stores the list index, not the bit rate, e.g. "2" for 500 kbit/s. It overwrites MeM.txt in
    ''' the current directory.
    ''' </summary>
    Public Sub Write_MemoryFile(Baud As Integer)

        Dim FileName As String = "MeM.txt"
        Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FileName, False) 'Scrive solo il necessario non altro
        writer.WriteLine(Baud)
        writer.Close()

    End Sub

    Public Sub Read_MemoryFile()

        Dim FileName As String = "MeM.txt"
        If IO.File.Exists(FileName) Then
            ListBoxBaudrate.SelectedIndex = CInt(My.Computer.FileSystem.ReadAllText(FileName))
        End If

    End Sub


    Private Sub MUStrip_Button_Click(sender As Object, e As EventArgs) Handles MUStrip_Button.Click
        Dim MUP_Window As MupltipleUP
        MUP_Window = New MupltipleUP
        MUP_Window.Show()

    End Sub

    Private Sub MultipleUP_Close(sender As Object, e As EventArgs) Handles MyBase.Closed
        If Global_MUEnabled = True Then
            MUStripLabel.Text = "Multiple Update Enabled"
        Else
            MUStripLabel.Text = "Multiple Update Disabled"
        End If
    End Sub

    Private Sub InquireNODEButton_Click(sender As Object, e As EventArgs) Handles InquireNODEButton.Click
        Dim InputNID As InquireNODEWindow
        InputNID = New InquireNODEWindow
        InputNID.Show()

    End Sub

    ''' <summary>
    ''' LSS switch state global to configuration (0x04, 1) on 0x7E5; every LSS device on the bus is
    ''' addressed.
    ''' </summary>
    Public Sub LSS_ConfigState()
        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg( _
            GetType(ICanMessage)) _
            , ICanMessage)

        canMsg.Identifier = &H7E5
        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False

        canMsg.Item(0) = &H4 ' LSS programming
        canMsg.Item(1) = &H1 ' Activate configuration
        canMsg.Item(2) = &H0
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H0
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0
        ' enques CAN message for transmission
        mWriter.SendMessage(canMsg)

    End Sub
    ''' <summary>
    ''' Sends the inquiry in Global_InquireCS and blocks in ReceiveFunc until a reply fills
    ''' Global_InquiredDATA or 2 s pass.
    ''' </summary>
    Public Sub LSS_Inquire()
        ' create and initialize a new can message
        Dim canMsg As ICanMessage

        ' creation of one CAN message defining the type.
        canMsg = CType(VciServer.Instance().MsgFactory.CreateMsg( _
            GetType(ICanMessage)) _
            , ICanMessage)

        canMsg.Identifier = &H7E5
        canMsg.FrameType = CanMsgFrameType.Data
        canMsg.DataLength = 8
        canMsg.SelfReceptionRequest = False
        canMsg.SingleShotMode = False

        LastIDsent = canMsg.Identifier
        canMsg.Item(0) = Global_InquireCS
        canMsg.Item(1) = &H0
        canMsg.Item(2) = &H0
        canMsg.Item(3) = &H0
        canMsg.Item(4) = &H0
        canMsg.Item(5) = &H0
        canMsg.Item(6) = &H0
        canMsg.Item(7) = &H0
        ' enques CAN message for transmission
        mWriter.SendMessage(canMsg)

        ReceivedDATAready = False
        ReceiveFunc()

    End Sub

    ''' <summary>
    ''' Opens the interface only for the LSS exchange, then closes it with CloseAll, which also
    ''' stops interfaceChangeThread.
    ''' </summary>
    Private Sub AutoNIDButton_Click(sender As Object, e As EventArgs) Handles AutoNIDButton.Click
        Dim actItem As ListViewItem

        If ListViewAvailInterfaces.Items.Count >= 1 Then

            If ListViewAvailInterfaces.SelectedItems.Count > 0 Then
                actItem = ListViewAvailInterfaces.SelectedItems(0)
            Else
                ListViewAvailInterfaces.Items(0).Selected = True
                actItem = ListViewAvailInterfaces.SelectedItems(0)
            End If
        Else
            SetLabelText("No Interface detected")
            Exit Sub
        End If

        CloseCurrentExistingController()

        If Not (actItem Is Nothing) Then

            SelectDevice(actItem.Tag) ' Seleziona il device basandosi sul tag 
            InitSocket(0)                       ' Inizializza la socket classica 0
            If DirectionLabel.Text = "Ixxat device is busy, try again to connect" Then
                Exit Sub
            End If
        End If

        AutoNID()
        Thread.Sleep(20)

        CloseAll()


    End Sub
End Class
