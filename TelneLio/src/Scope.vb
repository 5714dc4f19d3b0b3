' Reads a scope capture of up to eight channels from the drive through register reads, writes it
' as the text file DevSCOPE.GRF, and then starts Visual_Scope.exe. GetDataFromScope does the whole
' readout in one call into a local buffer. StartScopeTask runs a background loop instead, which
' calls GetDataFromScopeINThread on each pass while StartTrigger is 1 and EnScope is set, with
' CTRLIndex naming the channel, so one channel per pass lands in the shared ScopeData_Array. The
' drive header is read only when CTRLIndex is 1, which sets SCOPE_DATA, SCOPE_RESOLUTION and the
' buffer size for the passes that follow, and the file is written only when CTRLIndex is 8.
' StopScopeTask cancels the loop and returns CTRLIndex to 1, and STOPScope_Acquisition also clears
' the trigger and turns the form's timers back on.
Imports System.IO
Imports System.Threading

Module Scope
    ' ##############################################################
    Public StartTrigger As Integer
    ''' <summary>
    ''' Resolution from the header, computed as ScopeData(3) × (ScopeData(5) + 1) and written as the
    ''' second line of the file. For example, 100 and 1 give 200.
    ''' </summary>
    Private SCOPE_RESOLUTION As Integer
    ''' <summary>
    ''' Samples per channel. It starts at 256 and is overwritten from header element ScopeData(1)
    ''' when CTRLIndex is 1. Each channel's block in the drive's register map and in the buffer is
    ''' sized from it.
    ''' </summary>
    Private SCOPE_DATA As Integer = 256
    ''' <summary>
    ''' Sized first from the initial 256: 256 × 8 + 100 gives an upper bound of 2148. It is
    ''' resized when the task reads SCOPE_DATA from the drive, so every index written below stays
    ''' within it.
    ''' </summary>
    Private ScopeData_Array(SCOPE_DATA * 8 + 100) As Double
    ''' <summary>
    ''' Channel cursor from 1 to 8, shared by the task loop and GetDataFromScopeINThread. It selects
    ''' the combo box with the matching TabIndex, the register block and the buffer slot. A value of
    ''' 1 triggers the header read and 8 triggers the file write.
    ''' </summary>
    Public CTRLIndex As Integer = 1
    Public mResolution As Long
    ''' <summary>
    ''' Extra factor, applied only in the Vel and Acc conversions.
    ''' </summary>
    Public mRes As Double
    ''' <summary>
    ''' Cancellation source for the scope task. StartScopeTask replaces it on every start, and the
    ''' running loop reads it through this field on each pass.
    ''' </summary>
    Private ctsScopeTimer As CancellationTokenSource
    ' ##############################################################
    Sub GetDataFromScope(ByVal Mainwindow As MainForm)

        ' Single-call readout: it reads the header, fetches each selected channel in turn into the
        ' local ScopeData_Raw, and writes the file before returning, without touching CTRLIndex or
        ' the module buffer. The channel loop runs inside ChannelsTableLayoutPanel.Invoke, so it
        ' runs on the UI thread, and the nested Mainwindow.Invoke reads run there directly.
        Dim ScopeData As Object
        ' This local shadows the module field, so nothing here changes the SCOPE_DATA used by the
        ' task readout.
        Dim SCOPE_DATA As Integer
        Dim ResData As Object
        Dim ChannelNo As Integer
        Dim Scaler As Double
        Dim GenericIT As Double
        Dim GenericVT As Double
        Dim GenericAT As Double
        Dim GenericPT As Double
        Dim Channel As Object
        Dim ConvFac As String
        Dim AxisSel As String
        Dim FileName As String
        Dim DataCycles As Integer
        Dim Index1 As Integer
        Dim IndexOut1 As Integer
        Dim IndexOut2 As Integer
        Dim RegIndex As Integer


        If m_CONNECTED Then

            ' Header block of 8 registers at 1990. Element 1 is the sample count per channel, and
            ' elements 3 and 5 give the resolution line of the file.
            Mainwindow.Invoke(Sub() ScopeData = ReadRegisters(1990, 8, Mainwindow))
            SCOPE_DATA = ScopeData(1)
            ' Room for eight channel blocks of SCOPE_DATA values plus a margin of 100. With 512
            ' samples the upper bound is 4196.
            Dim ScopeData_Raw(SCOPE_DATA * 8 + 100) As Double

            ' Each read fetches 64 registers, which is 32 samples of two registers each, so a
            ' channel takes DataCycles × 2 reads. For example, 256 samples give DataCycles 4, so
            ' eight reads of 32 samples. The Double from / is rounded on assignment when the count
            ' is not a multiple of 64.
            DataCycles = SCOPE_DATA / 64

            Mainwindow.Invoke(Sub()
                                  Mainwindow.Scope_ProgressBar.Minimum = 0
                                  ' The bar counts channels as 0 to 7, and is set to Index1 − 1
                                  ' while each channel is read.
                                  Mainwindow.Scope_ProgressBar.Maximum = 7
                                  Mainwindow.Scope_ProgressBar.Value = 0
                              End Sub)

            ' The periodic timers are held off for the readout, and this method never turns them
            ' back on itself.
            Mainwindow.Timer.Enabled = False
            Mainwindow.ScopeTimer.Enabled = False

            ' Index1 is the TabIndex of the next combo to match. It advances only when a combo
            ' with exactly that TabIndex is met, so the walk relies on Controls listing the combos
            ' in TabIndex order. A combo met out of order is passed over.
            Index1 = 1

            Mainwindow.ChannelsTableLayoutPanel.Invoke(Sub()

                                                           For Each c As Control In Mainwindow.ChannelsTableLayoutPanel.Controls
                                                               Dim newCombo As New MetroFramework.Controls.MetroComboBox
                                                               If (c.GetType.FullName = "MetroFramework.Controls.MetroComboBox") Then
                                                                   newCombo = c
                                                                   If newCombo.TabIndex = Index1 Then
                                                                       If newCombo.SelectedIndex <> -1 Then

                                                                           ' The position of the selected name in Channel_Names
                                                                           ' is the channel number used to index the parallel
                                                                           ' Scaler, ConvFac, Axis and Sign tables.
                                                                           ChannelNo = Array.IndexOf(Mainwindow.Channel_Names, newCombo.SelectedItem.ToString)
                                                                           Scaler = Convert.ToDouble(Mainwindow.Channel_Scaler(ChannelNo))
                                                                           ' A zero scaler becomes 1, so the per-sample
                                                                           ' division below never divides by zero.
                                                                           If Scaler = 0 Then Scaler = 1


                                                                           ConvFac = 0
                                                                           ConvFac = Mainwindow.Channel_ConvFac(ChannelNo)

                                                                           AxisSel = Mainwindow.Channel_Axis(ChannelNo)
                                                                           ' Generic sets all four ratios to 1. An axis reads
                                                                           ' its ratios from that axis's parameter block: three
                                                                           ' from 12 registers at offset 104 and one from 4
                                                                           ' registers at offset 90, each computed as Build32
                                                                           ' of one register pair divided by Build32 of the
                                                                           ' next. Any other axis name, or an axis while not
                                                                           ' connected, leaves the ratios as the previous
                                                                           ' channel set them.
                                                                           Select Case AxisSel

                                                                               Case "Generic"
                                                                                   GenericIT = 1
                                                                                   GenericVT = 1
                                                                                   GenericAT = 1
                                                                                   GenericPT = 1
                                                                               Case "Axis #1"
                                                                                   If m_CONNECTED Then
                                                                                       Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis1AddressPar + 104, 12, Mainwindow))
                                                                                       GenericIT = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                                       GenericVT = Build32(Channel(4), Channel(5)) / Build32(Channel(6), Channel(7))
                                                                                       GenericAT = Build32(Channel(8), Channel(9)) / Build32(Channel(10), Channel(11))
                                                                                       Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis1AddressPar + 90, 4, Mainwindow))
                                                                                       GenericPT = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                                   End If
                                                                               Case "Axis #2"
                                                                                   If m_CONNECTED Then
                                                                                       Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis2AddressPar + 104, 12, Mainwindow))
                                                                                       GenericIT = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                                       GenericVT = Build32(Channel(4), Channel(5)) / Build32(Channel(6), Channel(7))
                                                                                       GenericAT = Build32(Channel(8), Channel(9)) / Build32(Channel(10), Channel(11))
                                                                                       Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis2AddressPar + 90, 4, Mainwindow))
                                                                                       GenericPT = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                                   End If
                                                                           End Select


                                                                           ' The conversion kind picks one ratio to fold into
                                                                           ' Scaler, and Vel and Acc also multiply by mRes.
                                                                           ' NoConv and any unknown kind leave Scaler
                                                                           ' unchanged. For example, Scaler 2 with Pos and a
                                                                           ' ratio of 10 gives 20, so every sample is divided
                                                                           ' by 20.
                                                                           Select Case ConvFac
                                                                               Case "NoConv"
                                                                               Case "Pos"
                                                                                   Scaler = Scaler * GenericIT
                                                                               Case "Vel"
                                                                                   Scaler = Scaler * GenericVT * mRes
                                                                               Case "Acc"
                                                                                   Scaler = Scaler * GenericAT * mRes
                                                                               Case "P&D"
                                                                                   Scaler = Scaler * GenericPT
                                                                           End Select


                                                                           ' Channel n's samples start in the register map at
                                                                           ' 2000 + 2 × SCOPE_DATA × (n − 1) and are read 64
                                                                           ' registers at a time. With 256 samples, channel 2
                                                                           ' starts at 2512 and its eighth read starts at 2960.
                                                                           For i = 1 To DataCycles * 2

                                                                               If m_CONNECTED Then
                                                                                   Mainwindow.Invoke(Sub() ResData = ReadRegisters(2000 + 2 * SCOPE_DATA * (Index1 - 1) + 64 * (i - 1), 64, Mainwindow))
                                                                               End If

                                                                               For RegIndex = 0 To 31

                                                                                   Dim value As Int64
                                                                                   ' Each sample is two 16-bit registers, low word
                                                                                   ' first: a low word of 1 and a high word of 2 give 1
                                                                                   ' + 2 × 65536 = 131073. The combined value is
                                                                                   ' unsigned, and Signed channels pass it through
                                                                                   ' SignedValueLong before scaling.
                                                                                   value = Convert.ToInt64((ResData(2 * RegIndex) And 65535) + ((ResData(2 * RegIndex + 1) And 65535) * 65536))
                                                                                   If Mainwindow.Channel_Sign(ChannelNo) = "Signed" Then
                                                                                       ' The slot is the channel's block start SCOPE_DATA ×
                                                                                       ' (Index1 − 1), plus 32 per completed read, plus the
                                                                                       ' position within the read. With 256 samples,
                                                                                       ' channel 2, read 3 and position 5 land at 256 + 64
                                                                                       ' + 5 = 325.
                                                                                       ScopeData_Raw(SCOPE_DATA * (Index1 - 1) + (i - 1) * 32 + RegIndex) = SignedValueLong(value) / Scaler
                                                                                   Else
                                                                                       ScopeData_Raw(SCOPE_DATA * (Index1 - 1) + (i - 1) * 32 + RegIndex) = value / Scaler
                                                                                   End If

                                                                               Next
                                                                               Mainwindow.Scope_ProgressBar.Value = Index1 - 1

                                                                           Next

                                                                       End If
                                                                       ' Index1 advances for every matching combo, selected
                                                                       ' or not. An empty combo therefore still uses up its
                                                                       ' channel block, and those slots stay 0.
                                                                       Index1 = Index1 + 1

                                                                   End If
                                                               End If
                                                           Next c

                                                       End Sub)

            ' Relative name, so the file is created in the current working directory and replaced
            ' on every readout.
            FileName = "DevSCOPE.GRF"

            Dim Writer As StreamWriter = File.CreateText(FileName)

            ' File layout: the V2 tag, the resolution, the samples per channel, eight lines of
            ' paired channel names, two 0 lines, then SCOPE_DATA × 8 sample lines in channel
            ' order.
            Writer.WriteLine("V2")

            Writer.WriteLine(ScopeData(3) * (ScopeData(5) + 1))
            Writer.WriteLine(SCOPE_DATA)
            ' IndexOut1 fills slots 0 to 7 from combos with TabIndex 1 to 8, and IndexOut2 fills
            ' slots 8 to 15 from TabIndex 9 to 16, each in the order Controls lists them.
            IndexOut1 = 0
            IndexOut2 = 8
            Dim StringOut(24) As String

            Mainwindow.ChannelsTableLayoutPanel.Invoke(Sub()

                                                           For Each c As Control In Mainwindow.ChannelsTableLayoutPanel.Controls
                                                               Dim newCombo As MetroFramework.Controls.MetroComboBox
                                                               If c.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                                                                   newCombo = c
                                                                   If newCombo.TabIndex >= 1 And newCombo.TabIndex <= 8 Then
                                                                       StringOut(IndexOut1) = newCombo.SelectedItem
                                                                       IndexOut1 = IndexOut1 + 1
                                                                   ElseIf newCombo.TabIndex >= 9 And newCombo.TabIndex <= 16 Then
                                                                       StringOut(IndexOut2) = newCombo.SelectedItem
                                                                       IndexOut2 = IndexOut2 + 1
                                                                   End If

                                                               End If
                                                           Next c
                                                       End Sub)

            For j As Integer = 0 To 7

                ' Line j pairs the combo with TabIndex j + 1 and the one with TabIndex j + 9 as
                ' name;name. An empty combo gives an empty name, because & treats Nothing as an
                ' empty string.
                Writer.WriteLine(StringOut(j) & ";" & StringOut(8 + j))

            Next


            Writer.WriteLine("0")
            Writer.WriteLine("0")

            Dim LineOut As String
            ' Only the first SCOPE_DATA × 8 slots are written, so the 100 spare slots never reach
            ' the file.
            For line1 = 0 To (SCOPE_DATA * 8 - 1)
                ' Str formats with a period whatever the culture and pads non-negative values with
                ' a leading space. The period is then turned into a comma, and a negative value
                ' that now begins with "-," gets a leading zero, so "-,5" becomes "-0,5".
                LineOut = Str(ScopeData_Raw(line1)).Replace(".", ",")
                If LineOut.Contains("-.") Then
                    LineOut = LineOut.Replace("-.", "-0,")
                ElseIf LineOut.Contains("-,") Then
                    LineOut = LineOut.Replace("-,", "-0,")
                End If
                Writer.WriteLine(LineOut)

            Next

            Writer.Close()

        End If

    End Sub
    ' ##############################################################
    Sub GetDataFromScopeINThread(ByVal Mainwindow As MainForm)

        ' One step of the task readout: reads only the channel whose combo TabIndex equals
        ' CTRLIndex into ScopeData_Array. SCOPE_DATA, SCOPE_RESOLUTION and the buffer live in
        ' module fields because the later calls depend on what the CTRLIndex 1 call set. The
        ' caller advances CTRLIndex; this method only reads it.
        Dim ScopeData As Object
        Dim ResData As Object
        Dim ChannelNo As Integer
        Dim Channel As Object
        Dim ConvFac As String
        Dim Scaler As Double
        ' Tick1 to Tick4 are locals, so each call starts them at 0. An axis name that matches no
        ' case, or an axis while not connected, leaves them at 0.
        Dim Tick1 As Double
        Dim Tick2 As Double
        Dim Tick3 As Double
        Dim Tick4 As Double
        Dim AxisSel As String
        Dim DataCycles As Integer
        Dim RegIndex As Integer
        Dim Value As Int64

        ' The header is read and the buffer rebuilt only for the first channel. The calls for
        ' CTRLIndex 2 to 8 use what it left behind.
        If CTRLIndex = 1 Then

            ' When not connected, ScopeData stays Nothing and indexing it below raises an
            ' exception, which the task loop catches before stopping.
            If m_CONNECTED Then
                Mainwindow.Invoke(Sub() ScopeData = ReadRegisters(1990, 8, Mainwindow))
            End If

            SCOPE_DATA = ScopeData(1)

            ' Computed once here, so the file written at CTRLIndex 8 uses the same header that
            ' sized the buffer.
            SCOPE_RESOLUTION = CInt((ScopeData(3) * (ScopeData(5) + 1)))

            ' ReDim without Preserve drops the previous capture and sizes the buffer from the new
            ' sample count. With 256 samples the bound is 2148.
            ReDim ScopeData_Array(SCOPE_DATA * 8 + 100)
            Array.Clear(ScopeData_Array, 0, ScopeData_Array.Length)

            ' A Maximum of 7 matches the bar value CTRLIndex − 1 set for channels 1 to 8.
            Mainwindow.Invoke(Sub()
                                  Mainwindow.Scope_ProgressBar.Minimum = 0
                                  Mainwindow.Scope_ProgressBar.Value = 0
                                  Mainwindow.Scope_ProgressBar.Maximum = 7
                              End Sub)

            ' The timers stay off across passes until the task turns them back on after channel 8.
            Mainwindow.Timer.Enabled = False
            Mainwindow.ScopeTimer.Enabled = False

        End If

        ' Recomputed on every call from the module SCOPE_DATA. For example, 256 samples give 4, so
        ' eight reads per channel.
        DataCycles = SCOPE_DATA / 64

        Mainwindow.ChannelsTableLayoutPanel.Invoke(Sub()

                                                       For Each c As Control In Mainwindow.ChannelsTableLayoutPanel.Controls
                                                           Dim newCombo As MetroFramework.Controls.MetroComboBox
                                                           If TypeOf c Is MetroFramework.Controls.MetroComboBox Then
                                                               newCombo = c
                                                               ' Only combos whose TabIndex equals CTRLIndex and
                                                               ' that have a selection are read. Since CTRLIndex
                                                               ' never exceeds 8, combos with TabIndex 9 to 16 are
                                                               ' never read here and only supply names to the file.
                                                               ' An empty combo leaves its block at the 0 set by
                                                               ' the clear.
                                                               If newCombo.TabIndex = CTRLIndex AndAlso newCombo.SelectedIndex <> -1 Then

                                                                   ChannelNo = Array.IndexOf(Mainwindow.Channel_Names, newCombo.SelectedItem.ToString)
                                                                   Scaler = Convert.ToDouble(Mainwindow.Channel_Scaler(ChannelNo))
                                                                   If Scaler = 0 Then Scaler = 1

                                                                   ConvFac = 0
                                                                   ConvFac = Mainwindow.Channel_ConvFac(ChannelNo)

                                                                   AxisSel = Mainwindow.Channel_Axis(ChannelNo)
                                                                   ' Same ratio lookup from the chosen axis's parameter
                                                                   ' block, and same conversion choice, as in the
                                                                   ' single-call readout.
                                                                   Select Case AxisSel

                                                                       Case "Generic"
                                                                           Tick1 = 1
                                                                           Tick2 = 1
                                                                           Tick3 = 1
                                                                           Tick4 = 1
                                                                       Case "Axis #1"
                                                                           If m_CONNECTED Then
                                                                               Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis1AddressPar + 104, 12, Mainwindow))
                                                                               Tick1 = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                               Tick2 = Build32(Channel(4), Channel(5)) / Build32(Channel(6), Channel(7))
                                                                               Tick3 = Build32(Channel(8), Channel(9)) / Build32(Channel(10), Channel(11))
                                                                               Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis1AddressPar + 90, 4, Mainwindow))
                                                                               Tick4 = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                           End If
                                                                       Case "Axis #2"
                                                                           If m_CONNECTED Then
                                                                               Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis2AddressPar + 104, 12, Mainwindow))
                                                                               Tick1 = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                               Tick2 = Build32(Channel(4), Channel(5)) / Build32(Channel(6), Channel(7))
                                                                               Tick3 = Build32(Channel(8), Channel(9)) / Build32(Channel(10), Channel(11))
                                                                               Mainwindow.Invoke(Sub() Channel = ReadRegisters(Axis2AddressPar + 90, 4, Mainwindow))
                                                                               Tick4 = Build32(Channel(0), Channel(1)) / Build32(Channel(2), Channel(3))
                                                                           End If
                                                                   End Select

                                                                   Select Case ConvFac
                                                                       Case "NoConv"
                                                                       Case "Pos"
                                                                           Scaler = Scaler * Tick1
                                                                       Case "Vel"
                                                                           Scaler = Scaler * Tick2 * mRes
                                                                       Case "Acc"
                                                                           Scaler = Scaler * Tick3 * mRes
                                                                       Case "P&D"
                                                                           Scaler = Scaler * Tick4
                                                                   End Select

                                                                   For i = 1 To DataCycles * 2

                                                                       If m_CONNECTED Then
                                                                           ' Registers for channel CTRLIndex start at 2000 + 2
                                                                           ' × SCOPE_DATA × (CTRLIndex − 1). With 256 samples
                                                                           ' and CTRLIndex 8 that is 5584, and the channel's
                                                                           ' last read starts at 6032.
                                                                           Mainwindow.Invoke(Sub() ResData = ReadRegisters(2000 + 2 * SCOPE_DATA * (CTRLIndex - 1) + 64 * (i - 1), 64, Mainwindow))
                                                                       End If

                                                                       For RegIndex = 0 To 31
                                                                           Value = Convert.ToInt64((ResData(2 * RegIndex) And 65535) + ((ResData(2 * RegIndex + 1) And 65535) * 65536))
                                                                           If Mainwindow.Channel_Sign(ChannelNo) = "Signed" Then
                                                                               ' Channel CTRLIndex fills slots SCOPE_DATA ×
                                                                               ' (CTRLIndex − 1) through SCOPE_DATA × CTRLIndex −
                                                                               ' 1. With 256 samples, slot 1792 is channel 8's
                                                                               ' first sample.
                                                                               ScopeData_Array(SCOPE_DATA * (CTRLIndex - 1) + (i - 1) * 32 + RegIndex) = SignedValueLong(Value) / Scaler
                                                                           Else
                                                                               ScopeData_Array(SCOPE_DATA * (CTRLIndex - 1) + (i - 1) * 32 + RegIndex) = Value / Scaler
                                                                           End If
                                                                       Next
                                                                       ' This runs inside ChannelsTableLayoutPanel.Invoke,
                                                                       ' so it is set on the UI thread, showing 0 to 7 for
                                                                       ' channels 1 to 8.
                                                                       Mainwindow.Scope_ProgressBar.Value = CTRLIndex - 1
                                                                   Next
                                                               End If
                                                           End If
                                                       Next
                                                   End Sub)

        ' Only the call for the last channel writes the file, once all eight blocks are filled,
        ' using the SCOPE_RESOLUTION and SCOPE_DATA saved by the first call.
        If CTRLIndex = 8 Then

            Dim FileName As String
            Dim Index1 As Integer
            Dim Index2 As Integer

            FileName = "DevSCOPE.GRF"

            Dim Writer As StreamWriter = File.CreateText(FileName)


            ' Same file layout and number formatting as the single-call readout.
            Writer.WriteLine("V2")

            Writer.WriteLine(SCOPE_RESOLUTION)
            Writer.WriteLine(SCOPE_DATA)
            Index1 = 0
            Index2 = 8
            Dim StringOut(24) As String

            Mainwindow.ChannelsTableLayoutPanel.Invoke(Sub()

                                                           For Each c As Control In Mainwindow.ChannelsTableLayoutPanel.Controls
                                                               Dim newCombo As MetroFramework.Controls.MetroComboBox
                                                               If c.GetType.FullName = "MetroFramework.Controls.MetroComboBox" Then
                                                                   newCombo = c
                                                                   If newCombo.TabIndex >= 1 And newCombo.TabIndex <= 8 Then
                                                                       StringOut(Index1) = newCombo.SelectedItem
                                                                       Index1 = Index1 + 1
                                                                   ElseIf newCombo.TabIndex >= 9 And newCombo.TabIndex <= 16 Then
                                                                       StringOut(Index2) = newCombo.SelectedItem
                                                                       Index2 = Index2 + 1
                                                                   End If

                                                               End If
                                                           Next c
                                                       End Sub)

            For j As Integer = 0 To 7

                Writer.WriteLine(StringOut(j) & ";" & StringOut(8 + j))

            Next


            Writer.WriteLine("0")
            Writer.WriteLine("0")

            Dim LineOut As String
            For line1 = 0 To (SCOPE_DATA * 8 - 1)
                LineOut = Str(ScopeData_Array(line1)).Replace(".", ",")
                If LineOut.Contains("-.") Then
                    LineOut = LineOut.Replace("-.", "-0,")
                ElseIf LineOut.Contains("-,") Then
                    LineOut = LineOut.Replace("-,", "-0,")
                End If
                Writer.WriteLine(LineOut)

            Next

            Writer.Close()

        End If

    End Sub
    ' ##############################################################
    Public Sub StartScopeTask(ByVal main As Object)
        ' The loop passes main late-bound, so its controls and Invoke are resolved at run time.
        ' Passes run back to back, with a 1 ms sleep between them.
        ctsScopeTimer = New CancellationTokenSource()
        Task.Run(Sub()
                     ' The token is read through ctsScopeTimer on each check, so the loop ends
                     ' once whichever source the field holds at that moment is cancelled,
                     ' including one created by a later start.
                     While Not ctsScopeTimer.Token.IsCancellationRequested
                         Try
                             Dim Temp As Object

                             If m_CONNECTED Then
                                 ' The header is polled and the status shown only on the first
                                 ' pass of a run, when CTRLIndex is 1.
                                 If CTRLIndex = 1 Then
                                     Temp = ReadRegisters(1990, 6, main)
                                     main.Invoke(Sub()
                                                     ' Resolution in ms is (TrackBar + 1) × Temp(3) /
                                                     ' 1000, and Time in s is Temp(1) times that, divided
                                                     ' by 1000. For example, TrackBar 1, Temp(3) 500 and
                                                     ' Temp(1) 256 give 1 ms and 0.256 s.
                                                     main.Scope_ResolutionLabel.Text = " Resolution " & ((main.Scope_TrackBar.Value + 1) * Temp(3) / 1000) & " ms Time " & (Temp(1) * ((main.Scope_TrackBar.Value + 1) * Temp(3) / 1000) / 1000) & "s  Status: " & Temp(0) & " R:" & Temp(5) & " Cnt: " & Temp(4)
                                                     If StartTrigger <> 0 Then
                                                         main.Scope_TriggerStatusLabel.Text = "Active"
                                                         main.Scope_TriggerStatusPictureBox.Image = My.Resources.Led_Green
                                                     Else
                                                         main.Scope_TriggerStatusLabel.Text = "Inactive"
                                                         main.Scope_TriggerStatusPictureBox.Image = My.Resources.Led_Red
                                                     End If
                                                     If Temp(4) <> 0 Or (Temp(4) = 0 And main.Scope_ProgressBar.Value <> 0) Or Temp(4) <> 256 Then
                                                         main.Scope_ProgressBar.Value = Temp(4)
                                                     End If
                                                 End Sub)
                                 End If
                                 ' While armed and enabled, each pass reads the channel named by
                                 ' CTRLIndex, and the pass for channel 8 also writes the file.
                                 ' After that pass the trigger is cleared, an axis loop is
                                 ' stopped, the elapsed time is logged, and the viewer is started
                                 ' with the LOAD argument.
                                 If StartTrigger = 1 And EnScope Then
                                     GetDataFromScopeINThread(main)
                                     If CTRLIndex = 8 Then
                                         StartTrigger = 0
                                         ' Type 1 stops the first axis loop and Type 2 the second;
                                         ' any other value stops neither.
                                         Select Case Type
                                             Case 1
                                                 Axis1Loops.Stop_loop()
                                             Case 2
                                                 Axis2Loops.Stop_loop()
                                         End Select
                                         scopeEapsedTIME.Stop()
                                         main.Invoke(Sub() main.ModbusTextBox.AppendText("Scope Data Acquired in " & scopeEapsedTIME.ElapsedMilliseconds & " ms" & Environment.NewLine))
                                         Process.Start("Visual_Scope.exe", "LOAD")
                                     End If

                                 End If
                                 ' After the eighth pass, custom resolution is re-enabled for axis
                                 ' 1, and also for axis 2 when AxisNo is 2.
                                 If CTRLIndex = 8 Then
                                     main.Invoke(Sub()
                                                     Axis1Loops.Enable_CustomResolution()
                                                     If AxisNo = 2 Then
                                                         Axis2Loops.Enable_CustomResolution()
                                                     End If
                                                 End Sub)

                                 End If
                             Else
                                 ' When the link is down, every pass asks ModbusRTU to disconnect,
                                 ' and CTRLIndex still advances below.
                                 main.Invoke(Sub() ModbusRTU.Disconnect(main))
                             End If

                             ' CTRLIndex advances on every pass, whether or not a channel was
                             ' read, so a run ends after at most eight passes. The eighth pass
                             ' turns the form and gauge timers back on and stops the task, which
                             ' also returns CTRLIndex to 1 for the next start.
                             If CTRLIndex = 8 Then
                                 main.Invoke(Sub()
                                                 main.Timer.Enabled = True
                                                 Axis1Run.Gauge_Timer.Enabled = True
                                                 Axis2Run.Gauge_Timer.Enabled = True
                                             End Sub)

                                 StopScopeTask()
                             Else
                                 CTRLIndex = CTRLIndex + 1
                             End If


                         Catch ex As Exception

                             ' Any exception in a pass, such as a failed register read or a
                             ' missing header, is logged to the Modbus text box and ends the task
                             ' with CTRLIndex back at 1. The timers are not turned back on along
                             ' this path.
                             main.Invoke(Sub() main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine))

                             StopScopeTask()

                         End Try

                         ' A cancel made during a pass is seen at the next While check, so the
                         ' pass that called StopScopeTask is the last one.
                         Thread.Sleep(1)
                     End While
                 End Sub, ctsScopeTimer.Token)

    End Sub
    ' ##############################################################
    Public Sub StopScopeTask()
        ' Cancelling only signals the loop, which stops at its next check. With no task ever
        ' started, this call only resets CTRLIndex.
        If ctsScopeTimer IsNot Nothing Then
            ctsScopeTimer.Cancel()
        End If
        ' Back to 1, so the next run begins with a header read and a fresh buffer.
        CTRLIndex = 1
    End Sub
    ' ##############################################################
    Public Sub STOPScope_Acquisition(ByVal Main As MainForm)

        ' Nothing happens unless EnScope is set, so a second call changes nothing.
        If EnScope Then
            StopScopeTask()

            ' The bar returns to a 0 to 256 range, used for the Cnt value the task writes to it,
            ' after the readout had set it to 0 to 7.
            Main.Scope_ProgressBar.Maximum = 256
            Main.Scope_ProgressBar.Value = 0
            EnScope = False

            ' These lines change the form's controls directly rather than through Invoke, so this
            ' method belongs on the UI thread.
            Main.Timer.Enabled = True
            Axis1Run.Gauge_Timer.Enabled = True
            Axis2Run.Gauge_Timer.Enabled = True
            StartTrigger = 0
        End If

    End Sub

End Module
