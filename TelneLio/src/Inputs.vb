''' <summary>
''' Inputs page (generic, axis 1 or axis 2), opened from the trees as GenericIn, Axis1In and Axis2In:
''' the input registers of the block Type names, with their names from Device_Parameters and their
''' values read from the drive. A value edited in the Data column is written to its register.
''' </summary>
Public Class Inputs

    ' True while the grid is filled, so that filling it writes nothing back.
    Dim Loading As Boolean

    Private Sub Inputs_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible And m_CONNECTED Then
            Loading = True
            LoadInputs()
            Dim values As Integer() = {Generic_Inputs, Axis1_Inputs, Axis2_Inputs}(Type)
            Dim first As Integer = {GenericAddressIn, Axis1AddressIn, Axis2AddressIn}(Type)
            Populate_Grid_New(InputsMetroGrid, Estrai_Tab({"GenericI", "Axis1I", "Axis2I"}(Type), DisplayMode, DriveParameterType, ScalingFactorType))
            For Each row As DataGridViewRow In InputsMetroGrid.Rows
                Dim raw As Integer = values(row.Cells(1).Value - first)
                If row.Cells(6).Value = "Unsigned" Then
                    row.Cells(3).Value = (raw And &HFFFF) / row.Cells(5).Value
                Else
                    row.Cells(3).Value = SignedValue(raw) / row.Cells(5).Value
                End If
            Next
            InputsGroupBox.Text = {"Generic Inputs", "Axis #1 Inputs", "Axis #2 Inputs"}(Type)
            Loading = False
        End If
    End Sub

    Private Sub InputsMetroGrid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles InputsMetroGrid.CellValueChanged
        If Not Loading And m_CONNECTED And e.RowIndex >= 0 And e.ColumnIndex = 3 Then
            Dim row As DataGridViewRow = InputsMetroGrid.Rows(e.RowIndex)
            WriteSingleRegister(row.Cells(1).Value, CDec(row.Cells(3).Value) * row.Cells(5).Value, MainForm)
        End If
    End Sub

End Class
