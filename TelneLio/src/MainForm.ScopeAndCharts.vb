' Configures and starts a capture on the connected device's scope over Modbus registers, fetches
' the captured data, starts and stops the live charts of the two axes, and turns state codes into
' labels or LED images. SCOPE_START_Function builds eight channel words and writes them to
' register 120, then builds five trigger words and writes them to register 115, and last writes
' the sample setting to register 1995. It then sets Scope.StartTrigger to 1, which blocks any
' further start until that flag is cleared again. Scope_GetLastData_Click reads the capture, stops
' the polling loop of the current axis and opens the external viewer. The chart buttons choose the
' chart layout from the axis mode code in Axis1_Outputs(2) or Axis2_Outputs(2).
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraCharts
Imports EasyModbus
Imports Microsoft.VisualBasic.ApplicationServices
Imports TelneLio.FunctionsAndVariable
Imports System.Drawing.Drawing2D

Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Any runtime error in this routine is skipped and execution goes on at the next line, so a
    ''' failed read or conversion does not stop the later writes. Trigger value or delay text that
    ''' is not a number stops the start before anything is written.
    ''' </summary>
    Public Sub SCOPE_START_Function()
        'INIZIO SCRITTURA PARAMETRI SU CRONO

        On Error Resume Next
        '******************CODICE PER SCRIVERE I VALORI DI TRIGGER NEI REGISTRI GIUSTI***********************
        Dim Scope_Triggers As Object
        Dim Scope_Configuration As Object
        Dim Scaler As Double

        ' The whole start sequence runs only while StartTrigger is 0, so a second click does
        ' nothing until the flag is reset.
        If Scope.StartTrigger = 0 Then
            'ALZO L'EVENTO DI TRIGGER ABILITATO
            Dim CH As Object

            If m_CONNECTED = True Then
                ' This read gives an eight-word array from register 1990. Every entry is then
                ' replaced, and the array is later written to register 120.
                Scope_Configuration = ReadRegisters(1990, 8, Me)
                If DUETEnable Or WELVINIALightEnable Then
                    ' Each word is the channel selector index times 8192 plus the position of the
                    ' chosen signal in Channel_Names, masked to 16 bits. For example, selector 1
                    ' with signal 5 gives 8197. A signal not found in Channel_Names gives -1, so
                    ' with selector 0 the word becomes 65535.
                    CH = CInt(Channel_0.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel0_Value.SelectedItem)) And 65535
                    Scope_Configuration(0) = CH
                    CH = CInt(Channel_1.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel1_Value.SelectedItem)) And 65535
                    Scope_Configuration(1) = CH
                    CH = CInt(Channel_2.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel2_Value.SelectedItem)) And 65535
                    Scope_Configuration(2) = CH
                    CH = CInt(Channel_3.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel3_Value.SelectedItem)) And 65535
                    Scope_Configuration(3) = CH
                    CH = CInt(Channel_4.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel4_Value.SelectedItem)) And 65535
                    Scope_Configuration(4) = CH
                    CH = CInt(Channel_5.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel5_Value.SelectedItem)) And 65535
                    Scope_Configuration(5) = CH
                    CH = CInt(Channel_6.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel6_Value.SelectedItem)) And 65535
                    Scope_Configuration(6) = CH
                    CH = CInt(Channel_7.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel7_Value.SelectedItem)) And 65535
                    Scope_Configuration(7) = CH
                Else
                    CH = CInt(Channel_0.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel0_Value.SelectedItem)) And 65535
                    Scope_Configuration(0) = CH
                    CH = CInt(Channel_1.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel1_Value.SelectedItem)) And 65535
                    Scope_Configuration(1) = CH
                    CH = CInt(Channel_2.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel2_Value.SelectedItem)) And 65535
                    Scope_Configuration(2) = CH
                    CH = CInt(Channel_3.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel3_Value.SelectedItem)) And 65535
                    Scope_Configuration(3) = CH
                    CH = CInt(Channel_4.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel4_Value.SelectedItem)) And 65535
                    Scope_Configuration(4) = CH
                    CH = CInt(Channel_5.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel5_Value.SelectedItem)) And 65535
                    Scope_Configuration(5) = CH
                    CH = CInt(Channel_6.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel6_Value.SelectedItem)) And 65535
                    Scope_Configuration(6) = CH
                    CH = CInt(Channel_7.SelectedIndex * 8192 + Array.IndexOf(Channel_Names, Channel7_Value.SelectedItem)) And 65535
                    Scope_Configuration(7) = CH
                End If
            Else
                MsgBox("Connect a device")
                Exit Sub
            End If
            ' The dot replacement here is the same as the one used in the later conversion, so the
            ' text that passes this check is the text that gets converted.
            If Not IsNumeric(Scope_TriggerValue.Text.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)) Or Not IsNumeric(Scope_TriggerDelay.Text) Then
                MsgBox("Trigger value and delay must be numeric values")
                Exit Sub
            End If
            If m_CONNECTED = True Then WriteMultipleRegisters(120, Scope_Configuration, Me)
            If m_CONNECTED = True Then
                ' A five-word array is read back and reused as the trigger block: mode, channel,
                ' low word, high word and delay.
                Scope_Triggers = ReadRegisters(1990, 5, Me)
                Dim LowerValue As Long
                Dim HigherValue As Long
                Dim DummyLongValue As Long
                'NESSUN TRIGGER
                If Scope_TriggerChannel.SelectedIndex = 0 Then 'nessun trigger
                    Scope_Triggers(0) = 0
                    Scope_Triggers(1) = 0
                    Scaler = 1
                Else
                    Scope_Triggers(1) = Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem)
                    ' The mode is the list index plus 1, so mode 0 stays reserved for "no
                    ' trigger".
                    Scope_Triggers(0) = Scope_TriggerMode.SelectedIndex + 1
                    Scaler = CDbl(Channel_Scaler(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem)))

                    'DEFINIZIONE COFFICIENTI PER IL CALCOLO DEL VALORE SOGLIA PER IL TRIGGER
                    Dim VelocityCoeff As Double
                    Dim Variables As Object
                    Dim PosCoeff As Double
                    Dim CurrentCoeff As Double
                    Dim PDCoeff As Double
                    Dim PositionDevice As String = 0
                    ' The trigger channel's conversion kind, taken from Channel_ConvFac, chooses
                    ' which axis coefficient scales the threshold below.
                    PositionDevice = Channel_ConvFac(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem))
                    ' "Generic" uses unit coefficients. The two axis cases compute each
                    ' coefficient as a ratio of two Build32 values taken from register pairs. Any
                    ' other axis name leaves all four coefficients at 0.
                    Select Case Channel_Axis(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem))
                        Case = "Generic"
                            PosCoeff = 1
                            VelocityCoeff = 1
                            CurrentCoeff = 1
                            PDCoeff = 1
                        Case = "Axis #1"
                            ' When disconnected, the coefficients stay 0, so any conversion other
                            ' than NoConv would make Scaler 0.
                            If m_CONNECTED = True Then
                                Variables = ReadRegisters(232, 12, Me)
                                PosCoeff = Build32(Variables(0), Variables(1)) / Build32(Variables(2), Variables(3))
                                VelocityCoeff = Build32(Variables(4), Variables(5)) / Build32(Variables(6), Variables(7))
                                CurrentCoeff = Build32(Variables(8), Variables(9)) / Build32(Variables(10), Variables(11))
                                Variables = ReadRegisters(218, 4, Me)
                                PDCoeff = Build32(Variables(0), Variables(1)) / Build32(Variables(2), Variables(3))
                            Else
                                Exit Select
                            End If
                        Case = "Axis #2"
                            If m_CONNECTED = True Then
                                ' Axis #2 reads the same layout as Axis #1, but from registers 424
                                ' and 410 instead of 232 and 218.
                                Variables = ReadRegisters(424, 12, Me)
                                PosCoeff = Build32(Variables(0), Variables(1)) / Build32(Variables(2), Variables(3))
                                VelocityCoeff = Build32(Variables(4), Variables(5)) / Build32(Variables(6), Variables(7))
                                CurrentCoeff = Build32(Variables(8), Variables(9)) / Build32(Variables(10), Variables(11))
                                Variables = ReadRegisters(410, 4, Me)
                                PDCoeff = Build32(Variables(0), Variables(1)) / Build32(Variables(2), Variables(3))
                            End If
                    End Select


                    'CALCOLO DEL VALORE SOGLIA PER IL TRIGGER IN BASE AL TIPO DI COEFFICIENTE SELEZIONATO
                    Select Case PositionDevice
                        Case = "NoConv"
                        Case = "Pos"
                            Scaler = Scaler * PosCoeff
                        Case = "Vel"
                            Scaler = Scaler * VelocityCoeff * Scope.mRes
                        Case = "Acc"
                            Scaler = Scaler * CurrentCoeff * Scope.mRes
                        Case = "P&D"
                            Scaler = Scaler * PDCoeff
                    End Select
                End If
                ' Dots are turned into the culture's decimal separator, so CDec reads "1.5" as 1.5
                ' in any culture. For example, "1.5" with Scaler 1000 gives 1500.
                DummyLongValue = CLng(System.Math.Round(CDec(Scope_TriggerValue.Text.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)) * Scaler))
                ' The rounded 32-bit threshold is split into two 16-bit registers, low word first.
                ' For example, 70000 gives a low word of 4464 and a high word of 1.
                LowerValue = DummyLongValue And &HFFFFL
                HigherValue = (DummyLongValue And &HFFFF0000) >> 16
                Scope_Triggers(2) = LowerValue
                Scope_Triggers(3) = HigherValue
                Scope_Triggers(4) = CInt(Scope_TriggerDelay.Text)


                ' The five trigger words go out in one write starting at register 115.
                WriteMultipleRegisters(115, CType(Scope_Triggers, Integer()), Me)


            Else
            End If
            ' Element 0 is reused to carry the trackbar value, which is then written alone to
            ' register 1995.
            Scope_Triggers(0) = Scope_TrackBar.Value
            If m_CONNECTED = True Then
                WriteSingleRegister(1995, Scope_Triggers(0), Me)
                Scope_Triggers = ReadRegisters(1999, 1, Me)
                ' Setting the flag here is what blocks a repeat start through the check at the top
                ' of this routine.
                Scope.StartTrigger = 1
            Else
            End If
            ' The progress bar is reset to the range 0 to 256 before the capture begins.
            Scope_ProgressBar.Minimum = 0
            Scope_ProgressBar.Maximum = 256
            Scope_ProgressBar.Value = 0

        End If 'FINE SCRITURE PARAMETRI SU CRONO
    End Sub

    Private Sub Scope_Reset_Click(sender As Object, e As EventArgs) Handles Scope_Reset.Click
        'RESET DEL CANALE DI TRIGGER E RIPRISTINO VALORI AL DEFAULT
        Channel0_Value.SelectedIndex = 0
        ' Every signal and selector list goes back to its first entry, which the start routine
        ' packs as selector 0 with the first signal name.
        Channel1_Value.SelectedIndex = 0
        Channel2_Value.SelectedIndex = 0
        Channel3_Value.SelectedIndex = 0
        Channel4_Value.SelectedIndex = 0
        Channel5_Value.SelectedIndex = 0
        Channel6_Value.SelectedIndex = 0
        Channel7_Value.SelectedIndex = 0
        Channel_0.SelectedIndex = 0
        Channel_1.SelectedIndex = 0
        Channel_2.SelectedIndex = 0
        Channel_3.SelectedIndex = 0
        Channel_4.SelectedIndex = 0
        Channel_5.SelectedIndex = 0
        Channel_6.SelectedIndex = 0
        Channel_7.SelectedIndex = 0
        'RESETTARE INOLTRE TUTTI GLI ALTRI VALORI DI CONTROLLO
        Scope_TriggerDelay.Text = 0
        Scope_TriggerChannel.SelectedIndex = 0
        Scope_TriggerValue.Text = 0
    End Sub

    Private Sub Scope_GetLastData_Click(sender As Object, e As EventArgs) Handles Scope_GetLastData.Click
        ' The capture is read before the connection test. Only when connected is the axis loop
        ' stopped and the viewer opened.
        Scope.GetDataFromScope(Me)
        If m_CONNECTED = True Then
            ' Only Type 1 or 2 stops a loop. Any other value opens the viewer while both loops
            ' keep running.
            Select Case FunctionsAndVariable.Type
                Case 1 ' AxisName1
                    Axis1Loops.Stop_loop()
                Case 2 'AxisName2
                    Axis2Loops.Stop_loop()
            End Select
            ' The external viewer is started with the argument LOAD, and EnScope is then cleared.
            Process.Start("Visual_Scope.exe", "LOAD")
            FunctionsAndVariable.EnScope = False
        Else

        End If
    End Sub

    ''' <summary>
    ''' The gauge timer starts and AxisVal is set to 1 before the layout is chosen. The codes 3/-3,
    ''' 4/-4 and 1/-1 choose velocity, current and positioner charts, so the sign never changes the
    ''' layout.
    ''' </summary>
    Private Sub StartChart_Click(sender As Object, e As EventArgs) Handles StartChart.Click
        Axis1Run.Gauge_Timer.Enabled = True
        Axis1Run.AxisVal = 1
        If Axis1_Outputs(2) = 3 Then ' Velocity mode
            Call ClearChartAX1()
            Setting_ChartsAX1_VelMode()

        ElseIf Axis1_Outputs(2) = 4 Then 'Current mode
            Call ClearChartAX1()
            Setting_ChartsAX1_CurrMode()

        ElseIf Axis1_Outputs(2) = 1 Then ' Positioner mode
            Call ClearChartAX1()
            Setting_ChartsAX1_PosMode()

        ElseIf Axis1_Outputs(2) = -3 Then
            Call ClearChartAX1()
            Setting_ChartsAX1_VelMode()
        ElseIf Axis1_Outputs(2) = -4 Then
            Call ClearChartAX1()
            Setting_ChartsAX1_CurrMode()
        ElseIf Axis1_Outputs(2) = -1 Then
            Call ClearChartAX1()
            Setting_ChartsAX1_PosMode()
        End If
        Axis1Run.Chart_AxisSelection()
    End Sub

    Private Sub StopChart_ClickAX1(sender As Object, e As EventArgs) Handles StopChart.Click
        Call StopChart_FunctionAX1() 'STOP DEVICE / CHART

    End Sub


    ''' <summary>
    ''' This mirrors StartChart_Click for the second axis, using Axis2Run, AxisVal 2 and
    ''' Axis2_Outputs(2) with the same code-to-layout mapping.
    ''' </summary>
    Private Sub StartChartAX2_Click(sender As Object, e As EventArgs) Handles StartChartAX2.Click
        Axis2Run.Gauge_Timer.Enabled = True
        Axis2Run.AxisVal = 2
        If Axis2_Outputs(2) = 3 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_VelMode()

        ElseIf Axis2_Outputs(2) = 4 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_CurrMode()

        ElseIf Axis2_Outputs(2) = 1 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_PosMode()
        ElseIf Axis2_Outputs(2) = -3 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_VelMode()
        ElseIf Axis2_Outputs(2) = -4 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_CurrMode()
        ElseIf Axis2_Outputs(2) = -1 Then
            Call ClearChartAX2()
            Setting_ChartsAX2_PosMode()
        End If

        Axis2Run.Chart_AxisSelection()
    End Sub

    Private Sub StopChart_ClickAX2(sender As Object, e As EventArgs) Handles StopChartAX2.Click

        Call StopChart_FunctionAX2() 'STOP DEVICE / CHART 

    End Sub

    ''' <summary>
    ''' Maps 0, 4, 5 and 127 to state names. Every other value returns "Unknown".
    ''' </summary>
    Private Function NMT_STATE(ByVal State As Integer) As String
        Dim Stato As String = ""
        Select Case State
            Case 4
                Stato = "Stopped"
            Case 5
                Stato = "Operational"
            Case 127
                Stato = "Preoperational"
            Case 0
                Stato = "Initialization"
            Case Else
                Stato = "Unknown"
        End Select
        Return Stato
    End Function

    ''' <summary>
    ''' Maps the codes 1, 2, 3, 4 and 8 to state names. Values between these, or any others, return
    ''' "Unknown".
    ''' </summary>
    Private Function NMT_STATE_ETH(ByVal State As Integer) As String

        Dim Stato As String = ""
        Select Case State
            Case 1
                Stato = "Initialization"
            Case 3
                Stato = "Bootstrap"
            Case 2
                Stato = "Pre-Operational"
            Case 4
                Stato = "Safe-Operational"
            Case 8
                Stato = "Operational"
            Case Else
                Stato = "Unknown"
        End Select
        Return Stato
    End Function

    ''' <summary>
    ''' Lights at most one of ProfiLed0, ProfiLed1, ProfiLed2 and ProfiLed4 green and sets the rest
    ''' black. State 0 lights ProfiLed1, states 1 and 2 both light ProfiLed2, state 3 lights
    ''' ProfiLed0 and state 4 lights ProfiLed4. Any other value turns all four off.
    ''' </summary>
    Private Function STATE_Profinet(ByVal State As Integer)
        Dim Stato
        Select Case State
            Case 0
                ProfiLed0.Image = My.Resources.Led_Black
                ProfiLed1.Image = My.Resources.Led_Green
                ProfiLed2.Image = My.Resources.Led_Black
                ProfiLed4.Image = My.Resources.Led_Black
            Case 1
                ProfiLed1.Image = My.Resources.Led_Black
                ProfiLed0.Image = My.Resources.Led_Black
                ProfiLed2.Image = My.Resources.Led_Green
                ProfiLed4.Image = My.Resources.Led_Black
            Case 2
                ProfiLed2.Image = My.Resources.Led_Green
                ProfiLed0.Image = My.Resources.Led_Black
                ProfiLed1.Image = My.Resources.Led_Black
                ProfiLed4.Image = My.Resources.Led_Black
            Case 3
                ProfiLed0.Image = My.Resources.Led_Green
                ProfiLed1.Image = My.Resources.Led_Black
                ProfiLed2.Image = My.Resources.Led_Black
                ProfiLed4.Image = My.Resources.Led_Black
            Case 4
                ProfiLed4.Image = My.Resources.Led_Green
                ProfiLed0.Image = My.Resources.Led_Black
                ProfiLed1.Image = My.Resources.Led_Black
                ProfiLed2.Image = My.Resources.Led_Black
            Case Else
                ProfiLed0.Image = My.Resources.Led_Black
                ProfiLed1.Image = My.Resources.Led_Black
                ProfiLed2.Image = My.Resources.Led_Black
                ProfiLed4.Image = My.Resources.Led_Black
        End Select

        Return Stato
    End Function

End Class
