''' <summary>
''' Shows four tabbed grids of device registers, where each row holds an address in column 1 and a
''' value in column 3. Dump_LoadData fills the rows from SQLite tables chosen by the device flags.
''' The Refresh routines then read register blocks with ReadRegisters and copy them into column 3 by
''' row position, so the grids must already hold enough rows. A refresh can start from a button or
''' from Ctrl+U on the selected tab. Any later edit raises CellValueChanged, whose handlers send
''' column 3 of each selected row to its address with WriteSingleRegister, while the shared
''' OnRefersh flag keeps programmatic fills from being written back.
''' </summary>
Public Class Dump
    ''' <summary>
    ''' True while code is filling a grid, and the CellValueChanged handlers write only when it is
    ''' False. Each fill sets it first and clears it on both the normal end and the early exit after
    ''' a failed read.
    ''' </summary>
    Private OnRefersh As Boolean = False
    Private Sub Dump_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets the form see key presses before the focused grid does, which the Ctrl+U shortcut in
        ' GenericInput_KeyDown relies on.
        Me.KeyPreview = True
    End Sub


    Private Sub RefreshButton1_Click(sender As Object, e As EventArgs) Handles RefreshButton1.Click
        Refresh_1()
    End Sub

    Private Sub Refresh_1()
        OnRefersh = True
        ' Four blocks fill the 184 rows of the first grid in order: 100 general registers from
        ' address 0, then 28 each from 100, 512 and 640.
        Dim GenDumpRegister As Object = ReadRegisters(0, 100, MainForm)
        Dim AX1DumpRegister As Object = ReadRegisters(100, 28, MainForm)
        Dim STACKDumpRegister As Object = ReadRegisters(256 + 256, 28, MainForm)
        Dim ENCODERDumpRegister As Object = ReadRegisters(256 + 256 + 128, 28, MainForm)
        ' A failed read is logged and gives Nothing: the refresh ends there, leaving the grid as
        ' it was and its edits written again.
        If GenDumpRegister Is Nothing Or AX1DumpRegister Is Nothing Or STACKDumpRegister Is Nothing Or ENCODERDumpRegister Is Nothing Then OnRefersh = False : Exit Sub

        ' Rows map by position, and rows 0-99 take the general block. For row 130, axis index 30
        ' is past its 28 values, so the index exception moves it to stack index 130-128 = 2. Row
        ' 160 overflows the stack block too (index 32) and takes encoder index 160-156 = 4. The
        ' loop end of 183 is 100+28+28+28-1.
        For ii = 0 To 183
            If ii < 100 Then
                ' The mask keeps the low 16 bits, so a value of -1 shows as 65535.
                DumpMetroGrid1.Rows(ii).Cells(3).Value = GenDumpRegister(ii) And &HFFFF
            ElseIf (ii > 99) < (100 + 28) Then
                Try
                    DumpMetroGrid1.Rows(ii).Cells(3).Value = AX1DumpRegister(ii - 100) And &HFFFF

                Catch ex As Exception
                    ' Only an index-out-of-range exception moves on to the stack block. Any
                    ' other exception leaves the cell unchanged.
                    If TypeOf ex Is IndexOutOfRangeException Then
                        Try
                            DumpMetroGrid1.Rows(ii).Cells(3).Value = STACKDumpRegister(ii - (100 + 28)) And &HFFFF
                        Catch ex1 As Exception
                            If TypeOf ex1 Is IndexOutOfRangeException Then

                                ' The offset of 156 skips the 100 general, 28 axis and 28 stack
                                ' rows before the encoder block.
                                DumpMetroGrid1.Rows(ii).Cells(3).Value = ENCODERDumpRegister(ii - ((100 + 28) + 28)) And &HFFFF
                            End If
                        End Try
                    End If
                End Try

            End If
        Next

        OnRefersh = False
    End Sub

    Private Sub RefreshButton2_Click(sender As Object, e As EventArgs) Handles RefreshButton2.Click


        Refresh_2()


    End Sub

    Private Sub Refresh_2()
        OnRefersh = True
        ' The second grid has 100 general registers from 128, 92 from 228 and 50 each from 540 and
        ' 668, 292 rows in all.
        Dim GenDumpRegister As Object = ReadRegisters(128, 100, MainForm)
        Dim AX1DumpRegister As Object = ReadRegisters(228, 100 - 8, MainForm)
        Dim STACKDumpRegister As Object = ReadRegisters(256 + 256 + 28, 50, MainForm)
        Dim ENCODERDumpRegister As Object = ReadRegisters(256 + 256 + 28 + 128, 50, MainForm)
        If GenDumpRegister Is Nothing Or AX1DumpRegister Is Nothing Or STACKDumpRegister Is Nothing Or ENCODERDumpRegister Is Nothing Then OnRefersh = False : Exit Sub

        ' 100-8+199 = 291 is the last row index. Row 200 overflows the 92 axis values and lands on
        ' stack index 200-192 = 8. Row 250 overflows the stack's 50 and takes encoder index
        ' 250-242 = 8.
        For ii = 0 To 100 - 8 + 199
            If ii < 100 Then
                DumpMetroGrid2.Rows(ii).Cells(3).Value = GenDumpRegister(ii) And &HFFFF
            Else
                Try
                    DumpMetroGrid2.Rows(ii).Cells(3).Value = AX1DumpRegister(ii - 100) And &HFFFF

                Catch ex As Exception
                    If TypeOf ex Is IndexOutOfRangeException Then
                        Try
                            DumpMetroGrid2.Rows(ii).Cells(3).Value = STACKDumpRegister(ii - (100 + 92)) And &HFFFF
                        Catch ex1 As Exception
                            If TypeOf ex1 Is IndexOutOfRangeException Then
                                DumpMetroGrid2.Rows(ii).Cells(3).Value = ENCODERDumpRegister(ii - (100 + 92 + 50)) And &HFFFF
                            End If
                        End Try
                    End If
                End Try

            End If
        Next
        OnRefersh = False
    End Sub


    Private Sub RefreshButton3_Click(sender As Object, e As EventArgs) Handles RefreshButton3.Click

        Refresh_3()
    End Sub

    Private Sub Refresh_3()
        OnRefersh = True
        ' Same row layout as Refresh_2, read from addresses 320, 420, 590 and 718.
        Dim GenDumpRegister As Object = ReadRegisters(256 + 64, 100, MainForm)
        Dim AX1DumpRegister As Object = ReadRegisters(256 + 64 + 100, 100 - 8, MainForm)
        Dim STACKDumpRegister As Object = ReadRegisters(256 + 256 + 28 + 50, 50, MainForm)
        Dim ENCODERDumpRegister As Object = ReadRegisters(256 + 256 + 28 + 128 + 50, 50, MainForm)
        If GenDumpRegister Is Nothing Or AX1DumpRegister Is Nothing Or STACKDumpRegister Is Nothing Or ENCODERDumpRegister Is Nothing Then OnRefersh = False : Exit Sub

        For ii = 0 To 100 - 8 + 199
            If ii < 100 Then
                DumpMetroGrid3.Rows(ii).Cells(3).Value = GenDumpRegister(ii) And &HFFFF
            Else
                Try
                    DumpMetroGrid3.Rows(ii).Cells(3).Value = AX1DumpRegister(ii - 100) And &HFFFF

                Catch ex As Exception
                    If TypeOf ex Is IndexOutOfRangeException Then
                        Try
                            DumpMetroGrid3.Rows(ii).Cells(3).Value = STACKDumpRegister(ii - (100 + 92)) And &HFFFF
                        Catch ex1 As Exception
                            If TypeOf ex1 Is IndexOutOfRangeException Then
                                DumpMetroGrid3.Rows(ii).Cells(3).Value = ENCODERDumpRegister(ii - (100 + 92 + 50)) And &HFFFF
                            End If
                        End Try
                    End If
                End Try

            End If
        Next
        OnRefersh = False
    End Sub

    Private Sub RefreshButton4_Click(sender As Object, e As EventArgs) Handles RefreshButton4.Click

        Refresh_4()
    End Sub

    Private Sub Refresh_4()
        OnRefersh = True
        ' The fourth grid takes 14 registers from 1991 and 10 from 9980. These 24 values are
        ' placed through counters rather than by row position.
        Dim DescDumpRegister As Object = ReadRegisters(1991, 14, MainForm)
        Dim DescDumpRegister1 As Object = ReadRegisters(9980, 10, MainForm)
        If DescDumpRegister Is Nothing Or DescDumpRegister1 Is Nothing Then OnRefersh = False : Exit Sub

        Dim cnt As Integer = 0
        Dim cnt1 As Integer = 0

        ' The address in column 1 of each row picks the block. cnt and cnt1 count the values used
        ' from each block, so values are handed out in read order to the rows that match.
        For ii = 0 To 23
            If DumpMetroGrid4.Rows(ii).Cells(1).Value < 2006 Then

                ' A row whose address equals Nothing stops the loop, and this test runs only after
                ' the row has passed the below-2006 test.
                If DumpMetroGrid4.Rows(ii).Cells(1).Value = Nothing Then Exit For
                ' The value is placed in the row after the one whose address was tested.
                DumpMetroGrid4.Rows(ii + 1).Cells(3).Value = DescDumpRegister(cnt) And &HFFFF
                cnt += 1
            ElseIf 9979 < DumpMetroGrid4.Rows(ii).Cells(1).Value < 9991 Then
                DumpMetroGrid4.Rows(ii).Cells(3).Value = DescDumpRegister1(cnt1) And &HFFFF
                cnt1 += 1
            End If
        Next

        OnRefersh = False
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on every value change in the first grid. It writes column 3 of
    ''' every selected row, not only the changed cell, to the address in column 1 (ColumnIndex - 2).
    ''' The value passed is the displayed text.
    ''' </summary>
    Private Sub WriteParameter_Click(sender As Object, e As EventArgs) Handles DumpMetroGrid1.CellValueChanged

        Dim ThisRow As New DataGridViewRow
        Dim ThisCell As DataGridViewCell

        If OnRefersh = False Then

            For Each ThisRow In DumpMetroGrid1.Rows
                If ThisRow.Selected Then
                    For Each ThisCell In ThisRow.Cells
                        If ThisCell.ColumnIndex = 3 Then WriteSingleRegister(DumpMetroGrid1.Rows(ThisRow.Index).Cells(ThisCell.ColumnIndex - 2).Value, ThisCell.FormattedValue, MainForm)
                    Next
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Same write rule for the second grid. Changes made while OnRefersh is True are dropped, not
    ''' held for later.
    ''' </summary>
    Private Sub WriteParameter1_Click(sender As Object, e As EventArgs) Handles DumpMetroGrid2.CellValueChanged

        Dim ThisRow1 As New DataGridViewRow
        Dim ThisCell1 As DataGridViewCell


        If OnRefersh = False Then
            For Each ThisRow1 In DumpMetroGrid2.Rows
                If ThisRow1.Selected Then
                    For Each ThisCell1 In ThisRow1.Cells
                        If ThisCell1.ColumnIndex = 3 Then WriteSingleRegister(DumpMetroGrid2.Rows(ThisRow1.Index).Cells(ThisCell1.ColumnIndex - 2).Value, ThisCell1.FormattedValue, MainForm)
                    Next
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Same write rule for the third grid, keyed on the selected rows rather than on the changed
    ''' cell.
    ''' </summary>
    Private Sub WriteParameter2_Click(sender As Object, e As EventArgs) Handles DumpMetroGrid3.CellValueChanged


        Dim ThisRow1 As New DataGridViewRow
        Dim ThisCell1 As DataGridViewCell


        If OnRefersh = False Then
            For Each ThisRow1 In DumpMetroGrid3.Rows
                If ThisRow1.Selected Then
                    For Each ThisCell1 In ThisRow1.Cells
                        If ThisCell1.ColumnIndex = 3 Then WriteSingleRegister(DumpMetroGrid3.Rows(ThisRow1.Index).Cells(ThisCell1.ColumnIndex - 2).Value, ThisCell1.FormattedValue, MainForm)
                    Next
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Same write rule for the description grid. Here the address in column 1 comes from the
    ''' Description_Registers table.
    ''' </summary>
    Private Sub WriteParameter3_Click(sender As Object, e As DataGridViewCellEventArgs) Handles DumpMetroGrid4.CellValueChanged
        Dim ThisRow1 As New DataGridViewRow
        Dim ThisCell1 As DataGridViewCell


        If OnRefersh = False Then
            For Each ThisRow1 In DumpMetroGrid4.Rows
                If ThisRow1.Selected Then
                    For Each ThisCell1 In ThisRow1.Cells
                        If ThisCell1.ColumnIndex = 3 Then WriteSingleRegister(DumpMetroGrid4.Rows(ThisRow1.Index).Cells(ThisCell1.ColumnIndex - 2).Value, ThisCell1.FormattedValue, MainForm)
                    Next
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The flags are tested in this order, and only the first one set chooses the tables. DUET and
    ''' WELVINIALight load no Axis #2 table. With no flag set, no grid is filled.
    ''' </summary>
    Sub Dump_LoadData()
        ' Loading rows raises CellValueChanged, so the flag is set first to keep the table values
        ' from being sent to the device.
        OnRefersh = True
        If WELVINIA550Enable Then
            Dim Dump As DataTable
            Dump = SQLiteDB.Estrai_DumpTab("Generic", "Parameter")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid1, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis1", "Parameter")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid2, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis2", "Parameter")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid3, Dump)
            ' The description grid loads straight from a table name, while the other grids first
            ' go through Estrai_DumpTab.
            SQLiteDB.Populate_Grid(DumpMetroGrid4, "Description_Registers")
        ElseIf DUETEnable Then
            Dim Dump As DataTable
            Dump = SQLiteDB.Estrai_DumpTab("Generic", "Parameter Duet")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid1, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis1", "Parameter Duet")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid2, Dump)
            SQLiteDB.Populate_Grid(DumpMetroGrid4, "Description_Registers")
        ElseIf PALLETEnable Then
            Dim Dump As DataTable
            Dump = SQLiteDB.Estrai_DumpTab("Generic", "Parameter PC")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid1, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis1", "Parameter PC")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid2, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis2", "Parameter PC")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid3, Dump)
            SQLiteDB.Populate_Grid(DumpMetroGrid4, "Description_Registers")
        ElseIf WELVINIALightEnable Then
            Dim Dump As DataTable

            Dump = SQLiteDB.Estrai_DumpTab("Generic", "Parameter WELVINIALight")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid1, Dump)
            Dump = SQLiteDB.Estrai_DumpTab("Axis1", "Parameter WELVINIALight")
            SQLiteDB.Populate_Grid_New(DumpMetroGrid2, Dump)
            SQLiteDB.Populate_Grid(DumpMetroGrid4, "Description_Registers")
        End If
        OnRefersh = False

    End Sub

    Private Sub GenericInput_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+U refreshes whichever tab is selected, with tab indexes 0-3 matching Refresh_1 to
        ' Refresh_4. A hidden form ignores it.
        If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U AndAlso Me.Visible = True Then
            If DumpMetroTabPanel.SelectedIndex = 0 Then
                Refresh_1()
            ElseIf DumpMetroTabPanel.SelectedIndex = 1 Then
                Refresh_2()
            ElseIf DumpMetroTabPanel.SelectedIndex = 2 Then
                Refresh_3()
            ElseIf DumpMetroTabPanel.SelectedIndex = 3 Then
                Refresh_4()
            End If
        End If
    End Sub
End Class
