''' <summary>
''' Compares the filter math against fixed register values and reference curves: biquad_calc fills
''' one coefficient row, biquad_convert turns it into hex, filter_calc and filter_prod build dB
''' responses on the Main.Frequency grid, and the TAS3004 windows sum driver responses into
''' Main.System_complex. Several tests write Main's shared arrays and volumes, so they rely on runs
''' not overlapping.
''' </summary>
Public Class FilterTests

    <Theory>
    <InlineData("2nd order LP", 2500, 0.54, 0, "0053C200A7840053C2E8A5FC08A90D")>
    <InlineData("2nd order LP", 2500, 1.3, 0, "0060BA00C1740060BAE508430C7AA7")>
    <InlineData("2nd order LP", 5000, 1.3, 0, "0156EB02ADD70156EBEB6DDC09EDD3")>
    <InlineData("LP Shelf", 150, 1, 2, "1004ADE04CCD0FB046E04C9F0FB4C6")>
    <InlineData("1st order LP", 2000, 1, 0, "01DC8301DC83000000F3B908000000")>
    <InlineData("2nd order HP", 2500, 0.54, 0, "0C00C4E7FE770C00C4E8A5FC08A90D")>
    <InlineData("2nd order HP", 2500, 1.3, 0, "0DDC99E446CE0DDC99E508430C7AA7")>
    <InlineData("1st order LP", 16000, 1, 0, "0A24C20A24C2000000044985000000")>
    <InlineData("HP Shelf", 8000, 1, 2, "12B011F1BD0607A109F5E94B0624D6")>
    <InlineData("All Pass", 2500, 1, 0, "0B91B0E5E4DD100000E5E4DD0B91B0")>
    Public Sub Stages_reproduce_the_init_registers(ByVal filtertype As String, ByVal fc As Double, ByVal q As Double, ByVal gain As Double, ByVal expected As String)
        Dim coef(7, 6) As Double
        Dim hex(7, 6) As String
        biquad_calc(coef, 0, filtertype, fc, q, gain, 48000)
        biquad_convert(coef, hex, 0, "TAS3004")
        ' Column 3 is left out; each expected string is 30 hex digits, that is five 6-digit words
        ' from columns 0, 1, 2, 4 and 5.
        Assert.Equal(expected, hex(0, 0) & hex(0, 1) & hex(0, 2) & hex(0, 4) & hex(0, 5))
    End Sub

    <Fact>
    Public Sub Linkwitz_Riley_target_matches_the_stages_Load_target_loads()
        Dim plot(Main.Samples - 1, 6) As Double
        Dim coef(7, 6) As Double
        Dim response(Main.Samples - 1, 7) As ComplexMath.Complex
        Dim stages(Main.Samples - 1, 6) As Double
        App()
        ' With every grid point set to 2000 Hz, each sample sits at the crossover, where the
        ' fourth-order Linkwitz-Riley target reads about -6 dB.
        Target(Enumerable.Repeat(2000.0, Main.Samples).ToArray(), plot, 3, "Fourth Order Linkwitz-Riley", 2000, True)
        Assert.InRange(plot(0, 3), -6.1, -5.9)

        Target(Main.Frequency, plot, 3, "Fourth Order Linkwitz-Riley", 2000, True)
        For n As Integer = 0 To 1
            biquad_calc(coef, n, "2nd order LP", 2000, 0.71, 1, 48000)
            filter_calc(response, coef, n, Main.Frequency, 48000, stages)
        Next
        ' Two identical second-order low-pass stages at 2000 Hz and Q 0.71 are multiplied into
        ' column 6, which must track the target within 0.5 dB from 20 Hz to 3 kHz.
        filter_prod(response, 2, stages, 6)
        For i As Integer = 0 To Main.Samples - 1
            If Main.Frequency(i) >= 20 And Main.Frequency(i) <= 3000 Then Assert.InRange(stages(i, 6) - plot(i, 3), -0.5, 0.5)
        Next
    End Sub

    <Fact>
    Public Sub Two_unity_channels_sum_to_6_dB()
        Dim channel1 As New TAS3004 With {.woofer_flag = False}
        Dim channel2 As New TAS3004 With {.woofer_flag = True}
        Main.Tweeter_vol = 0
        Main.Woofer_vol = 0
        For i As Integer = 0 To Main.Samples - 1
            For k As Integer = 0 To 1
                Main.driver_with_offset(k, i) = ComplexMath.toComplex(1, 0)
                Main.System_complex(i, k) = ComplexMath.toComplex(0, 0)
            Next
        Next
        For Each window As TAS3004 In {channel1, channel2}
            window.init_Biquad_response()
            window.driver_summed(window.Biquadresponse, 7, 0, window.PlotData2)
        Next
        ' Both channels add a 1 + 0j driver response into a zeroed sum; a sum of 2 gives
        ' 20·log10(2) ≈ 6.02 dB, inside the 6.0 to 6.05 range checked.
        system_response_plot(Main.System_complex)
        For i As Integer = 0 To Main.Samples - 1
            Assert.InRange(Main.SystemAmp(i, 3), 6.0, 6.05)
        Next
    End Sub

    <Fact>
    Public Sub Designing_the_default_layout_and_loading_a_target_sets_the_woofer_stages()
        Dim woofer As TAS3004 = Design().OfType(Of TAS3004).Single(Function(w) w.woofer_flag)
        woofer.TargetSlopebox.SelectedItem = "Fourth Order Linkwitz-Riley"
        woofer.Targetfreqbox.Text = "2000"
        woofer.Load_target.PerformClick()

        Dim nearest As Integer = Enumerable.Range(0, Main.Samples).OrderBy(Function(i) Math.Abs(Main.Frequency(i) - 2000)).First()
        ' Loading the target must put the woofer's response near 2000 Hz between -7 and -5 dB, and
        ' its first two stages must match T.Left_Biquad_0 and T.Left_Biquad_1, which are
        ' identical.
        Assert.InRange(woofer.PlotData2(nearest, 1), -7, -5)
        For n As Integer = 0 To 1
            Assert.Equal(woofer.coef_hex(n, 0) & woofer.coef_hex(n, 1) & woofer.coef_hex(n, 2) & woofer.coef_hex(n, 4) & woofer.coef_hex(n, 5), {T.Left_Biquad_0, T.Left_Biquad_1}(n).data)
        Next
        Assert.Equal(T.Left_Biquad_0.data, T.Left_Biquad_1.data)
    End Sub

End Class
