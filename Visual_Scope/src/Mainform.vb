' Main MDI window of the scope viewer: it hosts Scope child windows, routes ribbon buttons and
' Ctrl shortcuts to them, and holds the data of one loaded recording in public fields.
' Read_Version, Read_V2GRF and Read_OldGRF fill Sample_Time, Sampling_Point, Functions, Channels
' and the eight DataArray buffers from a .grf file. ExpButtonItem_ItemClick writes the same fields
' back out as V2 .grf or as CSV. Number parsing depends on the comma decimal separator that
' MainForm_Load forces on the UI thread, so that setup must run before any file is read.
Imports System.Text
Imports System.Threading
Imports System.IO
Imports System.Globalization
Imports System.Drawing.Text
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Extensions


Public Class MainForm

    ''' <summary>
    ''' Folder searched for .grf files at startup and used as the start folder of the PNG save
    ''' dialog.
    ''' </summary>
    Public InitDirectory As String = Application.StartupPath
    Public NoSelection As Integer = -1
    ''' <summary>
    ''' Time between samples: the file value divided by TimeScaler, so a stored 100 becomes 0.0001.
    ''' </summary>
    Public Sample_Time As Double = 0.0
    ''' <summary>
    ''' Samples per channel; it also sets where each channel's block starts in a .grf file, and the
    ''' buffers below hold at most 256 samples.
    ''' </summary>
    Public Sampling_Point As Integer = 0
    Public Version As String
    ''' <summary>
    ''' Eight slots, one per channel, indexed 0 to 7 in the same order as the DataArray buffers.
    ''' </summary>
    Public Functions(7) As String
    Public Channels(7) As Integer
    Public Scaler(7) As Double
    Public Device As String
    ''' <summary>
    ''' One buffer per channel, 256 doubles each; only the first Sampling_Point entries are filled
    ''' or exported.
    ''' </summary>
    Public DataArray_1(255) As Double
    Public DataArray_2(255) As Double
    Public DataArray_3(255) As Double
    Public DataArray_4(255) As Double
    Public DataArray_5(255) As Double
    Public DataArray_6(255) As Double
    Public DataArray_7(255) As Double
    Public DataArray_8(255) As Double
    ''' <summary>
    ''' Sample times are stored in files multiplied by this factor and divided by it when read.
    ''' </summary>
    Public TimeScaler As Integer = 1000000
    ''' <summary>
    ''' True only while the startup auto-load runs Open_FL.
    ''' </summary>
    Public LoadBool As Boolean = False

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = About.Program_Version

        ' CDbl parses with the current culture, and both readers rely on a comma separator:
        ' Read_V2GRF turns dots into commas, and Read_OldGRF parses lines as they are. Changing
        ' this culture breaks both.
        Dim CultureName As String = Thread.CurrentThread.CurrentCulture.Name
        Dim myCultureInfo As New CultureInfo(CultureName)

        If myCultureInfo.NumberFormat.NumberDecimalSeparator <> "," Then
            myCultureInfo.NumberFormat.NumberDecimalSeparator = ","
            Thread.CurrentThread.CurrentCulture = myCultureInfo
        End If

        ' The extension test is case-insensitive, so .GRF and .grf both match.
        Dim files() As String = Directory.GetFiles(InitDirectory).Where(Function(f) Path.GetExtension(f).ToLower = ".grf").ToArray
        Dim [Char]() As String = Environment.GetCommandLineArgs

        ' Element 0 of GetCommandLineArgs is the program path; only the first "LOAD" argument
        ' takes effect because of Exit For, and it opens the first .grf found in InitDirectory.
        For l As Integer = 0 To [Char].Length - 1
            If [Char](l) = "LOAD" Then
                Me.WindowState = FormWindowState.Maximized
                grf = files(0)
                LoadBool = True
                Open_FL(Me, Me)
                LoadBool = False
                Exit For
            End If
        Next l

        ' Lets the form see key presses before the focused child, so Shortcut_KeyDown works while
        ' a chart has focus.
        Me.KeyPreview = True

    End Sub

    ''' <summary>
    ''' Every resize of the main window re-tiles the children vertically, so any manual child layout
    ''' is lost.
    ''' </summary>
    Private Sub ResizeWindows() Handles MyBase.Resize
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles TileButtonItem.ItemClick
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        ' The active child is assumed to be a Scope; the cast is unchecked.
        DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope).WindowState = FormWindowState.Maximized
    End Sub

    Private Sub SavePNGButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SavePNGButtonItem.ItemClick
        If Me.ActiveMdiChild Is Nothing Then Exit Sub

        ' Only offered while a Scope window is active; the picture comes from that window's chart.
        Dim SaveImageFileDialog As New SaveFileDialog()
        SaveImageFileDialog.Filter = "PNG Files (*.png)|*.png"
        SaveImageFileDialog.InitialDirectory = InitDirectory
        SaveImageFileDialog.FileName = "DevSCOPE.png"
        If SaveImageFileDialog.ShowDialog() = DialogResult.OK Then
            Dim SavedScope As Scope = DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope)
            Visual_Scope.Functions.SaveChartImageToFile(SavedScope.ChartControl_Scope, Imaging.ImageFormat.Png, SaveImageFileDialog.FileName)
            Visual_Scope.Functions.GetChartImage(SavedScope.ChartControl_Scope, System.Drawing.Imaging.ImageFormat.Png).Save(SaveImageFileDialog.FileName)

        End If

    End Sub

    Private Sub OpenScopeButton_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles OpenScopeButton.ItemClick, FOpenButtonItem.ItemClick

        ' With windows already open, the file goes into a fresh MainForm with both bars shown, and
        ' all its windows are zoomed out; otherwise it opens in this form.
        If Me.MdiChildren.Length <> 0 Then

            Dim NewWindow As New MainForm
            NewWindow.Show()

            For Each childForm As Form In NewWindow.MdiChildren
                childForm.Close()
            Next

            NewWindow.bar2.Visible = True
            NewWindow.bar1.Visible = True
            Visual_Scope.Functions.Open_FL(NewWindow, NewWindow)
            Visual_Scope.Functions.ZoomOut_AllWindows(NewWindow)

        Else
            Visual_Scope.Functions.Open_FL(Me, Me)
        End If
    End Sub

    ''' <summary>
    ''' Sets Version to "V2" only if the file's first line is exactly "V2", which is the header
    ''' ExpButtonItem_ItemClick writes; any other first line leaves Version empty, which points to
    ''' the older layout.
    ''' </summary>
    Public Sub Read_Version(File As String)

        Dim _StreamReader As StreamReader

        _StreamReader = New StreamReader(File, Encoding.[Default])
        Dim Temp_Version As String = _StreamReader.ReadLine()

        If Temp_Version = "V2" Then
            Version = Temp_Version
        Else
            Version = ""
        End If

    End Sub

    ''' <summary>
    ''' Reads the V2 layout line by line, with Len_Check as the line index: 0 is the "V2" header, 1
    ''' is the sample time, 2 is the sample count, 3 to 10 are "function;channel" pairs, 11 and 12
    ''' are spacer lines, and 13 onward are eight blocks of Sampling_Point values, one block per
    ''' channel.
    ''' </summary>
    Public Sub Read_V2GRF(File As String)

        Dim _StreamReader As StreamReader
        Dim Len_Check As Integer = 0
        Dim Channel_Scope As Integer = 8
        Dim DataArrayCount As Integer = 0

        _StreamReader = New StreamReader(File, Encoding.[Default])
        Dim s As String = _StreamReader.ReadLine()

        While s IsNot Nothing

            ' Dots become commas so values parse under the comma culture. "-.5" first becomes
            ' "-,5" and then "-0,5"; because the dots are already gone, only the second branch can
            ' ever match.
            s = s.Replace(".", ",")

            If s.Contains("-.") Then
                s = s.Replace("-.", "-0,")
            ElseIf s.Contains("-,") Then
                s = s.Replace("-,", "-0,")
            End If

            Select Case Len_Check
                Case 1
                    Sample_Time = CDbl(s) / TimeScaler
                Case 2
                    Sampling_Point = CInt(s)
                Case 3 To 10
                    Dim words() As Char = {";"c}
                    Dim Functions() As String = s.Split(words)
                    Me.Functions(Len_Check - 3) = Functions(0)
                    If Me.Functions(Len_Check - 3) = "None" Then Channel_Scope -= 1
                    Channels(Len_Check - 3) = CInt(Functions(1))
                Case 12
                    If Channel_Scope = 0 Then
                        MsgBox("No data to plot.")
                        Exit Sub
                    End If
                Case 13 To Sampling_Point + 12
                    DataArray_1(DataArrayCount) = Math.Round(CDbl(s), 3)
                    ' The index wraps to 0 after each block's last sample, so the next channel
                    ' starts at index 0.
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point + 12 + 1 To Sampling_Point * 2 + 12
                    DataArray_2(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 2 + 12 + 1 To Sampling_Point * 3 + 12
                    DataArray_3(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 3 + 12 + 1 To Sampling_Point * 4 + 12
                    DataArray_4(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 4 + 12 + 1 To Sampling_Point * 5 + 12
                    DataArray_5(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 5 + 12 + 1 To Sampling_Point * 6 + 12
                    DataArray_6(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 6 + 12 + 1 To Sampling_Point * 7 + 12
                    DataArray_7(DataArrayCount) = Math.Round(CDbl(s), 3)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 7 + 12 + 1 To Sampling_Point * 8 + 12
                    ' The last block needs no wrap because no block follows it.
                    DataArray_8(DataArrayCount) = Math.Round(CDbl(s), 3)
                    DataArrayCount += 1


            End Select
            Len_Check += 1
            s = _StreamReader.ReadLine()

        End While

        _StreamReader.Close()

    End Sub

    Public Sub Read_OldGRF(File As String)

        Dim _StreamReader As StreamReader
        Dim Len_Check As Integer = 0
        Dim Channel_Scope As Integer = 8
        Dim DataArrayCount As Integer = 0

        _StreamReader = New StreamReader(File, Encoding.[Default])
        Dim s As String = _StreamReader.ReadLine()

        While s IsNot Nothing
            Select Case Len_Check
                Case 0
                    Sample_Time = CDbl(s) / TimeScaler
                Case 1
                    Sampling_Point = CInt(s)
                Case 2 To 9
                    Me.Functions(Len_Check - 2) = s
                    If Me.Functions(Len_Check - 2) = "-1" Then Channel_Scope -= 1
                Case 10 To 17
                    Channels(Len_Check - 10) = CInt(s)
                Case 26
                    If Channel_Scope = 0 Then
                        MsgBox("No data to plot.")
                        Exit Sub
                    End If
                Case 28 To Sampling_Point + 27
                    DataArray_1(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point + 28 To Sampling_Point * 2 + 27
                    DataArray_2(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 2 + 28 To Sampling_Point * 3 + 27
                    DataArray_3(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 3 + 28 To Sampling_Point * 4 + 27
                    DataArray_4(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 4 + 28 To Sampling_Point * 5 + 27
                    DataArray_5(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 5 + 28 To Sampling_Point * 6 + 27
                    DataArray_6(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 6 + 28 To Sampling_Point * 7 + 27
                    DataArray_7(DataArrayCount) = CDbl(s)
                    If DataArrayCount = Sampling_Point - 1 Then
                        DataArrayCount = 0
                    Else
                        DataArrayCount += 1
                    End If

                Case Sampling_Point * 7 + 28 To Sampling_Point * 8 + 27
                    DataArray_8(DataArrayCount) = CDbl(s)
                    DataArrayCount += 1

            End Select
            Len_Check += 1
            s = _StreamReader.ReadLine()

        End While

        _StreamReader.Close()

    End Sub


    ''' <summary>
    ''' Closes every open Scope window.
    ''' </summary>
    Private Sub CAllButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CAllButtonItem.ItemClick
        For Each childForm As Form In Me.MdiChildren
            childForm.Close()
        Next

    End Sub


    Private Sub Shortcut_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' DirectCast of Nothing gives Nothing, so when no child is open every shortcut is ignored,
        ' Ctrl+O included.
        Dim PopupOpen As Scope = DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope)

        If PopupOpen Is Nothing Then Exit Sub

        If e.Control AndAlso e.KeyCode = Keys.S Then

            ' Ctrl+S toggles the statistics grid. The statistics are computed before the grid is
            ' shown, and the splitter leaves the grid 100 pixels at the bottom; hiding it pushes
            ' the splitter down to full height.
            If Not PopupOpen.PopUpDataGridView.Visible Then
                Visual_Scope.Functions.ScopeInfo_Calc(PopupOpen)
                PopupOpen.Scope_SplitC.SplitterDistance = PopupOpen.Scope_SplitC.Size.Height - 100
                PopupOpen.PopUpDataGridView.Visible = True
            Else
                PopupOpen.Scope_SplitC.SplitterDistance = PopupOpen.Scope_SplitC.Size.Height
                PopupOpen.PopUpDataGridView.Visible = False
            End If

        ElseIf e.Control AndAlso e.KeyCode = Keys.O Then

            Visual_Scope.Functions.Open_FL(Me, Me)

        ElseIf e.Control AndAlso e.KeyCode = Keys.Z Then

            For Each childForm As Form In Me.MdiChildren
                childForm.Close()
            Next

        ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
            PopupOpen.WindowState = FormWindowState.Maximized

        ElseIf e.Control AndAlso e.KeyCode = Keys.R Then

            Me.LayoutMdi(MdiLayout.TileVertical)

        ElseIf e.Control AndAlso e.KeyCode = Keys.Left Then

            Visual_Scope.Functions.Activate_PrevWindow(Me)


        ElseIf e.Control AndAlso e.KeyCode = Keys.Right Then

            Visual_Scope.Functions.Activate_NextWindow(Me)

        End If
    End Sub

    Private Sub ExpButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ExpButtonItem.ItemClick
        ' Any error jumps to Err1 and is shown in a message box; a file that was partly written
        ' stays on disk.
        On Error GoTo Err1

        'Initialize variables
        Mainform_SaveFile.Filter = "GRF files (*.grf)|*.grf"
        Mainform_SaveFile.FilterIndex = 1
        Mainform_SaveFile.RestoreDirectory = True
        Mainform_SaveFile.FileName = "Untitled.grf"
        ' This second Filter assignment replaces the first one. FilterIndex is 1-based, so 1 is
        ' GRF and 3 is CSV.
        Mainform_SaveFile.Filter = "GRF files (*.grf)|*.grf|Text files (*.txt)|*.txt|CSV file (*.csv)|*.csv|All files (*.*)|*.*"
        'Raise Save File Dialog
        If Mainform_SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim filename As String = Mainform_SaveFile.FileName

            Dim outStream As New System.IO.StreamWriter(filename, False, System.Text.Encoding.Default)

            ' CSV output has one row per sample: the time i * Sample_Time, then the eight channel
            ' values, all separated by semicolons.
            If Mainform_SaveFile.FilterIndex = 3 Then
                outStream.WriteLine("MPC File Parameter V2")
                outStream.WriteLine("Time base;" & Functions(0) & ";" & Functions(1) & ";" & Functions(2) & ";" & Functions(3) & ";" & Functions(4) & ";" & Functions(5) & ";" & Functions(6) & ";" & Functions(7))
                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(i * Sample_Time & ";" & DataArray_1(i) & ";" & DataArray_2(i) & ";" & DataArray_3(i) & ";" & DataArray_4(i) & ";" & DataArray_5(i) & ";" & DataArray_6(i) & ";" & DataArray_7(i) & ";" & DataArray_8(i))
                Next
            Else
                outStream.WriteLine("V2")
                outStream.WriteLine(Sample_Time * TimeScaler)
                outStream.WriteLine(Sampling_Point)

                For i As Integer = 0 To 7
                    outStream.WriteLine(Functions(i) & ";" & Channels(i))
                Next

                outStream.WriteLine("0")
                outStream.WriteLine("0")

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_1(i))
                Next

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_2(i))
                Next

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_3(i))
                Next

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_4(i))
                Next

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_5(i))
                Next

                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_6(i))
                Next


                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_7(i))
                Next
                For i As Integer = 0 To Sampling_Point - 1
                    outStream.WriteLine(DataArray_8(i))
                Next
            End If

            outStream.Close()
        End If

        ' When no error happened, Err.GetException is Nothing and the TypeOf test is False, so no
        ' message appears.
        If TypeOf Err.GetException Is System.Exception Then
            'If Error
            MessageBox.Show(Err.GetException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Exit Sub
Err1:
        If TypeOf Err.GetException Is System.Exception Then
            'If Error
            MessageBox.Show(Err.GetException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub CascadeButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CascadeButtonItem.ItemClick

        Me.LayoutMdi(MdiLayout.Cascade)

    End Sub

    ''' <summary>
    ''' Resets zoom only on the active window's diagram.
    ''' </summary>
    Private Sub ZoomBack_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ZoomBack.ItemClick, ZBackButtonItem.ItemClick

        Dim ScopeZomm As Scope = DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope)

        If ScopeZomm Is Nothing Then Exit Sub

        CType(ScopeZomm.ChartControl_Scope.Diagram, XYDiagram2D).ResetZoom()
    End Sub

    ''' <summary>
    ''' Toggles the two cursor lines on every window, based on each window's own first line. Showing
    ''' them places the lines at the arguments of points 20 and 140 of series index 1, so that
    ''' series needs at least 141 points.
    ''' </summary>
    Private Sub CursorButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CursorButtonItem.ItemClick, CursButtonItem.ItemClick

        For Each childForm As Scope In Me.MdiChildren

            Dim Diagram_Open As XYDiagram = childForm.ChartControl_Scope.Diagram
            If Diagram_Open.AxisX.ConstantLines.Item(0).Visible = False Then

                Diagram_Open.AxisX.ConstantLines.Item(0).AxisValue = childForm.ChartControl_Scope.Series(1).Points.Item(20).NumericalArgument
                Diagram_Open.AxisX.ConstantLines.Item(1).AxisValue = childForm.ChartControl_Scope.Series(1).Points.Item(140).NumericalArgument

                Diagram_Open.AxisX.ConstantLines.Item(0).Visible = True
                Diagram_Open.AxisX.ConstantLines.Item(1).Visible = True

            ElseIf Diagram_Open.AxisX.ConstantLines.Item(0).Visible = True Then

                Diagram_Open.AxisX.ConstantLines.Item(0).Visible = False
                Diagram_Open.AxisX.ConstantLines.Item(1).Visible = False

            End If


        Next
    End Sub

    ''' <summary>
    ''' The loops start at 1, so series 0 keeps its label setting; only windows open at this moment
    ''' are changed.
    ''' </summary>
    Private Sub ShowPointsCheckItem_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowPointsCheckItem.CheckedChanged


        For Each childForm As Scope In Me.MdiChildren

            Dim SeriesCount As Integer = childForm.ChartControl_Scope.Series.Count
            If ShowPointsCheckItem.Checked = True Then
                For i = 1 To SeriesCount - 1
                    childForm.ChartControl_Scope.Series(i).LabelsVisibility = DevExpress.Utils.DefaultBoolean.True
                Next
            Else
                For i = 1 To SeriesCount - 1
                    childForm.ChartControl_Scope.Series(i).LabelsVisibility = DevExpress.Utils.DefaultBoolean.False
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same toggle as Ctrl+S, but only through the button.
    ''' </summary>
    Private Sub StatButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles StatButtonItem.ItemClick


        Dim ScopeStat As Scope = DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope)
        If ScopeStat Is Nothing Then Exit Sub

        If ScopeStat.IsActiveMdiChild Then
            If Not ScopeStat.PopUpDataGridView.Visible Then
                Visual_Scope.Functions.ScopeInfo_Calc(ScopeStat)
                ScopeStat.Scope_SplitC.SplitterDistance = ScopeStat.Scope_SplitC.Size.Height - 100
                ScopeStat.PopUpDataGridView.Visible = True
            Else
                ScopeStat.Scope_SplitC.SplitterDistance = ScopeStat.Scope_SplitC.Size.Height
                ScopeStat.PopUpDataGridView.Visible = False
            End If
        End If

    End Sub

    Private Sub AboutButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AboutButtonItem.ItemClick

        Dim Info_Read As New About
        Info_Read.Show()

    End Sub

    Private Sub FFTButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles FFTButtonItem.ItemClick
        ' Passing Me makes the main form the owner of the FFT window.
        Dim FFTWin As New FFT
        FFTWin.Show(Me)
    End Sub

    ''' <summary>
    ''' When the active window's cursor lines are visible, their positions are copied to every
    ''' window, this one included, and Scope.CL_Moving runs after each line is moved. Hidden cursors
    ''' mean nothing is synced.
    ''' </summary>
    Private Sub SincWindow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SincWindow.ItemClick, SyncButtonItem.ItemClick

        Dim Xlimit As Double = 0
        Dim Xlimit2 As Double = 0

        Dim ScopesSync As Scope = DirectCast(Me.ActiveMdiChild, Visual_Scope.Scope)
        If ScopesSync Is Nothing Then Exit Sub
        Dim MainForm_Diagram As XYDiagram = ScopesSync.ChartControl_Scope.Diagram
        If MainForm_Diagram.AxisX.ConstantLines(0).Visible = True Then
            Xlimit = MainForm_Diagram.AxisX.ConstantLines(0).AxisValue
            Xlimit2 = MainForm_Diagram.AxisX.ConstantLines(1).AxisValue
            For Each childForm As Scope In Me.MdiChildren

                Dim Diagram_Open As XYDiagram = childForm.ChartControl_Scope.Diagram

                Diagram_Open.AxisX.ConstantLines.Item(0).AxisValue = Xlimit
                Scope.CL_Moving(Diagram_Open.AxisX.ConstantLines.Item(0), childForm)

                Diagram_Open.AxisX.ConstantLines.Item(1).AxisValue = Xlimit2
                Scope.CL_Moving(Diagram_Open.AxisX.ConstantLines.Item(1), childForm)

            Next

        End If
    End Sub

    Private Sub PrevButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PrevButtonItem.ItemClick
        Visual_Scope.Functions.Activate_PrevWindow(Me)
    End Sub

    Private Sub NextButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles NextButtonItem.ItemClick
        Visual_Scope.Functions.Activate_NextWindow(Me)
    End Sub

    ''' <summary>
    ''' Grid visibility is set on windows open now; windows opened later keep their own setting.
    ''' </summary>
    Private Sub GridCheck_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles GridCheck.CheckedChanged
        If GridCheck.Checked = True Then
            For Each childForm As Scope In Me.MdiChildren
                Dim Diagram_Open As XYDiagram = childForm.ChartControl_Scope.Diagram
                Diagram_Open.AxisX.GridLines.Visible = True
                Diagram_Open.AxisY.GridLines.Visible = True
            Next
        Else
            For Each childForm As Scope In Me.MdiChildren
                Dim Diagram_Open As XYDiagram = childForm.ChartControl_Scope.Diagram
                Diagram_Open.AxisX.GridLines.Visible = False
                Diagram_Open.AxisY.GridLines.Visible = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Legend visibility is set on windows open now, as with the grid toggle.
    ''' </summary>
    Private Sub LegendCheck_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles LegendCheck.CheckedChanged
        If LegendCheck.Checked = True Then
            For Each childForm As Scope In Me.MdiChildren
                childForm.ChartControl_Scope.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
            Next
        Else
            For Each childForm As Scope In Me.MdiChildren
                childForm.ChartControl_Scope.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            Next

        End If
    End Sub

    Private Sub HorizontalButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles HorizontalButtonItem.ItemClick
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub RescButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RescButtonItem.ItemClick

        Me.LayoutMdi(MdiLayout.TileVertical)

    End Sub
End Class
