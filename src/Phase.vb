''' <summary>
''' Phase helpers for the driver loader. Phases are in degrees, offsets in inches.
''' </summary>
Public Module Phase

    ''' <summary>
    ''' Returns a new array in which each value is moved by the multiple of 360 that keeps it
    ''' within 180 of the value before it. The first value is unchanged.
    ''' </summary>
    Public Function Phase_unwrap(ByVal values() As Double) As Double()
        Dim result(values.Length - 1) As Double
        For i As Integer = 0 To values.Length - 1
            result(i) = values(i)
            If i > 0 Then result(i) -= 360 * Math.Round((values(i) - result(i - 1)) / 360)
        Next
        Return result
    End Function

    ''' <summary>
    ''' The offset, from -100 to +100 inches in steps of 0.01, that applied to the driver's
    ''' response the way Load_drivers.Offset_and_Polarity applies it gives the smallest sum of
    ''' absolute unwrapped phase over the frequency grid.
    ''' </summary>
    Public Function Min_Phase(ByVal driver_index As Integer) As Double
        Dim driver As Driver
        Select Case driver_index
            Case 0
                driver = Main.VALRETEC.Drivers.Driver1
            Case 1
                driver = Main.VALRETEC.Drivers.Driver2
            Case Else
                driver = Main.VALRETEC.Drivers.Driver3
        End Select
        Dim polarity As Double = If(driver.norm_polarity, 0, Math.PI)
        Dim phases(Main.Samples - 1) As Double
        Dim best_sum As Double = Double.MaxValue
        Dim best_offset As Double = 0

        For step_index As Integer = -10000 To 10000
            Dim offset As Double = step_index / 100
            For x As Integer = 0 To Main.Samples - 1
                Dim shifted As Complex = Main.driver_complex(driver_index, x) * ComplexMath.Exp(toComplex(0, Main.Frequency(x) * 2 * Math.PI * offset / Main.speedofsound + polarity))
                phases(x) = 180 / Math.PI * Math.Atan2(shifted.Im, shifted.Re)
            Next
            Dim sum As Double = 0
            For Each value As Double In Phase_unwrap(phases)
                sum += Math.Abs(value)
            Next
            If sum < best_sum Then
                best_sum = sum
                best_offset = offset
            End If
        Next
        Return best_offset
    End Function

End Module
