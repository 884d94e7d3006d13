''' <summary>
''' Checks Phase_unwrap on a wrapped ramp and Min_Phase on a pure 0.5 ms delay fed into
''' Main.driver_complex row 2.
''' </summary>
Public Class PhaseTests

    <Fact>
    Public Sub A_ramp_crossing_180_unwraps_to_a_line()
        Dim ramp(9) As Double
        For i As Integer = 0 To 9
            ' Wraps 100 + 50·i into [-180, 180): for i = 2, (200 + 180) mod 360 - 180 = -160,
            ' which unwrapping must turn back into 200.
            ramp(i) = (100 + 50 * i + 180) Mod 360 - 180
        Next
        Dim unwrapped() As Double = Phase.Phase_unwrap(ramp)
        For i As Integer = 0 To 9
            Assert.Equal(100 + 50 * i, unwrapped(i), 6)
        Next
    End Sub

    <Fact>
    Public Sub Min_phase_finds_a_pure_delay_whatever_the_polarity()
        Dim driver As Driver = Main.VALRETEC.Drivers.Driver3
        App()
        Try
            For Each sign As Integer In {1, -1}
                ' The polarity flag follows the sign, and the result must not change.
                driver.norm_polarity = (sign = 1)
                For i As Integer = 0 To Main.Samples - 1
                    Dim w As Double = 2 * Math.PI * Main.Frequency(i)
                    Main.driver_complex(2, i) = ComplexMath.toComplex(sign * Math.Cos(w * 0.0005), -sign * Math.Sin(w * 0.0005))
                Next
                Assert.InRange(Phase.Min_Phase(2), 6.77, 6.79)
            Next
        Finally
            driver.norm_polarity = True
        End Try
    End Sub

End Class
