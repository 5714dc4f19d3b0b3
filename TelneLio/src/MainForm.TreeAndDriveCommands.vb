' Routes selections in two tree views to child forms hosted in the right-hand panel of
' SplitContainer1, and handles the save, stop, reset, bootloader and scope-start commands. Before
' each form is shown, the selection handler sets the shared FunctionsAndVariable.Type: 0 for
' device pages, 1 for axis-1 pages and 2 for axis-2 pages. ShowFormInPanel then embeds the form as
' a non-top-level child and hides everything else in the panel. The stop, reset and bootloader
' commands write drive registers only while ModbusRTU.m_CONNECTED is True. Reset and bootloader
' then tear the connection down.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Windows
Imports DevExpress.XtraEditors.Controls
Imports MetroFramework
Imports MetroFramework.Forms


Imports TelneLio.FunctionsAndVariable
Imports TelneLio.Scope
Imports TelneLio.ChartFunctions

Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can


Imports VciId = Ixxat.Vci4.VciId
Imports Keys = System.Windows.Forms.Keys


Partial Public Class MainForm
    Inherits MetroForm

    ''' <summary>
    ''' Both tree views share this handler. It matches on the node's Name, not its displayed text,
    ''' so renaming a node's Name silently breaks its page. A name that matches no case does
    ''' nothing.
    ''' </summary>
    Private Sub WELVINIA550TreeView_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles WELVINIA550TreeView.AfterSelect, WELVINIATreeView.AfterSelect

        Select Case e.Node.Name.ToString

            Case "WELVINIAInformation"
                ShowFormInPanel(FunctionsAndVariable.Info, SplitContainer1.Panel2)
            Case "DeviceParameters"
                ' Type is set before ShowFormInPanel, so the value is already in place when the
                ' form is shown or first loaded.
                FunctionsAndVariable.Type = 0
                ShowFormInPanel(FunctionsAndVariable.GenericParam, SplitContainer1.Panel2)

            Case "DeviceInput"
                FunctionsAndVariable.Type = 0
                ShowFormInPanel(FunctionsAndVariable.GenericIn, SplitContainer1.Panel2)

            Case "DeviceOutput"
                FunctionsAndVariable.Type = 0
                ShowFormInPanel(FunctionsAndVariable.DeviceOut, SplitContainer1.Panel2)
            Case "MotorData1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.Axis1Data, SplitContainer1.Panel2)
            Case "ControlLoops1"

                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.Axis1Loops, SplitContainer1.Panel2)

            Case "ConversionFactors1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.Axis1ConvFactors, SplitContainer1.Panel2)

            Case "Run1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.Axis1Run, SplitContainer1.Panel2)

            Case "Homing1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.AX1Home, SplitContainer1.Panel2)

            Case "M_Param1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.AX1UserParam, SplitContainer1.Panel2)

            ' For the password-gated nodes, Type is changed even when access is refused. A refused
            ' selection still leaves Type at 1 while the previously shown form stays on screen.
            Case "Parameters1"
                FunctionsAndVariable.Type = 1
                If FunctionsAndVariable.Password = True Then
                    ShowFormInPanel(FunctionsAndVariable.Axis1Param, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            Case "Input1"
                FunctionsAndVariable.Type = 1
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.Axis1In, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            Case "Output1"
                FunctionsAndVariable.Type = 1
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.Axis1Output, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            Case "Status_Control1"
                FunctionsAndVariable.Type = 1
                ShowFormInPanel(FunctionsAndVariable.StatusControlAX1, SplitContainer1.Panel2)

            Case "MotorData2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.Axis2Data, SplitContainer1.Panel2)
            Case "ControlLoops2"

                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.Axis2Loops, SplitContainer1.Panel2)

            Case "ConversionFactors2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.Axis2ConvFactors, SplitContainer1.Panel2)

            Case "Run2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.Axis2Run, SplitContainer1.Panel2)

            Case "Homing2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.AX2Home, SplitContainer1.Panel2)

            Case "M_Param2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.AX2UserParam, SplitContainer1.Panel2)

            Case "Parameters2"
                FunctionsAndVariable.Type = 2
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.Axis2Param, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            Case "Input2"
                FunctionsAndVariable.Type = 2
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.Axis2In, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            Case "Output2"
                FunctionsAndVariable.Type = 2
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.Axis2Output, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If
            ' Dump is the only gated node that leaves Type unchanged.
            Case "Dump"
                If FunctionsAndVariable.Password Then
                    ShowFormInPanel(FunctionsAndVariable.MemoryReg, SplitContainer1.Panel2)
                Else
                    MsgBox("Only advanced user can access to dump data")
                End If

            ' The order of the checks sets priority: the WELVINIA550 flag wins over all others.
            ' The combined DUET-and-STO test must come before the DUET-only test, or DUET alone
            ' would catch it. If no flag is set, nothing is shown.
            Case "Input/Output"
                If FunctionsAndVariable.WELVINIA550Enable = True Then
                    ShowFormInPanel(FunctionsAndVariable.WELVINIAInputOutput, SplitContainer1.Panel2)
                ElseIf (FunctionsAndVariable.DUETEnable = True And FunctionsAndVariable.STOEnable = True) Then
                    ' This branch uses the My.Forms default instance rather than a form held in
                    ' FunctionsAndVariable.
                    ShowFormInPanel(My.Forms.Input_OutputDuetSTO, SplitContainer1.Panel2)
                ElseIf FunctionsAndVariable.DUETEnable = True Then
                    ShowFormInPanel(FunctionsAndVariable.DuetInputOutput, SplitContainer1.Panel2)
                ElseIf FunctionsAndVariable.PALLETEnable = True Then
                    ShowFormInPanel(FunctionsAndVariable.PCInputOutput, SplitContainer1.Panel2)
                ElseIf FunctionsAndVariable.WELVINIALightEnable = True Then
                    ShowFormInPanel(FunctionsAndVariable.WELVINIALightInputOutput, SplitContainer1.Panel2)
                End If

            Case "Status_Control2"
                FunctionsAndVariable.Type = 2
                ShowFormInPanel(FunctionsAndVariable.StatusControlAX2, SplitContainer1.Panel2)

        End Select

    End Sub

    ''' <summary>
    ''' Forms are never removed from the panel, only hidden. Switching back to a page reuses the
    ''' same instance and keeps its state. Styling and docking are applied once, on first insertion.
    ''' </summary>
    Public Sub ShowFormInPanel(form As Form, panel As Panel)

        ' Set the form as a child control (not top-level)
        form.TopLevel = False

        ' Hide other controls in the panel (optional, but keeps the panel clean)
        For Each ctrl As Control In panel.Controls
            ' The comparison is by reference, so the requested form keeps its visibility while
            ' every other child, including earlier-shown pages, is hidden.
            If ctrl IsNot form Then
                ctrl.Visible = False
            End If
        Next

        ' Only add the form if it is not already in the panel
        If Not panel.Controls.Contains(form) Then
            panel.Controls.Add(form)
            form.FormBorderStyle = FormBorderStyle.None
            form.Dock = DockStyle.Fill
            form.BackColor = Color.White

            ' AxisVal is assigned only when the run form is first added. Later reselections go
            ' through the Else branch and do not set it again.
            If form Is FunctionsAndVariable.Axis1Run Then
                FunctionsAndVariable.Axis1Run.AxisVal = 1
            ElseIf form Is FunctionsAndVariable.Axis2Run Then
                FunctionsAndVariable.Axis2Run.AxisVal = 2
            End If

            form.Show()
            panel.Show()
        Else
            ' Visible must be set back to True because an earlier call to this method hid the form
            ' when another page was selected.
            form.Visible = True 'reopening because it was already opened and closed
            form.Show()
            panel.Show()

        End If

    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item below open the same shared SaveWindow instance.
    ''' </summary>
    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        FunctionsAndVariable.SaveWindow.Show()
    End Sub

    Private Sub SaveToEEPROMToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveToEEPROMToolStripMenuItem.Click
        FunctionsAndVariable.SaveWindow.Show()
    End Sub

    ''' <summary>
    ''' Clears the control word for axis 1, and for axis 2 when AxisNo is 2, by writing 0 at offset
    ''' 6 of each axis's input block. The charts are stopped afterwards.
    ''' </summary>
    Private Sub StopAxisButton_Click(sender As System.Object, e As System.EventArgs) Handles StopAxisButton.Click
        Dim ResponseControlBit As Object


        If ModbusRTU.m_CONNECTED = True Then

            ' Only the success of this read matters. Its first element is overwritten with 0
            ' before being written back, so the value read is never sent.
            ResponseControlBit = FunctionsAndVariable.ReadRegisters(0, 2, Me) 'Read Modbus Registers of Control Bit Modbus

            ' A failed read is logged and gives Nothing; nothing is written then.
            If ResponseControlBit IsNot Nothing Then
                ResponseControlBit(0) = 0
                FunctionsAndVariable.WriteSingleRegister(FunctionsAndVariable.Axis1AddressIn + 6, ResponseControlBit(0), Me)
                ResponseControlBit(0) = 0
                If FunctionsAndVariable.AxisNo = 2 Then FunctionsAndVariable.WriteSingleRegister(FunctionsAndVariable.Axis2AddressIn + 6, ResponseControlBit(0), Me)
            End If
        End If

        ' Both charts are stopped even when no Modbus connection is open.
        ChartFunctions.StopChart_FunctionAX1()
        ChartFunctions.StopChart_FunctionAX2()

    End Sub

    ''' <summary>
    ''' After confirmation, writes 1 to offset 4 of the generic input block and then drops the
    ''' connection. The drive is not expected to keep the link after this write.
    ''' </summary>
    Private Sub Reset_Click(sender As System.Object, e As System.EventArgs) Handles ResetDriveStripMenuItem.Click

        If ModbusRTU.m_CONNECTED = True Then

            If MsgBox("Are you sure to Reset Drive?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                Try
                    If Can_Open.CanCOM_Active = False Then
                        ' The timeout is shortened only on the Modbus path. When CAN is active,
                        ' the CAN transport carries the write and the Modbus timeout is left
                        ' alone.
                        ModbusRTU.m_srv.ConnectionTimeout = 5
                    End If
                    FunctionsAndVariable.WriteSingleRegister(FunctionsAndVariable.GenericAddressIn + 4, 1, Me)

                    ' The flag is cleared before Disconnect, so other code that checks m_CONNECTED
                    ' stops using the link at once.
                    ModbusRTU.m_CONNECTED = False
                    ModbusRTU.Disconnect(Me)

                Catch ex As Exception
                    ' A missing reply is taken as a completed reset and reported to the user. Any
                    ' other exception disconnects without a message, unlike the bootloader command
                    ' below.
                    If ex.Message = "No Response from Modbus Slave" Then
                        ModbusRTU.Disconnect(Me)
                        ModbusTextBox.AppendText("RESET drive request" & Environment.NewLine)
                        MsgBox("Drive RESET")
                    Else
                        ModbusRTU.Disconnect(Me)
                    End If

                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' After confirmation, writes 1 to offset 5 of the generic input block. Over CAN, the CAN link
    ''' is then closed directly. Over Modbus, disconnection is left to the exception path.
    ''' </summary>
    Private Sub StartBootloaderStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StartBootloaderStripMenuItem.Click

        If ModbusRTU.m_CONNECTED = True Then

            If MsgBox("Are you sure to enter in bootloader mode?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try

                    If Can_Open.CanCOM_Active = False Then
                        ModbusRTU.m_srv.ConnectionTimeout = 5
                    End If
                    FunctionsAndVariable.WriteSingleRegister(FunctionsAndVariable.GenericAddressIn + 5, 1, Me)
                    If Can_Open.CanCOM_Active = True Then
                        ' CanCOM_Active is cleared before DisconnectCAN, so the flag no longer
                        ' reports an active CAN link during or after the disconnect.
                        Can_Open.CanCOM_Active = False
                        Can_Open.DisconnectCAN(Me)
                    End If

                Catch ex As Exception
                    ' This branch depends on the exact exception message text. Entering bootloader
                    ' mode can stop the drive from answering, so a missing reply counts as
                    ' success. Any other exception shows its message and disconnects.
                    If ex.Message = "No Response from Modbus Slave" Then
                        ModbusRTU.Disconnect(Me)
                        ModbusTextBox.AppendText("Bootloader mode request" & Environment.NewLine)
                        MsgBox("Bootloader mode")
                    Else
                        MsgBox(ex.Message)
                        ModbusRTU.Disconnect(Me)
                    End If

                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' The scope enable flag and the elapsed-time stopwatch are reset on every press, whichever
    ''' branch runs next.
    ''' </summary>
    Private Sub Scope_Start_Click(sender As System.Object, e As System.EventArgs) Handles Scope_Start.Click

        FunctionsAndVariable.EnScope = True
        FunctionsAndVariable.scopeEapsedTIME.Restart() ' Start measuring the time

        ' When StartTrigger is 1, it is cleared. STOPScope_Acquisition is then called only if the
        ' form's Timer is stopped, so acquisition is not re-armed while the timer is still
        ' running. Otherwise a normal start goes through SCOPE_START_Function.
        If Scope.StartTrigger = 1 Then
            Scope.StartTrigger = 0
            If Me.Timer.Enabled = False Then

                STOPScope_Acquisition(Me) 'enable another time the scope
            End If

        Else
            SCOPE_START_Function()
        End If

    End Sub

End Class
