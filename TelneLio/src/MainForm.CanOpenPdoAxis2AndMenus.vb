' Handles the CANopen PDO settings page for two axes and the main form's menu and tool-strip
' commands. Mapping rows are added through a PDO_Mapping dialog and removed from the end of each
' list view. The Apply handlers read a 52-register block at each axis's parameter base plus 136
' over Modbus RTU, overlay the enable words, COB-IDs, transmission types, timers and mapping rows
' from the controls, and write the block back. Reset handlers only restore control values, so
' nothing reaches the device until Apply is pressed. The other handlers pass saving and loading to
' SaveWindow, switch chart tabs, maximize the window and start external helper programs.
Imports System.Drawing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports DevExpress.XtraEditors

Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

#Region "CANOpen Axis 1 Settings"
    ''' <summary>
    ''' Opens the mapping dialog with all three fields preset to 0. If the list holds fewer than
    ''' four rows and the user confirms with OK, a row of index, subindex and size is appended, each
    ''' prefixed with "0x". The Apply handlers strip exactly those two characters before parsing the
    ''' text as hex, so rows must keep this prefix. The four-row cap matches the four register pairs
    ''' each list has in the 52-register block.
    ''' </summary>
    Private Sub TPDO1AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles TPDO1AX2ApplyButton.Click

        Dim TPDO1AX2PDOMapping As New PDO_Mapping()

        TPDO1AX2PDOMapping.M_PDOIndex.Text = 0
        TPDO1AX2PDOMapping.M_PDOSubIndex.Text = 0
        TPDO1AX2PDOMapping.M_PDOSize.Text = 0

        If AX2TPDO1ListView.Items.Count < 4 Then
            If TPDO1AX2PDOMapping.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX2TPDO1ListView.Items.Add("0x" & TPDO1AX2PDOMapping.M_PDOIndex.Text)
                AX2TPDO1ListView.Items(AX2TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & TPDO1AX2PDOMapping.M_PDOSubIndex.Text)
                AX2TPDO1ListView.Items(AX2TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & TPDO1AX2PDOMapping.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        ' The dialog is disposed on every path: OK, cancel, and the too-many-items branch where it
        ' was never shown.
        TPDO1AX2PDOMapping.Dispose()

    End Sub
    ''' <summary>
    ''' Same steps as the TPDO1 handler, but for the axis 2 TPDO2 list.
    ''' </summary>
    Private Sub TPDO2AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles TPDO2AX2ApplyButton.Click

        Dim TPDO2AX2PDOMapping As New PDO_Mapping()

        TPDO2AX2PDOMapping.M_PDOIndex.Text = 0
        TPDO2AX2PDOMapping.M_PDOSubIndex.Text = 0
        TPDO2AX2PDOMapping.M_PDOSize.Text = 0

        If AX2TPDO2ListView.Items.Count < 4 Then
            If TPDO2AX2PDOMapping.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX2TPDO2ListView.Items.Add("0x" & TPDO2AX2PDOMapping.M_PDOIndex.Text)
                AX2TPDO2ListView.Items(AX2TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & TPDO2AX2PDOMapping.M_PDOSubIndex.Text)
                AX2TPDO2ListView.Items(AX2TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & TPDO2AX2PDOMapping.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        TPDO2AX2PDOMapping.Dispose()
    End Sub

    ''' <summary>
    ''' Each remove handler drops only the last row. On Error Resume Next swallows the exception
    ''' RemoveAt(-1) raises on an empty list, so pressing remove on an empty list does nothing.
    ''' </summary>
    Private Sub RPDO1AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles RPDO1AX2RemoveButton.Click
        On Error Resume Next
        AX2RPDO1ListView.Items.RemoveAt(AX2RPDO1ListView.Items.Count - 1)
    End Sub
    Private Sub RPDO2AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles RPDO2AX2RemoveButton.Click
        On Error Resume Next
        AX2RPDO2ListView.Items.RemoveAt(AX2RPDO2ListView.Items.Count - 1)
    End Sub
    Private Sub TPDO1AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles TPDO1AX2RemoveButton.Click
        On Error Resume Next
        AX2TPDO1ListView.Items.RemoveAt(AX2TPDO1ListView.Items.Count - 1)
    End Sub
    Private Sub TPDO2AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles TPDO2AX2RemoveButton.Click
        On Error Resume Next
        AX2TPDO2ListView.Items.RemoveAt(AX2TPDO2ListView.Items.Count - 1)
    End Sub
    ''' <summary>
    ''' Register layout by array index: 0/2 RPDO1/RPDO2 COB-IDs, 1/3 their enable words, 4/5
    ''' transmission types, 6/7 mapping counts, 8-15 and 16-23 RPDO1 and RPDO2 mapping pairs, 24/26
    ''' TPDO COB-IDs, 25/27 enable words, 28/29 transmission types, 30-31 and 32-33 TPDO1 and TPDO2
    ''' time values, 34/35 counts, 36-43 and 44-51 TPDO mapping pairs. Nothing happens when Modbus
    ''' is not connected.
    ''' </summary>
    Private Sub COAX1_ApplyButton_Click(sender As Object, e As EventArgs) Handles COAX1_ApplyButton.Click


        If ModbusRTU.m_CONNECTED Then
            ' Reading first supplies the base array. Mapping slots past each list's count are not
            ' overwritten, so they are written back with the device's current values. If the read
            ' returns Nothing, nothing is written.
            Dim WRITEVAL = ReadRegisters((Axis1AddressPar + 136), 52, Me)
            If WRITEVAL Is Nothing Then Exit Sub

            ' The word after each COB-ID is 0 when the PDO's checkbox is checked and &H8000 when
            ' it is not.
            If AX1RPDO1EnCheckBox.Checked Then
                WRITEVAL(1) = 0
            Else
                WRITEVAL(1) = &H8000
            End If
            WRITEVAL(0) = AX1RPDO1CobID.Value
            WRITEVAL(4) = AX1RPDO1TType.Value
            If AX1RPDO2EnCheckBox.Checked Then
                WRITEVAL(3) = 0
            Else
                WRITEVAL(3) = &H8000
            End If
            WRITEVAL(2) = AX1RPDO2CobID.Value
            WRITEVAL(5) = AX1RPDO2TType.Value


            ' Row i fills two registers: slot 9+2(i-1) gets the index, and slot 8+2(i-1) packs the
            ' subindex in the high byte and the size in the low byte. For example, a row "0x6040",
            ' "0x1", "0x20" gives WRITEVAL(9)=&H6040 and WRITEVAL(8)=(1<<8)+&H20=&H120.
            WRITEVAL(6) = AX1RPDO1ListView.Items.Count
            For i = 1 To AX1RPDO1ListView.Items.Count
                ' Remove(0, 2) drops the "0x" prefix added when the row was created. Text without
                ' that prefix would lose its first two digits.
                WRITEVAL(9 + (i - 1) * 2) = Convert.ToInt16((AX1RPDO1ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(8 + (i - 1) * 2) = (Convert.ToInt16((AX1RPDO1ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX1RPDO1ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            ' RPDO2 uses the same packing, starting at slots 16/17.
            WRITEVAL(7) = AX1RPDO2ListView.Items.Count
            For i = 1 To AX1RPDO2ListView.Items.Count
                WRITEVAL(17 + (i - 1) * 2) = Convert.ToInt16((AX1RPDO2ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(16 + (i - 1) * 2) = (Convert.ToInt16((AX1RPDO2ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX1RPDO2ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            If AX1TPDO1EnCheckBox.Checked Then
                WRITEVAL(25) = 0
            Else
                WRITEVAL(25) = &H8000
            End If
            WRITEVAL(24) = AX1TPDO1CobID.Value
            WRITEVAL(28) = AX1TPDO1TType.Value
            WRITEVAL(30) = AX1TPDO1ITime.Value
            WRITEVAL(31) = AX1TPDO1ETimer.Value

            If AX1TPDO2EnCheckBox.Checked Then
                WRITEVAL(27) = 0
            Else
                WRITEVAL(27) = &H8000
            End If
            WRITEVAL(26) = AX1TPDO2CobID.Value
            WRITEVAL(29) = AX1TPDO2TType.Value
            WRITEVAL(32) = AX1TPDO2ITime.Value
            WRITEVAL(33) = AX1TPDO2ETimer.Value

            ' TPDO1 and TPDO2 mappings use the same packing, from slots 36/37 and 44/45.
            WRITEVAL(34) = AX1TPDO1ListView.Items.Count
            For i = 1 To AX1TPDO1ListView.Items.Count
                WRITEVAL(37 + (i - 1) * 2) = Convert.ToInt16((AX1TPDO1ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(36 + (i - 1) * 2) = (Convert.ToInt16((AX1TPDO1ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX1TPDO1ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            WRITEVAL(35) = AX1TPDO2ListView.Items.Count
            For i = 1 To AX1TPDO2ListView.Items.Count
                WRITEVAL(45 + (i - 1) * 2) = Convert.ToInt16((AX1TPDO2ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(44 + (i - 1) * 2) = (Convert.ToInt16((AX1TPDO2ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX1TPDO2ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            ' The whole 52-register array is written back to the same start address it was read
            ' from.
            Call WriteMultipleRegisters((Axis1AddressPar + 136), WRITEVAL, Me)
        End If
    End Sub

    ''' <summary>
    ''' Same layout and steps as the axis 1 handler, using Axis2AddressPar and the AX2 controls.
    ''' </summary>
    Private Sub COAX2_ApplyButton_Click(sender As Object, e As EventArgs) Handles COAX2_ApplyButton.Click

        If ModbusRTU.m_CONNECTED Then
            Dim WRITEVAL = ReadRegisters((Axis2AddressPar + 136), 52, Me)
            If WRITEVAL Is Nothing Then Exit Sub

            If AX2RPDO1EnCheckBox.Checked Then
                WRITEVAL(1) = 0
            Else
                WRITEVAL(1) = &H8000
            End If
            WRITEVAL(0) = AX2RPDO1CobID.Value
            WRITEVAL(4) = AX2RPDO1TType.Value
            If AX2RPDO2EnCheckBox.Checked Then
                WRITEVAL(3) = 0
            Else
                WRITEVAL(3) = &H8000
            End If
            WRITEVAL(2) = AX2RPDO2CobID.Value
            WRITEVAL(5) = AX2RPDO2TType.Value


            WRITEVAL(6) = AX2RPDO1ListView.Items.Count
            For i = 1 To AX2RPDO1ListView.Items.Count
                WRITEVAL(9 + (i - 1) * 2) = Convert.ToInt16((AX2RPDO1ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(8 + (i - 1) * 2) = (Convert.ToInt16((AX2RPDO1ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX2RPDO1ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            WRITEVAL(7) = AX2RPDO2ListView.Items.Count
            For i = 1 To AX2RPDO2ListView.Items.Count
                WRITEVAL(17 + (i - 1) * 2) = Convert.ToInt16((AX2RPDO2ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(16 + (i - 1) * 2) = (Convert.ToInt16((AX2RPDO2ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX2RPDO2ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            If AX2TPDO1EnCheckBox.Checked Then
                WRITEVAL(25) = 0
            Else
                WRITEVAL(25) = &H8000
            End If
            WRITEVAL(24) = AX2TPDO1CobID.Value
            WRITEVAL(28) = AX2TPDO1TType.Value
            WRITEVAL(30) = AX2TPDO1ITime.Value
            WRITEVAL(31) = AX2TPDO1ETimer.Value

            If AX2TPDO2EnCheckBox.Checked Then
                WRITEVAL(27) = 0
            Else
                WRITEVAL(27) = &H8000
            End If
            WRITEVAL(26) = AX2TPDO2CobID.Value
            WRITEVAL(29) = AX2TPDO2TType.Value
            WRITEVAL(32) = AX2TPDO2ITime.Value
            WRITEVAL(33) = AX2TPDO2ETimer.Value

            WRITEVAL(34) = AX2TPDO1ListView.Items.Count
            For i = 1 To AX2TPDO1ListView.Items.Count
                WRITEVAL(37 + (i - 1) * 2) = Convert.ToInt16((AX2TPDO1ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(36 + (i - 1) * 2) = (Convert.ToInt16((AX2TPDO1ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX2TPDO1ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            WRITEVAL(35) = AX2TPDO2ListView.Items.Count
            For i = 1 To AX2TPDO2ListView.Items.Count
                WRITEVAL(45 + (i - 1) * 2) = Convert.ToInt16((AX2TPDO2ListView.Items(i - 1).SubItems(0).Text).Remove(0, 2), 16)
                WRITEVAL(44 + (i - 1) * 2) = (Convert.ToInt16((AX2TPDO2ListView.Items(i - 1).SubItems(1).Text).Remove(0, 2), 16) << 8) + Convert.ToInt16((AX2TPDO2ListView.Items(i - 1).SubItems(2).Text).Remove(0, 2), 16)
            Next

            Call WriteMultipleRegisters((Axis2AddressPar + 136), WRITEVAL, Me)
        End If

    End Sub

    ''' <summary>
    ''' Restores axis 1 control defaults: all four PDOs unchecked (so a later Apply writes
    ''' &amp;H8000 enable words), COB-IDs &amp;H200, &amp;H300, &amp;H180 and &amp;H280, zero types
    ''' and timers, and empty mapping lists. No registers are read or written here.
    ''' </summary>
    Private Sub COAX1_ResetButton_Click(sender As Object, e As EventArgs) Handles COAX1_ResetButton.Click


        AX1RPDO1EnCheckBox.Checked() = False
        AX1RPDO1CobID.Value = &H200
        AX1RPDO1TType.Value = &H0
        AX1RPDO2EnCheckBox.Checked() = False
        AX1RPDO2CobID.Value = &H300
        AX1RPDO2TType.Value = &H0

        AX1RPDO1ListView.Items.Clear()
        AX1RPDO2ListView.Items.Clear()

        AX1TPDO1EnCheckBox.Checked() = False
        AX1TPDO1CobID.Value = &H180
        AX1TPDO1TType.Value = &H0
        AX1TPDO1ITime.Value = &H0
        AX1TPDO1ETimer.Value = &H0
        AX1TPDO2EnCheckBox.Checked() = False
        AX1TPDO2CobID.Value = &H280
        AX1TPDO2TType.Value = &H0
        AX1TPDO2ITime.Value = &H0
        AX1TPDO2ETimer.Value = &H0

        AX1TPDO1ListView.Items.Clear()
        AX1TPDO2ListView.Items.Clear()


    End Sub

    ''' <summary>
    ''' Same defaults as the axis 1 reset, applied to the AX2 controls.
    ''' </summary>
    Private Sub COAX2_ResetButton_Click(sender As Object, e As EventArgs) Handles COAX2_ResetButton.Click

        AX2RPDO1EnCheckBox.Checked() = False
        AX2RPDO1CobID.Value = &H200
        AX2RPDO1TType.Value = &H0
        AX2RPDO2EnCheckBox.Checked() = False
        AX2RPDO2CobID.Value = &H300
        AX2RPDO2TType.Value = &H0

        AX2RPDO1ListView.Items.Clear()
        AX2RPDO2ListView.Items.Clear()

        AX2TPDO1EnCheckBox.Checked() = False
        AX2TPDO1CobID.Value = &H180
        AX2TPDO1TType.Value = &H0
        AX2TPDO1ITime.Value = &H0
        AX2TPDO1ETimer.Value = &H0
        AX2TPDO2EnCheckBox.Checked() = False
        AX2TPDO2CobID.Value = &H280
        AX2TPDO2TType.Value = &H0
        AX2TPDO2ITime.Value = &H0
        AX2TPDO2ETimer.Value = &H0

        AX2TPDO1ListView.Items.Clear()
        AX2TPDO2ListView.Items.Clear()

    End Sub

#End Region
#Region "ToolStripButtons and Tools"

    ''' <summary>
    ''' Delegates the save to SaveWindow, passing that window's own EEPROM progress bar.
    ''' </summary>
    Private Sub Save_toEEpromToolStrip(sender As Object, e As EventArgs) Handles SaveToEEPROMToolStripMenuItem.Click
        SaveWindow.Save_to_Flash(SaveWindow.SaveToEEPROMProgressBar)
    End Sub

    Private Sub Save_ToFile(sender As Object, e As EventArgs) Handles SaveToFileToolStripMenuItem1.Click
        ' The flag is True only while SaveToFile runs and is cleared right after. The progress
        ' bar, label and picture are then reset and hidden.
        SaveToFileToolStripMenuItemClicked = True
        SaveWindow.SaveToFile(SaveWindow.SaveToFileProgressBar)
        SaveWindow.SaveToFileProgressBar.Value = 0
        SaveWindow.SaveDataLabel.Visible = False
        SaveWindow.SaveDataPictureBox.Visible = False
        SaveToFileToolStripMenuItemClicked = False

    End Sub

    Private Sub Load_FromFile(sender As Object, e As EventArgs) Handles LoadFromFileToolStripMenuItem.Click
        ' Same pattern as saving: the flag is raised only around LoadfromFile, then the load
        ' progress bar, picture and label are reset.
        LoadFromFileToolStripMenuItemClicked = True
        SaveWindow.LoadfromFile(SaveWindow.LoadParamProgressBar)
        SaveWindow.LoadParamProgressBar.Value = 0
        SaveWindow.LoadParamPictureBox.Visible = False
        SaveWindow.LoadParamLabel.Visible = False
        LoadFromFileToolStripMenuItemClicked = False

    End Sub

    Private Sub Maximize(sender As Object, e As EventArgs) Handles MaximizedToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub


    Private Sub CtrlM_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+M maximizes only while the form is visible, with the same effect as the Maximized
        ' menu item.
        If e.Control = True AndAlso e.KeyCode = Keys.M AndAlso Me.Visible = True Then  ' Check Ctrl+M key combination
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub ModBusDebug_click(sender As Object, e As EventArgs) Handles ModbusDebugToolStripMenuItem1.Click

        ' Tab 0 is selected for the Modbus debug view; the scope item selects tab 2.
        RealTime_Charts.SelectTab(0)

    End Sub
    Private Sub ScopeToolStrip_click(sender As Object, e As EventArgs) Handles ScopeToolStripMenuItem2.Click
        RealTime_Charts.SelectTab(2)
        ' Process.Start with a bare file name looks for Visual_Scope.exe relative to the current
        ' working directory and throws if it cannot start it.
        System.Diagnostics.Process.Start("Visual_Scope.exe")
    End Sub

    ''' <summary>
    ''' Bound to both the menu item and UpgradeButton. An open Modbus connection is closed first,
    ''' then FW_Uploader.exe starts with the argument "LOAD". The form does not wait for it to exit.
    ''' </summary>
    Private Sub OpenUpgradeFirmware(sender As Object, e As EventArgs) Handles FirmwareUpgradeToolStripMenuItem.Click, UpgradeButton.Click

        If ModbusRTU.m_CONNECTED Then
            Call ModbusRTU.Disconnect(Me)

        End If
        System.Diagnostics.Process.Start("FW_Uploader.exe", "LOAD")

    End Sub
#End Region
    Private Sub ChartSettingsButton_Click(sender As Object, e As EventArgs) Handles ChartSettingsButton.Click
        ' Show is non-modal, so the main form stays usable while the chart settings are open.
        MyChart.Show()
    End Sub
End Class
