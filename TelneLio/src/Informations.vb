' Shows device information for the connected drive: firmware versions, product code, serial
' number, brand image, and the Modbus and CANopen communication settings. When the form becomes
' visible while connected, it fills these fields from cached globals and a few register reads,
' then starts a background loop that refreshes the drive status values every 1.5 s. Edits are
' written to the device with WriteSingleRegister, usually at a register address equal to the
' editing control's TabIndex. The cached copy in Generic_Parameters is updated at that same index
' so that later displays stay in step.
Imports System.Threading
Public Class Informations

    ''' <summary>
    ''' Set to the MainForm default instance before the writes in ApplyButton_Click; the other
    ''' methods pass MainForm directly.
    ''' </summary>
    Dim Main As MainForm
    ''' <summary>
    ''' Non-Nothing only while the refresh loop is running. StartInfoLoopAsync and StopInfoTask use
    ''' it to avoid a second loop and to end the current one.
    ''' </summary>
    Private infoTaskTokenSource As CancellationTokenSource

    Private Sub Informations_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first child of a NumericUpDown is its spin-button control, so removing it leaves
        ' only the text entry.
        AddressNumericUpDown.Controls.RemoveAt(0)

        CanNode1ErrorPictureBox.Visible = False
        CanNode2ErrorPictureBox.Visible = False

        If WELVINIA550Enable = True Then
            InfoPictureBox.Image = My.Resources.WELVINIA
        ElseIf DUETEnable = True Then
            InfoPictureBox.Image = My.Resources.DuetAD80
        ElseIf PALLETEnable = True Then
            InfoPictureBox.Image = My.Resources.PC3D
        ElseIf WELVINIALightEnable = True Then
            InfoPictureBox.Image = My.Resources.WELVINIA_LIGHT___faston
        End If

        DCBus.ReadOnly = True
        DriveTemperature.ReadOnly = True

    End Sub
    Private Sub ApplyButton_Click(sender As Object, e As EventArgs) Handles ApplyButton.Click

        ' Each register below is addressed by the control's TabIndex and then mirrored into
        ' Generic_Parameters at the same index, so the cache matches what was sent.
        Main = MainForm

        ' The unit identifier and baud are applied to the local Modbus client only for RTU or TCP
        ' connections; the CAN writes below run in every case.
        If ConnPar.RTUCheckBox.Checked = True Or ConnPar.TCPCheckBox.Checked Then
            m_srv.UnitIdentifier = CInt(AddressNumericUpDown.Text)
            m_srv.Baudrate = CInt(ModbusBaudComboBox1.SelectedItem)
        End If

        WriteSingleRegister(Node1UpDown.TabIndex, CInt(Node1UpDown.Text), Main)
        Generic_Parameters(Node1UpDown.TabIndex) = CInt(Node1UpDown.Text)

        WriteSingleRegister(Node2UpDown.TabIndex, CInt(Node2UpDown.Text), Main)
        Generic_Parameters(Node2UpDown.TabIndex) = CInt(Node2UpDown.Text)

        ' The combo's index, not its text, is the value stored in the device and read back through
        ' SelectBitRate.
        WriteSingleRegister(CanOpenBaudComboBox1.TabIndex, CanOpenBaudComboBox1.SelectedIndex, Main)
        Generic_Parameters(CanOpenBaudComboBox1.TabIndex) = CInt(CanOpenBaudComboBox1.SelectedIndex)

    End Sub
    ''' <summary>
    ''' Maps a stored CAN bit-rate code to a combo index; codes outside 0–3 leave the current
    ''' selection unchanged.
    ''' </summary>
    Private Sub SelectBitRate(ByVal BitRate As Integer)

        Select Case BitRate

            Case 0
                CanOpenBaudComboBox1.SelectedIndex = 0
            Case 1
                CanOpenBaudComboBox1.SelectedIndex = 1
            Case 2
                CanOpenBaudComboBox1.SelectedIndex = 2
            Case 3
                CanOpenBaudComboBox1.SelectedIndex = 3

        End Select

    End Sub
    ''' <summary>
    ''' Runs on every visibility change. The fields are refreshed only when the form is shown while
    ''' connected.
    ''' </summary>
    Private Sub Info_Visible() Handles Me.VisibleChanged
        'Imposto che il contenuto della form Info viene trattato solo per la form aperta, l'errore viene beccato
        On Error GoTo Err_Gestion
        If Me.Visible = True Then

            If m_CONNECTED = True Then

                InfoLabel1.Text = Point_FirmwareVersion(Bootloader_Ver)
                InfoLabel2.Text = Point_FirmwareVersion(Firmware_Ver)
                InfoLabel3.Text = ProductCode
                InfoLabel5.Text = SerialNo

                If ConnPar.TCPCheckBox.Checked Then
                    Dim FWVersion As Integer() = ReadRegisters(7000, 4, MainForm)
                    netXFwV.Text = ((FWVersion(3) And &HFF00) >> 8) & "." & (FWVersion(3) And &HFF) & "." & ((FWVersion(2) And &HFF00) >> 8) & "." & (FWVersion(2) And &HFF)
                    netXStkV.Text = ((FWVersion(1) And &HFF00) >> 8) & "." & (FWVersion(1) And &HFF) & "." & ((FWVersion(0) And &HFF00) >> 8) & "." & (FWVersion(0) And &HFF)
                Else
                    netXFwV.Text = "NA"
                    netXStkV.Text = "NA"
                End If

                Dim value As Object = ReadRegisters(5, 1, MainForm)
                ' Setting the combo index here raises ModbusBaudComboBox1_SelectedIndexChanged,
                ' which writes the index back to register 5 when it changes.
                Baud_Selection(value(0))
                AddressNumericUpDown.Text = ConnPar.M_AddressTextBox1.Text

                ' Node IDs outside 1–256 are not loaded into the control; the error icon is shown
                ' instead.
                If Generic_Parameters(8) < 1 Or Generic_Parameters(8) > 256 Then
                    CanNode1ErrorPictureBox.Visible = True
                Else
                    Node1UpDown.Text = Generic_Parameters(8)
                    CanNode1ErrorPictureBox.Visible = False
                End If

                If Generic_Parameters(9) < 1 Or Generic_Parameters(9) > 256 Then
                    CanNode2ErrorPictureBox.Visible = True
                Else
                    Node2UpDown.Text = Generic_Parameters(9)
                    CanNode2ErrorPictureBox.Visible = False
                End If

                SelectBitRate(Generic_Parameters(10))

                If WELVINIA550Enable = True Then
                    InfoPictureBox.Image = My.Resources.WELVINIA
                ElseIf DUETEnable = True Then
                    InfoPictureBox.Image = My.Resources.DuetAD80
                ElseIf PALLETEnable = True Then
                    InfoPictureBox.Image = My.Resources.PC3D
                ElseIf WELVINIALightEnable = True Then
                    InfoPictureBox.Image = My.Resources.WELVINIA_LIGHT___faston
                End If

                If ConnPar.RTUCheckBox.Checked Then
                    Enable_RS485tab()
                    Disable_TCPtab()
                ElseIf ConnPar.TCPCheckBox.Checked Then
                    Disable_RS485tab()
                    Enable_TCPtab()
                End If

                ' Only one loop is created, even though this handler runs each time the form is
                ' shown.
                StartInfoLoopAsync()

            Else

                StopInfoTask()

            End If

        End If

' Normal execution also falls through to this label. Err.GetException() then holds no exception,
' so the type test skips logging.
Err_Gestion:
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
        End If

    End Sub
    Private Sub StartInfoLoopAsync()

        If infoTaskTokenSource Is Nothing Then

            infoTaskTokenSource = New CancellationTokenSource()
            Dim token = infoTaskTokenSource.Token

            ' Cancelling the token makes the pending Task.Delay throw, which ends the loop between
            ' refreshes.
            Task.Run(
                Async Function()
                    While Not token.IsCancellationRequested
                        Await Task.Delay(1500, token)

                        If m_CONNECTED Then
                            ' Invoke marshals the control updates onto the UI thread, because this
                            ' code runs on a thread-pool thread.
                            Me.Invoke(Sub()

                                          Try

                                              BusVoltage.Text = Generic_Parameters(2)
                                              DCBus.Text = Generic_Outputs(13)
                                              ' The raw value is in hundredths, so 2350 is shown
                                              ' as 23.5.
                                              DriveTemperature.Text = Generic_Outputs(22) / 100

                                          Catch ex As Exception
                                              MainForm.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
                                          End Try


                                      End Sub)
                        End If

                    End While

                End Function, token)
        End If

    End Sub

    ''' <summary>
    ''' Cancels, disposes and clears the source, so that a later StartInfoLoopAsync can create a new
    ''' loop.
    ''' </summary>
    Public Sub StopInfoTask()

        If infoTaskTokenSource IsNot Nothing Then
            infoTaskTokenSource.Cancel()
            infoTaskTokenSource.Dispose()
            infoTaskTokenSource = Nothing
        End If

    End Sub

    ''' <summary>
    ''' The check on visibility and connection keeps updates made by the refresh loop, or made while
    ''' offline, from being written back.
    ''' </summary>
    Private Sub BusVoltage_EditValueChanged(sender As Object, e As EventArgs) Handles BusVoltage.EditValueChanged

        If Me.Visible = True And m_CONNECTED = True Then

            ' Only 1 to 79 is accepted; non-numeric text is ignored.
            Dim voltage As Double
            If Not Double.TryParse(BusVoltage.Text, voltage) Then Exit Sub
            ' CInt rounds before the range test, so text such as 79.6 becomes 80 and is rejected.
            If CInt(BusVoltage.Text) <= 0 Or CInt(BusVoltage.Text) >= 80 Then
                MsgBox("Not permitted value")
            Else

                Try
                    ' The cached parameter below is updated only if this write succeeds; any
                    ' failure exits first.
                    WriteSingleRegister(BusVoltage.TabIndex, CInt(BusVoltage.Text), MainForm)
                Catch ex As Exception

                    If ex.Message = "No Response from Modbus Slave" Then
                        MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
                    End If

                    Exit Sub

                End Try

                Generic_Parameters(BusVoltage.TabIndex) = CInt(BusVoltage.Text)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Maps the Modbus baud code read from register 5 to a combo index; codes outside 0–5 leave the
    ''' selection unchanged.
    ''' </summary>
    Private Sub Baud_Selection(ByVal value As Integer)

        Select Case value

            Case 0
                ModbusBaudComboBox1.SelectedIndex = 0
            Case 1
                ModbusBaudComboBox1.SelectedIndex = 1
            Case 2
                ModbusBaudComboBox1.SelectedIndex = 2
            Case 3
                ModbusBaudComboBox1.SelectedIndex = 3
            Case 4
                ModbusBaudComboBox1.SelectedIndex = 4
            Case 5
                ModbusBaudComboBox1.SelectedIndex = 5

        End Select

    End Sub
    Private Sub ModbusBaudComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ModbusBaudComboBox1.SelectedIndexChanged

        ' Any change of the selected index, whether by the user or by Baud_Selection, is sent at
        ' once as the new baud code.
        WriteSingleRegister(5, ModbusBaudComboBox1.SelectedIndex, MainForm)

    End Sub
    Sub Enable_RS485tab()

        Rs485GroupBox.Enabled = True

    End Sub
    Sub Enable_TCPtab()

        ' Shows the port and IP currently entered on the connection form.
        TCP_Port.Text = ConnPar.M_PortTextBox.Text
        TCP_IP.Text = ConnPar.M_AddressIPTextBox.Text
        TCPGroupBox.Enabled = True

    End Sub
    Sub Disable_RS485tab()

        Rs485GroupBox.Enabled = False

    End Sub
    Sub Disable_TCPtab()

        ' With RS-485 active, the TCP fields show "NA" and cannot be edited.
        TCP_Port.Text = "NA"
        TCP_IP.Text = "NA"
        TCPGroupBox.Enabled = False

    End Sub
    Private Sub Information_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Fonts are scaled from the client size for each group box and for the direct children of
        ' the four layout panels.
        AdjustFontSize(InfoGroupBox, Me.ClientSize)
        AdjustFontSize(Rs485GroupBox, Me.ClientSize)
        AdjustFontSize(TCPGroupBox, Me.ClientSize)
        AdjustFontSize(CanGroupBox, Me.ClientSize)
        AdjustFontSize(DriveStatusGroupBox, Me.ClientSize)

        For Each ctrl As Control In TableLayoutPanel1.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next
        For Each ctrl As Control In TableLayoutPanel2.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next
        For Each ctrl As Control In TableLayoutPanel3.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next
        For Each ctrl As Control In TableLayoutPanel4.Controls
            AdjustFontSize(ctrl, Me.ClientSize)
        Next

    End Sub

End Class
