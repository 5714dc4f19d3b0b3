''' <summary>
''' Exports and stacks chart images, opens .grf files into per-channel Scope MDI windows, fills a
''' statistics grid for a Scope chart, and moves between or un-zooms the child windows. Open_FL
''' chooses a path, either the shared grf field when MainForm.LoadBool is set or a file dialog. It
''' then has MainForm read the file, calls Show_NewScope to build windows from MainForm's Functions
''' and Channels arrays, and finally resets zoom on every child through ZoomOut_AllWindows. Every
''' MDI child is cast to Scope, so the window helpers expect only Scope children.
''' </summary>
Module Functions
    ''' <summary>
    ''' Path that Open_FL reads instead of asking the user, but only when MainForm.LoadBool is True;
    ''' it is assigned outside this module.
    ''' </summary>
    Public grf As String

    ''' <summary>
    ''' Returns an image that no longer depends on the chart or on the export stream, so the caller
    ''' may keep it after the chart changes.
    ''' </summary>
    Public Function GetChartImage(chart As DevExpress.XtraCharts.ChartControl, format As System.Drawing.Imaging.ImageFormat) As Image
        Dim img As Image = Nothing

        Using ms As New System.IO.MemoryStream()
            chart.ExportToImage(ms, format)

            ' The image gets a stream of its own, as GDI+ reads the stream for the image's
            ' lifetime and ms is disposed on return.
            img = Image.FromStream(New System.IO.MemoryStream(ms.ToArray()))
        End Using

        Return img
    End Function


    ' Speichert das Chart als Bilddatei
    Public Sub SaveChartImageToFile(chart As DevExpress.XtraCharts.ChartControl, format As System.Drawing.Imaging.ImageFormat, fileName As String)
        ' The chart writes the file itself in the given format, with no stream or Image object in
        ' between.
        chart.ExportToImage(fileName, format)
    End Sub

    ''' <summary>
    ''' Reads slots 0 to 7 of main.Functions and main.Channels, and makes mainf the MDI parent of
    ''' the windows. One Scope is prepared per channel 1 to 8, and a form is shown only if some slot
    ''' targeted its channel.
    ''' </summary>
    Public Sub Show_NewScope(Filename As String, main As MainForm, mainf As MainForm)
        Dim Form1 As New Scope
        Dim Form2 As New Scope
        Dim Form3 As New Scope
        Dim Form4 As New Scope
        Dim Form5 As New Scope
        Dim Form6 As New Scope
        Dim Form7 As New Scope
        Dim Form8 As New Scope
        Dim Fcounter As Integer = 1
        Dim Counter As Integer = 0
        ' The loop runs exactly eight times, so both arrays need at least eight entries.
        Do
            ' Fcounter counts every slot that is not "-1", starting at 1. For example, with
            ' Functions = {"A","None","-1","B"}, slot 0 gets Fcounter 1 and slot 3 gets Fcounter
            ' 3.
            If main.Functions(Counter) <> "None" And main.Functions(Counter) <> "-1" Then
                ' A channel outside 1 to 8 matches no case, but Fcounter still advances. Several
                ' slots with the same channel add several series to one form.
                Select Case main.Channels(Counter)
                    Case 1
                        Form1.MdiParent = mainf
                        Form1.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form1, Fcounter, Counter)
                    Case 2
                        Form2.MdiParent = mainf
                        Form2.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form2, Fcounter, Counter)
                    Case 3
                        Form3.MdiParent = mainf
                        Form3.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form3, Fcounter, Counter)
                    Case 4
                        Form4.MdiParent = mainf
                        Form4.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form4, Fcounter, Counter)
                    Case 5
                        Form5.MdiParent = mainf
                        Form5.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form5, Fcounter, Counter)
                    Case 6
                        Form6.MdiParent = mainf
                        Form6.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form6, Fcounter, Counter)
                    Case 7
                        Form7.MdiParent = mainf
                        Form7.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form7, Fcounter, Counter)
                    Case 8
                        Form8.MdiParent = mainf
                        Form8.Text = "Channel " & main.Channels(Counter)
                        Scope.Add_Series(Form8, Fcounter, Counter)
                End Select
                Fcounter = Fcounter + 1

            ElseIf main.Functions(Counter) = "None" Then
                Fcounter = Fcounter + 1
            End If
            Counter = Counter + 1
        Loop Until Counter > 7

        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.Skins.SkinManager.EnableMdiFormSkins()

        ' Only a form whose title the loop set is shown, and its title gets the file name
        ' appended; the other forms keep their initial title and stay hidden.
        If Form1.Text = "Channel 1" Then
            Form1.Text = "Channel 1 " & Filename
            Form1.Show()
        End If
        If Form2.Text = "Channel 2" Then
            Form2.Text = "Channel 2 " & Filename
            Form2.Show()
        End If
        If Form3.Text = "Channel 3" Then
            Form3.Text = "Channel 3 " & Filename
            Form3.Show()
        End If
        If Form4.Text = "Channel 4" Then
            Form4.Text = "Channel 4 " & Filename
            Form4.Show()
        End If
        If Form5.Text = "Channel 5" Then
            Form5.Text = "Channel 5 " & Filename
            Form5.Show()
        End If
        If Form6.Text = "Channel 6" Then
            Form6.Text = "Channel 6 " & Filename
            Form6.Show()
        End If
        If Form7.Text = "Channel 7" Then
            Form7.Text = "Channel 7 " & Filename
            Form7.Show()
        End If
        If Form8.Text = "Channel 8" Then
            Form8.Text = "Channel 8 " & Filename
            Form8.Show()
        End If
        ' Tiling covers every MDI child of mainf, including windows from earlier files.
        mainf.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    ''' <summary>
    ''' Fills PopUpDataGridView with one row per series, skipping series 0: max, min, mean,
    ''' peak-to-peak and RMS. Max and min are rounded to three decimals, mean and RMS are not.
    ''' </summary>
    Public Sub ScopeInfo_Calc(sc As Scope)
        Dim xy As DevExpress.XtraCharts.XYDiagram
        xy = sc.ChartControl_Scope.Diagram
        Dim ChartSeriesCount = sc.ChartControl_Scope.Series.Count
        sc.PopUpDataGridView.Rows.Clear()
        If xy.AxisX.ConstantLines(0).Visible Then
            For i = 1 To ChartSeriesCount - 1
                Dim ser As DevExpress.XtraCharts.Series = sc.ChartControl_Scope.Series.Item(i)
                'simple information variables (mean, value, peak2peak)
                Dim RMS As Double = 0
                Dim mean As Double = 0
                Dim max As Double = Double.MinValue
                Dim min As Double = Double.MaxValue

                ' The Y and X arrays are read by the same index, so the code relies on them lining
                ' up point for point.
                Dim serarr() = Scope.SeriesPointArray_CALC(sc.ChartControl_Scope.Series.Item(i).Points, "Y")
                Dim serarrx() = Scope.SeriesPointArray_CALC(sc.ChartControl_Scope.Series.Item(i).Points, "X")
                ' The loop below overwrites these values whenever any point lies at or before a
                ' marker. Otherwise startindex stays at least 0, and endindex keeps the IndexOf
                ' result, which is -1 unless marker 1 equals an X value exactly.
                Dim startindex = Math.Max(Array.IndexOf(serarrx, xy.AxisX.ConstantLines(0).AxisValue), 0)
                Dim endindex = Array.IndexOf(serarrx, xy.AxisX.ConstantLines(1).AxisValue)

                ' With X ascending, startindex becomes the last point at or before marker 0, or
                ' the first point when marker 0 lies before it.
                ' Endindex becomes one past the last point at or before marker 1, so it is
                ' exclusive. For example, with X = 0,1,2,3 and markers at 1.5 and 2.5, the range
                ' is indices 1 to 2.
                For iii = 0 To serarrx.Length - 1
                    If (serarrx(iii) <= xy.AxisX.ConstantLines(0).AxisValue) Then
                        startindex = iii
                    End If
                    If (serarrx(iii) <= xy.AxisX.ConstantLines(1).AxisValue) Then
                        endindex = iii + 1
                        ' When index 255 is at or before marker 1, endindex is held at 255 instead
                        ' of 256, so point 255 falls outside the range.
                        If iii = 255 Then
                            endindex = 255
                        End If
                    End If
                Next

                ' Max and min compare raw values against stored values that are already rounded.
                For ii = startindex To endindex - 1
                    If serarr(ii) < min Then
                        min = Math.Round(serarr(ii), 3)
                    End If

                    If serarr(ii) > max Then
                        max = Math.Round(serarr(ii), 3)
                    End If
                    mean += serarr(ii)
                Next

                ' For example, with Y values 2, 4 and 6 in range: max 6, min 2, mean 12/3 = 4,
                ' peak2peak 4, and RMS = sqrt(56/3) ≈ 4.32.
                mean = mean / (endindex - startindex)
                Dim peak2peak = max - min
                'simple information done
                For ii = startindex To endindex - 1
                    RMS += serarr(ii) * serarr(ii)
                Next

                RMS = Math.Sqrt(RMS / (endindex - startindex))

                ' Rows are cleared first and at most one is added per series, so this check only
                ' caps the row count.
                If sc.PopUpDataGridView.Rows.Count < ChartSeriesCount Then
                    sc.PopUpDataGridView.Rows.Add(ser.Name, max, min, mean, peak2peak, RMS)
                End If
            Next
        Else

            For i = 1 To ChartSeriesCount - 1
                Dim ser As DevExpress.XtraCharts.Series = sc.ChartControl_Scope.Series.Item(i)
                'simple information variables (mean, value, peak2peak)
                Dim max As Double = Double.MinValue
                Dim min As Double = Double.MaxValue
                Dim RMS As Double = 0
                Dim mean As Double = 0

                ' Uses the first value of each point across the whole series. An empty series
                ' gives 0/0, so mean and RMS are NaN, while min and max keep their start values.
                For Each p As DevExpress.XtraCharts.SeriesPoint In ser.Points
                    If p.Values(0) < min Then
                        min = Math.Round(p.Values(0), 3)
                    End If

                    If p.Values(0) > max Then
                        max = Math.Round(p.Values(0), 3)
                    End If
                    mean += p.Values(0)
                Next
                mean = mean / ser.Points.Count
                Dim peak2peak = max - min

                For Each p As DevExpress.XtraCharts.SeriesPoint In ser.Points
                    RMS += p.Values(0) * p.Values(0)
                Next
                RMS = Math.Sqrt(RMS / (ser.Points.Count))
                If sc.PopUpDataGridView.Rows.Count < ChartSeriesCount Then
                    sc.PopUpDataGridView.Rows.Add(ser.Name, max, min, mean, peak2peak, RMS)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Places img1 above img2 on a canvas as wide as the wider image. For example, 800x300 and
    ''' 600x200 give 800x500, with img2 drawn from y = 300; any area that neither image covers stays
    ''' transparent.
    ''' </summary>
    Public Function CombineImages(img1 As Image, img2 As Image) As Image
        Dim ret As New Bitmap(Math.Max(img1.Width, img2.Width), img1.Height + img2.Height)
        Dim g As Graphics = Graphics.FromImage(ret)
        g.DrawImage(img1, 0, 0, img1.Width, img1.Height)
        g.DrawImage(img2, 0, img1.Height, img2.Width, img2.Height)
        g.Dispose()

        Return ret
    End Function


    ''' <summary>
    ''' Both parameters are MainForm instances: the first reads the file and holds the arrays, the
    ''' second becomes the MDI parent. Read_Version must run first, because Version picks the
    ''' reader: "V2" goes to Read_V2GRF and any other value to Read_OldGRF.
    ''' </summary>
    Public Sub Open_FL(ByVal MainForm As MainForm, ByVal main As MainForm)
        Dim open As New OpenFileDialog
        Dim Filename As String
        open.Filter = "GRF Files (*.grf)|*.grf"
        open.RestoreDirectory = True
        If MainForm.LoadBool = True Then
            MainForm.Read_Version(grf)
            If MainForm.Version = "V2" Then
                MainForm.Read_V2GRF(grf)
                ' Only the file name, without its folder, goes into the window titles.
                Filename = IO.Path.GetFileName(grf)
                Functions.Show_NewScope(Filename, MainForm, main)
            Else
                MainForm.Read_OldGRF(grf)

                Filename = IO.Path.GetFileName(grf)
                Functions.Show_NewScope(Filename, MainForm, main)
            End If
        Else
            ' If the dialog is cancelled, nothing is read or shown, but zoom is still reset on the
            ' existing windows.
            If open.ShowDialog() = DialogResult.OK Then
                Dim OGrf As String
                OGrf = open.FileName
                MainForm.Read_Version(OGrf)
                If MainForm.Version = "V2" Then
                    MainForm.Read_V2GRF(OGrf)
                    Filename = IO.Path.GetFileName(open.FileName)
                    Functions.Show_NewScope(Filename, MainForm, main)
                Else
                    MainForm.Read_OldGRF(OGrf)
                    Filename = IO.Path.GetFileName(open.FileName)

                    Functions.Show_NewScope(Filename, MainForm, main)
                End If
            End If
        End If
        Functions.ZoomOut_AllWindows(MainForm)
    End Sub
    ''' <summary>
    ''' Treats TabIndex as the window order and steps back one, wrapping from 0 to count-1. For
    ''' example, with TabIndex 0, 1 and 2 and the active window at 0, window 2 is activated. An
    ''' active child must exist, and the indices are expected to run 0 to count-1.
    ''' </summary>
    Public Sub Activate_PrevWindow(ByVal MainForm As MainForm)
        Dim ActivForm As Scope = MainForm.ActiveMdiChild
        Dim MDIForms As Scope
        Dim count As Integer = MainForm.MdiChildren.Length
        For Each MDIForms In MainForm.MdiChildren
            If MDIForms.TabIndex = ActivForm.TabIndex - 1 Then
                MDIForms.Activate()
                Exit Sub
            ElseIf ActivForm.TabIndex = 0 Then
                If MDIForms.TabIndex = count - 1 Then
                    MDIForms.Activate()
                    Exit Sub
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Mirrors Activate_PrevWindow and steps forward one. The active window at count-1 wraps to the
    ''' window with TabIndex 0.
    ''' </summary>
    Public Sub Activate_NextWindow(ByVal MainForm As MainForm)
        Dim ActivForm As Scope = MainForm.ActiveMdiChild
        Dim MDIForms As Scope
        Dim count As Integer = MainForm.MdiChildren.Length
        For Each MDIForms In MainForm.MdiChildren
            If MDIForms.TabIndex = ActivForm.TabIndex + 1 Then
                MDIForms.Activate()
                Exit Sub
            ElseIf ActivForm.TabIndex = count - 1 Then
                If MDIForms.TabIndex = 0 Then
                    MDIForms.Activate()
                    Exit Sub
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each child's diagram is cast to XYDiagram before its zoom is reset, and the loop stops at
    ''' the first child that is Nothing.
    ''' </summary>
    Public Sub ZoomOut_AllWindows(ByVal MainForm As MainForm)
        Dim TagScope As Scope
        For Each TagScope In MainForm.MdiChildren
            If Not TagScope Is Nothing Then
                Dim xy As DevExpress.XtraCharts.XYDiagram = TagScope.ChartControl_Scope.Diagram
                xy.ResetZoom()
            Else
                Exit For
            End If
        Next
    End Sub

End Module
