''' <summary>
''' Filter routines the filter windows call. Stages are Audio EQ Cookbook biquads (1st-order types
''' by the bilinear transform), normalised by a0 and stored as coef_array(n, 0..5) = b0, b1, b2,
''' a0, a1, a2. Responses are complex values at the Main.Frequency grid, levels in dB and phases
''' in degrees.
''' </summary>
Public Module Filters

    ''' <summary>
    ''' Stage n's coefficients for one item of the filter-type boxes. Gain is in dB and only the
    ''' shelves and Peaking use it; Q is unused by the 1st-order types.
    ''' </summary>
    Public Sub biquad_calc(ByVal coef_array(,) As Double, ByVal n As Integer, ByVal filtertype As String, ByVal FC As Double, ByVal Q As Double, ByVal gain As Double, ByVal fs As Double)
        Dim w0 As Double = 2 * Math.PI * FC / fs
        Dim cs As Double = Math.Cos(w0)
        Dim alpha As Double = Math.Sin(w0) / (2 * Q)
        Dim A As Double = 10 ^ (gain / 40)
        Dim K As Double = Math.Tan(Math.PI * FC / fs)
        Dim b0, b1, b2, a0, a1, a2 As Double

        a0 = 1 + alpha
        a1 = -2 * cs
        a2 = 1 - alpha
        Select Case filtertype
            Case "1st order LP"
                b0 = K / (1 + K) : b1 = b0 : b2 = 0
                a0 = 1 : a1 = (K - 1) / (K + 1) : a2 = 0
            Case "1st order HP"
                b0 = 1 / (1 + K) : b1 = -b0 : b2 = 0
                a0 = 1 : a1 = (K - 1) / (K + 1) : a2 = 0
            Case "2nd order LP"
                b0 = (1 - cs) / 2 : b1 = 1 - cs : b2 = b0
            Case "2nd order HP"
                b0 = (1 + cs) / 2 : b1 = -(1 + cs) : b2 = b0
            Case "LP Shelf"
                Dim sq As Double = 2 * Math.Sqrt(A) * alpha
                b0 = A * ((A + 1) - (A - 1) * cs + sq)
                b1 = 2 * A * ((A - 1) - (A + 1) * cs)
                b2 = A * ((A + 1) - (A - 1) * cs - sq)
                a0 = (A + 1) + (A - 1) * cs + sq
                a1 = -2 * ((A - 1) + (A + 1) * cs)
                a2 = (A + 1) + (A - 1) * cs - sq
            Case "HP Shelf"
                Dim sq As Double = 2 * Math.Sqrt(A) * alpha
                b0 = A * ((A + 1) + (A - 1) * cs + sq)
                b1 = -2 * A * ((A - 1) + (A + 1) * cs)
                b2 = A * ((A + 1) + (A - 1) * cs - sq)
                a0 = (A + 1) - (A - 1) * cs + sq
                a1 = 2 * ((A - 1) - (A + 1) * cs)
                a2 = (A + 1) - (A - 1) * cs - sq
            Case "Bandpass"
                b0 = alpha : b1 = 0 : b2 = -alpha
            Case "Notch"
                b0 = 1 : b1 = -2 * cs : b2 = 1
            Case "Peaking"
                b0 = 1 + alpha * A : b1 = -2 * cs : b2 = 1 - alpha * A
                a0 = 1 + alpha / A : a2 = 1 - alpha / A
            Case "All Pass"
                b0 = 1 - alpha : b1 = -2 * cs : b2 = 1 + alpha
            Case Else   ' "None"
                b0 = 1 : b1 = 0 : b2 = 0
                a0 = 1 : a1 = 0 : a2 = 0
        End Select

        coef_array(n, 0) = b0 / a0
        coef_array(n, 1) = b1 / a0
        coef_array(n, 2) = b2 / a0
        coef_array(n, 3) = 1
        coef_array(n, 4) = a1 / a0
        coef_array(n, 5) = a2 / a0
    End Sub

    ''' <summary>
    ''' coef_hex(n, 0..5) as six hex digits of 24-bit two's complement, truncated toward zero.
    ''' "TAS3004" has 20 fraction bits; "STA32X" has 23, with b0, b1 and a1 halved so they fit.
    ''' </summary>
    Public Sub biquad_convert(ByVal coef_array(,) As Double, ByVal coef_hex(,) As String, ByVal n As Integer, ByVal format As String)
        Dim fraction_bits As Integer = If(format = "STA32X", 23, 20)
        For col As Integer = 0 To 5
            Dim value As Double = coef_array(n, col)
            If format = "STA32X" AndAlso (col = 0 OrElse col = 1 OrElse col = 4) Then value /= 2
            Dim fixed As Long = CLng(Fix(value * 2 ^ fraction_bits)) And &HFFFFFFL
            coef_hex(n, col) = fixed.ToString("X6")
        Next
    End Sub

    ''' <summary>
    ''' Stage n's response H(e^jw) at each grid frequency into Biquadresponse(i, n), and its level
    ''' in dB into PlotData(i, n).
    ''' </summary>
    Public Sub filter_calc(ByVal Biquadresponse(,) As Complex, ByVal coef_array(,) As Double, ByVal n As Integer, ByVal Frequency() As Double, ByVal fs As Double, ByVal PlotData(,) As Double)
        For i As Integer = 0 To Main.Samples - 1
            Dim w As Double = 2 * Math.PI * Frequency(i) / fs
            Dim z1 As Complex = ComplexMath.Exp(toComplex(0, -w))
            Dim z2 As Complex = z1 * z1
            Dim num As Complex = toComplex(coef_array(n, 0), 0) + toComplex(coef_array(n, 1), 0) * z1 + toComplex(coef_array(n, 2), 0) * z2
            Dim den As Complex = toComplex(coef_array(n, 3), 0) + toComplex(coef_array(n, 4), 0) * z1 + toComplex(coef_array(n, 5), 0) * z2
            Biquadresponse(i, n) = num / den
            PlotData(i, n) = 20 * Math.Log10(Mag(Biquadresponse(i, n)))
        Next
    End Sub

    ''' <summary>
    ''' The product of stages 0..count-1 into Biquadresponse(i, count), in dB into PlotData2(i, col).
    ''' </summary>
    Public Sub filter_prod(ByVal Biquadresponse(,) As Complex, ByVal count As Integer, ByVal PlotData2(,) As Double, ByVal col As Integer)
        For i As Integer = 0 To Main.Samples - 1
            Dim product As Complex = toComplex(1, 0)
            For n As Integer = 0 To count - 1
                product *= Biquadresponse(i, n)
            Next
            Biquadresponse(i, count) = product
            PlotData2(i, col) = 20 * Math.Log10(Mag(product))
        Next
    End Sub

    ''' <summary>
    ''' The ideal analog level in dB of the alignment at fc, low-pass when lowpass is True, else
    ''' high-pass, from the sections Load_target loads for it: 0 stands for a 1st-order section,
    ''' any other value for a 2nd-order section of that Q.
    ''' </summary>
    Public Sub Target(ByVal Frequency() As Double, ByVal PlotData2(,) As Double, ByVal col As Integer, ByVal alignment As String, ByVal fc As Double, ByVal lowpass As Boolean)
        Dim sections() As Double
        Select Case alignment
            Case "First Order Butterworth" : sections = {0}
            Case "Second Order Butterworth" : sections = {0.71}
            Case "2nd Order Linkwitz-Riley" : sections = {0.5}
            Case "Second Order Bessel" : sections = {0.58}
            Case "Third Order Butterworth" : sections = {0, 1}
            Case "Fourth Order Butterworth" : sections = {0.54, 1.31}
            Case "Fourth Order Linkwitz-Riley" : sections = {0.71, 0.71}
            Case "Fourth Order Bessel" : sections = {0.52, 0.81}
            Case "Fifth Order Butterworth" : sections = {0, 0.62, 1.62}
            Case "Fifth Order Bessel" : sections = {0, 0.56, 0.92}
            Case "Sixth Order Butterworth" : sections = {0.52, 0.71, 1.93}
            Case "Sixth Order Bessel" : sections = {0.51, 0.61, 1.02}
            Case "Sixth Order Linkwitz-Riley" : sections = {0.5, 1, 1}
            Case "Eighth Order Linkwitz-Riley" : sections = {0.54, 0.54, 1.31, 1.31}
            Case "10th Order Linkwitz-Riley" : sections = {0.5, 0.62, 0.62, 1.62, 1.62}
            Case "12th Order Linkwitz-Riley" : sections = {0.52, 0.52, 0.71, 0.71, 1.93, 1.93}
            Case "14th Order Linkwitz-Riley" : sections = {0.5, 0.55, 0.55, 0.8, 0.8, 2.25, 2.25}
            Case Else : sections = {}
        End Select

        For i As Integer = 0 To Main.Samples - 1
            Dim s As Complex = toComplex(0, Frequency(i) / fc)
            Dim H As Complex = toComplex(1, 0)
            For Each Q As Double In sections
                Dim den As Complex = If(Q = 0, s + toComplex(1, 0), s * s + s / toComplex(Q, 0) + toComplex(1, 0))
                Dim num As Complex = If(lowpass, toComplex(1, 0), If(Q = 0, s, s * s))
                H *= num / den
            Next
            PlotData2(i, col) = 20 * Math.Log10(Mag(H))
        Next
    End Sub

    ''' <summary>
    ''' Sums the configured drivers' columns of System_complex into column maxdrivers, and gives
    ''' its level to SystemAmp and its phase to SystemPhase, within ±180 in column maxdrivers and
    ''' unwrapped in column 2 * maxdrivers + 1.
    ''' </summary>
    Public Sub system_response_plot(ByVal System_complex(,) As Complex)
        Dim phases(Main.Samples - 1) As Double
        For i As Integer = 0 To Main.Samples - 1
            Dim sum As Complex = toComplex(0, 0)
            For k As Integer = 0 To Main.VALRETEC.Drivers.number_of_drivers - 1
                sum += System_complex(i, k)
            Next
            System_complex(i, Main.maxdrivers) = sum
            Main.SystemAmp(i, Main.maxdrivers) = 20 * Math.Log10(Mag(sum))
            phases(i) = 180 / Math.PI * Math.Atan2(sum.Im, sum.Re)
            Main.SystemPhase(i, Main.maxdrivers) = phases(i)
        Next
        phases = Phase.Phase_unwrap(phases)
        For i As Integer = 0 To Main.Samples - 1
            Main.SystemPhase(i, 2 * Main.maxdrivers + 1) = phases(i)
        Next
    End Sub

End Module
