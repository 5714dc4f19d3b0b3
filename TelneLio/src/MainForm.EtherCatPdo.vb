' Shows and edits the process-data (PDO) mapping lists on the EtherCAT tab of the main form, with
' four list views per axis. When the tab page becomes visible and the Modbus RTU link is up, one
' 52-register block is read from the selected axis's parameter area and unpacked into the RPDO1,
' RPDO2, TPDO1 and TPDO2 list views. Each row shows an index, a subindex and a size in hex. The
' Apply buttons add one row at a time through a PDO_Mapping dialog and refuse a fifth row, and the
' Remove buttons drop the last row. Adding and removing only touch the list views; the next
' refresh clears them and rebuilds them from what the device returns.
Imports System.Data.SQLite
Imports System.Math

Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can

Imports EasyModbus
Imports EasyModbus.ModbusClient

Imports TelneLio.GlobalClass
Imports TelneLio.ModbusRTU
Imports TelneLio.ConfigurationVariables
Imports TelneLio.FunctionsAndVariable
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports MetroFramework.Forms
Imports MetroFramework
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.Utils.Drawing.Helpers
Imports System.Security.Policy
Imports TelneLio.ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraPrinting.BarCode.Native
Imports TelneLio.DataGridF
Imports DevExpress.Data
Imports TelneLio.ModbusTCP
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraCharts.Printing
Imports TelneLio.CANOpenMaster
Imports TelneLio.CanOpenSDO
Imports TelneLio.CAN_OPEN_IXXATComm
Imports DevExpress.XtraEditors.Filtering.Templates
Imports TelneLio.CANOpen_ProgressMessage
Imports TelneLio.ModbusRTUThread
Imports TelneLio.ModbusRTUBackgroundScan
Imports TelneLio.Verifications_Messages
Imports DuplicateIdForm
Imports TelneLio.MainForm


Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Handles VisibleChanged, so it fires both when the EtherCAT page is shown and when it is
    ''' hidden; the tests below keep only the shown case.
    ''' </summary>
    Private Sub EtherCATTab_SelectionChange(sender As Object, e As EventArgs) Handles EtherCATTabPage.VisibleChanged
        ' Both conditions must hold: hiding the page or a dropped Modbus RTU link leaves the list
        ' views exactly as they were, and no read is attempted.
        If EtherCATTabPage.Visible = True And (ModbusRTU.m_CONNECTED = True) Then

            If EtherCATTabPage.Enabled = True Then
                ' Sub-tab 0 reads the axis 1 parameter base and fills the EthAX1 lists, and
                ' sub-tab 1 does the same for axis 2; any other selected index does nothing.
                If EthercatTab.SelectedIndex = 0 Then

                    If ModbusRTU.m_CONNECTED = True Then

                        Dim dataRecived As Object
                        Dim index As Integer

                        ' Reads 52 registers starting 136 past the axis 1 parameter base. Words 6
                        ' and 7 are the RPDO1 and RPDO2 entry counts, with their entries in words
                        ' 8-15 and 16-23. Words 34 and 35 are the TPDO1 and TPDO2 counts, with
                        ' their entries in words 36-43 and 44-51. Each entry takes a pair of
                        ' words, so each block has room for four entries, which matches the
                        ' four-row limit in the Apply handlers.
                        dataRecived = FunctionsAndVariable.ReadRegisters(FunctionsAndVariable.Axis1AddressPar + 136, 52, Me)
                        ' A Nothing result means no data came back; leaving here keeps the old
                        ' rows on screen rather than clearing them.
                        If dataRecived Is Nothing Then Exit Sub

                        ' RPDO1 List View
                        EthAX1RPDO1ListView.Items.Clear()
                        ' Entry k (counting from 1) uses words 8+2(k-1) and 9+2(k-1). A count of
                        ' zero runs the loop no times and leaves the list empty after the Clear.
                        For index = 1 To dataRecived(6)
                            ' The odd word of each pair is the object index and becomes the row
                            ' text; for example, word 9 = &H6040 gives "0x6040".
                            EthAX1RPDO1ListView.Items.Add("0x" & Hex(dataRecived(9 + (index - 1) * 2)))
                            ' The even word packs the subindex into its high byte and the size
                            ' into its low byte. For example, &H2010 >> 8 gives subindex "0x20"
                            ' and &H2010 And &HFF gives size "0x10". Hex adds no leading zeros, so
                            ' a zero byte shows as "0x0".
                            EthAX1RPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(8 + (index - 1) * 2)) >> 8))
                            EthAX1RPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(8 + (index - 1) * 2)) And &HFF))
                        Next

                        ' RPDO2 List View
                        EthAX1RPDO2ListView.Items.Clear()
                        ' Same unpacking as RPDO1, using the count in word 7 and pairs starting at
                        ' word 16, so the index of entry 1 is in word 17.
                        For index = 1 To dataRecived(7)
                            EthAX1RPDO2ListView.Items.Add("0x" & Hex(dataRecived(17 + (index - 1) * 2)))
                            EthAX1RPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(16 + (index - 1) * 2)) >> 8))
                            EthAX1RPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(16 + (index - 1) * 2)) And &HFF))
                        Next

                        ' TPDO1 List View
                        EthAX1TPDO1ListView.Items.Clear()
                        ' TPDO1 uses the count in word 34 and pairs starting at word 36, with the
                        ' index again in the odd word of each pair.
                        For index = 1 To dataRecived(34)
                            EthAX1TPDO1ListView.Items.Add("0x" & Hex(dataRecived(37 + (index - 1) * 2)))
                            EthAX1TPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(36 + (index - 1) * 2)) >> 8))
                            EthAX1TPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(36 + (index - 1) * 2)) And &HFF))
                        Next

                        ' TPDO2 List View
                        EthAX1TPDO2ListView.Items.Clear()
                        ' TPDO2 uses the count in word 35 and pairs starting at word 44; its
                        ' fourth entry ends at word 51, the last of the 52 registers read.
                        For index = 1 To dataRecived(35)
                            EthAX1TPDO2ListView.Items.Add("0x" & Hex(dataRecived(45 + (index - 1) * 2)))
                            EthAX1TPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(44 + (index - 1) * 2)) >> 8))
                            EthAX1TPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(44 + (index - 1) * 2)) And &HFF))
                        Next

                    End If



                ElseIf EthercatTab.SelectedIndex = 1 Then

                    ' The axis 2 lists are filled only when AxisNo is 2; otherwise they keep
                    ' whatever rows they already held.
                    If FunctionsAndVariable.AxisNo = 2 Then

                        If ModbusRTU.m_CONNECTED = True Then

                            Dim dataRecived As Object
                            Dim index As Integer

                            ' Uses the same 52-word layout as axis 1, read from the axis 2
                            ' parameter base plus 136, so every offset below matches the axis 1
                            ' branch.
                            dataRecived = FunctionsAndVariable.ReadRegisters(FunctionsAndVariable.Axis2AddressPar + 136, 52, Me)
                            If dataRecived Is Nothing Then Exit Sub
                            ' RPDO1 List View
                            EthAX2RPDO1ListView.Items.Clear()
                            For index = 1 To dataRecived(6)
                                EthAX2RPDO1ListView.Items.Add("0x" & Hex(dataRecived(9 + (index - 1) * 2)))
                                EthAX2RPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(8 + (index - 1) * 2)) >> 8))
                                EthAX2RPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(8 + (index - 1) * 2)) And &HFF))
                            Next

                            ' RPDO2 List View
                            EthAX2RPDO2ListView.Items.Clear()
                            For index = 1 To dataRecived(7)
                                EthAX2RPDO2ListView.Items.Add("0x" & Hex(dataRecived(17 + (index - 1) * 2)))
                                EthAX2RPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(16 + (index - 1) * 2)) >> 8))
                                EthAX2RPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(16 + (index - 1) * 2)) And &HFF))
                            Next

                            ' TPDO1 List View
                            EthAX2TPDO1ListView.Items.Clear()
                            For index = 1 To dataRecived(34)
                                EthAX2TPDO1ListView.Items.Add("0x" & Hex(dataRecived(37 + (index - 1) * 2)))
                                EthAX2TPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(36 + (index - 1) * 2)) >> 8))
                                EthAX2TPDO1ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(36 + (index - 1) * 2)) And &HFF))
                            Next

                            ' TPDO2 List View
                            EthAX2TPDO2ListView.Items.Clear()
                            For index = 1 To dataRecived(35)
                                EthAX2TPDO2ListView.Items.Add("0x" & Hex(dataRecived(45 + (index - 1) * 2)))
                                EthAX2TPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(44 + (index - 1) * 2)) >> 8))
                                EthAX2TPDO2ListView.Items(index - 1).SubItems.Add("0x" & Hex((dataRecived(44 + (index - 1) * 2)) And &HFF))
                            Next


                        End If


                    End If


                End If
            End If

        End If

    End Sub


    '///////////////////////////////////////////////////////////////////////////////////////////////////
    '   COMMAND buttons
    '///////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub EthRPDO1AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles EthRPDO1AX1ApplyButton.Click

        ' Each click builds a new PDO_Mapping dialog. Its three text boxes are primed with 0,
        ' which Visual Basic converts to the text "0", so an unedited OK adds a row of "0x0"
        ' values.
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        ' The limit of four rows matches the four entry pairs each list has in the register block
        ' read on refresh. With four rows already present, the dialog is never shown and only the
        ' message appears.
        If EthAX1RPDO1ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            ' ShowDialog blocks until the dialog closes; any result other than OK leaves the list
            ' unchanged.
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                ' The typed texts are copied as they stand behind a "0x" prefix, without parsing,
                ' so the row shows exactly what was entered. The new row is always the last one,
                ' which is why Count - 1 addresses it when the subitems are added.
                EthAX1RPDO1ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX1RPDO1ListView.Items(EthAX1RPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX1RPDO1ListView.Items(EthAX1RPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            ' The dialog's texts have all been read before this point, so it can be released here.
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            ' Reached only when the list already holds four rows.
            MsgBox("Too many items already")
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the RPDO1 handler above (primed dialog, four-row limit, "0x"-prefixed texts),
    ''' applied to the axis 1 RPDO2 list.
    ''' </summary>
    Private Sub EthRPDO2AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles EthRPDO2AX1ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX1RPDO2ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX1RPDO2ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX1RPDO2ListView.Items(EthAX1RPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX1RPDO2ListView.Items(EthAX1RPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the RPDO1 handler, applied to the axis 1 TPDO1 list.
    ''' </summary>
    Private Sub EthTPDO1AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles EthTPDO1AX1ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX1TPDO1ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX1TPDO1ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX1TPDO1ListView.Items(EthAX1TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX1TPDO1ListView.Items(EthAX1TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the RPDO1 handler, applied to the axis 1 TPDO2 list.
    ''' </summary>
    Private Sub EthTPDO2AX1ApplyButton_Click(sender As Object, e As EventArgs) Handles EthTPDO2AX1ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX1TPDO2ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX1TPDO2ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX1TPDO2ListView.Items(EthAX1TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX1TPDO2ListView.Items(EthAX1TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Drops the most recently added row of the axis 1 RPDO1 list; only the list view changes.
    ''' </summary>
    Private Sub EthRPDO1AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles EthRPDO1AX1RemoveButton.Click
        ' With an empty list, Count - 1 is -1 and RemoveAt throws; On Error Resume Next swallows
        ' that, so a click on an empty list does nothing.
        On Error Resume Next
        ' Always removes the last row, so the rows leave in the reverse of the order they were
        ' added or read.
        EthAX1RPDO1ListView.Items.RemoveAt(EthAX1RPDO1ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Same remove-last-row pattern for the axis 1 RPDO2 list, with errors on an empty list
    ''' ignored.
    ''' </summary>
    Private Sub EthRPDO2AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles EthRPDO2AX1RemoveButton.Click
        On Error Resume Next
        EthAX1RPDO2ListView.Items.RemoveAt(EthAX1RPDO2ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Same remove-last-row pattern for the axis 1 TPDO1 list, with errors on an empty list
    ''' ignored.
    ''' </summary>
    Private Sub EthTPDO1AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles EthTPDO1AX1RemoveButton.Click
        On Error Resume Next
        EthAX1TPDO1ListView.Items.RemoveAt(EthAX1TPDO1ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Same remove-last-row pattern for the axis 1 TPDO2 list, with errors on an empty list
    ''' ignored.
    ''' </summary>
    Private Sub EthTPDO2AX1RemoveButton_Click(sender As Object, e As EventArgs) Handles EthTPDO2AX1RemoveButton.Click
        On Error Resume Next
        EthAX1TPDO2ListView.Items.RemoveAt(EthAX1TPDO2ListView.Items.Count - 1)

    End Sub

    '   AXIS 2 EtherCAT

    Private Sub EthRPDO1AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles EthRPDO1AX2ApplyButton.Click
        ' The axis 2 Apply handlers mirror the axis 1 ones and work on the EthAX2 list views, with
        ' the same primed dialog and four-row limit.
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX2RPDO1ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX2RPDO1ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX2RPDO1ListView.Items(EthAX2RPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX2RPDO1ListView.Items(EthAX2RPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Axis 2 RPDO2 list: rows are added only after the dialog returns OK, and never beyond four.
    ''' </summary>
    Private Sub EthRPDO2AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles EthRPDO2AX2ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX2RPDO2ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX2RPDO2ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX2RPDO2ListView.Items(EthAX2RPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX2RPDO2ListView.Items(EthAX2RPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Axis 2 TPDO1 list: rows are added only after the dialog returns OK, and never beyond four.
    ''' </summary>
    Private Sub EthTPDO1AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles EthTPDO1AX2ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX2TPDO1ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX2TPDO1ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX2TPDO1ListView.Items(EthAX2TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX2TPDO1ListView.Items(EthAX2TPDO1ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Axis 2 TPDO2 list: rows are added only after the dialog returns OK, and never beyond four.
    ''' </summary>
    Private Sub EthTPDO2AX2ApplyButton_Click(sender As Object, e As EventArgs) Handles EthTPDO2AX2ApplyButton.Click
        Dim PDO_Mapping_Entry As New PDO_Mapping

        PDO_Mapping_Entry.M_PDOIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSubIndex.Text = 0
        PDO_Mapping_Entry.M_PDOSize.Text = 0

        If EthAX2TPDO2ListView.Items.Count < 4 Then
            Dim Result As DialogResult
            Result = PDO_Mapping_Entry.ShowDialog()
            If Result = DialogResult.OK Then
                EthAX2TPDO2ListView.Items.Add("0x" & PDO_Mapping_Entry.M_PDOIndex.Text)
                EthAX2TPDO2ListView.Items(EthAX2TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSubIndex.Text)
                EthAX2TPDO2ListView.Items(EthAX2TPDO2ListView.Items.Count - 1).SubItems.Add("0x" & PDO_Mapping_Entry.M_PDOSize.Text)

            End If
            PDO_Mapping_Entry.Dispose()
            Exit Sub
        Else
            MsgBox("Too many items already")
        End If
    End Sub

    ''' <summary>
    ''' Removes the last row of the axis 2 RPDO1 list; an empty list raises an error that On Error
    ''' Resume Next ignores.
    ''' </summary>
    Private Sub EthRPDO1AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles EthRPDO1AX2RemoveButton.Click
        On Error Resume Next
        EthAX2RPDO1ListView.Items.RemoveAt(EthAX2RPDO1ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Removes the last row of the axis 2 RPDO2 list; an empty list raises an error that On Error
    ''' Resume Next ignores.
    ''' </summary>
    Private Sub EthRPDO2AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles EthRPDO2AX2RemoveButton.Click
        On Error Resume Next
        EthAX2RPDO2ListView.Items.RemoveAt(EthAX2RPDO2ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Removes the last row of the axis 2 TPDO1 list; an empty list raises an error that On Error
    ''' Resume Next ignores.
    ''' </summary>
    Private Sub EthTPDO1AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles EthTPDO1AX2RemoveButton.Click
        On Error Resume Next
        EthAX2TPDO1ListView.Items.RemoveAt(EthAX2TPDO1ListView.Items.Count - 1)

    End Sub

    ''' <summary>
    ''' Removes the last row of the axis 2 TPDO2 list; an empty list raises an error that On Error
    ''' Resume Next ignores.
    ''' </summary>
    Private Sub EthTPDO2AX2RemoveButton_Click(sender As Object, e As EventArgs) Handles EthTPDO2AX2RemoveButton.Click
        On Error Resume Next
        EthAX2TPDO2ListView.Items.RemoveAt(EthAX2TPDO2ListView.Items.Count - 1)
    End Sub


End Class
