' Startup and scope set-up for the main form. On load it resets the connection and scope flags and
' sets the Password flag from Admin.txt. It also sizes the real-time charts, restores the saved
' connection settings and, if CANopen is enabled, searches for a CAN interface. Scope_Load copies
' the channel definitions from the SQLite "Scope" table into parallel arrays and fills the channel
' pickers; when connected, it reads device registers and hands off to LOAD_SCOPE_DATA.
' LOAD_SCOPE_DATA turns the trigger and channel registers into combo selections and a scaled
' trigger value, then writes the trackbar value back.
Imports System.Math
Imports TelneLio.FunctionsAndVariable
Imports EasyModbus
Imports EasyModbus.ModbusClient
Imports EasyModbus.Enums
Imports System.Threading
Imports TelneLio.FirmUpdate
Imports DevExpress.XtraGauges.Core.Model
Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal.Can
Imports MetroFramework
Imports MetroFramework.Controls
Imports TelneLio.CIA301
Imports System.Timers
Imports System.Deployment
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports System.Data.SQLite
Imports DevExpress.Utils
Imports DevExpress.Utils.DPI

Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can subscribe to the port's events.
    ''' </summary>
    Public WithEvents COM As IO.Ports.SerialPort
    Public Shared RXcanMessage As ICanMessage = Nothing
    Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ModbusTextBox.Text = "Modbus debugging informations..." & Environment.NewLine

        ConnPar.GetSerialPortNames()

        m_CONNECTED = False

        EnScope = False

        ' The path is relative, so it resolves against the current working directory.
        Dim ConfigFile As String = "Admin.txt"
        Dim lines As String = My.Computer.FileSystem.ReadAllText(ConfigFile)

        ' Whole-file, case-sensitive comparison: any extra character, such as a trailing newline,
        ' makes it False. Both branches call AdvancedParam_Unlock and differ only in the Password
        ' value set first.
        If lines = "MPCadmin" Then
            Password = True
            AdvancedParam_Unlock()
        Else
            Password = False
            AdvancedParam_Unlock()
        End If

        ConnPar.M_BaudRateComboBox.SelectedItem = "460800"

        ChartPeriod = 7.0
        ' The axis maximum is the number of timer ticks in ChartPeriod seconds; with a 100 ms
        ' interval, 7 / (100 / 1000) = 70 points.
        RealTimeValue_Chart.ChartAreas(0).AxisX.Maximum = ChartPeriod / (Timer.Interval / 1000)
        RealTimeValue_Chart2.ChartAreas(0).AxisX.Maximum = ChartPeriod / (Timer.Interval / 1000)

        ChartSettings.SamplingTime_Chart.Value = AX1_ChartDelay

        ConnPar.Read_MemoryFile()

        If ConnPar.CanOpenCheckBox.Checked = False Then

            TableLayoutPanelCANStatus.Visible = False
        Else
            Search_CANInterface()

        End If

        RealTime_Charts.SelectedIndex = 0

        ' Lets the form receive key events before the focused control does.
        Me.KeyPreview = True

    End Sub

    Public DS As New DataSet()
    Public DataTab As New DataTable
    Sub Scope_Load()
        ' Any failing step is skipped silently, so the arrays or lists may keep earlier contents
        ' if a column is missing.
        On Error Resume Next

        Scope.StartTrigger = 0

        DataTab = SQLiteDB.Ottieni_Dato("Scope", "*")

        ' The six arrays are parallel: index i in each refers to the same table row.
        ' Channel_Scaler reads whichever column ScalingFactorType names.
        Channel_Names = DataTab.AsEnumerable().Select(Function(a) a.Field(Of String)("Name").ToString()).ToArray()
        Channel_Scaler = DataTab.AsEnumerable().Select(Function(a) a.Field(Of Decimal)(ScalingFactorType)).ToArray()
        Channel_Sign = DataTab.AsEnumerable().Select(Function(a) a.Field(Of String)("Signed/Unsigned").ToString()).ToArray()
        Channel_Axis = DataTab.AsEnumerable().Select(Function(a) a.Field(Of String)("Axis").ToString()).ToArray()
        Channel_ConvFac = DataTab.AsEnumerable().Select(Function(a) a.Field(Of String)("Conversion Factor").ToString()).ToArray()
        Channel_Mode = DataTab.AsEnumerable().Select(Function(a) a.Field(Of String)("Mode").ToString()).ToArray()

        Scope_TriggerChannel.Items.Clear()
        Channel0_Value.Items.Clear()
        Channel1_Value.Items.Clear()
        Channel2_Value.Items.Clear()
        Channel3_Value.Items.Clear()
        Channel4_Value.Items.Clear()
        Channel5_Value.Items.Clear()
        Channel6_Value.Items.Clear()
        Channel7_Value.Items.Clear()

        Channel_0.Items.Clear()
        Channel_1.Items.Clear()
        Channel_2.Items.Clear()
        Channel_3.Items.Clear()
        Channel_4.Items.Clear()
        Channel_5.Items.Clear()
        Channel_6.Items.Clear()
        Channel_7.Items.Clear()

        ' The trigger list always gets every channel. In non-Password mode the eight value lists
        ' get only rows whose Mode is "User", so their positions no longer match Channel_Names
        ' indexes; LOAD_SCOPE_DATA therefore selects by name.
        For i As Integer = 0 To Channel_Names.Length - 1

            If Password = True Then
                Scope_TriggerChannel.Items.Add(Channel_Names(i))
                Channel0_Value.Items.Add(Channel_Names(i))
                Channel1_Value.Items.Add(Channel_Names(i))
                Channel2_Value.Items.Add(Channel_Names(i))
                Channel3_Value.Items.Add(Channel_Names(i))
                Channel4_Value.Items.Add(Channel_Names(i))
                Channel5_Value.Items.Add(Channel_Names(i))
                Channel6_Value.Items.Add(Channel_Names(i))
                Channel7_Value.Items.Add(Channel_Names(i))
            Else
                Scope_TriggerChannel.Items.Add(Channel_Names(i))
                If Channel_Mode(i) = "User" Then
                    Channel0_Value.Items.Add(Channel_Names(i))
                    Channel1_Value.Items.Add(Channel_Names(i))
                    Channel2_Value.Items.Add(Channel_Names(i))
                    Channel3_Value.Items.Add(Channel_Names(i))
                    Channel4_Value.Items.Add(Channel_Names(i))
                    Channel5_Value.Items.Add(Channel_Names(i))
                    Channel6_Value.Items.Add(Channel_Names(i))
                    Channel7_Value.Items.Add(Channel_Names(i))
                End If
            End If

        Next

        Scope_TriggerMode.Items.Clear()
        Scope_TriggerMode.Items.Add("    <=")
        Scope_TriggerMode.Items.Add("    >=")
        Scope_TriggerMode.Items.Add("    =")
        Scope_TriggerMode.SelectedIndex = 1

        If m_CONNECTED = True Then

            Dim x = ReadRegisters(1990, 6, Me)

            ' Equals x(3) / 1000; for example, x(3) = 500 gives 1 / (1000 / 500) = 0.5.
            Scope.mRes = (1 / (1000 / (x(3))))

            Channel0_Value.SelectedIndex = 0
            Channel1_Value.SelectedIndex = 0
            Channel2_Value.SelectedIndex = 0
            Channel3_Value.SelectedIndex = 0
            Channel4_Value.SelectedIndex = 0
            Channel5_Value.SelectedIndex = 0
            Channel6_Value.SelectedIndex = 0
            Channel7_Value.SelectedIndex = 0

            ' Str gives positive numbers a leading space, so the items are " 1" to " 8". The
            ' default selections map channel k to position k + 1.
            For i As Integer = 1 To 8
                Channel_0.Items.Add(Str(i))
                Channel_1.Items.Add(Str(i))
                Channel_2.Items.Add(Str(i))
                Channel_3.Items.Add(Str(i))
                Channel_4.Items.Add(Str(i))
                Channel_5.Items.Add(Str(i))
                Channel_6.Items.Add(Str(i))
                Channel_7.Items.Add(Str(i))
            Next

            Channel_0.SelectedIndex = 0
            Channel_1.SelectedIndex = 1
            Channel_2.SelectedIndex = 2
            Channel_3.SelectedIndex = 3
            Channel_4.SelectedIndex = 4
            Channel_5.SelectedIndex = 5
            Channel_6.SelectedIndex = 6
            Channel_7.SelectedIndex = 7

            LOAD_SCOPE_DATA()

        End If
    End Sub

    Sub LOAD_SCOPE_DATA()

        ' Errors jump to label 45, which logs the message. A normal run also falls through to that
        ' label, but then Err.GetException() is Nothing and nothing is logged.
        On Error GoTo 45

        Dim xy As Object = Nothing
        Dim trmul_Ax1, trmul_Ax2, trmul_Ax1F, trmul_Ax2F As Double

        If m_CONNECTED = True Then

            ' xy holds one configuration word per channel. The low 10 bits (mask 1023) index
            ' Channel_Names, and bits 13 to 15 (mask 57344, shifted right by 13) give the position
            ' index.
            xy = ReadRegisters(120, 8, Me)

            ' x(0) is the trigger mode, x(1) the trigger channel index, x(2) and x(3) the two
            ' halves of the 32-bit trigger value, and x(4) the delay.
            Dim x = ReadRegisters(115, 5, Me)

            Scope_TriggerDelay.Text = x(4)
            Scope_TriggerChannel.SelectedItem = Channel_Names(x(1))

            ' Only 0 maps to "<="; any other value selects ">=", so "=" is never chosen here.
            If x(0) = 0 Then
                Scope_TriggerMode.SelectedIndex = 0
            Else
                Scope_TriggerMode.SelectedIndex = 1
            End If

            Dim scal_factor As Double = Channel_Scaler(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem.ToString))
            Dim convert_fac As String = 0
            convert_fac = Channel_ConvFac(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem.ToString))

            Select Case Channel_Axis(Array.IndexOf(Channel_Names, Scope_TriggerChannel.SelectedItem.ToString))

                Case "Generic"

                    trmul_Ax1 = 1
                    trmul_Ax2 = 1
                    trmul_Ax1F = 1
                    trmul_Ax2F = 1

                Case "Axis #1"

                    If m_CONNECTED = True Then

                        Dim y = ReadRegisters(232, 12, Me)

                        ' Each multiplier is a ratio of two 32-bit values built from register
                        ' pairs. Axis #2 uses the same layout at 424 and 410.
                        trmul_Ax1 = Build32(CInt(y(0)), CInt(y(1))) / Build32(CInt(y(2)), CInt(y(3)))
                        trmul_Ax2 = Build32(CInt(y(4)), CInt(y(5))) / Build32(CInt(y(6)), CInt(y(7)))
                        trmul_Ax1F = Build32(CInt(y(8)), CInt(y(9))) / Build32(CInt(y(10)), CInt(y(11)))

                        y = ReadRegisters(218, 4, Me)

                        trmul_Ax2F = Build32(CInt(y(0)), CInt(y(1))) / Build32(CInt(y(2)), CInt(y(3)))

                    End If

                Case "Axis #2"

                    If m_CONNECTED = True Then

                        Dim y = ReadRegisters(424, 12, Me)

                        trmul_Ax1 = Build32(CInt(y(0)), CInt(y(1))) / Build32(CInt(y(2)), CInt(y(3)))
                        trmul_Ax2 = Build32(CInt(y(4)), CInt(y(5))) / Build32(CInt(y(6)), CInt(y(7)))
                        trmul_Ax1F = Build32(CInt(y(8)), CInt(y(9))) / Build32(CInt(y(10)), CInt(y(11)))

                        y = ReadRegisters(410, 4, Me)

                        trmul_Ax2F = Build32(CInt(y(0)), CInt(y(1))) / Build32(CInt(y(2)), CInt(y(3)))

                    End If

            End Select

            ' Picks which multiplier applies; Vel and Acc also scale by Scope.mRes. For example, a
            ' scaler of 0.5 with "Pos" and trmul_Ax1 = 4 gives 2. An unmatched string leaves the
            ' factor unchanged.
            Select Case convert_fac

                Case "NoConv"
                    'Do Nothing
                Case "Pos"

                    scal_factor = scal_factor * trmul_Ax1

                Case "Vel"

                    scal_factor = scal_factor * trmul_Ax2 * Scope.mRes

                Case "Acc"

                    scal_factor = scal_factor * trmul_Ax1F * Scope.mRes

                Case "P&D"

                    scal_factor = scal_factor * trmul_Ax2F

            End Select

            ' Keeps the division below from dividing by zero.
            If scal_factor = 0 Then
                scal_factor = 1
            End If

            ' The signed 32-bit raw value is divided by the factor and rounded to 2 decimals; raw
            ' 1000 with factor 2 shows 500.
            Scope_TriggerValue.Text = Math.Round(SignedValueLong(Build32(CInt(x(2)), CInt(x(3)))) / (scal_factor), 2)

            '++++++++++++++++++++++++++++++++++   PAGE 1    ++++++++++++++++++++++++++++++++++++++++++
            For Each Ctl As Control In ChannelsTableLayoutPanel.Controls
                Dim box As New MetroComboBox
                ' TabIndex tells the boxes apart. Boxes 1 to 8 are name pickers fed by bits 0 to 9
                ' of xy(TabIndex - 1), and boxes 9 to 16 are position pickers fed by bits 13 to 15
                ' of xy(TabIndex - 9). For example, a word of 16389 selects name index 5 and
                ' position index 2.
                If Ctl.GetType().FullName = "MetroFramework.Controls.MetroComboBox" Then

                    box = Ctl

                    If box.TabIndex >= 1 And box.TabIndex <= 8 Then

                        Dim g As Integer = CInt(xy(box.TabIndex - 1) And 1023)

                        box.SelectedItem = Channel_Names(g)

                    ElseIf box.TabIndex >= 9 And box.TabIndex <= 16 Then

                        Dim m = CInt((xy(box.TabIndex - 9) And 57344) >> 13)

                        box.SelectedIndex = m

                    End If

                End If
            Next

            '++++++++++++++++++++++++++++++++++  PAGE 1    ++++++++++++++++++++++++++++++++++++++++++

            xy(0) = Scope_TrackBar.Value

            ' Runs after the combos are filled from xy, so overwriting xy(0) does not affect them.
            ' Register 1990 is the start of the block Scope_Load reads.
            WriteSingleRegister(1990, xy(0), Me)

        End If
45:
        If TypeOf Err.GetException() Is Exception Then
            Dim ex As Exception = Err.GetException()
            ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
        End If
    End Sub

    Public Sub MainForm_Close(sender As Object, e As EventArgs) Handles MyBase.Closing

        ' A failing Disconnect cannot stop the form from closing.
        On Error Resume Next
        Application.ExitThread()

        Disconnect(Me)

    End Sub

    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click, ConnectionParametersToolStripMenuItem.Click

        ' Opens the connection dialog without blocking; both the button and the menu item route
        ' here.
        ConnPar.Show()

    End Sub

End Class
