Imports System.IO

' The tests share the program's modules (the link, the drive state), so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The live charts and the drive scope against build/DriveStandIn.exe, each on a thread of its own with
''' that thread's default MainForm connected over Modbus TCP, as a user connects it.
''' </summary>
Public Class ChartScopeTests

    ''' <summary>
    ''' Axis 1 in current mode (670 = 4): IQ 120 / target 150 (674, 676), speed 500 / demand 600 (682, 686).
    ''' Axis 2 in velocity mode (720 = 3): speed 700 / demand 800 (732, 736).
    ''' </summary>
    <Fact>
    Public Sub ChartsPlotTheDriveValuesByModeAndFollowTheirSettings()
        Run(27041, {"670=4", "674=120", "676=150", "682=500", "686=600", "720=3", "732=700", "736=800"},
            Sub(main, drive)
                Dim iq = 1.0 / TelneLio.FunctionsAndVariable.Axis1_OutputScaler(6)
                main.RealTime_Charts.SelectedIndex = 1
                main.StartChart.PerformClick()
                Pump(1500)
                With main.RealTimeValue_Chart
                    Assert.Equal("Actual IQ", .Series(0).Name)
                    Assert.True(.Series(0).Points.Count > 5)
                    Assert.Equal(120 * iq, .Series(0).Points.Last().YValues(0))
                    Assert.Equal(150 * iq, .Series(1).Points.Last().YValues(0))
                End With
                Assert.Equal(500.0, main.RealTimeValue_Chart2.Series(0).Points.Last().YValues(0))
                Dim enlarged = TelneLio.FunctionsAndVariable.MaxAX1_Chart.ChartControl1.Series(0).Points
                Assert.Equal(120 * iq, enlarged(enlarged.Count - 1).Values(0))

                ' Chart settings: a 200 ms sampling time spaces the points 0.2 s apart.
                main.ChartSettingsButton.PerformClick()
                TelneLio.FunctionsAndVariable.MyChart.SamplingTime_Chart.Value = 200
                Pump(1500)
                Dim pts = main.RealTimeValue_Chart.Series(0).Points
                Assert.Equal(0.2, pts(pts.Count - 1).XValue - pts(pts.Count - 2).XValue, 6)
                TelneLio.FunctionsAndVariable.MyChart.Hide()

                main.StopChart.PerformClick()
                Pump(300)
                Dim stopped As Integer = main.RealTimeValue_Chart.Series(0).Points.Count
                Pump(600)
                Assert.Equal(stopped, main.RealTimeValue_Chart.Series(0).Points.Count)

                main.ChartTabControl.SelectedIndex = 1
                main.StartChartAX2.PerformClick()
                Pump(1000)
                Assert.Equal("Actual Speed", main.RealTimeValue_ChartAX2.Series(0).Name)
                Assert.Equal(700.0, main.RealTimeValue_ChartAX2.Series(0).Points.Last().YValues(0))
                Assert.Equal(800.0, main.RealTimeValue_ChartAX2.Series(1).Points.Last().YValues(0))

                ' A double click enlarges the chart, with its own series names; its Start leaves axis 1 alone.
                Dim max2 = TelneLio.FunctionsAndVariable.MaxAX2_Chart
                Handler(main, "RealTimeValue_ChartAX2_Click")
                Assert.Equal("Actual Speed", max2.ChartControl1.Series(0).Name)
                Assert.Equal("Speed Demand", max2.ChartControl1.Series(1).Name)
                ' Its refresh waits the axis 2 interval between passes (no wait would flood this thread).
                Assert.Equal(main.Charts_TimerAX2.Interval, main.AX2_ChartDelay)
                max2.StartButton.PerformClick()
                Pump(500)
                Assert.Equal(stopped, main.RealTimeValue_Chart.Series(0).Points.Count)
                Assert.True(max2.ChartControl1.Series(0).Points.Count > 0)
                max2.Hide()
                main.StopChartAX2.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Signals 1 (Actual Position, registers 1/2), 4 (Actual Velocity, 4/5) and 6 (Actual Iq, 6/7) hold 1000, 250 and
    ''' -300; the conversion ratios are 1, the sample period (1993) 300 µs, so velocity is 250 / 0.3.
    ''' </summary>
    <Fact>
    Public Sub ScopeCaptureGoesToDevScopeGrfThatVisualScopeReadsBack()
        Dim ratios = {"232=1", "234=1", "236=1", "238=1", "240=1", "242=1", "218=1", "220=1"}
        Run(27042, ratios.Concat({"1993=300", "1=1000", "4=250", "6=65236", "7=65535"}).ToArray(),
            Sub(main, drive)
                main.RealTime_Charts.SelectedIndex = 2
                main.Channel0_Value.SelectedItem = "Actual Position"
                main.Channel1_Value.SelectedItem = "Actual Velocity"
                main.Channel2_Value.SelectedItem = "Actual Iq"
                main.Channel_1.SelectedIndex = 1
                main.Channel_2.SelectedIndex = 1
                main.Scope_TriggerChannel.SelectedItem = "Actual Iq"
                main.Scope_TriggerMode.SelectedIndex = 1
                main.Scope_TriggerValue.Text = "1.5"
                main.Scope_TriggerDelay.Text = "10"
                main.Scope_Start.PerformClick()
                Dim deadline = DateTime.Now.AddSeconds(20)
                While Not main.ModbusTextBox.Text.Contains("Scope Data Acquired") And DateTime.Now < deadline
                    Pump(100)
                End While

                ' Trigger: mode ">=" (2), channel 6, threshold 1.5 rounded to 2 in any culture, delay 10.
                Dim w = drive.Lines()
                Assert.Equal({"W 115 2", "W 116 6", "W 117 2", "W 118 0", "W 119 10"}, w.SkipWhile(Function(l) l <> "W 115 2").Take(5))
                Assert.Contains("W 121 8196", w)

                Dim vs = ReadWithVisualScope(Path.GetFullPath("DevSCOPE.GRF"))
                Assert.Equal(0.0003, vs.Sample_Time, 9)
                Assert.Equal(256, vs.Sampling_Point)
                Assert.Equal({"Actual Position", "Actual Velocity", "Actual Iq", "None"}, vs.Functions.Take(4))
                Assert.Equal({1, 2, 2}, vs.Channels.Take(3))
                Assert.All(vs.DataArray_1, Sub(v) Assert.Equal(1000.0, v))
                Assert.All(vs.DataArray_2, Sub(v) Assert.Equal(Math.Round(250 / 0.3, 3), v))
                Assert.All(vs.DataArray_3, Sub(v) Assert.Equal(-300.0, v))

                ' Get Last Data reads the same capture again, through the other reader.
                Dim first = File.ReadAllText("DevSCOPE.GRF")
                File.Delete("DevSCOPE.GRF")
                Try
                    main.Scope_GetLastData.PerformClick()
                Catch ex As ComponentModel.Win32Exception
                    ' No Visual_Scope.exe in the test's folder.
                End Try
                Assert.Equal(first, File.ReadAllText("DevSCOPE.GRF"))
            End Sub)
    End Sub

    ''' <summary>A trigger delay that is no number: the start says so and writes no channel or trigger register.</summary>
    <Fact>
    Public Sub ScopeStartWithADelayThatIsNoNumberWritesNothing()
        Run(27043, {},
            Sub(main, drive)
                Dim shown As New List(Of String)
                Dim boxes As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                AddHandler boxes.Tick, Sub()
                                           For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().FullName.Contains("MessageBox")).ToList()
                                               shown.Add(MessageText(f))
                                               f.Close()
                                           Next
                                       End Sub
                Try
                    main.RealTime_Charts.SelectedIndex = 2
                    main.Scope_TriggerValue.Text = "1.5"
                    main.Scope_TriggerDelay.Text = "ten"
                    Dim before = drive.Lines().Count
                    main.Scope_Start.PerformClick()
                    Pump(500)
                    Assert.Contains("Trigger value and delay must be numeric values", shown)
                    Assert.DoesNotContain(drive.Lines().Skip(before), Function(l) l.StartsWith("W ") AndAlso CInt(l.Split(" "c)(1)) >= 115 AndAlso CInt(l.Split(" "c)(1)) <= 127)
                    Assert.Equal(0, TelneLio.Scope.StartTrigger)
                Finally
                    boxes.Dispose()
                End Try
            End Sub)
    End Sub

    ' ---------------------------------------------------------------------------------------------

    ''' <summary>Starts the stand-in, then on a thread of its own shows MainForm, connects it by TCP, runs the test, disconnects.</summary>
    Private Shared Sub Run(port As Integer, presets As String(), test As Action(Of TelneLio.MainForm, StandIn))
        Dim folder = Path.Combine(Path.GetTempPath(), "TelneLio.ChartScope." & port)
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Admin.txt"), Path.Combine(folder, "Admin.txt"), True)
        ProgramDb.Use()
        Try
            Using drive As New StandIn(folder, {"--modbus", port.ToString(), "--http", "0", "--can", "0"}.Concat(presets.SelectMany(Function(p) {"--set", p})).ToArray())
                OnSta(
                    Sub()
                        Dim before = Directory.GetCurrentDirectory()
                        Directory.SetCurrentDirectory(folder)
                        Dim main As TelneLio.MainForm = TelneLio.My.MyProject.Forms.MainForm
                        Try
                            main.Show()
                            Application.DoEvents()
                            Dim conn = TelneLio.FunctionsAndVariable.ConnPar
                            conn.TCPCheckBox.Checked = True
                            conn.M_AddressIPTextBox.Text = "127.0.0.1"
                            conn.M_PortTextBox.Text = port.ToString()
                            conn.M_AddressTextBox2.Text = "1"
                            conn.M_TimeoutTextBox2.Text = "1000"
                            conn.TCPMainTimer_TextBox.Text = "100"
                            main.ConnectButton.PerformClick()
                            Assert.True(TelneLio.ModbusRTU.m_CONNECTED)
                            Pump(1000)
                            test(main, drive)
                        Finally
                            main.DisconnectButton.PerformClick()
                            main.Close()
                            Directory.SetCurrentDirectory(before)
                        End Try
                    End Sub)
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    Private Shared Sub Handler(form As Form, name As String)
        form.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Visual_Scope's reader, on a thread of its own with the number format its MainForm_Load sets.</summary>
    Private Shared Function ReadWithVisualScope(file As String) As Visual_Scope.MainForm
        Dim vs As Visual_Scope.MainForm = Nothing
        OnSta(
            Sub()
                vs = New Visual_Scope.MainForm()
                vs.Show()
                vs.Read_V2GRF(file)
                vs.Close()
            End Sub)
        Return vs
    End Function

End Class
