Imports System.IO
Imports DevExpress.XtraCharts
Imports Visual_Scope

''' <summary>One test for each job of Visual_Scope, done through MainForm's own handlers on .grf files written here.</summary>
Public Class JobTests

    ''' <summary>
    ''' Sine and cosine share chart channel 1 and the ramp has channel 2, so the file opens as two
    ''' chart windows; the None entries and their constant blocks (4 to 8) open none.
    ''' </summary>
    Private Shared Function V2File(name As String) As String
        Return WriteV2(name, "Sine;1", "Cosine;1", "Ramp;2", "None;3", "None;4", "None;5", "None;6", "None;7")
    End Function

    <Fact>
    Public Sub OpenGrf_ShowsOneChartWindowPerChannel()
        Dim file = V2File("open.grf")
        Run(Sub(main)
                Open(main, file)
                Dim c = Charts(main)
                ' Charts sorts the windows by title, so index 0 is channel 1.
                Assert.Equal({"Channel 1 open.grf", "Channel 2 open.grf"}, c.Select(Function(s) s.Text))
                Assert.Equal({"S_1", "Sine", "Cosine"}, c(0).ChartControl_Scope.Series.Cast(Of Series).Select(Function(s) s.Name))
                ' Series(1) is the ramp, the first series after the leading S_1 one on channel 2.
                Dim ramp = c(1).ChartControl_Scope.Series(1).Points
                Assert.Equal(256, ramp.Count)
                ' Sample 39 of the ramp is 39 * 0.5 - 20 = -0.5, which Str writes as "-.5", so
                ' this checks that form is read.
                Assert.Equal(-0.5, ramp(39).Values(0))
                ' The last sample's time is 255 * 0.001 s = 0.255, with the sample time taken from
                ' the header's 1000.
                Assert.Equal(0.255, ramp(255).NumericalArgument, 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub Load_OpensTheGrfInTheProgramFolder()
        ' TelneLio writes DevSCOPE.GRF beside the program and starts it with LOAD.
        Dim folder = Path.Combine(Dir, "load")
        ' The program runs from a copy of its assemblies in a folder of its own, so the
        ' DevSCOPE.GRF beside it is the one it finds.
        Directory.CreateDirectory(folder)
        For Each f In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory).Where(Function(n) n.EndsWith(".dll") OrElse n.Contains("Visual_Scope.exe"))
            IO.File.Copy(f, Path.Combine(folder, Path.GetFileName(f)), True)
        Next
        IO.File.Copy(V2File("load.grf"), Path.Combine(folder, "DevSCOPE.GRF"), True)
        ' Standard error is redirected so that any crash text can be read back after the process
        ' ends or is killed.
        Dim p = Process.Start(New ProcessStartInfo("mono", "Visual_Scope.exe LOAD") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardError = True})
        ' A program still running after 8 s has opened the file and kept its window. One that
        ' exited has failed, and its stderr becomes the assert message.
        Dim ended = p.WaitForExit(8000)
        If Not ended Then p.Kill()
        Dim errors = p.StandardError.ReadToEnd()
        Assert.False(ended, errors)
        Assert.DoesNotContain("Exception", errors)
    End Sub

    <Fact>
    Public Sub Export_WritesGrfTxtAndCsv()
        Dim file = V2File("export.grf")
        ' NewFile deletes any earlier output, so the checks below see only this run's exports.
        Dim grf = NewFile("out.grf"), txt = NewFile("out.txt"), csv = NewFile("out.csv")
        Run(Sub(main)
                Open(main, file)
                ' Each pair is a target file and the 1-based type picked in the save dialog. Types
                ' 1, 2 and 3 are the grf, txt and csv checked below.
                For Each a In {(grf, 1), (txt, 2), (csv, 3)}
                    Answers.Enqueue(a)
                    Click(main, "ExpButtonItem_ItemClick")
                Next
            End Sub)
        Dim lines = IO.File.ReadAllLines(grf)
        ' The header is copied from the opened file: version, sample time, point count and the
        ' first four of the eight entries.
        Assert.Equal({"V2", "1000", "256", "Sine;1", "Cosine;1", "Ramp;2", "None;3"}, lines.Take(7))
        ' The header's two trailing zeros come first. Then the sine data begins, rounded to three
        ' places and written with "," decimals (24.29803 gives "24,298").
        Assert.Equal({"0", "0", "0", "24,298", "47,14"}, lines.Skip(11).Take(5))
        ' 13 header lines plus 8 blocks of 256 samples make 2061 lines.
        Assert.Equal(13 + 8 * 256, lines.Length)
        ' The txt type writes exactly the same lines as the grf type.
        Assert.Equal(lines, IO.File.ReadAllLines(txt))
        Dim rows = IO.File.ReadAllLines(csv)
        ' The first data row is time 0 with each block's first value: sine 0, cosine 50 + 10 = 60,
        ' ramp -20 and the constants 4 to 8.
        Assert.Equal({"MPC File Parameter V2", "Time base;Sine;Cosine;Ramp;None;None;None;None;None", "0;0;60;-20;4;5;6;7;8"}, rows.Take(3))
        ' At 0.001 s the sine is 24.298, the cosine 50 * cos(2π·20/256) + 10 ≈ 54.096 and the ramp
        ' -19.5.
        Assert.StartsWith("0,001;24,298;54,096;-19,5;", rows(3))
        ' The title row and the column row come before the 256 data rows.
        Assert.Equal(2 + 256, rows.Length)
    End Sub

    <Fact>
    Public Sub SavePng_WritesTheActiveChart()
        Dim file = V2File("png.grf")
        Dim png = NewFile("chart.png")
        Run(Sub(main)
                Open(main, file)
                Answers.Enqueue((png, 1))
                ' The PNG is taken of the active chart child, so its pixel size must match that
                ' chart control.
                Click(main, "SavePNGButtonItem_ItemClick")
                ' Using releases the lock that Image.FromFile keeps on the file.
                Using img = Image.FromFile(png)
                    Assert.Equal(CType(main.ActiveMdiChild, Scope).ChartControl_Scope.Size, img.Size)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub WindowMenu_ArrangesSwitchesAndClosesCharts()
        ' Each signal gets a channel of its own, so three chart windows open.
        Dim file = WriteV2("windows.grf", "Sine;1", "Cosine;2", "Ramp;3", "None;4", "None;5", "None;6", "None;7", "None;8")
        Run(Sub(main)
                Open(main, file)
                Dim c = Charts(main)
                ' After Horizontal the three windows share one Left and have three Tops, stacked.
                Click(main, "HorizontalButtonItem_ItemClick")
                Assert.Single(c.Select(Function(s) s.Left).Distinct())
                Assert.Equal(3, c.Select(Function(s) s.Top).Distinct().Count())
                ' After the Resc handler they share one Top and have three Lefts, side by side.
                Click(main, "RescButtonItem_ItemClick")
                Assert.Single(c.Select(Function(s) s.Top).Distinct())
                Assert.Equal(3, c.Select(Function(s) s.Left).Distinct().Count())
                ' Cascade offsets both coordinates, so Tops and Lefts each differ.
                Click(main, "CascadeButtonItem_ItemClick")
                Assert.Equal(3, c.Select(Function(s) s.Top).Distinct().Count())
                Assert.Equal(3, c.Select(Function(s) s.Left).Distinct().Count())
                Dim first = main.ActiveMdiChild
                ' Next moves activation on, and a second Next reaches a third window. Prev then
                ' goes back to the second one.
                Click(main, "NextButtonItem_ItemClick")
                Dim second = main.ActiveMdiChild
                Assert.NotSame(first, second)
                Click(main, "NextButtonItem_ItemClick")
                Assert.NotSame(second, main.ActiveMdiChild)
                Assert.NotSame(first, main.ActiveMdiChild)
                Click(main, "PrevButtonItem_ItemClick")
                Assert.Same(second, main.ActiveMdiChild)
                ' The Tile handler is expected to maximize the active child, which Prev left as
                ' the second window.
                Click(main, "TileButtonItem_ItemClick")
                Assert.Equal(FormWindowState.Maximized, second.WindowState)
                Click(main, "CAllButtonItem_ItemClick")
                Assert.Empty(main.MdiChildren)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cursors_ShowReadoutAndSync()
        Dim file = V2File("cursors.grf")
        Run(Sub(main)
                Open(main, file)
                Dim c = Charts(main)
                ' The cursors start at 0.02 s and 0.14 s, which are samples 20 and 140.
                Click(main, "CursorButtonItem_ItemClick")
                Dim lines = CType(c(1).ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                Assert.True(lines(0).Visible)
                Assert.Equal(0.02, CDbl(lines(0).AxisValue), 9)
                Assert.Equal(0.14, CDbl(lines(1).AxisValue), 9)
                ' The user drags cursor 1 of the ramp to 0.0104 s.
                lines(0).AxisValue = 0.0104
                ' The movement handler is called by hand with the moved line, as a drag would call
                ' it.
                c(1).Cursor_Movement(c(1).ChartControl_Scope, New ConstantLineMovedEventArgs(lines(0)))
                Dim readout = c(1).CursorsVal_ListView.Items
                ' The dragged chart shows the time as set, unrounded.
                Assert.Equal(0.0104.ToString(), readout(0).SubItems(1).Text)
                ' The value is interpolated between samples: 0.0104 s is sample 10.4, so -15 + 0.4
                ' * 0.5 = -14.8.
                Assert.Equal(-14.8, CDbl(readout(0).SubItems(2).Text), 6)
                ' The third row reads the cursor-1 value with its sign flipped.
                Assert.Equal(14.8, CDbl(readout(2).SubItems(2).Text), 6)
                c(1).Activate()
                ' SincWindow copies the active chart's cursors to the other chart, so the ramp
                ' chart is activated first.
                Click(main, "SincWindow_ItemClick")
                Dim sine = CType(c(0).ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                Assert.Equal(0.0104, CDbl(sine(0).AxisValue), 9)
                ' The synced chart keeps its line at 0.0104 s but shows the time rounded to three
                ' places.
                Assert.Equal(Math.Round(0.0104, 3).ToString(), c(0).CursorsVal_ListView.Items(0).SubItems(1).Text)
                ' Sine samples 10 and 11 (≈63.4393 and 42.7555) are weighted 0.6 and 0.4 for
                ' position 10.4.
                Assert.Equal(63.4393 * 0.6 + 42.7555 * 0.4, CDbl(c(0).CursorsVal_ListView.Items(0).SubItems(2).Text), 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cursors_ReadoutCoversEveryChannelOfAChart()
        ' Sine, cosine and ramp share channel 1, and the constant 4 is on channel 2, so the first
        ' chart carries three channels.
        Dim file = WriteV2("cursors3.grf", "Sine;1", "Cosine;1", "Ramp;1", "Four;2", "None;3", "None;4", "None;5", "None;6")
        Run(Sub(main)
                Open(main, file)
                Dim c = Charts(main)
                Click(main, "CursorButtonItem_ItemClick")
                Dim lines = CType(c(0).ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                ' The user drags cursor 1 of the three-channel chart to 0.0104 s.
                lines(0).AxisValue = 0.0104
                c(0).Cursor_Movement(c(0).ChartControl_Scope, New ConstantLineMovedEventArgs(lines(0)))
                Dim readout = c(0).CursorsVal_ListView.Items
                ' Each channel has a time column and a value column. Times are in columns 1, 3 and
                ' 5, values in 2, 4 and 6, so the ramp's value sits in column 6.
                For Each x In {1, 3, 5}
                    Assert.Equal(0.0104.ToString(), readout(0).SubItems(x).Text)
                    ' The third row's time reads -0.0104 for every channel.
                    Assert.Equal(-0.0104, CDbl(readout(2).SubItems(x).Text), 9)
                Next
                Assert.Equal(-14.8, CDbl(readout(0).SubItems(6).Text), 6)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cursors_SyncedReadoutCoversEveryChannelOfEveryChart()
        Dim file = WriteV2("sync3.grf", "Sine;1", "Cosine;1", "Ramp;1", "Four;2", "None;3", "None;4", "None;5", "None;6")
        Run(Sub(main)
                Open(main, file)
                Dim c = Charts(main)
                Click(main, "CursorButtonItem_ItemClick")
                ' With sync on, the user drags cursor 1 in each chart in turn.
                main.SyncBarItem.Checked = True
                For Each s In c
                    s.Activate()
                    Dim lines = CType(s.ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                    lines(0).AxisValue = 0.0104
                    s.Cursor_Movement(s.ChartControl_Scope, New ConstantLineMovedEventArgs(lines(0)))
                Next
                Dim readout = c(0).CursorsVal_ListView.Items
                For Each x In {1, 3, 5}
                    ' Once the second chart's drag is synced back, the first chart shows the time
                    ' rounded to 0.01. The third row then holds 0.14 - 0.01 = 0.13.
                    Assert.Equal(Math.Round(0.0104, 3).ToString(), readout(0).SubItems(x).Text)
                    Assert.Equal(0.14 - 0.01, CDbl(readout(2).SubItems(x).Text), 9)
                Next
                ' The ramp value still matches 0.0104 s, not the rounded 0.01.
                Assert.Equal(-14.8, CDbl(readout(0).SubItems(6).Text), 6)
                ' With sync off again, each chart's readout still covers its own channels.
                main.SyncBarItem.Checked = False
                For Each s In c
                    Dim lines = CType(s.ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                    ' Cursor 2 is dragged to 0.0504 s in each chart with sync off.
                    lines(1).AxisValue = 0.0504
                    s.Cursor_Movement(s.ChartControl_Scope, New ConstantLineMovedEventArgs(lines(1)))
                Next
                For Each x In {1, 3, 5}
                    Assert.Equal(0.0504.ToString(), readout(1).SubItems(x).Text)
                Next
                ' The ramp at sample 50.4 is 50.4 * 0.5 - 20 = 5.2.
                Assert.Equal(5.2, CDbl(readout(1).SubItems(6).Text), 6)
                ' The second chart's channel is the constant block, so it reads 4.
                Assert.Equal(4, CDbl(c(1).CursorsVal_ListView.Items(1).SubItems(2).Text), 6)
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewOptions_ZoomBackGridLegendPoints()
        Dim file = V2File("view.grf")
        Run(Sub(main)
                Open(main, file)
                Dim chart = CType(main.ActiveMdiChild, Scope).ChartControl_Scope
                Dim xy = CType(chart.Diagram, XYDiagram)
                ' After a zoom to 0.05–0.06 s, ZoomBack must return to the automatic range, which
                ' ends at the last sample, 0.255 s.
                xy.AxisX.VisualRange.SetMinMaxValues(0.05, 0.06)
                Click(main, "ZoomBack_ItemClick")
                Assert.True(xy.AxisX.VisualRange.Auto)
                Assert.Equal(0.255, CDbl(xy.AxisX.VisualRange.MaxValue), 9)
                ' Setting each check item is enough to update the active chart, and no handler is
                ' invoked by hand.
                main.GridCheck.Checked = False
                Assert.False(xy.AxisX.GridLines.Visible)
                Assert.False(xy.AxisY.GridLines.Visible)
                main.LegendCheck.Checked = False
                Assert.Equal(DevExpress.Utils.DefaultBoolean.False, chart.Legend.Visibility)
                main.ShowPointsCheckItem.Checked = True
                Assert.Equal(DevExpress.Utils.DefaultBoolean.True, chart.Series(1).LabelsVisibility)
            End Sub)
    End Sub

    <Fact>
    Public Sub Statistics_OfTheWholeCurveAndBetweenCursors()
        Dim file = V2File("stats.grf")
        Run(Sub(main)
                Open(main, file)
                ' Statistics apply to the active chart, so the ramp window is activated.
                Dim ramp = Charts(main)(1)
                ramp.Activate()
                Click(main, "StatButtonItem_ItemClick")
                Assert.True(ramp.PopUpDataGridView.Visible)
                Dim cells = ramp.PopUpDataGridView.Rows(0).Cells
                ' The ramp runs from -20 to 255 * 0.5 - 20 = 107.5, giving max 107.5, min -20,
                ' mean 43.75 and span 127.5.
                Assert.Equal({"Ramp", 107.5, -20.0, 43.75, 127.5}, Enumerable.Range(0, 5).Select(Function(i) cells(i).Value))
                ' The RMS over all 256 samples is recomputed here for comparison.
                Dim rms = Math.Sqrt(Enumerable.Range(0, 256).Sum(Function(i) (i * 0.5 - 20) ^ 2) / 256)
                Assert.Equal(rms, CDbl(cells(5).Value), 9)
                ' With the cursors at 0.02 s and 0.14 s only the samples 20 to 140 count.
                Click(main, "CursorButtonItem_ItemClick")
                Click(main, "StatButtonItem_ItemClick")
                Click(main, "StatButtonItem_ItemClick")
                cells = ramp.PopUpDataGridView.Rows(0).Cells
                ' Samples 20 to 140 give a ramp from -10 to 50, with mean 20 and span 60.
                Assert.Equal({"Ramp", 50.0, -10.0, 20.0, 60.0}, Enumerable.Range(0, 5).Select(Function(i) cells(i).Value))
                ' The user drags cursor 1 left of the first sample: the samples 0 to 140 count, and cursor 1 reads the first.
                Dim lines = CType(ramp.ChartControl_Scope.Diagram, XYDiagram).AxisX.ConstantLines
                lines(0).AxisValue = -0.0005
                ramp.Cursor_Movement(ramp.ChartControl_Scope, New ConstantLineMovedEventArgs(lines(0)))
                cells = ramp.PopUpDataGridView.Rows(0).Cells
                ' Samples 0 to 140 give min -20, max 50, mean (-20 + 50) / 2 = 15 and span 70.
                Assert.Equal({"Ramp", 50.0, -20.0, 15.0, 70.0}, Enumerable.Range(0, 5).Select(Function(i) cells(i).Value))
                Assert.Equal("-20", ramp.CursorsVal_ListView.Items(0).SubItems(2).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChartButtons_WithNoChartWindowOpenDoNothing()
        Dim png = NewFile("none.png")
        Run(Sub(main)
                ' Each chart handler must return without effect when no chart child exists.
                For Each handler In {"StatButtonItem_ItemClick", "SincWindow_ItemClick", "TileButtonItem_ItemClick"}
                    Click(main, handler)
                Next
                Answers.Enqueue((png, 1))
                Click(main, "SavePNGButtonItem_ItemClick")
                ' Answers is shared by all tests, so the unused answer is cleared lest it fill the
                ' next test's dialog.
                Answers.Clear()
                Assert.Empty(main.MdiChildren)
            End Sub)
        ' No PNG is written when there is no chart.
        Assert.False(IO.File.Exists(png))
    End Sub

    <Fact>
    Public Sub Fft_ShowsTheSpectrumOfAChannel()
        Dim file = V2File("fft.grf")
        Run(Sub(main)
                Open(main, file)
                Dim spectra As New List(Of Scope)
                For Each name In {"Sine", "Cosine"}
                    Click(main, "FFTButtonItem_ItemClick")
                    Dim fft = Application.OpenForms.OfType(Of FFT).Single()
                    Assert.Contains(name, fft.Channel_List.Items.Cast(Of String))
                    fft.Channel_List.SelectedItem = name
                    fft.Ok_Button.PerformClick()
                    Application.DoEvents()
                    ' Each pass adds a new child titled "Scope". It is picked out as the one not
                    ' yet in spectra.
                    spectra.Add(main.MdiChildren.Cast(Of Scope).Single(Function(s) s.Text = "Scope" AndAlso Not spectra.Contains(s)))
                Next
                Dim sine = spectra(0).ChartControl_Scope.Series(1).Points
                ' 256 samples give 128 bins.
                Assert.Equal(128, sine.Count)
                ' Bin spacing is 1000 Hz / 256 = 3.90625 Hz, so bin 10, where the sine's 10
                ' periods fall, lies at 39.0625 Hz.
                Assert.Equal(39.0625, sine(10).NumericalArgument, 9)
                ' The peak reads the amplitude 100, and every other bin stays under 1.
                Assert.InRange(sine(10).Values(0), 98.0, 101.0)
                Assert.True(Enumerable.Range(0, 128).Where(Function(i) i <> 10).All(Function(i) sine(i).Values(0) < 1))
                ' Cosine of amplitude 50 at bin 20 on a mean of 10: the DC bin shows twice the mean.
                Dim cosine = spectra(1).ChartControl_Scope.Series(1).Points
                Assert.InRange(cosine(20).Values(0), 48.0, 51.0)
                Assert.InRange(cosine(0).Values(0), 19.0, 21.0)
            End Sub)
    End Sub

    <Fact>
    Public Sub Fft_OfAChannelWhoseSpectrumIsOpenTakesTheChannelAgain()
        Dim file = V2File("fft2.grf")
        Run(Sub(main)
                Open(main, file)
                ' The second time the list holds the spectrum's series of that name too.
                For Each pass In {1, 2}
                    Click(main, "FFTButtonItem_ItemClick")
                    Dim fft = Application.OpenForms.OfType(Of FFT).Single()
                    fft.Channel_List.SelectedItem = "Sine"
                    fft.Ok_Button.PerformClick()
                    Application.DoEvents()
                Next
                Dim spectra = main.MdiChildren.Cast(Of Scope).Where(Function(s) s.Text = "Scope").ToArray()
                ' Both spectra are children titled "Scope".
                Assert.Equal(2, spectra.Length)
                Dim first = spectra(0).ChartControl_Scope.Series(1).Points, again = spectra(1).ChartControl_Scope.Series
                Assert.Equal(2, again.Count)
                ' The second spectrum holds one data series equal point by point to the first. So
                ' the channel's samples were taken, not the open spectrum's series.
                Assert.Equal(Enumerable.Range(0, 128).Select(Function(i) first(i).Values(0)), Enumerable.Range(0, 128).Select(Function(i) again(1).Points(i).Values(0)))
            End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsTheProgramVersion()
        Run(Sub(main)
                ' The main window's title is the program version.
                Assert.Equal(About.Program_Version, main.Text)
                Click(main, "AboutButtonItem_ItemClick")
                Dim box = Application.OpenForms.OfType(Of About).Single()
                Assert.Equal(About.Program_Version, box.VersionLabel.Text)
            End Sub)
    End Sub
End Class
