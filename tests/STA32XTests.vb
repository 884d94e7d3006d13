''' <summary>
''' Covers the STA32X path: init prints its control registers, and the two-way and mono designs open
''' STA32X windows and an STA328control whose edits print M frames and set Main.Tweeter_vol. Each
''' design test switches Main's layout and restores the TAS3004 two-way layout and volume
''' afterwards, because later tests assume them.
''' </summary>
Public Class STA32XTests

    <Fact>
    Public Sub Init_sends_each_control_register()
        Dim sent As List(Of String) = Frames(Sub() STA32X.STA32X_init())
        ' Frame n carries register n in hex, so the 22 frames run from 00 to 15.
        Assert.Equal(22, sent.Count)
        Assert.Equal("M 00 01 63", sent(0))
        Assert.Equal("M 08 01 60", sent(8))
        Assert.Equal("M 0F 01 40", sent(15))
        Assert.Equal("M 15 01 00", sent(21))
    End Sub

    <Fact>
    Public Sub Two_way_design_writes_coefficients_and_volumes()
        Try
            App().STA32XTwoWay.PerformClick()
            Dim windows As List(Of Form) = Nothing
            ' Design's own frames are captured and dropped, so the later assertions see only the
            ' edits' frames.
            Frames(Sub() windows = Design())
            Dim channel2 As STA32X = windows.OfType(Of STA32X).Single(Function(w) w.Chan_number = 2)
            Assert.Equal("Woofer", channel2.Text)

            channel2.BiquadBox3.SelectedItem = "Peaking"
            ' Setting None after Peaking prints exactly these three frames.
            Dim sent As List(Of String) = Frames(Sub() channel2.BiquadBox3.SelectedItem = "None")
            Assert.Equal({"M 16 01 09", "M 17 0F 000000000000000000000000400000", "M 26 01 01"}, sent)

            Dim control As STA328control = windows.OfType(Of STA328control).Single()
            sent = Frames(Sub() control.Chan1text.Text = "-6")
            Assert.Equal("M 08 01 6C", sent(0))
            Assert.Equal(-6, Main.Tweeter_vol)
            Assert.Equal("M 08 01 3C", Frames(Sub() control.Chan1text.Text = "30")(0))
        Finally
            App().TAS3004TwoWay.PerformClick()
            Main.Tweeter_vol = 0
        End Try
    End Sub

    <Fact>
    Public Sub Mono_design_opens_one_window_and_a_one_channel_control()
        Try
            App().STA32XMono.PerformClick()
            Dim windows As List(Of Form) = Nothing
            Frames(Sub() windows = Design())
            Assert.Single(windows.OfType(Of STA32X))
            Dim control As STA328control = windows.OfType(Of STA328control).Single()
            Assert.False(control.Chan2text.Visible)
            Assert.Equal({"M 08 01 5C"}, Frames(Sub() control.Chan1text.Text = "2").Take(1))
        Finally
            App().TAS3004TwoWay.PerformClick()
            Main.Tweeter_vol = 0
        End Try
    End Sub

End Class
