Imports DevExpress.Utils.DragDrop
Imports DevExpress.Utils.Filtering.Internal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraPrinting.Native

Public Class Parameters

    Dim IsDataLoaded As Boolean
    Dim m_address As Integer
    Dim m_size As Integer
    Dim m_num As Integer
    ''' <summary>
    ''' These arrays are indexed by grid row or by register offset from the table's base address.
    ''' Offsets or sizes beyond 200 raise IndexOutOfRangeException.
    ''' </summary>
    Dim aAddress(200) As Integer
    Dim aSize(200) As String
    Dim aScaler(200) As Integer
    Dim aSign(200) As String
    Dim vOutput(200) As Integer

    ''' <summary>
    ''' Gates the write-back in CellValueChanged. It stays False while the grid is being filled, so
    ''' that decoding values into the Data column does not write them back to the drive.
    ''' </summary>
    Dim EnableCellChange As Boolean = False

    Private Sub Parameters_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' KeyPreview lets Ctrl+U reach the form's KeyDown even while the grid has focus.
        Me.KeyPreview = True

        IsDataLoaded = True

    End Sub

    Public Sub LoadParametersDatabase()

        Dim rowIndex As Integer = 0

        Dim tab As DataTable

        ' Load the parameters table into the grid
        Select Case FunctionsAndVariable.Type

            Case enumForms.Generic 'Generic Parameters
                tab = SQLiteDB.Estrai_Tab("Generic", FunctionsAndVariable.DisplayMode, FunctionsAndVariable.DriveParameterType, FunctionsAndVariable.ScalingFactorType)
                SQLiteDB.Populate_Grid_New(ParametersMetroGrid, tab)
                m_num = 2
                m_address = FunctionsAndVariable.GenericAddressPar
                m_size = FunctionsAndVariable.GenericSizePar
                ParametersGroupBox.Text = "Generic Parameters"

                ' This copies the cached registers so that vOutput(j) holds the register at base
                ' address + j.
                For j = 0 To m_size - 1 : vOutput(j) = FunctionsAndVariable.Generic_Parameters(j) : Next

            Case enumForms.Axis1 'Axis 1 Parameters
                tab = SQLiteDB.Estrai_Tab("Axis1", FunctionsAndVariable.DisplayMode, FunctionsAndVariable.DriveParameterType, FunctionsAndVariable.ScalingFactorType)
                SQLiteDB.Populate_Grid_New(ParametersMetroGrid, tab)
                m_num = 3
                ParametersGroupBox.Text = "Axis #1 Parameters"
                m_address = FunctionsAndVariable.Axis1AddressPar
                m_size = FunctionsAndVariable.Axis1SizePar

                For j = 0 To m_size - 1 : vOutput(j) = FunctionsAndVariable.Axis1_Parameters(j) : Next

            Case enumForms.Axis2 'Axis 2 Parameters
                tab = SQLiteDB.Estrai_Tab("Axis2", FunctionsAndVariable.DisplayMode, FunctionsAndVariable.DriveParameterType, FunctionsAndVariable.ScalingFactorType)
                SQLiteDB.Populate_Grid_New(ParametersMetroGrid, tab)
                m_num = 3
                ParametersGroupBox.Text = "Axis #2 Parameters"
                m_address = FunctionsAndVariable.Axis2AddressPar
                m_size = FunctionsAndVariable.Axis2SizePar

                For j = 0 To m_size - 1 : vOutput(j) = FunctionsAndVariable.Axis2_Parameters(j) : Next

        End Select

        ' For each parameter row in the grid fill the arrays
        For i = 0 To m_size - 1
            rowIndex = i

            ' The table may have fewer rows than m_size registers, so the loop stops at the last
            ' grid row.
            If rowIndex = ParametersMetroGrid.Rows.Count Then Exit For

            ' Fill arrays with values as given during DB population
            aAddress(i) = ParametersMetroGrid.Rows(rowIndex).Cells(1).Value - m_address
            ' Column indices follow the designer's column order: 1 Address, 3 Data, 5 Scaler, 6
            ' Signed/Unsigned, 7 Size. Reordering or inserting columns shifts these indices.
            aSize(i) = ParametersMetroGrid.Rows(rowIndex).Cells(7).Value
            aScaler(i) = ParametersMetroGrid.Rows(rowIndex).Cells(5).Value
            aSign(i) = ParametersMetroGrid.Rows(rowIndex).Cells(6).Value

            ' Read the value coming from modbus and show it in the grid accordingly to board size, signed or unsigned
            If aSize(i) = "16Bit" Then ' We read a 16 bit variable
                Select Case aSign(i)
                    Case "Unsigned"
                        ' The value is masked to 16 bits and then divided by the scaler. For
                        ' example, raw 1500 with scaler 10 shows 150.
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = Val(vOutput(aAddress(i)) And &HFFFF) / aScaler(i)
                    Case "Signed"
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = SignedValue(Val(vOutput(aAddress(i)))) / aScaler(i)
                    Case "Hex"
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).ValueType = GetType(String)
                        ' The raw value is divided by the scaler before hex formatting, and Hex
                        ' rounds a fractional result to a whole number. The cell is switched to
                        ' String so it can hold the "0x" text.
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = "0x" & Hex((Val(vOutput(aAddress(i)))) / aScaler(i))
                End Select

            ElseIf aSize(i) = "32Bit" Then ' We read a 32 bit variable
                Select Case aSign(i)
                    Case "Unsigned"
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = (Build32(vOutput(aAddress(i)) And &HFFFF, vOutput(aAddress(i) + 1) And &HFFFF)) / aScaler(i)
                    Case "Signed"
                        Dim tmpInteger As Long
                        tmpInteger = SignedValueLong(Build32(vOutput(aAddress(i)) And &HFFFF, vOutput(aAddress(i) + 1) And &HFFFF))
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = (SignedValueLong(tmpInteger)) / aScaler(i)
                    Case "Hex"
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).ValueType = GetType(String)
                        Dim tmpInteger As Long
                        ' The low word is at the row's offset and the high word at offset+1. For
                        ' example, low 0x0001 and high 0x0002 give 0x00020001 = 131073.
                        tmpInteger = (Convert.ToInt64(vOutput(aAddress(i)) And &HFFFF) + Convert.ToInt64(vOutput(aAddress(i) + 1) And &HFFFF) * &H10000)
                        ParametersMetroGrid.Rows(rowIndex).Cells(3).Value = "0x" & Hex((tmpInteger) / aScaler(i))
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' CellValidating fires before the edited value is committed, so memValue still holds the old
    ''' Data value to restore if the input is rejected.
    ''' </summary>
    Private Sub DataGridView_BEFORE_CellValueChanged(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles ParametersMetroGrid.CellValidating
        memValue = ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value 'Saves previous value in memory
    End Sub

    ' Handles changes in the value of DataGridView cells
    Private Sub DataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ParametersMetroGrid.CellValueChanged

        ' This is filled by a two-register read and then reused as the write buffer. Index 0, or
        ' indices 0 and 1 for 32-bit rows, are overwritten before writing.
        Dim ModbusBuffer_Input
        Dim Tmp As Decimal

        Dim valueString As String

        ' This portion of code is executed only if we change the cell value and if modbus is connected
        If e.RowIndex >= 0 And IsDataLoaded = True And EnableCellChange = True Then
            If m_CONNECTED = True Then
                'Metti a video la scrittura di un parametro programmabile
                ModbusBuffer_Input = ReadRegisters(0, 2, MainForm)
                ' ReadRegisters returns Nothing when the read fails, and then nothing is written.
                If ModbusBuffer_Input Is Nothing Then Exit Sub

                ' The ?. operator yields Nothing for an empty cell, and the whitespace check below
                ' catches that case.
                valueString = ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value?.ToString().Trim()

                ' Check if the cell value is null or empty
                If String.IsNullOrWhiteSpace(valueString) Then
                    MessageBox.Show("Not a valid number, insert a numeric value", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value = memValue
                    Exit Sub
                End If

                ' Handle possible comma as a decimal separator
                valueString = valueString.Replace(",", ".")

                ' Check if the value is numeric (decimal)
                If aSign(e.RowIndex) <> "Hex" AndAlso Not Decimal.TryParse(valueString, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, Tmp) Then
                    ' By this point commas have been turned into points, so "1,5" parses as 1.5.
                    ' Hex rows skip this check because hex digits are not decimal.
                    MessageBox.Show($"Il valore '{valueString}' non è un numero valido.", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value = memValue
                    Exit Sub
                End If

                ' If aSize = 16bit
                If aSize(e.RowIndex) = "16Bit" Then
                    If aSign(e.RowIndex) <> "Hex" Then ' If the selected number type !=Hex we write to modbus the value multiplied by the scaler
                        ModbusBuffer_Input(0) = Val(valueString) * aScaler(e.RowIndex)
                    Else ' In this case we convert from string to number in base 16 and we correct the value using the scaler
                        ' Base-16 parsing accepts an optional "0x" prefix, so the displayed form
                        ' can be typed back in. Values above 7FFF come back negative; for example,
                        ' FFFF gives -1.
                        Try
                            ModbusBuffer_Input(0) = Convert.ToInt16(valueString, 16) * aScaler(e.RowIndex)
                        Catch ex As Exception
                            MessageBox.Show("Not a valid number, insert a numeric value", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value = memValue
                            Exit Sub
                        End Try
                    End If

                    If m_CONNECTED = True Then
                        Try ' Write the value to the modbus register
                            ' The cached parameter copy below is updated only when this write
                            ' returns without throwing.
                            WriteSingleRegister(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value, ModbusBuffer_Input(0), MainForm)

                            ' Update the Active Device Settings with the modified variable.
                            Select Case Type
                                Case enumForms.Generic
                                    Generic_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - GenericAddressPar) = ModbusBuffer_Input(0)
                                Case enumForms.Axis1
                                    Axis1_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis1AddressPar) = ModbusBuffer_Input(0)
                                Case enumForms.Axis2
                                    Axis2_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis2AddressPar) = ModbusBuffer_Input(0)
                            End Select

                        Catch ex As Exception 'This error is raised when we switch off the drive
                            ' This matches on the exact message text, so any other wording is only
                            ' appended to the log.
                            If ex.Message = "No Response from Modbus Slave" Then
                                MsgBox("Drive Reset")
                                Disconnect(MainForm)
                            Else
                                MainForm.ModbusTextBox.AppendText(ex.Message & System.Environment.NewLine)
                            End If
                            Exit Sub
                        End Try
                    End If
                    ' If aSize = 32Bit
                ElseIf aSize(e.RowIndex) = "32Bit" Then ' This is the case of a 2 register variable
                    Dim TmpInt As Long
                    Dim TmpInt_LowWord As Long
                    Dim TmpInt_HighWord As Long
                    ' The number typed by the user is scaled up to a raw count, and the conversion
                    ' to Long rounds it to the nearest integer, with halves going to even. For
                    ' example, 3.5 with scaler 1000 gives 3500.
                    If aSign(e.RowIndex) <> "Hex" Then
                        TmpInt = Double.Parse(valueString, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture) * aScaler(e.RowIndex) 'From the value given by the user I extract the 2 words to write at 2 different adress of our 32 bit memory register
                    Else
                        Try
                            TmpInt = Convert.ToInt64(valueString, 16) * aScaler(e.RowIndex)
                        Catch ex As Exception
                            MessageBox.Show("Not a valid number, insert a numeric value", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            ParametersMetroGrid.Rows(e.RowIndex).Cells(3).Value = memValue
                            Exit Sub
                        End Try
                    End If
                    TmpInt_LowWord = TmpInt And &HFFFF
                    ' A 32-bit raw value is split into two 16-bit words. For example, 100000 =
                    ' 0x186A0 gives low word 0x86A0 and high word 0x0001.
                    TmpInt_HighWord = (TmpInt And &HFFFF0000) >> 16

                    ' The low word goes to the row's address and the high word to address+1, which
                    ' is the same order the Hex decode uses when reading.
                    ModbusBuffer_Input(1) = TmpInt_HighWord
                    ModbusBuffer_Input(0) = TmpInt_LowWord

                    ' Writes the values to modbus registers
                    If m_CONNECTED = True Then
                        Try
                            WriteMultipleRegisters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value, ModbusBuffer_Input, MainForm)
                        Catch ex As Exception
                            If ex.Message = "No Response from Modbus Slave" Then 'This error is raised when we switch off the drive
                                MsgBox("Drive Reset")
                                Disconnect(MainForm)
                            Else
                                MainForm.ModbusTextBox.AppendText(ex.Message & System.Environment.NewLine)
                            End If
                            Exit Sub
                        End Try

                        ' The cache mirrors the register layout: the low word at the offset and
                        ' the high word at offset+1.
                        Select Case Type

                            Case enumForms.Generic
                                Generic_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - GenericAddressPar) = ModbusBuffer_Input(0)
                                Generic_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - GenericAddressPar + 1) = ModbusBuffer_Input(1)
                            Case enumForms.Axis1
                                Axis1_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis1AddressPar) = ModbusBuffer_Input(0)
                                Axis1_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis1AddressPar + 1) = ModbusBuffer_Input(1)
                            Case enumForms.Axis2
                                Axis2_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis2AddressPar) = ModbusBuffer_Input(0)
                                Axis2_Parameters(ParametersMetroGrid.Rows(e.RowIndex).Cells(1).Value - Axis2AddressPar + 1) = ModbusBuffer_Input(1)

                        End Select
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub GenericInput_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' From this form i can manually press ctrl+U to refresh Generic Parameters table
        If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U Then
            If Me.Visible = True Then
                ' The grid is redecoded after the reload, with edits disabled meanwhile.
                Dim wasEnabled As Boolean = EnableCellChange
                EnableCellChange = False
                LoadParameters()
                LoadParametersDatabase()
                EnableCellChange = wasEnabled
            End If
        End If

    End Sub

    ' Activates each time the form is shown or hidden
    Private Sub Activate_ParametersLoad(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            ' When neither connected nor offline, nothing is reloaded and EnableCellChange stays
            ' False, so edits are not written.
            If m_CONNECTED = True Or OfflineActive = True Then
                LoadParameters()

                ' LoadParametersDatabase decodes from the parameter arrays as they stand when it
                ' runs, so it comes after LoadParameters.
                LoadParametersDatabase()

                EnableCellChange = True
            End If
        Else
            EnableCellChange = False
        End If
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ' Edits are disabled before reloading so that repopulating the grid does not write values
        ' back to the drive.
        EnableCellChange = False
        LoadParameters()

        LoadParametersDatabase()
        EnableCellChange = True
    End Sub
End Class
