' Shows a device's output registers in a grid and turns raw register words into scaled readings.
' Type picks one of three register blocks (generic, axis 1 or axis 2), which sets the base
' address, the word count and the source array. Output_Load rebuilds the grid for that block and
' fills the value column once. Timer_Tick and the loop in StartRefreshTask repeat the same decode:
' they copy the words into a buffer, then read each row's address, scaler, sign and width from the
' grid and write the result back. Showing the form while connected reloads the grid and starts a
' 600 ms background loop, and hiding it cancels the loop through StopRunTask.
Imports System.Threading

Public Class DeviceOutput

    Dim IsDataLoaded As Boolean
    ''' <summary>
    ''' Base register address of the selected block; subtracting it from a row's address in column 1
    ''' gives the index into the copied buffer.
    ''' </summary>
    Dim m_address As Integer
    ''' <summary>
    ''' Number of words in the selected block, and also the number of grid rows decoded on each
    ''' pass.
    ''' </summary>
    Dim m_size As Integer
    ''' <summary>
    ''' Number of row groups to decode; every method sets it to 1, so only rows 0 to m_size - 1 are
    ''' read.
    ''' </summary>
    Dim m_num As Integer
    ''' <summary>
    ''' StartRefreshTask creates this only when it is Nothing, so repeated calls while a loop is
    ''' active start no second loop.
    ''' </summary>
    Private RefreshTaskCts As CancellationTokenSource

    ''' <summary>
    ''' Fills the grid on first load, whether or not the device is connected.
    ''' </summary>
    Private Sub DeviceOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Output_Load()
        IsDataLoaded = True
    End Sub

    ''' <summary>
    ''' Same decode as Output_Load but without rebuilding the grid, so the grid must already hold
    ''' rows for the current Type.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        Dim i As Integer
        ' Holds 101 words (indexes 0 to 100), so a block size above 101 fails in the copy loops
        ' below.
        Dim dat(100) As Integer 'Variable to be read in the Device
        m_num = 1
        Dim temp As Int64       '32-bit variable to be read in the Device

        ' A Type outside 0 to 2 matches no case: m_address and m_size keep their previous values
        ' and dat stays all zeros.
        Select Case Type

            Case 0
                m_address = GenericAddressOut
                m_size = GenericSizeOut
                For i = 0 To m_size - 1
                    dat(i) = Generic_Outputs(i)
                Next

            Case 1
                m_address = Axis1AddressOut
                m_size = Axis1SizeOut
                For i = 0 To m_size - 1
                    dat(i) = Axis1_Outputs(i)
                Next

            Case 2
                m_address = Axis2AddressOut
                m_size = Axis2SizeOut
                For i = 0 To m_size - 1
                    dat(i) = Axis2_Outputs(i)
                Next

        End Select

        ' With m_num = 1 only k = 0 runs, so n equals i and the grid must have at least m_size
        ' rows.
        For k As Integer = 0 To m_num - 1
            For i = 0 To m_size - 1
                Dim n As Integer = k * m_size + i

                ' Example: a row addressed 1005 in a block based at 1000 gives Reg = 5, so the row
                ' reads dat(5).
                Dim Reg As Integer = DeviceOutMetroGrid1.Rows(n).Cells(1).Value - m_address
                Dim DataType As String = DeviceOutMetroGrid1.Rows(n).Cells(7).Value
                ' Scaler is an Integer but the dividend is a Double, so a zero scaler yields
                ' infinity or NaN rather than an exception.
                Dim Scaler As Integer = CInt(DeviceOutMetroGrid1.Rows(n).Cells(5).Value) 'Scaler                             
                Dim Sign As String = DeviceOutMetroGrid1.Rows(n).Cells(6).Value


                ' Any data type other than "16Bit" falls through to the two-word branch below.
                If DataType = "16Bit" Then

                    If Sign = "Unsigned" Then

                        ' Masking keeps only the low 16 bits: a word held as -1 becomes 65535,
                        ' which a scaler of 100 shows as 655.35.
                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(dat(Reg) And &HFFFF) / Scaler

                    Else

                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValue(dat(Reg))) / Scaler

                    End If
                Else

                    If Sign = "Unsigned" Then

                        Try
                            ' The row's register is the low word and the next register the high
                            ' word: low 1 and high 2 give 1 + 2 * 65536 = 131073, or 13107.3 with
                            ' a scaler of 10. CLng keeps the product from overflowing Integer.
                            DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl((dat(Reg) And &HFFFF) + (CLng(dat(Reg + 1) And &HFFFF) * 65536)) / Scaler
                        Catch ex As Exception
                            ' Only an index error leaves the row loop, and the remaining rows keep
                            ' their old values. Any other exception is swallowed and the next row
                            ' is processed.
                            If TypeOf ex Is IndexOutOfRangeException Then
                                Exit For
                            End If

                        End Try
                    Else

                        Try
                            ' Unlike the unsigned branch, neither word is masked before combining,
                            ' so the sign of each Integer carries into temp before SignedValueLong
                            ' maps it to the shown value.
                            temp = Convert.ToInt64(dat(Reg)) + (Convert.ToInt64(dat(Reg + 1)) * 65536)
                            DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValueLong(temp)) / Scaler
                        Catch ex As Exception
                            If TypeOf ex Is IndexOutOfRangeException Then
                                Exit For
                            End If

                        End Try
                    End If

                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies the words off the UI thread and hands only the grid update back to it through Invoke,
    ''' once every 600 ms until cancelled.
    ''' </summary>
    Private Sub StartRefreshTask()
        If RefreshTaskCts Is Nothing Then
            RefreshTaskCts = New CancellationTokenSource()
            Dim token = RefreshTaskCts.Token
            ' These locals are captured by the task and reused on every pass, so a Type outside 0
            ' to 2 leaves the previous pass's words in dat.
            Dim dat(100) As Integer 'Variable to be read in the Device
            Dim temp As Int64       '32-bit variable to be read in the Device
            Dim i As Integer
            m_num = 1

            Task.Run(Async Function()
                         While Not token.IsCancellationRequested
                             ' While the form is visible but disconnected, the pass does nothing
                             ' and just waits for the next one.
                             If m_CONNECTED And Me.Visible Then
                                 Select Case Type

                                     Case 0
                                         m_address = GenericAddressOut
                                         m_size = GenericSizeOut
                                         For i = 0 To m_size - 1
                                             dat(i) = Generic_Outputs(i)
                                         Next

                                     Case 1
                                         m_address = Axis1AddressOut
                                         m_size = Axis1SizeOut
                                         For i = 0 To m_size - 1
                                             dat(i) = Axis1_Outputs(i)
                                         Next

                                     Case 2
                                         m_address = Axis2AddressOut
                                         m_size = Axis2SizeOut
                                         For i = 0 To m_size - 1
                                             dat(i) = Axis2_Outputs(i)
                                         Next

                                 End Select
                                 ' Invoke waits for the update to finish, so dat, m_size and
                                 ' m_address are not changed by this loop while it runs.
                                 Me.Invoke(Sub()

                                                    ' Same row decode as Output_Load; it runs on the UI
                                                    ' thread because it reads and writes grid cells.
                                                    For k As Integer = 0 To m_num - 1

                                                        For i = 0 To m_size - 1
                                                            Dim n As Integer = k * m_size + i

                                                            Dim Reg As Integer = DeviceOutMetroGrid1.Rows(n).Cells(1).Value - m_address
                                                            Dim DataType As String = DeviceOutMetroGrid1.Rows(n).Cells(7).Value
                                                            Dim Scaler As Integer = CInt(DeviceOutMetroGrid1.Rows(n).Cells(5).Value) 'Scaler                                                        
                                                            Dim Sign As String = DeviceOutMetroGrid1.Rows(n).Cells(6).Value


                                                            If DataType = "16Bit" Then

                                                                If Sign = "Unsigned" Then

                                                                    DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(dat(Reg) And &HFFFF) / Scaler

                                                                Else

                                                                    DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValue(dat(Reg))) / Scaler

                                                                End If
                                                            Else

                                                                If Sign = "Unsigned" Then

                                                                    Try
                                                                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl((dat(Reg) And &HFFFF) + (CLng(dat(Reg + 1) And &HFFFF) * 65536)) / Scaler
                                                                    Catch ex As Exception
                                                                        If TypeOf ex Is IndexOutOfRangeException Then
                                                                            Exit For
                                                                        End If

                                                                    End Try
                                                                Else

                                                                    Try
                                                                        temp = Convert.ToInt64(dat(Reg)) + (Convert.ToInt64(dat(Reg + 1)) * 65536)
                                                                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValueLong(temp)) / Scaler
                                                                    Catch ex As Exception
                                                                        If TypeOf ex Is IndexOutOfRangeException Then
                                                                            Exit For
                                                                        End If

                                                                    End Try
                                                                End If

                                                            End If
                                                        Next

                                                    Next
                                                End Sub)
                             ElseIf Me.Visible = False Then
                                 ' Posted without waiting and checked again on the UI thread, so a
                                 ' form shown again before this runs keeps its loop.
                                 Me.BeginInvoke(Sub()
                                                    If Not Me.Visible Then StopRunTask()
                                                End Sub)
                             End If

                             ' Passing the token ends the wait as soon as StopRunTask cancels,
                             ' rather than after the full delay; the cancellation surfaces as an
                             ' exception from the delay and ends the task.
                             Await Task.Delay(600, token)
                         End While
                     End Function, token)
        End If
    End Sub

    ''' <summary>
    ''' Runs on each visibility change: when shown and connected, the grid is rebuilt for the
    ''' current Type before the loop starts reading its rows; when hidden, the loop stops. Showing
    ''' the form while disconnected starts nothing.
    ''' </summary>
    Private Sub ActivateTimer() Handles Me.VisibleChanged
        If Me.Visible Then
            If m_CONNECTED Then
                Output_Load()

                StartRefreshTask()
            End If
        Else
            StopRunTask()
        End If
    End Sub

    ''' <summary>
    ''' Cancel must come before Dispose, since a disposed source can no longer be cancelled; setting
    ''' Nothing lets the next StartRefreshTask create a fresh source. With no loop running this does
    ''' nothing.
    ''' </summary>
    Public Sub StopRunTask()
        If RefreshTaskCts IsNot Nothing Then
            RefreshTaskCts.Cancel()
            RefreshTaskCts.Dispose()
            RefreshTaskCts = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the table Estrai_Tab returns for the selected block, captions the
    ''' group box, then decodes each row once. The grid must be filled before the row loop reads it,
    ''' and that loop reads rows 0 to m_size - 1, so the table needs at least that many rows.
    ''' </summary>
    Private Sub Output_Load()
        m_num = 1
        Dim i As Integer
        Dim dat(100) As Integer 'Variable to be read in the Device
        Dim temp As Int64       '32-bit variable to be read in the Device
        Dim dt As DataTable

        ' If Type is outside 0 to 2 the grid is not rebuilt, and its old rows are decoded against
        ' the previous m_address and m_size with an all-zero buffer.
        Select Case Type

            Case 0

                dt = Estrai_Tab("GenericO", DisplayMode, DriveParameterType, ScalingFactorType)
                Populate_Grid_New(DeviceOutMetroGrid1, dt)
                m_address = GenericAddressOut
                m_size = GenericSizeOut
                OutputsGroupBox.Text = "Generic Output Parameters"
                For i = 0 To m_size - 1
                    dat(i) = Generic_Outputs(i)
                Next

            Case 1

                dt = Estrai_Tab("Axis1O", DisplayMode, DriveParameterType, ScalingFactorType)
                Populate_Grid_New(DeviceOutMetroGrid1, dt)
                OutputsGroupBox.Text = "Axis #1 Parameters"
                m_address = Axis1AddressOut
                m_size = Axis1SizeOut

                For i = 0 To m_size - 1
                    dat(i) = Axis1_Outputs(i)
                Next

            Case 2

                dt = Estrai_Tab("Axis2O", DisplayMode, DriveParameterType, ScalingFactorType)
                Populate_Grid_New(DeviceOutMetroGrid1, dt)
                OutputsGroupBox.Text = "Axis #2 Parameters"
                m_address = Axis2AddressOut
                m_size = Axis2SizeOut

                For i = 0 To m_size - 1
                    dat(i) = Axis2_Outputs(i)
                Next

        End Select

        For k As Integer = 0 To m_num - 1

            For i = 0 To m_size - 1
                Dim n As Integer = k * m_size + i

                ' Columns used: 1 register address, 3 displayed value (written here), 5 scaler, 6
                ' sign, 7 width.
                Dim Reg As Integer = DeviceOutMetroGrid1.Rows(n).Cells(1).Value - m_address
                Dim DataType As String = DeviceOutMetroGrid1.Rows(n).Cells(7).Value
                Dim Scaler As Integer = CInt(DeviceOutMetroGrid1.Rows(n).Cells(5).Value) 'Scaler                                                        
                Dim Sign As String = DeviceOutMetroGrid1.Rows(n).Cells(6).Value


                If DataType = "16Bit" Then

                    If Sign = "Unsigned" Then

                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(dat(Reg) And &HFFFF) / Scaler

                    Else

                        DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValue(dat(Reg))) / Scaler

                    End If
                Else

                    ' Reg + 1 must lie within dat; a two-word row at Reg = 100 raises the index
                    ' error that stops the remaining rows.
                    If Sign = "Unsigned" Then

                        Try
                            DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl((dat(Reg) And &HFFFF) + (CLng(dat(Reg + 1) And &HFFFF) * 65536)) / Scaler
                        Catch ex As Exception
                            If TypeOf ex Is IndexOutOfRangeException Then
                                Exit For
                            End If

                        End Try
                    Else

                        Try
                            temp = Convert.ToInt64(dat(Reg)) + (Convert.ToInt64(dat(Reg + 1)) * 65536)
                            DeviceOutMetroGrid1.Rows(n).Cells(3).Value = CDbl(SignedValueLong(temp)) / Scaler
                        Catch ex As Exception
                            If TypeOf ex Is IndexOutOfRangeException Then
                                Exit For
                            End If

                        End Try
                    End If

                End If
            Next

        Next

    End Sub

End Class
