' Shows and edits the CANopen PDO settings of one or two drive axes on the form's CAN Open tab.
' When the tab page becomes visible, one 52-register block is read from the selected axis,
' starting at its base address plus &H88, and spread over enable checkboxes, numeric fields and
' mapping list views for RPDO1/2 and TPDO1/2. The add buttons open a PDO_Mapping dialog and append
' one index/subindex/size row to a list that is capped at four rows. The remove buttons drop the
' last row. Every edit in this file changes only the list views and never writes to the device.
Imports System
Imports System.IO.Ports
Imports System.Threading
Imports EasyModbus.ModbusClient
Imports MetroFramework
Imports EasyModbus.ModbusServer
Imports DevExpress.XtraGauges
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

#Region "Can Open Editor"
    ''' <summary>
    ''' Runs on both show and hide of CanOpenTabPage but acts only on show. Because it is wired to
    ''' VisibleChanged, switching between the axis sub-tabs while the page stays visible does not
    ''' re-read the registers.
    ''' </summary>
    Private Sub CanOpenTab_SelectionChange(sender As Object, e As EventArgs) Handles CanOpenTabPage.VisibleChanged
        If CanOpenTabPage.Visible = True Then
            If CanOpenTab.SelectedIndex = 0 Then
                ' With no connection nothing is read, and the controls keep whatever values they
                ' last showed.
                If m_CONNECTED = True Then
                    ' Untyped, so the indexing below is late-bound on whatever array ReadRegisters
                    ' returns. Block layout by offset: 0-3 are the RPDO COB-ID word pairs, 4-5 the
                    ' transmission types, 6-7 the mapping counts, 8-15 and 16-23 the RPDO
                    ' mappings, 24-27 the TPDO COB-ID pairs, 28-29 the TPDO types, 30-33 the
                    ' inhibit times and event timers, 34-35 the TPDO counts, and 36-43 and 44-51
                    ' the TPDO mappings.
                    Dim RetData
                    'RPDO1 Axis1
                    RetData = ReadRegisters(Axis1AddressPar + &H88, 52, Me)
                    ' Nothing marks a failed read; leaving here keeps the previous values in every
                    ' control.
                    If RetData Is Nothing Then Exit Sub
                    ' RPDO1 Reg 0 - CobID & Enable flag
                    If (RetData(1) And &H8000) = &H8000 Then ' if the MSB is one, then the RPDO is disabled
                        AX1RPDO1EnCheckBox.Checked = False
                    Else
                        AX1RPDO1EnCheckBox.Checked = True
                    End If
                    ' Only the first word of the COB-ID pair is shown; the other bits of the
                    ' second word are not displayed.
                    AX1RPDO1CobID.Value = RetData(0)
                    ' RPDO1 Reg 1 - transmission type
                    AX1RPDO1TType.Value = RetData(4)
                    ' RPDO2 Reg 0 - CobID & Enable flag
                    If (RetData(3) And &H8000) = &H8000 Then ' if the MSB is one, then the RPDO is disabled
                        AX1RPDO2EnCheckBox.Checked = False
                    Else
                        AX1RPDO2EnCheckBox.Checked = True
                    End If
                    AX1RPDO2CobID.Value = RetData(2)
                    ' RPDO2 Reg 1 - transmission type
                    AX1RPDO2TType.Value = RetData(5)
                    ' Cleared before refilling so that each visit to the page replaces the rows
                    ' instead of duplicating them.
                    AX1RPDO1ListView.Items.Clear()
                    Dim L As Integer
                    ' Each mapping takes two words: the word at odd offset 9+2k gives the index,
                    ' and the even word at 8+2k packs the subindex in its high byte and the size
                    ' in its low byte. For example, with L = 2 and RetData(10) = &H0210, the
                    ' subitems are "0x2" and "0x10", since Hex drops leading zeros. A count of 0
                    ' skips the loop, and the eight-word slot holds four entries.
                    For L = 1 To RetData(6)
                        AX1RPDO1ListView.Items.Add("0x" + Hex(RetData(9 + (L - 1) * 2)))
                        ' The columns are index, subindex and size, which is the same order the
                        ' add buttons use.
                        AX1RPDO1ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(8 + (L - 1) * 2) >> 8))
                        AX1RPDO1ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(8 + (L - 1) * 2) And &HFF))
                    Next
                    AX1RPDO2ListView.Items.Clear()
                    ' The RPDO2 mappings use the same two-word scheme, starting at offset 16.
                    For L = 1 To RetData(7)
                        AX1RPDO2ListView.Items.Add("0x" + Hex(RetData(17 + (L - 1) * 2)))
                        AX1RPDO2ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(16 + (L - 1) * 2) >> 8))
                        AX1RPDO2ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(16 + (L - 1) * 2) And &HFF))
                    Next
                    'TPDO1 Axis1
                    ' TPDO1 Reg 0 - CobID & Enable flag
                    If (RetData(25) And &H8000) = &H8000 Then ' if the MSB is one, then the TPDO is disabled
                        AX1TPDO1EnCheckBox.Checked = False
                    Else
                        AX1TPDO1EnCheckBox.Checked = True
                    End If
                    AX1TPDO1CobID.Value = RetData(24)
                    ' TPDO1 Reg 1 - transmission type
                    AX1TPDO1TType.Value = RetData(28)
                    ' TPDO1 Reg 3 - Inhibition Time
                    AX1TPDO1ITime.Value = RetData(30)
                    ' TPDO1 Reg 4 - Event Timer
                    AX1TPDO1ETimer.Value = RetData(31)
                    ' TPDO2 Reg 0 - CobID & Enable flag
                    If (RetData(27) And &H8000) = &H8000 Then ' if the MSB is one, then the TPDO is disabled
                        AX1TPDO2EnCheckBox.Checked = False
                    Else
                        AX1TPDO2EnCheckBox.Checked = True
                    End If
                    AX1TPDO2CobID.Value = RetData(26)
                    ' TPDO2 Reg 1 - transmission type
                    AX1TPDO2TType.Value = RetData(29)
                    ' TPDO2 Reg 3 - Inhibition Time
                    AX1TPDO2ITime.Value = RetData(32)
                    ' TPDO2 Reg 4 - Event Timer
                    AX1TPDO2ETimer.Value = RetData(33)
                    ' Cleared so that a re-read replaces the TPDO1 rows.
                    AX1TPDO1ListView.Items.Clear()
                    Dim P As Integer
                    ' TPDO1 mappings start at offset 36, and TPDO2 mappings at offset 44 below,
                    ' with the same packing as the RPDO lists.
                    For P = 1 To RetData(34)
                        AX1TPDO1ListView.Items.Add("0x" + Hex(RetData(37 + (P - 1) * 2)))
                        AX1TPDO1ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(36 + (P - 1) * 2) >> 8))
                        AX1TPDO1ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(36 + (P - 1) * 2) And &HFF))
                    Next
                    AX1TPDO2ListView.Items.Clear()
                    For P = 1 To RetData(35)
                        AX1TPDO2ListView.Items.Add("0x" + Hex(RetData(45 + (P - 1) * 2)))
                        AX1TPDO2ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(44 + (P - 1) * 2) >> 8))
                        AX1TPDO2ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(44 + (P - 1) * 2) And &HFF))
                    Next
                End If
            ElseIf CanOpenTab.SelectedIndex = 1 Then
                ' The second axis is read only when the drive is configured for two axes;
                ' otherwise its controls are left unchanged.
                If AxisNo = 2 Then
                    If m_CONNECTED = True Then
                        Dim RetData
                        ' RPDO1 Axis2
                        RetData = ReadRegisters(Axis2AddressPar + &H88, 52, Me)
                        If RetData Is Nothing Then Exit Sub
                        ' RPDO1 Reg 0 - CobID & Enable flag
                        If (RetData(1) And &H8000) = &H8000 Then ' if the MSB is one, then the RPDO is disabled
                            AX2RPDO1EnCheckBox.Checked = False
                        Else
                            AX2RPDO1EnCheckBox.Checked = True
                        End If
                        AX2RPDO1CobID.Value = RetData(0)
                        ' RPDO1 Reg 1 - transmission type
                        AX2RPDO1TType.Value = RetData(4)
                        ' RPDO2 Reg 0 - CobID & Enable flag
                        If (RetData(3) And &H8000) = &H8000 Then ' if the MSB is one, then the RPDO is disabled
                            AX2RPDO2EnCheckBox.Checked = False
                        Else
                            AX2RPDO2EnCheckBox.Checked = True
                        End If
                        AX2RPDO2CobID.Value = RetData(2)
                        ' RPDO2 Reg 1 - transmission type
                        AX2RPDO2TType.Value = RetData(5)
                        AX2RPDO1ListView.Items.Clear()
                        Dim L As Integer
                        For L = 1 To RetData(6)
                            AX2RPDO1ListView.Items.Add("0x" + Hex(RetData(9 + (L - 1) * 2)))
                            AX2RPDO1ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(8 + (L - 1) * 2) >> 8))
                            AX2RPDO1ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(8 + (L - 1) * 2) And &HFF))
                        Next
                        AX2RPDO2ListView.Items.Clear()
                        For L = 1 To RetData(7)
                            AX2RPDO2ListView.Items.Add("0x" + Hex(RetData(17 + (L - 1) * 2)))
                            AX2RPDO2ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(16 + (L - 1) * 2) >> 8))
                            AX2RPDO2ListView.Items(L - 1).SubItems.Add("0x" + Hex(RetData(16 + (L - 1) * 2) And &HFF))
                        Next
                        ' TPDO1 Axis2
                        ' TPDO1 Reg 0 - CobID & Enable flag
                        If (RetData(25) And &H8000) = &H8000 Then ' if the MSB is one, then the TPDO is disabled
                            AX2TPDO1EnCheckBox.Checked = False
                        Else
                            AX2TPDO1EnCheckBox.Checked = True
                        End If
                        AX2TPDO1CobID.Value = RetData(24)
                        ' TPDO1 Reg 1 - transmission type
                        AX2TPDO1TType.Value = RetData(28)
                        ' TPDO1 Reg 3 - Inhibition Time
                        AX2TPDO1ITime.Value = RetData(30)
                        ' TPDO1 Reg 4 - Event Timer
                        AX2TPDO1ETimer.Value = RetData(31)
                        ' TPDO2 Reg 0 - CobID & Enable flag
                        If (RetData(27) And &H8000) = &H8000 Then ' if the MSB is one, then the TPDO is disabled
                            AX2TPDO2EnCheckBox.Checked = False
                        Else
                            AX2TPDO2EnCheckBox.Checked = True
                        End If
                        AX2TPDO2CobID.Value = RetData(26)
                        ' TPDO2 Reg 1 - transmission type
                        AX2TPDO2TType.Value = RetData(29)
                        ' TPDO2 Reg 3 - Inhibition Time
                        AX2TPDO2ITime.Value = RetData(32)
                        ' TPDO2 Reg 4 - Event Timer
                        AX2TPDO2ETimer.Value = RetData(33)
                        AX2TPDO1ListView.Items.Clear()
                        Dim P As Integer
                        For P = 1 To RetData(34)
                            AX2TPDO1ListView.Items.Add("0x" + Hex(RetData(37 + (P - 1) * 2)))
                            AX2TPDO1ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(36 + (P - 1) * 2) >> 8))
                            AX2TPDO1ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(36 + (P - 1) * 2) And &HFF))
                        Next
                        AX2TPDO2ListView.Items.Clear()
                        For P = 1 To RetData(35)
                            AX2TPDO2ListView.Items.Add("0x" + Hex(RetData(45 + (P - 1) * 2)))
                            AX2TPDO2ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(44 + (P - 1) * 2) >> 8))
                            AX2TPDO2ListView.Items(P - 1).SubItems.Add("0x" + Hex(RetData(44 + (P - 1) * 2) And &HFF))
                        Next
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub RPDO1AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles RPDO1AX1ApplyButton.Click
        ' The dialog is built and preset to "0" in all three fields before the capacity check.
        ' That is why Dispose at the end runs on every path, including when the dialog is never
        ' shown.
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        ' Four rows match the four two-word mapping slots that the block reserves for each PDO.
        If AX1RPDO1ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The dialog text is taken as typed and given a "0x" prefix. No hex validation
                ' happens here, and cancelling adds nothing.
                AX1RPDO1ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                ' Count - 1 addresses the row that was just appended.
                AX1RPDO1ListView.Items(AX1RPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX1RPDO1ListView.Items(AX1RPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub

    ''' <summary>
    ''' This is the same add-row flow as RPDO1, applied to the axis-1 RPDO2 list with the same
    ''' four-row limit.
    ''' </summary>
    Private Sub RPDO2AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles RPDO2AX1ApplyButton.Click
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        If AX1RPDO2ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX1RPDO2ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                AX1RPDO2ListView.Items(AX1RPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX1RPDO2ListView.Items(AX1RPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub

    ''' <summary>
    ''' This is the same add-row flow, applied to the axis-1 TPDO1 list.
    ''' </summary>
    Private Sub TPDO1AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles TPDO1AX1ApplyButton.Click
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        If AX1TPDO1ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX1TPDO1ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                AX1TPDO1ListView.Items(AX1TPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX1TPDO1ListView.Items(AX1TPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub

    ''' <summary>
    ''' This is the same add-row flow, applied to the axis-1 TPDO2 list.
    ''' </summary>
    Private Sub TPDO2AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles TPDO2AX1ApplyButton.Click
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        If AX1TPDO2ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX1TPDO2ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                AX1TPDO2ListView.Items(AX1TPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX1TPDO2ListView.Items(AX1TPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub

    Private Sub RPDO1AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles RPDO1AX1RemoveButton.Click
        ' On an empty list, Count - 1 is -1 and RemoveAt throws. The error is swallowed, so the
        ' click does nothing.
        On Error Resume Next
        AX1RPDO1ListView.Items.RemoveAt(AX1RPDO1ListView.Items.Count - 1)
    End Sub


    ''' <summary>
    ''' Removes the last row of the axis-1 RPDO2 list, and does nothing when the list is empty.
    ''' </summary>
    Private Sub RPDO2AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles RPDO2AX1RemoveButton.Click
        On Error Resume Next
        AX1RPDO2ListView.Items.RemoveAt(AX1RPDO2ListView.Items.Count - 1)
    End Sub

    ''' <summary>
    ''' Removes the last row of the axis-1 TPDO1 list, with the same swallowed error when the list
    ''' is empty.
    ''' </summary>
    Private Sub TPDO1AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles TPDO1AX1RemoveButton.Click
        On Error Resume Next
        AX1TPDO1ListView.Items.RemoveAt(AX1TPDO1ListView.Items.Count - 1)
    End Sub

    ''' <summary>
    ''' Removes the last row of the axis-1 TPDO2 list, with the same swallowed error when the list
    ''' is empty.
    ''' </summary>
    Private Sub TPDO2AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles TPDO2AX1RemoveButton.Click
        On Error Resume Next
        AX1TPDO2ListView.Items.RemoveAt(AX1TPDO2ListView.Items.Count - 1)
    End Sub

    ''' <summary>
    ''' This is the add-row flow for the axis-2 RPDO1 list. It does not check AxisNo, so it works
    ''' whether or not that list was ever filled from the device.
    ''' </summary>
    Private Sub RPDO1AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles RPDO1AX2ApplyButton.Click
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        If AX2RPDO1ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX2RPDO1ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                AX2RPDO1ListView.Items(AX2RPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX2RPDO1ListView.Items(AX2RPDO1ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub


    ''' <summary>
    ''' This is the add-row flow for the axis-2 RPDO2 list, with the same four-row limit and the
    ''' same dispose on every path.
    ''' </summary>
    Private Sub RPDO2AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles RPDO2AX2ApplyButton.Click
        Dim EditForm = New PDO_Mapping
        EditForm.M_PDOIndex.Text = 0
        EditForm.M_PDOSubIndex.Text = 0
        EditForm.M_PDOSize.Text = 0
        If AX2RPDO2ListView.Items.Count < 4 Then
            If EditForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                AX2RPDO2ListView.Items.Add("0x" + EditForm.M_PDOIndex.Text)
                AX2RPDO2ListView.Items(AX2RPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSubIndex.Text)
                AX2RPDO2ListView.Items(AX2RPDO2ListView.Items.Count - 1).SubItems.Add("0x" + EditForm.M_PDOSize.Text)
            End If
        Else
            MsgBox("Too many items already")
        End If
        EditForm.Dispose()
    End Sub
#End Region


End Class
