''' <summary>
''' Checks how TAS3004control text boxes reach the printed frames: bass and treble land in the first
''' bank-write frame, and out-of-range levels produce the same frames as the table ends.
''' </summary>
Public Class ControlTests

    <Fact>
    Public Sub Treble_goes_to_the_treble_byte_of_a_bank_write()
        Design()
        Dim control As TAS3004control = Application.OpenForms.OfType(Of TAS3004control).Last()
        control.BassText.Text = "2"
        control.TrebleText.Text = "4"
        Dim first As String = Frames(Sub() App().Write_TAS3004state_to_Bank(0))(0)
        Assert.EndsWith("6D68", first)
    End Sub

    <Fact>
    Public Sub Levels_typed_past_the_tables_are_held_at_their_ends()
        Design()
        Dim control As TAS3004control = Application.OpenForms.OfType(Of TAS3004control).Last()
        Try
            Assert.Equal("M 04 06 010000" & "07F17B", Frames(Sub() control.Tweetertext.Text = "25")(0))
            Assert.Equal("M 04 06 000000" & "07F17B", Frames(Sub() control.Woofertext.Text = "-90")(0))
            Assert.Equal({"M 06 01 01"}, Frames(Sub() control.BassText.Text = "19"))
            Assert.Equal({"M 05 01 96"}, Frames(Sub() control.TrebleText.Text = "-30"))
        Finally
            ' Closing the control and zeroing Main.Tweeter_vol and Woofer_vol keeps these shared
            ' values from leaking into later tests.
            control.Close()
            Main.Tweeter_vol = 0
            Main.Woofer_vol = 0
        End Try
    End Sub

End Class
