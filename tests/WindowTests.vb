''' <summary>
''' Feeds frequency-response files through Load_drivers and rebuilds the frequency grid through
''' Proc_Options, checking the values that land in Systemview's chart, Main.driver_data and
''' Main.Frequency. Each test resets Main.VALRETEC.Project.Processing_Options to a new Proc_spec so
''' later tests see the default grid and resampling.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub Loading_a_driver_file_draws_its_levels()
        App()
        Dim path As String = IO.Path.GetTempFileName()
        Dim lines As New List(Of String) From {"Freq  dB  Phase"}
        For i As Integer = 0 To Main.Samples - 1
            ' One row per grid frequency with levels 70 + i mod 7, cycling 70 to 76 dB, so each
            ' chart point can be matched to its row.
            lines.Add(String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0.000} {1} 0", Main.Frequency(i), 70 + i Mod 7))
        Next
        IO.File.WriteAllLines(path, lines)

        App().LoadDriverDataToolStripMenuItem.PerformClick()
        Dim loader As Load_drivers = Application.OpenForms.OfType(Of Load_drivers).Last()
        loader.getFRDdata("Chan1", path)
        loader.Close()

        Dim view As Systemview = Application.OpenForms.OfType(Of Systemview).Single()
        Dim points = view.System_response_chart.Series(0).Points
        Assert.Equal(Main.Samples, points.Count)
        For i As Integer = 0 To Main.Samples - 1
            Assert.Equal(70 + i Mod 7, points(i).YValues(0), 6)
        Next

        ' Twice as many rows as grid points, read through the unwrapped phase column.
        lines = New List(Of String) From {"Freq  dB  Phase"}
        For i As Integer = 0 To 2 * Main.Samples - 1
            ' Row i sits at freq_low·(freq_high/freq_low)^(i/(2·Samples)), so rows span freq_low
            ' up to just below freq_high at twice the grid density; a constant 90° phase must
            ' survive interpolation unchanged.
            lines.Add(String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0.000} 80 90", Main.freq_low * (Main.freq_high / Main.freq_low) ^ (i / (2 * Main.Samples))))
        Next
        IO.File.WriteAllLines(path, lines)
        Main.VALRETEC.Project.Processing_Options.Resampling_method = "Linear Interpolate"
        Try
            App().LoadDriverDataToolStripMenuItem.PerformClick()
            loader = Application.OpenForms.OfType(Of Load_drivers).Last()
            loader.getFRDdata("Chan1", path)
            loader.Close()
            For i As Integer = 0 To Main.Samples - 1
                Assert.Equal(90, Main.driver_data(0, Load_drivers.resampled_phase, i), 6)
            Next
        Finally
            Main.VALRETEC.Project.Processing_Options = New Proc_spec
        End Try
    End Sub

    <Fact>
    Public Sub Resolution_options_rebuild_the_grid()
        Dim options As New Proc_Options
        options.Show()
        options.Frequency_min_box.Text = "40"
        options.Frequency_max_box.Text = "16000"
        options.Steps_box.Text = "200"
        Try
            options.OK_Button.PerformClick()
            Assert.Equal(200, Main.Samples)
            Assert.Equal(40, Main.Frequency(0), 9)
            ' The 200 points are log-spaced over a 400:1 span, so point 199 is 40·400^(199/200) ≈
            ' 15,530 Hz, just below 16000.
            Assert.Equal(40 * 10 ^ (199 * Math.Log10(400) / 200), Main.Frequency(199), 6)
        Finally
            Main.VALRETEC.Project.Processing_Options = New Proc_spec
            ' Init_Processing rebuilds the grid from the restored defaults.
            App().Init_Processing()
        End Try
    End Sub

End Class
