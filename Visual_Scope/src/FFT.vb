Imports DevExpress.XtraCharts

Public Class FFT

    ''' <summary>
    ''' Fixed point with three decimals: the value is Numerator / 1000, so 1.234 is stored as 1234.
    ''' </summary>
    Public Structure FP1000   'Define structure FP1000
        Dim Numerator As Long
    End Structure   'FP1000

    Public Structure FPComplex   'Define structure FPComplex
        Dim Re As FP1000   'Real part of complex number
        Dim Im As FP1000   'Imaginary part of complex number
    End Structure   'FPComplex

    ''' <summary>
    ''' The buffers and the divisor 128 in Ok_Button_Click assume 256 points, so changing this value
    ''' alone doesn't resize them.
    ''' </summary>
    Public FFT_Size As Integer = 256
    Public Const Pi As Double = 3.14159265358979

    Private FFTSize As Long
    Private FFTSize_Log2 As Long   'Log base 2 of FFTSize
    Private BOR_LUT() As Long   'Lookup table to do Bit Order Reversal
    Private Pow2_LUT() As Long   'Array of powers of 2 from 0 to Log2(FFTSize)-1

    Public Function DoubleToFP(ByVal Value As Double) As FP1000   'Convert double to FP1000
        'Conversion of Visual Basic's Double to FP1000 requires multiplication by 1000 and result is rounded
        DoubleToFP.Numerator = Value * 1000
    End Function   'DoubleToFP

    Public Function FPtoDouble(ByRef Value As FP1000) As Double   'Convert FP1000 to double
        'Conversion back to double requires division by 1000. The compiled code does the division at runtime.
        FPtoDouble = Value.Numerator / 1000
    End Function   'FPtoDouble

    Public Function LongToFP(ByVal Value As Long) As FP1000   'Convert Long to FP1000
        LongToFP.Numerator = Value * 1000
    End Function   'LongToFP

    ''' <summary>
    ''' Integer division truncates toward zero, so -1.5 gives -1.
    ''' </summary>
    Public Function FPtoLong(ByRef Value As FP1000) As Long   'Convert FP1000 to Long
        FPtoLong = Value.Numerator \ 1000
    End Function   'FPtoLong

    Public Function FPAdd(ByRef Val1 As FP1000, ByRef Val2 As FP1000) As FP1000   'FP calculation Val1 + Val2
        FPAdd.Numerator = Val1.Numerator + Val2.Numerator
    End Function   'FPAdd

    Public Function FPSub(ByRef Val1 As FP1000, ByRef Val2 As FP1000) As FP1000    'FP calculation Val1 - Val2
        FPSub.Numerator = Val1.Numerator - Val2.Numerator
    End Function   'FPSub

    ''' <summary>
    ''' Each operand loses its last digit before multiplying: 1.5 * 2.0 gives 150 * 200 \ 10 = 3000,
    ''' that is 3.0. Any factor below 0.01 in size counts as zero.
    ''' </summary>
    Public Function FPMult(ByRef Val1 As FP1000, ByRef Val2 As FP1000) As FP1000   'FP calculation Val1 * Val2
        'Since native resolution is 1000 and mult would result in 1000000, a intermediate division by 10 is required
        'before combining in order to avoid overflow.
        FPMult.Numerator = ((Val1.Numerator \ 10) * (Val2.Numerator \ 10)) \ 10
    End Function   'FPMult

    ''' <summary>
    ''' A zero Val2 raises DivideByZeroException.
    ''' </summary>
    Public Function FPDiv(ByRef Val1 As FP1000, ByRef Val2 As FP1000) As FP1000   'FP calculation Val1 / Val2
        FPDiv.Numerator = (Val1.Numerator * 1000) \ Val2.Numerator
    End Function   'FPDiv

    Public Function FPCAdd(ByRef Val1 As FPComplex, ByRef Val2 As FPComplex) As FPComplex   'FP complex add
        FPCAdd.Re = FPAdd(Val1.Re, Val2.Re)   'Real part
        FPCAdd.Im = FPAdd(Val1.Im, Val2.Im)   'Imaginary part
    End Function   'FPCAdd

    Public Function FPCSub(ByRef Val1 As FPComplex, ByRef Val2 As FPComplex) As FPComplex   'Fp complex sub
        FPCSub.Re = FPSub(Val1.Re, Val2.Re)   'Real part
        FPCSub.Im = FPSub(Val1.Im, Val2.Im)   'Imaginary part
    End Function   'FPCSub

    Public Function FPCMult(ByRef Val1 As FPComplex, ByRef Val2 As FPComplex) As FPComplex   'Fp complex mult
        'Need intermediate variable so not to overwrite real part of Val1. Image part of Val1 must remain to
        'calculate the imaginary part of result.
        Dim Re1 As FP1000, Im1 As FP1000
        Re1 = FPMult(Val1.Re, Val2.Re)   'Real1 * Real2
        Im1 = FPMult(Val1.Im, Val2.Im)   'Image1 * Image2
        FPCMult.Re = FPSub(Re1, Im1)   'Re1 - Im1 = real part of result
        Im1 = FPMult(Val1.Re, Val2.Im)   'The same but opposite calcs for imaginary part
        Re1 = FPMult(Val1.Im, Val2.Re)
        FPCMult.Im = FPAdd(Im1, Re1)   'Im1 + Re1 = imaginary part of result
    End Function   'FPCMult

    ''' <summary>
    ''' Size is taken as a power of two. Its log2 is rounded to a whole Long, so 256 gives 8 stages.
    ''' </summary>
    Public Sub SetupFFT(ByVal Size As Long)   'Sets up lookup tables, must be called before f
        Dim j As Long, k As Long, Index As Long   'Actual bit position in temp (loop index)
        Dim i As Long   'Index for Bit order reversal

        FFTSize = Size   'Set size of FFT
        FFTSize_Log2 = Math.Log(FFTSize) / Math.Log(2)   'Calculate Log base 2 of FFTSize

        'Calculate Bit Order Reversal lookup table
        ReDim BOR_LUT(FFTSize - 1)
        For j = 0 To FFTSize - 1
            k = j
            Index = 0   'reset reversed value
            For i = 0 To FFTSize_Log2 - 1
                ' Shifts the low bit of k into Index, reversing the lowest FFTSize_Log2 bits. With
                ' 8 points, 1 (001) maps to 4 (100) and 6 (110) maps to 3 (011).
                Index = (Index * 2) Or (k And 1)
                k \= 2
            Next   'i
            BOR_LUT(j) = Index
        Next   'j

        'Calculate array of powers of two
        ReDim Pow2_LUT(FFTSize_Log2 - 1)
        For j = 0 To FFTSize_Log2 - 1
            Pow2_LUT(j) = Math.Pow(2, j)
        Next   'j

    End Sub   'SetupFFT

    ''' <summary>
    ''' Data1 is only read, and Data2 receives the result in natural order. Both need FFTSize
    ''' elements. Sign -1 gives the forward transform, and neither sign scales by 1/FFTSize.
    ''' </summary>
    Public Sub f(ByRef Data1() As FPComplex, ByRef Data2() As FPComplex, ByVal Sign As Long)   'Performs forward or inverse FFT
        Dim k As Long, Blocks As Long, Block_Size As Long   'Loop variable, number of blocks
        Dim j As Long, i As Long   'Loop variables
        Dim Temp_BlockPos As Long, Even As Long, Odd As Long   'Block and butterfly postions
        Dim Temp() As FPComplex   'Holds results in between stages, shallow copy for ping-pong
        Dim TwiddleLUT(FFTSize - 1) As FPComplex   'Precalculated lookup table of twiddle factors

        'Calculate Twiddle lookup table
        For j = 0 To FFTSize - 1
            TwiddleLUT(j) = GetTwiddle(j, Sign)
        Next   'j

        ' Only the first stage reads Data1. After it Temp points at Data2, so the later stages
        ' work in place.
        Temp = Data1   'So we can swap easily

        'This is the Fast Fourier Transform
        For k = 0 To FFTSize_Log2 - 1   'L..1
            Blocks = Pow2_LUT(k)
            Block_Size = FFTSize \ Blocks
            Dim N_2 As Long = Block_Size \ 2   'Number of "wings" in the butterfly

            For j = 0 To Blocks - 1    'Process butterflies
                Temp_BlockPos = j * Block_Size
                For i = 0 To N_2 - 1   'One butterfly
                    Even = Temp_BlockPos + i
                    Odd = Even + N_2
                    ' Sum must be taken before Data2(Odd) is written, because from the second
                    ' stage on Temp(Odd) is that same element.
                    Dim Sum As FPComplex = FPCAdd(Temp(Even), Temp(Odd))
                    Data2(Odd) = FPCMult(FPCSub(Temp(Even), Temp(Odd)), TwiddleLUT(i * Blocks))
                    Data2(Even) = Sum
                Next   'i
            Next   'j
            Temp = Data2
        Next   'k

        ' Temp is Data2 here, so permuting without a copy would overwrite entries before they are
        ' read.
        Temp = CType(Temp.Clone(), FPComplex())
        For j = 0 To FFTSize - 1   'Bit Order Reversal (BOR)
            Data2(j) = Temp(BOR_LUT(j))
        Next   'j
    End Sub   'f

    Private Function GetTwiddle(ByVal k As Long, ByVal Sign As Long) As FPComplex   'Calculates a twiddle factor
        GetTwiddle.Re = DoubleToFP(Math.Cos(2 * Pi * k / FFTSize))   'cos term
        ' With Sign -1 the negative sine gives exp(-2*pi*j*k/N). The factors carry only three
        ' decimals.
        GetTwiddle.Im = DoubleToFP(Math.Sin(2 * Pi * k / FFTSize) * Sign)   'sin term
    End Function

    Private Sub FFT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim MainForm As MainForm = Owner
        Dim Child_Form As Scope
        For Each Child_Form In MainForm.MdiChildren
            ' Series 0 is never listed. The click handler skips it the same way, so the names stay
            ' matched.
            For k = 1 To Child_Form.ChartControl_Scope.Series.Count - 1
                Dim Series_t As New Series(Child_Form.ChartControl_Scope.Series(k).Name, ViewType.SwiftPlot)
                Channel_List.Items.Add(Child_Form.ChartControl_Scope.Series(k).Name)
            Next
        Next
    End Sub

    Private Sub Ok_Button_Click(sender As Object, e As EventArgs) Handles Ok_Button.Click
        Dim MainForm As MainForm = Owner
        Dim CF_Channel() As FPComplex = New FPComplex(256) {}, DF_Channel() As FPComplex = New FPComplex(256) {}
        Dim FFT_Window As Scope = New Scope
        Dim Mag_Channel(128) As Double, Freq_Channel(128) As Double
        Dim Child_Form As Scope
        For Each Child_Form In MainForm.MdiChildren
            For k = 1 To Child_Form.ChartControl_Scope.Series.Count - 1
                Dim Series_t As New Series(Child_Form.ChartControl_Scope.Series(k).Name, ViewType.SwiftPlot)
                ' Every series with this name is transformed, so equal names in several windows
                ' give several spectra in one window.
                If Child_Form.ChartControl_Scope.Series(k).Name = CStr(Channel_List.SelectedItem) Then
                    Dim j As Integer = 0
                    If Child_Form.ChartControl_Scope.Series(k).Points.Count < FFT_Size Then
                        MessageBox.Show("The channel " & Child_Form.ChartControl_Scope.Series(k).Name & " holds fewer than 256 points.")
                        Continue For
                    End If
                    Do
                        ' Series with fewer than 256 points are skipped above. Only the first
                        ' 256 are used.
                        Dim Value_Access As Double = Child_Form.ChartControl_Scope.Series(k).Points(j).Values(0)
                        CF_Channel(j).Re = DoubleToFP(Value_Access)
                        CF_Channel(j).Im = DoubleToFP(0)
                        If j = 255 Then
                            Dim F_Time As Double = Child_Form.ChartControl_Scope.Series(k).Points(j).NumericalArgument
                        End If
                        j = j + 1
                    Loop Until j > 255
                    Call SetupFFT(FFT_Size)
                    Call f(CF_Channel, DF_Channel, -1)
                    Dim i As Double = 0
                    Do
                        Dim W_R As Double = FPtoDouble(DF_Channel(i).Re), W_I As Double = FPtoDouble(DF_Channel(i).Im)
                        ' For a cosine of amplitude A on bins 1..127 the raw magnitude is A*256/2,
                        ' so dividing by 128 shows A. The DC bin shows twice the mean.
                        Mag_Channel(i) = (Math.Sqrt((W_R * W_R) + (W_I * W_I))) / 128
                        ' Bin spacing is 1 / (Sample_Time * 256). With Sample_Time 0.001, bin 10
                        ' lies at about 39.06.
                        Freq_Channel(i) = ((i / MainForm.Sample_Time)) / FFT_Size
                        Series_t.Points.Add(New SeriesPoint(Freq_Channel(i), Mag_Channel(i)))
                        i = i + 1
                    Loop Until i > 127
                    FFT_Window.ChartControl_Scope.Series.Add(Series_t)
                End If
            Next
        Next
        CType(CType(FFT_Window.ChartControl_Scope.Diagram, XYDiagram).AxisX.Title, Title).Text = "Frequency (Hz)"
        FFT_Window.MdiParent = MainForm
        FFT_Window.Show()
        Me.Close()
    End Sub
End Class
