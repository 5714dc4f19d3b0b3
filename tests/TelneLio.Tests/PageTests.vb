Imports System.IO
Imports TelneLio
Imports TelneLio.FunctionsAndVariable

''' <summary>
''' The drive pages against build/DriveStandIn.exe, connected over Modbus TCP as a user connects: each page
''' shows what the stand-in holds, and an edit or a button is checked in the stand-in's W lines. Each test runs on a
''' thread of its own with that thread's default MainForm. A page the tree lists only in admin mode is opened with
''' the code its tree node runs (ShowFormInPanel); for the nodes behind the admin check that is the code after the
''' check, which stays in force (Password is never set).
''' </summary>
Public Class PageTests

    <Fact>
    Public Sub ParametersPagesShowTheDriveValuesAndWriteAnEditedCell()
        OnPage(26121, Nothing, {"2=48", "139=1000", "180=65436", "181=65535"},
               Sub(main, drive)
                   Type = 0
                   main.ShowFormInPanel(GenericParam, main.SplitContainer1.Panel2)
                   Assert.Equal("48", CStr(RowOf(GenericParam.ParametersMetroGrid, 2).Cells(3).Value))
                   RowOf(GenericParam.ParametersMetroGrid, 2).Cells(3).Value = "50"
                   drive.Expect("W 2 50")

                   ' Axis 1: a signed 32-bit row and a row in thousandths, with the page's own load and write code.
                   Type = 1
                   main.ShowFormInPanel(Axis1Param, main.SplitContainer1.Panel2)
                   Assert.Equal("-100", CStr(RowOf(Axis1Param.ParametersMetroGrid, 180).Cells(3).Value))
                   Assert.Equal("1", CStr(RowOf(Axis1Param.ParametersMetroGrid, 139).Cells(3).Value))
                   RowOf(Axis1Param.ParametersMetroGrid, 180).Cells(3).Value = "-300"
                   drive.Expect("W 180 65236", "W 181 65535")
                   RowOf(Axis1Param.ParametersMetroGrid, 139).Cells(3).Value = "1.25"
                   drive.Expect("W 139 1250")
               End Sub)
    End Sub

    <Fact>
    Public Sub ControlLoopsShowTheGainsWriteThemAndRunTheCurrentLoopTest()
        OnPage(26122, Nothing, {"134=120", "139=1000", "154=3392", "155=3", "211=10", "212=50", "213=25"},
               Sub(main, drive)
                   Dim loops = Open(main, "ControlLoops1", Axis1Loops)
                   Assert.Equal({"120", "200000", "1"}, {loops.CurrentLoop_Kp.Text, loops.VelocityLoop_Acceleration.Text, loops.PositionLoop_VelocityFeedForward.Text})
                   loops.CurrentLoop_Kp.Text = "130"
                   Enter(loops, "DetectValueChange", loops.CurrentLoop_Kp)
                   drive.Expect("W 134 130")
                   loops.PositionLoop_VelocityFeedForward.Text = "1.5"
                   Enter(loops, "DetectValueChange", loops.PositionLoop_VelocityFeedForward)
                   drive.Expect("W 139 1500")
                   Dim loops2 = Open(main, "ControlLoops2", Axis2Loops)
                   loops2.PositionLoop_VelocityFeedForward.Text = "2.5"
                   Enter(loops2, "DetectValueChange", loops2.PositionLoop_VelocityFeedForward)
                   drive.Expect("W 331 2500")
                   loops = Open(main, "ControlLoops1", Axis1Loops)

                   ' Tuning current mode, the gains, the enable sequence; the scope's end stops the loop.
                   loops.CurrentLoop_Start.PerformClick()
                   drive.Expect("W 128 65532", "W 134 130", "W 547 0", "W 546 1", "W 547 1", "W 546 0")
                   loops.CurrentLoop_Stop.PerformClick()
                   drive.Expect("W 548 0", "W 546 0", "W 548 1")
               End Sub)
    End Sub

    <Fact>
    Public Sub ConversionFactorsComeFromTheDiameterAndAreWritten()
        OnPage(26123, Nothing, {"148=2500"},
               Sub(main, drive)
                   Type = 1
                   main.ShowFormInPanel(Axis1ConvFactors, main.SplitContainer1.Panel2)
                   With Axis1ConvFactors
                       .MTypeMetroComboBox.SelectedItem = "Traditional"
                       .Radius.Text = "50.5"
                       .UnitPos_Selection.SelectedIndex = 4
                       ' 10000 counts a turn over pi * 0.0505 m, in hundredths.
                       Assert.Equal({"6303166", "100"}, { .PosNumNumericUpDown.Text, .PosDenNumericUpDown.Text})
                       .CalculateButton.PerformClick()
                       drive.Expect("W 232 11710", "W 233 96", "W 234 100", "W 235 0")
                       .AccNumNumericUpDown.Text = "7"
                       Enter(Axis1ConvFactors, "DetectChange", .AccNumNumericUpDown)
                       drive.Expect("W 240 7", "W 241 0")
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub RunPageShowsTheLiveValuesAndDrivesTheAxis()
        OnPage(26124, Nothing, {"148=2500", "670=4", "682=1200", "692=12345", "553=800"},
               Sub(main, drive)
                   Dim run = Open(main, "Run1", Axis1Run)
                   Assert.Equal("800", run.SpeedSetPointNumericUpDown.Text)
                   ' Shown again after another page, as a user goes back to it: its refresh loop starts at each show.
                   Open(main, "Homing1", AX1Home)
                   Open(main, "Run1", Axis1Run)
                   Assert.True(WaitFor(Function() run.MoOp_Display.Text = "Current Mode" And run.ActualPosNumericUpDown.Text = "12345", 5))
                   Assert.True(WaitFor(Function() GaugeText(run) = "2345cnt", 5))

                   run.EnableTile.PerformClick()
                   drive.Expect("W 546 0", "W 546 1")
                   run.SpeedSetPointNumericUpDown.Text = "-70000"
                   Enter(run, "DetectValueChange", run.SpeedSetPointNumericUpDown)
                   drive.Expect("W 553 61072", "W 554 65534")
                   run.ModeOfOperationsMetroComboBox.SelectedItem = "Profile_Velocity_Mode"
                   drive.Expect("W 128 3")

                   ' The gauge's window switches it to degrees: 2345 of 10000 counts is 84 degrees.
                   GaugeShowsInDegrees(run, "84°")
               End Sub)
    End Sub

    <Fact>
    Public Sub HomingPageShowsASignedOffsetWritesItAndStartsHoming()
        OnPage(26125, Nothing, {"179=1", "180=65436", "181=65535"},
               Sub(main, drive)
                   Dim home = Open(main, "Homing1", AX1Home)
                   Assert.Equal("-100", home.HOffset.Text)
                   home.HOffset.Text = "-250"
                   Enter(home, "DetectValueChange", home.HOffset)
                   drive.Expect("W 180 65286", "W 181 65535")
                   home.StartButton.PerformClick()
                   drive.Expect("W 547 0", "W 546 0", "W 128 6", "W 546 1", "W 547 1")
               End Sub)
    End Sub

    ''' <summary>
    ''' The stop-homing methods, on a page of its own: the drive's -17 is shown as its entry, -18 and 33 are written as
    ''' chosen, and 33 is kept as the axis parameter a save to file writes. A method the list does not hold is shown
    ''' as not admitted, not as the method shown before.
    ''' </summary>
    <Fact>
    Public Sub HomingPageShowsAndWritesTheStopHomingMethods()
        OnPage(26138, Nothing, {"179=65519"},
               Sub(main, drive)
                   Type = 1
                   Dim home As New Homing()
                   main.ShowFormInPanel(home, main.SplitContainer1.Panel2)
                   Assert.Equal("-17 Negative Stop Homing", CStr(home.HomeTypeSelection.SelectedItem))
                   home.HomeTypeSelection.SelectedIndex = 33
                   drive.Expect("W 179 65518")
                   Assert.Equal({"-18 Positive Stop Homing", "Positive Stop Homing"}, {CStr(home.HomeTypeSelection.SelectedItem), home.TitleTextBox.Text})
                   home.HomeTypeSelection.SelectedIndex = 28
                   drive.Expect("W 179 33")
                   Assert.Equal(33, Axis1_Parameters(51))
                   ModbusRTU.m_srv.WriteSingleRegister(179, 0)
                   home.RefreshButton.PerformClick()
                   Assert.Equal("NOT ADMITTED VALUE", CStr(home.HomeTypeSelection.SelectedItem))
               End Sub)
    End Sub

    ''' <summary>
    ''' The homing page once the drive has gone off: Start, Stop and Refresh each end on the failed read (logged); the
    ''' program goes on.
    ''' </summary>
    <Fact>
    Public Sub HomingPageTakesALostDrive()
        OnPage(26193, Nothing, {},
               Sub(main, drive)
                   Type = 1
                   Dim home As New Homing()
                   main.ShowFormInPanel(home, main.SplitContainer1.Panel2)
                   drive.Dispose()
                   home.StartButton.PerformClick()
                   home.StopButton.PerformClick()
                   home.RefreshButton.PerformClick()
                   Assert.True(ModbusRTU.m_CONNECTED)
                   Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The homing status follows the drive (702 = 8), on a page of its own, written on the page's thread by its
    ''' refresh loop.
    ''' </summary>
    <Fact>
    Public Sub HomingPageShowsTheStatusFromItsOwnThread()
        OnPage(26139, Nothing, {"702=8"},
               Sub(main, drive)
                   Type = 1
                   Dim home As New Homing()
                   Dim writers As New List(Of Integer)
                   AddHandler home.HomeStatus.TextChanged, Sub() writers.Add(Threading.Thread.CurrentThread.ManagedThreadId)
                   main.ShowFormInPanel(home, main.SplitContainer1.Panel2)
                   Assert.True(WaitFor(Function() home.HomeStatus.Text = "Homing Attained", 5))
                   Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, writers.Distinct())
               End Sub)
    End Sub

    ''' <summary>
    ''' The phasing window opened for axis 2 shows axis 2's position feedback phase (421), not axis 1's (229), and
    ''' so writes no axis 1 value into axis 2's register.
    ''' </summary>
    <Fact>
    Public Sub PhasingWindowForAxis2ShowsTheAxis2Phase()
        OnPage(26160, Nothing, {"229=100", "421=200"},
               Sub(main, drive)
                   Type = 2
                   Dim phasing As New PhasingForm()
                   main.ShowFormInPanel(phasing, main.SplitContainer1.Panel2)
                   Assert.Equal("200", phasing.PosFeedbackPhase.Text)
                   Pump(300)
                   Assert.DoesNotContain("W 421 100", drive.Lines())
               End Sub)
    End Sub

    <Fact>
    Public Sub UserParametersShowAndWriteASignedLimit()
        OnPage(26126, Nothing, {"354=2000"},
               Sub(main, drive)
                   Dim user = Open(main, "M_Param2", AX2UserParam)
                   Assert.Equal("2000", user.ErrWindowAX1.Text)
                   user.ErrWindowAX1.Text = "-5"
                   Enter(user, "DetectNumericUpDownAX1", user.ErrWindowAX1)
                   drive.Expect("W 354 65531", "W 355 65535")
               End Sub)
    End Sub

    <Fact>
    Public Sub Welvinia550InputOutputPageShowsTheFunctionsAndAppliesThem()
        OnPage(26127, Nothing, {"20=1", "129=1", "132=25"},
               Sub(main, drive)
                   main.ShowFormInPanel(WELVINIAInputOutput, main.SplitContainer1.Panel2)
                   Assert.Equal({"Input Function 1", "25"}, {CStr(WELVINIAInputOutput.DigitalIn1AX1.SelectedItem), WELVINIAInputOutput.AI1_Offset.Text})
                   WELVINIAInputOutput.InOutApplyButton.PerformClick()
                   drive.Expect("W 20 1", "W 47 0", "W 129 1", "W 321 0", "W 132 25")
                   ' Showing the page sets its analog-enable box, which writes the enable as Apply does: 1, not -1.
                   Assert.DoesNotContain("W 129 65535", drive.Lines())
               End Sub)
    End Sub

    <Fact>
    Public Sub PalletConveyorSafeZeroAndFilterWriteTheirOwnRegisters()
        OnPage(26128, "50397442", {"132=25", "324=65526"},
               Sub(main, drive)
                   main.ShowFormInPanel(PCInputOutput, main.SplitContainer1.Panel2)
                   Assert.Equal({"25", "-10"}, {PCInputOutput.AI1_Offset.Text, PCInputOutput.AI2_Offset.Text})
                   PCInputOutput.AI1_SafeZero.Text = "5"
                   Enter(PCInputOutput, "DetectValueChange", PCInputOutput.AI1_SafeZero)
                   PCInputOutput.AI2_Filter.Text = "7"
                   Enter(PCInputOutput, "DetectValueChange", PCInputOutput.AI2_Filter)
                   drive.Expect("W 131 5", "W 325 7")
               End Sub)
    End Sub

    <Fact>
    Public Sub WelviniaLightPageTakesTheOffsetTheAnalogWindowWrites()
        OnPage(26129, "67175169", {"20=1", "132=25"},
               Sub(main, drive)
                   main.ShowFormInPanel(WELVINIALightInputOutput, main.SplitContainer1.Panel2)
                   Assert.Equal({"Input Function 1", "25"}, {CStr(WELVINIALightInputOutput.IN0.SelectedItem), WELVINIALightInputOutput.AI_Offset.Text})
                   Dim offset As New An_Offset With {.A_OffsetCheck1 = 1}
                   offset.Show()
                   offset.m_OFFSET.Text = "2530"
                   offset.ApplyButton.PerformClick()
                   drive.Expect("W 132 2530")
                   Assert.Equal("2530", WELVINIALightInputOutput.AI_Offset.Text)
                   offset.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DuetInputOutputPageShowsAndWritesTheAnalogOffset()
        OnPage(26130, "33620481", {"645=0", "132=25"},
               Sub(main, drive)
                   main.ShowFormInPanel(DuetInputOutput, main.SplitContainer1.Panel2)
                   Assert.Equal("25", DuetInputOutput.AI_Offset.Text)
                   ' An emptied field writes nothing and leaves the program running.
                   DuetInputOutput.AI_Offset.Text = ""
                   Enter(DuetInputOutput, "AI_Offset_KeyDown", DuetInputOutput.AI_Offset)
                   DuetInputOutput.AI_Offset.Text = "12"
                   Enter(DuetInputOutput, "AI_Offset_KeyDown", DuetInputOutput.AI_Offset)
                   drive.Expect("W 132 12")
               End Sub)
    End Sub

    <Fact>
    Public Sub DuetStoInputOutputPageAppliesTheBrakeSettings()
        OnPage(26131, "33620481", {"645=1", "32=0", "46=0"},
               Sub(main, drive)
                   Dim sto = Global.TelneLio.My.MyProject.Forms.Input_OutputDuetSTO
                   main.ShowFormInPanel(sto, main.SplitContainer1.Panel2)
                   Assert.Equal("Manual", CStr(sto.Brake.SelectedItem))
                   sto.Brake.SelectedIndex = 1
                   sto.BrakePolarity.SelectedIndex = 1
                   sto.InOutApplyButton.PerformClick()
                   drive.Expect("W 32 1", "W 46 1")
                   sto.BrakeCheckBox.Checked = True
                   drive.Expect("W 535 4")
               End Sub)
    End Sub

    <Fact>
    Public Sub InputsPageShowsTheInputsAndWritesAnEditedOne()
        OnPage(26132, Nothing, {"552=1500"},
               Sub(main, drive)
                   Type = 1
                   main.ShowFormInPanel(Axis1In, main.SplitContainer1.Panel2)
                   ' Register 552 is the current set-point in mA, shown in A.
                   Assert.Equal("1.5", CStr(RowOf(Axis1In.InputsMetroGrid, 552).Cells(3).Value))
                   RowOf(Axis1In.InputsMetroGrid, 552).Cells(3).Value = "2.25"
                   drive.Expect("W 552 2250")
               End Sub)
    End Sub

    <Fact>
    Public Sub OutputStatusAndMotorPagesShowThePolledValues()
        OnPage(26133, Nothing, {"668=16384", "692=12345", "141=8", "144=85"},
               Sub(main, drive)
                   Dim motor = Open(main, "MotorData1", Axis1Data)
                   Assert.Equal({"8", "85"}, {motor.Poles.Text, motor.Kt.Text})
                   Type = 1
                   main.ShowFormInPanel(StatusControlAX1, main.SplitContainer1.Panel2)
                   Assert.True(WaitFor(Function() StatusControlAX1.s_Bit14_CheckBox.Checked, 5))
                   main.ShowFormInPanel(Axis1Output, main.SplitContainer1.Panel2)
                   Assert.True(WaitFor(Function() CStr(RowOf(Axis1Output.DeviceOutMetroGrid1, 692).Cells(3).Value) = "12345", 5))
               End Sub)
    End Sub

    <Fact>
    Public Sub DumpShowsEveryBlockWithItsNamesAndWritesAnEditedCell()
        OnPage(26134, Nothing, {"535=5", "1991=256"},
               Sub(main, drive)
                   main.ShowFormInPanel(MemoryReg, main.SplitContainer1.Panel2)
                   MemoryReg.DumpMetroTabPanel.SelectedIndex = 0
                   MemoryReg.RefreshButton1.PerformClick()
                   Assert.Equal({"Generic Input 23", "5"}, RowOf(MemoryReg.DumpMetroGrid1, 535).Cells.Cast(Of DataGridViewCell).Skip(2).Select(Function(c) CStr(c.Value)))
                   Assert.Equal({"Firmware Version", "1000"}, RowOf(MemoryReg.DumpMetroGrid1, 640).Cells.Cast(Of DataGridViewCell).Skip(2).Select(Function(c) CStr(c.Value)))
                   MemoryReg.DumpMetroTabPanel.SelectedIndex = 3
                   MemoryReg.RefreshButton4.PerformClick()
                   Assert.Equal("256", CStr(RowOf(MemoryReg.DumpMetroGrid4, 1991).Cells(3).Value))
                   MemoryReg.DumpMetroGrid4.ClearSelection()
                   RowOf(MemoryReg.DumpMetroGrid4, 9980).Selected = True
                   RowOf(MemoryReg.DumpMetroGrid4, 9980).Cells(3).Value = 78
                   drive.Expect("W 9980 78")
               End Sub)
    End Sub

    ''' <summary>
    ''' The drive answers after the timeout during a dump refresh: the grid keeps what it showed, and an edited cell
    ''' is written once the drive answers in time.
    ''' </summary>
    <Fact>
    Public Sub DumpRefreshOnASlowDriveKeepsTheGridAndWritesEdits()
        OnPage(26171, Nothing, {"1991=4321"},
               Sub(main, drive)
                   main.ShowFormInPanel(MemoryReg, main.SplitContainer1.Panel2)
                   MemoryReg.DumpMetroTabPanel.SelectedIndex = 3
                   ' A timeout of 0 ms: every reply comes too late.
                   Dim timeout = ModbusRTU.m_srv.ConnectionTimeout
                   ModbusRTU.m_srv.ConnectionTimeout = 0
                   MemoryReg.RefreshButton4.PerformClick()
                   MemoryReg.DumpMetroTabPanel.SelectedIndex = 0
                   MemoryReg.RefreshButton1.PerformClick()
                   ModbusRTU.m_srv.ConnectionTimeout = timeout
                   Assert.NotEqual("4321", CStr(RowOf(MemoryReg.DumpMetroGrid4, 1991).Cells(3).Value))
                   MemoryReg.DumpMetroGrid1.ClearSelection()
                   RowOf(MemoryReg.DumpMetroGrid1, 535).Selected = True
                   RowOf(MemoryReg.DumpMetroGrid1, 535).Cells(3).Value = 7
                   drive.Expect("W 535 7")
               End Sub)
    End Sub

    <Fact>
    Public Sub FaultHistoryListsTheStoredFaultsNewestLast()
        ' Slot 0 holds fault bit 2 of 14.12.24 10:30:15, the write index points at it; slot 1 was never written.
        OnPage(26135, Nothing, {"1500=4", "1502=7695", "1504=3594", "1506=6156", "1508=65535", "1564=0"},
               Sub(main, drive)
                   main.FaultHistoryButton.PerformClick()
                   Dim history = Application.OpenForms.OfType(Of Fault_History).Last()
                   Dim last = history.ListaFaults.Last()
                   Assert.Equal({"14.12.24", "10:30:15", "4", "Fault bit 2"}, {last.FaultDate, last.FaultTime, last.FaultValue, last.FaultDescription})
                   Assert.Equal("EMPTY MEMORY SLOT", history.ListaFaults.First().FaultDescription)
                   history.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureWindowShowsThePolledTemperatures()
        OnPage(26136, Nothing, {"662=3650", "716=35"},
               Sub(main, drive)
                   main.TemperatureStripMenuItem.PerformClick()
                   Dim temperature = Application.OpenForms.OfType(Of Temperature_control).Last()
                   Assert.True(WaitFor(Function() Generic_Outputs(22) = 3650 And Axis1_Outputs(48) = 35, 5))
                   ' The window's refresh, which its loop runs every poll period (from a pool thread that first builds a
                   ' MainForm of its own to read that period: too slow to wait for here).
                   temperature.GetType().GetMethod("Temperature_Timer_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(temperature, Nothing)
                   Assert.Equal({"36.5", "35"}, {temperature.DriveTemperature.Text, temperature.MotorTemperature.Text})
                   temperature.Close()
               End Sub)
    End Sub

    ' The cases below show a page of their own: a module's page shown again under another MainForm is not reloaded,
    ' and the tests above read what their pages load.

    ''' <summary>A velocity test distance above the signed 32-bit range goes out as its two words.</summary>
    <Fact>
    Public Sub VelocityLoopTestSendsADistanceAboveTheSignedRange()
        OnPage(26151, Nothing, {},
               Sub(main, drive)
                   Type = 1
                   Dim loops As New Control_Loops()
                   main.ShowFormInPanel(loops, main.SplitContainer1.Panel2)
                   loops.LoopsMetroTabControl.SelectedIndex = 1
                   loops.VelocityLoop_SetupScopeCheckBox.Checked = False
                   loops.VelocityLoop_Distance.Text = "3000000000"
                   loops.VelocityLoop_Start.PerformClick()
                   drive.Expect("W 128 65533", "W 214 24064", "W 215 45776", "W 547 1")
                   Assert.True(ModbusRTU.m_CONNECTED)
                   loops.VelocityLoop_Stop.PerformClick()
               End Sub)
    End Sub

    ''' <summary>A linear unit chosen while the diameter is 0 is refused, and computed once a diameter is entered.</summary>
    <Fact>
    Public Sub ConversionFactorsFollowADiameterEnteredAfterARefusedOne()
        OnPage(26152, Nothing, {"148=2500"},
               Sub(main, drive)
                   Type = 1
                   Dim factors As New Conversion_Factors()
                   main.ShowFormInPanel(factors, main.SplitContainer1.Panel2)
                   factors.MTypeMetroComboBox.SelectedItem = "Traditional"
                   factors.Radius.Text = "0"
                   factors.UnitPos_Selection.SelectedIndex = 4
                   Assert.Equal("Can't correctly evaluate conversion factors", factors.InfoText.Text)
                   factors.Radius.Text = "50.5"
                   Assert.Equal({"6303166", "100"}, {factors.PosNumNumericUpDown.Text, factors.PosDenNumericUpDown.Text})
               End Sub)
    End Sub

    ''' <summary>A gear ratio of 2.5 in counts goes whole, in hundredths, into the three factors and is written so.</summary>
    <Fact>
    Public Sub ConversionFactorsInCountsKeepAFractionalGearRatio()
        OnPage(26172, Nothing, {},
               Sub(main, drive)
                   Type = 1
                   Dim factors As New Conversion_Factors()
                   main.ShowFormInPanel(factors, main.SplitContainer1.Panel2)
                   factors.UnitPos_Selection.SelectedIndex = 1
                   factors.UnitVel_Selection.SelectedIndex = 1
                   factors.UnitAcc_Selection.SelectedIndex = 1
                   factors.GearRatio.Text = "2.5"
                   Assert.Equal({"100", "250", "100", "250", "100", "250"}, {factors.PosNumNumericUpDown.Text, factors.PosDenNumericUpDown.Text,
                                factors.VelNumNumericUpDown.Text, factors.VelDenNumericUpDown.Text, factors.AccNumNumericUpDown.Text, factors.AccDenNumericUpDown.Text})
                   factors.CalculateButton.PerformClick()
                   drive.Expect("W 234 250", "W 238 250", "W 242 250")
               End Sub)
    End Sub

    ''' <summary>An emptied analog offset is sent neither by Enter nor by Apply, which then writes nothing.</summary>
    <Fact>
    Public Sub Welvinia550InputOutputPageLeavesAnEmptiedOffsetUnsent()
        OnPage(26153, Nothing, {"20=1", "132=25"},
               Sub(main, drive)
                   Dim page As New Input_OutputWELVINIA()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   page.AI1_Offset.Text = ""
                   Enter(page, "DetectValueChange", page.AI1_Offset)
                   Pump(300)
                   Dim before = drive.Lines().Count
                   page.InOutApplyButton.PerformClick()
                   Pump(300)
                   Assert.DoesNotContain(drive.Lines().Skip(before), Function(l) l.StartsWith("W "))
                   page.AI1_Offset.Text = "30"
                   Enter(page, "DetectValueChange", page.AI1_Offset)
                   drive.Expect("W 132 30")
               End Sub)
    End Sub

    ''' <summary>
    ''' The WELVINIA 550 page shows both axes' analog safe zero and filter as the drive holds them, and Enter pressed
    ''' in one writes it.
    ''' </summary>
    <Fact>
    Public Sub Welvinia550InputOutputPageShowsTheSafeZeroAndFilter()
        OnPage(26140, Nothing, {"131=4", "133=9", "323=6", "325=7"},
               Sub(main, drive)
                   Dim page As New Input_OutputWELVINIA()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   Assert.Equal({"4", "9", "6", "7"}, {page.AI1_SafeZero.Text, page.AI1_Filter.Text, page.AI2_SafeZero.Text, page.AI2_Filter.Text})
                   page.AI2_Filter.Text = "8"
                   GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(page.AI2_Filter, {New KeyEventArgs(Keys.Enter)})
                   drive.Expect("W 325 8")
               End Sub)
    End Sub

    ''' <summary>The same on the WELVINIA Light page, for an emptied safe zero and offset.</summary>
    <Fact>
    Public Sub WelviniaLightInputOutputPageLeavesEmptiedFieldsUnsent()
        OnPage(26154, "67175169", {"20=1", "131=4", "132=25"},
               Sub(main, drive)
                   Dim page As New Input_Output_WELVINIALight()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   page.AI_SafeZero.Text = ""
                   Enter(page, "DetectValueChange", page.AI_SafeZero)
                   page.AI_Offset.Text = ""
                   Pump(300)
                   Dim before = drive.Lines().Count
                   page.InOutApplyButton.PerformClick()
                   Pump(300)
                   Assert.DoesNotContain(drive.Lines().Skip(before), Function(l) l.StartsWith("W "))
                   page.AI_SafeZero.Text = "6"
                   Enter(page, "DetectValueChange", page.AI_SafeZero)
                   drive.Expect("W 131 6")
               End Sub)
    End Sub

    ''' <summary>
    ''' The WELVINIA 550 page once the drive has gone off: shown again and applied, it ends on the failed read (logged)
    ''' and shows no function as unknown; the program goes on.
    ''' </summary>
    <Fact>
    Public Sub Welvinia550InputOutputPageTakesALostDrive()
        OnPage(26191, Nothing, {},
               Sub(main, drive)
                   Dim page As New Input_OutputWELVINIA()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   drive.Dispose()
                   page.Visible = False
                   page.Visible = True
                   page.InOutApplyButton.PerformClick()
                   Assert.True(ModbusRTU.m_CONNECTED)
                   Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                   Assert.DoesNotContain("Unknown I/O Function", main.ModbusTextBox.Text)
               End Sub)
    End Sub

    ''' <summary>The same on the Pallet Conveyor page.</summary>
    <Fact>
    Public Sub PalletConveyorInputOutputPageTakesALostDrive()
        OnPage(26192, "50397442", {},
               Sub(main, drive)
                   Dim page As New Input_OutputPC()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   drive.Dispose()
                   page.Visible = False
                   page.Visible = True
                   page.PCInOutApplyButton.PerformClick()
                   Assert.True(ModbusRTU.m_CONNECTED)
                   Assert.Contains("No Response from Modbus Slave", main.ModbusTextBox.Text)
                   Assert.DoesNotContain("Unknown I/O Function", main.ModbusTextBox.Text)
               End Sub)
    End Sub

    ''' <summary>Apply on the Duet STO page once the drive has gone off writes nothing and leaves the program running.</summary>
    <Fact>
    Public Sub DuetStoInputOutputPageTakesALostDrive()
        OnPage(26173, "33620481", {"645=1"},
               Sub(main, drive)
                   Dim sto As New Input_OutputDuetSTO()
                   main.ShowFormInPanel(sto, main.SplitContainer1.Panel2)
                   drive.Dispose()
                   sto.InOutApplyButton.PerformClick()
                   Assert.True(ModbusRTU.m_CONNECTED)
               End Sub)
    End Sub

    ''' <summary>
    ''' The WELVINIA Light page opened once the drive has gone off shows, and its Apply writes nothing; the program
    ''' goes on.
    ''' </summary>
    <Fact>
    Public Sub WelviniaLightInputOutputPageTakesALostDrive()
        OnPage(26174, "67175169", {},
               Sub(main, drive)
                   drive.Dispose()
                   Dim page As New Input_Output_WELVINIALight()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   Assert.True(page.Visible)
                   page.InOutApplyButton.PerformClick()
                   Assert.True(ModbusRTU.m_CONNECTED)
               End Sub)
    End Sub

    ''' <summary>The same on the Pallet Conveyor page.</summary>
    <Fact>
    Public Sub PalletConveyorInputOutputPageLeavesEmptiedFieldsUnsent()
        OnPage(26155, "50397442", {"131=4", "132=25"},
               Sub(main, drive)
                   Dim page As New Input_OutputPC()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   page.AI1_SafeZero.Text = ""
                   Enter(page, "DetectValueChange", page.AI1_SafeZero)
                   page.AI1_Offset.Text = ""
                   Pump(300)
                   Dim before = drive.Lines().Count
                   page.PCInOutApplyButton.PerformClick()
                   Pump(300)
                   Assert.DoesNotContain(drive.Lines().Skip(before), Function(l) l.StartsWith("W "))
                   page.AI1_SafeZero.Text = "5"
                   Enter(page, "DetectValueChange", page.AI1_SafeZero)
                   drive.Expect("W 131 5")
               End Sub)
    End Sub

    ''' <summary>
    ''' The Pallet Conveyor page shows the safe zero and filter as the drive holds them, and Apply writes the
    ''' function chosen for axis 2's second photo eye (register 29).
    ''' </summary>
    <Fact>
    Public Sub PalletConveyorInputOutputPageShowsTheSafeZeroAndFilterAndAppliesEveryFunction()
        OnPage(26141, "50397442", {"131=4", "133=9", "323=6", "325=7"},
               Sub(main, drive)
                   Dim page As New Input_OutputPC()
                   main.ShowFormInPanel(page, main.SplitContainer1.Panel2)
                   Assert.Equal({"4", "9", "6", "7"}, {page.AI1_SafeZero.Text, page.AI1_Filter.Text, page.AI2_SafeZero.Text, page.AI2_Filter.Text})
                   page.PhotoEye2AX2.SelectedItem = "Input Function 1"
                   page.PCInOutApplyButton.PerformClick()
                   drive.Expect("W 28 0", "W 29 1")
               End Sub)
    End Sub

    ''' <summary>Two registers, low word first, make one 32-bit value; its sign is the high word's top bit.</summary>
    <Fact>
    Public Sub TwoWordsJoinIntoOneSignedValue()
        Assert.Equal(200000L, Build32(3392, 3))
        Assert.Equal(-100L, SignedValueLong(Build32(65436, 65535)))
        Assert.Equal(2147483647L, SignedValueLong(Build32(65535, 32767)))
        Assert.Equal(-2147483648L, SignedValueLong(Build32(0, 32768)))
        Assert.Equal({32767, -32768, -1}, {SignedValue(32767), SignedValue(32768), SignedValue(65535)})
    End Sub

    ''' <summary>
    ''' Axis 2's Run page: a speed of 30 or more reads as running, a jog pulses the axis 2 enable (596), and Enter
    ''' in a field once the drive has gone off writes nothing and leaves the program running.
    ''' </summary>
    <Fact>
    Public Sub Axis2RunPageShowsRunningJogsAndTakesALostDrive()
        OnPage(26151, Nothing, {"732=500"},
               Sub(main, drive)
                   Dim run = Open(main, "Run2", Axis2Run)
                   Assert.True(WaitFor(Function() run.StatusLabel.Text = "Servo2 is running", 5))
                   run.EnJogCheckBox.Checked = True
                   run.JogNumericUpDown.Text = "100"
                   Dim press As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
                   Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   run.GetType().GetMethod("PositiveJogTile_Click", flags).Invoke(run, {run.PositiveJogTile, press})
                   drive.Expect("W 596 0", "W 596 1")
                   run.GetType().GetMethod("PositiveJogTile_NotClick", flags).Invoke(run, {run.PositiveJogTile, press})
                   drive.Expect("W 596 0")

                   drive.Dispose()
                   run.SpeedSetPointNumericUpDown.Text = "10"
                   Enter(run, "DetectValueChange", run.SpeedSetPointNumericUpDown)
               End Sub)
    End Sub

    ''' <summary>
    ''' Axis 2's gauge turns with axis 2's encoder lines (340), not axis 1's (148, 1000 lines): 12345 of 10000 counts
    ''' is 2345, or 84 degrees.
    ''' </summary>
    <Fact>
    Public Sub Axis2RunPageGaugeTurnsWithTheAxis2Resolution()
        OnPage(26137, Nothing, {"340=2500", "742=12345"},
               Sub(main, drive)
                   Type = 2
                   Dim run As New Run With {.AxisVal = 2}
                   main.ShowFormInPanel(run, main.SplitContainer1.Panel2)
                   Assert.True(WaitFor(Function() GaugeText(run) = "2345cnt", 5))
                   GaugeShowsInDegrees(run, "84°")
               End Sub)
    End Sub

    ''' <summary>
    ''' Axis 2's Run page in offline mode shows axis 2's profile (acceleration 346), not axis 1's (154), from the
    ''' parameters the program holds.
    ''' </summary>
    <Fact>
    Public Sub Axis2RunPageOfflineShowsTheAxis2Profile()
        OnPage(26142, Nothing, {"154=100", "346=200"},
               Sub(main, drive)
                   main.DisconnectButton.PerformClick()
                   ' What the offline reader sets once it has read a file's parameters.
                   OfflineActive = True
                   Try
                       Type = 2
                       Dim run As New Run()
                       main.ShowFormInPanel(run, main.SplitContainer1.Panel2)
                       Assert.Equal("200", run.AccelerationNumericUpDown.Text)
                   Finally
                       OfflineActive = False
                   End Try
               End Sub)
    End Sub

    ''' <summary>Ctrl+U on a parameters page shows what the drive holds now, not what the page showed before.</summary>
    <Fact>
    Public Sub ParametersPageRefreshShowsTheDriveValuesAgain()
        OnPage(26152, Nothing, {"325=48"},
               Sub(main, drive)
                   Type = 2
                   main.ShowFormInPanel(Axis2Param, main.SplitContainer1.Panel2)
                   Assert.Equal("48", CStr(RowOf(Axis2Param.ParametersMetroGrid, 325).Cells(3).Value))
                   ' Another master changes the register behind the program's back.
                   ModbusRTU.m_srv.WriteSingleRegister(325, 60)
                   Axis2Param.GetType().GetMethod("GenericInput_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Axis2Param, {Axis2Param, New KeyEventArgs(Keys.Control Or Keys.U)})
                   Assert.Equal("60", CStr(RowOf(Axis2Param.ParametersMetroGrid, 325).Cells(3).Value))
               End Sub)
    End Sub

    ''' <summary>
    ''' Modbus TCP connect with a blank timeout, or a port that is no number on the first connect, stays
    ''' unconnected; a blank poll interval leaves the timer its interval. The identity words are shown whole.
    ''' </summary>
    <Fact>
    Public Sub ModbusTcpConnectTakesUnusableFieldsAndShowsWholeIdentityWords()
        OnPage(26153, Nothing, {"641=274", "642=40000", "647=300"},
               Sub(main, drive)
                   main.DisconnectButton.PerformClick()
                   Dim timeout = ConnPar.M_TimeoutTextBox2.Text
                   Try
                       ConnPar.M_TimeoutTextBox2.Text = ""
                       main.ConnectButton.PerformClick()
                       Assert.False(ModbusRTU.m_CONNECTED)
                       ConnPar.M_TimeoutTextBox2.Text = timeout

                       ' No client yet, as at the program's start.
                       ModbusRTU.m_srv = Nothing
                       ConnPar.M_PortTextBox.Text = "x"
                       main.ConnectButton.PerformClick()
                       Assert.False(ModbusRTU.m_CONNECTED)

                       ConnPar.M_PortTextBox.Text = "26153"
                       ConnPar.TCPMainTimer_TextBox.Text = ""
                       main.ConnectButton.PerformClick()
                       Assert.True(ModbusRTU.m_CONNECTED)
                       Assert.True(main.WELVINIA550TreeView.Visible)
                       Assert.Equal(100, main.Timer.Interval)
                       Assert.Equal({"2621440274", "300"}, {m_Details.VendorIDTextBox.Text, m_Details.SerialNoTextBox.Text})
                   Finally
                       ConnPar.M_TimeoutTextBox2.Text = timeout
                   End Try
               End Sub)
    End Sub

    ''' <summary>A negative value in a one-register user parameter is left unwritten; the next value goes through.</summary>
    <Fact>
    Public Sub UserParametersLeaveANegativeOneRegisterValueUnwritten()
        OnPage(26154, Nothing, {},
               Sub(main, drive)
                   Dim user = Open(main, "M_Param2", AX2UserParam)
                   user.I2TTimeAX1.Text = "-5"
                   Enter(user, "DetectNumericUpDownAX1", user.I2TTimeAX1)
                   user.I2TTimeAX1.Text = "7"
                   Enter(user, "DetectNumericUpDownAX1", user.I2TTimeAX1)
                   drive.Expect("W 337 7")
                   Assert.DoesNotContain(drive.Lines(), Function(l) l.StartsWith("W 337 ") And l <> "W 337 7")
               End Sub)
    End Sub

    ' ---------------------------------------------------------------------------------------------

    ''' <summary>Selects the tree node, as a click does, and returns the page it shows.</summary>
    Private Shared Function Open(Of T As Form)(main As MainForm, node As String, page As T) As T
        main.WELVINIA550TreeView.SelectedNode = main.WELVINIA550TreeView.Nodes.Find(node, True)(0)
        Assert.True(page.Visible)
        Return page
    End Function

    ''' <summary>The text on the Run page's position gauge (a private field of the page).</summary>
    Private Shared Function GaugeText(run As Run) As String
        Return run.GetType().GetProperty("POSLabelComponent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(run).Text
    End Function

    ''' <summary>The gauge's window switches the gauge to degrees, where it must show degrees; then back to counts.</summary>
    Private Shared Sub GaugeShowsInDegrees(run As Run, degrees As String)
        run.GetType().GetMethod("GaugeControl1_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(run, {run, EventArgs.Empty})
        Dim setup = Application.OpenForms.OfType(Of MechanicalPosSetup).Last()
        setup.POSComboBox.SelectedIndex = 1
        Assert.True(WaitFor(Function() GaugeText(run) = degrees, 5))
        setup.POSComboBox.SelectedIndex = 0
        setup.Close()
    End Sub

    Private Shared Function RowOf(grid As DataGridView, address As Integer) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = CStr(address))
    End Function

    ''' <summary>The page's own Enter-key handler, as a user pressing Enter in the field runs it.</summary>
    Private Shared Sub Enter(page As Form, handler As String, field As Control)
        page.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(page, {field, New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' On a thread of its own, in a folder of its own: a stand-in (product code and presets), MainForm shown and
    ''' connected over Modbus TCP, the test, then disconnect.
    ''' </summary>
    Private Shared Sub OnPage(port As Integer, product As String, presets As String(), test As Action(Of MainForm, Drive))
        Dim folder = Path.Combine(Path.GetTempPath(), "TelneLio.Pages." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Admin.txt"), Path.Combine(folder, "Admin.txt"))
        ProgramDb.Use()
        Dim args As New List(Of String) From {"--http", "0", "--can", "0", "--modbus", CStr(port)}
        If product IsNot Nothing Then args.AddRange({"--product", product})
        For Each p In presets
            args.AddRange({"--set", p})
        Next
        Try
            OnSta(
                Sub()
                    Dim before = Directory.GetCurrentDirectory()
                    Directory.SetCurrentDirectory(folder)
                    Dim boxes As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                    AddHandler boxes.Tick, Sub()
                                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().FullName.Contains("MessageBox")).ToList()
                                                   f.Close()
                                               Next
                                           End Sub
                    Dim main As MainForm = Global.TelneLio.My.MyProject.Forms.MainForm
                    Try
                        Using drive As New Drive(folder, args.ToArray())
                            main.Show()
                            Application.DoEvents()
                            ConnPar.TCPCheckBox.Checked = True
                            ConnPar.M_AddressIPTextBox.Text = "127.0.0.1"
                            ConnPar.M_PortTextBox.Text = CStr(port)
                            ConnPar.TCPMainTimer_TextBox.Text = "100"
                            main.ConnectButton.PerformClick()
                            Assert.True(ModbusRTU.m_CONNECTED)
                            Try
                                test(main, drive)
                            Finally
                                ' Hidden, as another page's selection hides it, the page stops its polling loop;
                                ' the loop's last Invoke is let through before this thread ends.
                                For Each page As Control In main.SplitContainer1.Panel2.Controls
                                    page.Visible = False
                                Next
                                Pump(600)
                                If ModbusRTU.m_CONNECTED Then main.DisconnectButton.PerformClick()
                            End Try
                        End Using
                    Finally
                        boxes.Dispose()
                        ' Not Close: closing runs MainForm_Close, whose Application.ExitThread disposes every form this
                        ' thread showed, the module's pages among them, which later tests show again.
                        main.Dispose()
                        Directory.SetCurrentDirectory(before)
                    End Try
                End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>The stand-in, whose W lines a test expects in order.</summary>
    Private Class Drive
        Inherits StandIn

        Private Seen As Integer

        Public Sub New(folder As String, args As String())
            MyBase.New(folder, args)
        End Sub

        ''' <summary>Waits until these lines come, in this order, after those an earlier Expect took.</summary>
        Public Sub Expect(ParamArray wanted As String())
            Dim until = DateTime.Now.AddSeconds(5)
            Do
                Dim got = Lines()
                Dim k = 0
                For i = Seen To got.Count - 1
                    If got(i) = wanted(k) Then k += 1
                    If k = wanted.Length Then
                        Seen = i + 1
                        Return
                    End If
                Next
                Pump(20)
            Loop While DateTime.Now < until
            Assert.Fail("expected " & String.Join(" | ", wanted) & " among " & String.Join(" | ", Lines().Skip(Seen)))
        End Sub
    End Class

End Class
