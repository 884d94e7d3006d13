''' <summary>
''' The system response window: one series per configured driver, the summed "System" series and
''' its "Phase". Main.System_Del points at Updateit.
''' </summary>
Public Class Systemview

    ''' <summary>
    ''' Clears and refills the series from Main.SystemAmp and Main.SystemPhase. Series 0 to
    ''' maxdrivers - 1 are the driver slots, named by their driver type; slots past
    ''' number_of_drivers stay empty.
    ''' </summary>
    Public Sub Updateit()
        Dim drivers() As Driver = {Main.VALRETEC.Drivers.Driver1, Main.VALRETEC.Drivers.Driver2, Main.VALRETEC.Drivers.Driver3}
        Dim phase_col As Integer = If(Main.Sys_Phase_unwrap, 2 * Main.maxdrivers + 1, Main.maxdrivers)

        For k As Integer = 0 To Main.maxdrivers + 1
            System_response_chart.Series(k).Points.Clear()
        Next
        For k As Integer = 0 To Main.VALRETEC.Drivers.number_of_drivers - 1
            System_response_chart.Series(k).Name = drivers(k).type
        Next
        For i As Integer = 0 To Main.Samples - 1
            For k As Integer = 0 To Main.VALRETEC.Drivers.number_of_drivers - 1
                System_response_chart.Series(k).Points.AddXY(Main.Frequency(i), Main.SystemAmp(i, k))
            Next
            System_response_chart.Series(Main.maxdrivers).Points.AddXY(Main.Frequency(i), Main.SystemAmp(i, Main.maxdrivers))
            System_response_chart.Series(Main.maxdrivers + 1).Points.AddXY(Main.Frequency(i), Main.SystemPhase(i, phase_col))
        Next
    End Sub

End Class
