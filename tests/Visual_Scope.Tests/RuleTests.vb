Imports Visual_Scope

''' <summary>The rules the jobs rest on: the two .grf layouts, their "no data" checks, and each main window keeping its own file.</summary>
Public Class RuleTests

    ''' <summary>
    ''' A name of "-1" marks an unused channel in the old layout.
    ''' </summary>
    Private Shared ReadOnly Unused As String() = {"-1", "-1", "-1", "-1", "-1", "-1", "-1", "-1"}
    ''' <summary>
    ''' The channel numbers 1 to 8 are one per name.
    ''' </summary>
    Private Shared ReadOnly Numbers As Integer() = {1, 2, 3, 4, 5, 6, 7, 8}

    <Fact>
    Public Sub Readers_TakeBothLayouts()
        ' Entries pair a name with a chart channel. None;2 shares channel 2 with Ramp, so that
        ' chart holds only the ramp, whose data is the third block.
        Dim v2 = WriteV2("layout2.grf", "Sine;1", "None;2", "Ramp;2", "None;3", "None;4", "None;5", "None;6", "None;7")
        ' Old layout: "-1" entries have no data block, so Cosine's block is the second one.
        Dim old = WriteOld("layout1.grf", {"Sine", "-1", "Cosine", "-1", "-1", "-1", "-1", "-1"}, Numbers)
        Run(Sub(main)
                Open(main, v2)
                ' The header's 1000 becomes a sample time of 0.001 s.
                Assert.Equal(0.001, main.Sample_Time, 12)
                Assert.Equal(256, main.Sampling_Point)
                ' "." and "-." are read as decimals, rounded to three places.
                Assert.Equal({0, 24.298, 47.14}, main.DataArray_1.Take(3))
                ' Str wrote this sample as "-.5".
                Assert.Equal(-0.5, main.DataArray_3(39))
                Dim c = Charts(main)
                Assert.Equal({"Channel 1 layout2.grf", "Channel 2 layout2.grf"}, c.Select(Function(s) s.Text))
                Assert.Equal("Ramp", c(1).ChartControl_Scope.Series(1).Name)
                Assert.Equal(-19.5, c(1).ChartControl_Scope.Series(1).Points(1).Values(0))
                ' All charts are closed before the second file, so it opens in this same window.
                Click(main, "CAllButtonItem_ItemClick")

                Open(main, old)
                c = Charts(main)
                ' The names in positions 1 and 3 take channels 1 and 3 from Numbers.
                Assert.Equal({"Channel 1 layout1.grf", "Channel 3 layout1.grf"}, c.Select(Function(s) s.Text))
                Dim cosine = c(1).ChartControl_Scope.Series(1)
                Assert.Equal("Cosine", cosine.Name)
                ' Full precision is kept in this layout.
                Assert.Equal(60.00001, cosine.Points(0).Values(0), 9)
                Assert.Equal(0.00001, c(0).ChartControl_Scope.Series(1).Points(0).Values(0), 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub NoDataToPlot_OnlyWhenEveryChannelIsUnused()
        Dim v2 = WriteV2("none2.grf", "None;1", "None;2", "None;3", "None;4", "None;5", "None;6", "None;7", "None;8")
        Dim old = WriteOld("none1.grf", Unused, Numbers)
        Dim one = WriteOld("one1.grf", {"-1", "-1", "-1", "-1", "-1", "-1", "-1", "Sine"}, Numbers)
        ' Messages is shared, so it is emptied before this test's boxes are counted.
        Messages.Clear()
        Run(Sub(main)
                Open(main, v2)
                Open(main, old)
                Assert.Empty(main.MdiChildren)
                ' Each all-unused file, in either layout, shows the message once and opens no
                ' chart.
                Assert.Equal({"No data to plot.", "No data to plot."}, Messages)
                Open(main, one)
                ' A file with one used name adds no message.
                Assert.Equal(2, Messages.Count)
                Dim sine = Charts(main).Single()
                ' The only used name is the eighth, so its channel is 8.
                Assert.Equal("Channel 8 one1.grf", sine.Text)
                ' Sample 1 of the sine plus 0.00001 is kept unrounded.
                Assert.Equal(24.29803, sine.ChartControl_Scope.Series(1).Points(1).Values(0), 4)
            End Sub)
    End Sub

    <Fact>
    Public Sub SecondFile_OpensInANewMainWindowThatWorksOnItsOwnCharts()
        Dim first = WriteV2("first.grf", "Sine;1", "None;2", "None;3", "None;4", "None;5", "None;6", "None;7", "None;8")
        Dim second = WriteOld("second.grf", {"-1", "Sine", "Cosine", "-1", "-1", "-1", "-1", "-1"}, Numbers)
        Dim out1 = NewFile("first.out.grf"), out2 = NewFile("second.out.grf")
        Run(Sub(main)
                Open(main, first)
                Open(main, second)
                ' With charts already open, the second file opens in another MainForm rather than
                ' in main.
                Dim other = Application.OpenForms.OfType(Of MainForm).Single(Function(f) f IsNot main)
                Dim c = Charts(other)
                Assert.Equal({"Channel 2 second.grf", "Channel 3 second.grf"}, c.Select(Function(s) s.Text))
                Assert.Equal(0.00001, c(0).ChartControl_Scope.Series(1).Points(0).Values(0), 9)
                ' Each window exports to its own file, and both are checked after Run.
                Answers.Enqueue((out1, 1))
                Click(main, "ExpButtonItem_ItemClick")
                Answers.Enqueue((out2, 1))
                Click(other, "ExpButtonItem_ItemClick")
                ' Next, sync and FFT of the new window act on its own charts.
                Dim active = other.ActiveMdiChild
                Click(other, "NextButtonItem_ItemClick")
                Assert.NotSame(active, other.ActiveMdiChild)
                other.SyncBarItem.Checked = True
                Click(other, "CursorButtonItem_ItemClick")
                Dim lines = CType(c(0).ChartControl_Scope.Diagram, DevExpress.XtraCharts.XYDiagram).AxisX.ConstantLines
                lines(0).AxisValue = 0.05
                c(0).Activate()
                c(0).Cursor_Movement(c(0).ChartControl_Scope, New DevExpress.XtraCharts.ConstantLineMovedEventArgs(lines(0)))
                ' The synced cursor lands on the other window's second chart.
                Assert.Equal(0.05, CDbl(CType(c(1).ChartControl_Scope.Diagram, DevExpress.XtraCharts.XYDiagram).AxisX.ConstantLines(0).AxisValue), 9)
                Click(other, "FFTButtonItem_ItemClick")
                ' The FFT list holds only the other window's two channels, not main's Sine.
                Assert.Equal({"Cosine", "Sine"}, Application.OpenForms.OfType(Of FFT).Single().Channel_List.Items.Cast(Of String).OrderBy(Function(n) n))
            End Sub)
        ' The V2 export keeps first.grf's entry and its three-place sine values.
        Assert.Equal({"Sine;1", "0", "0", "0", "24,298"}, IO.File.ReadAllLines(out1).Skip(3).Take(1).Concat(IO.File.ReadAllLines(out1).Skip(11).Take(4)))
        ' The old file exports in the V2 shape. The unused first name becomes "-1;1", and the sine
        ' keeps full precision (0.00001 is written "1E-05").
        Assert.Equal({"-1;1", "Sine;2", "0", "0", "1E-05", "24,298028"}, IO.File.ReadAllLines(out2).Skip(3).Take(2).Concat(IO.File.ReadAllLines(out2).Skip(11).Take(4)))
    End Sub
End Class
