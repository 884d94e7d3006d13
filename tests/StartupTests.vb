''' <summary>
''' Checks the layout the main window starts from and that saving into bank 1 prints 17 B frames,
''' one with 00 10 and sixteen with 01.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub Main_window_starts_with_the_two_way_TAS3004_layout()
        ' Clicking the two-way TAS3004 layout first undoes any layout left by earlier tests.
        App().TAS3004TwoWay.PerformClick()
        With Main.VALRETEC
            Assert.Equal("TAS3004", .Chip.chip_type)
            Assert.Equal(2, .Drivers.number_of_drivers)
            Assert.Equal("Tweeter", .Drivers.Driver1.type)
            Assert.Equal("Woofer", .Drivers.Driver2.type)
        End With
        Assert.Equal(Main.Samples, 500)
    End Sub

    <Fact>
    Public Sub Save_into_bank_1_sends_17_B_frames()
        Dim sent As List(Of String) = Frames(Sub() App().IntoBank1ToolStripMenuItem.PerformClick())
        Assert.Equal(17, sent.Count)
        Assert.All(sent, Sub(f) Assert.StartsWith("B ", f))
        Assert.StartsWith("B 00 10 ", sent(0))
        Assert.All(sent.Skip(1), Sub(f) Assert.StartsWith("B 01 ", f))
    End Sub

End Class
