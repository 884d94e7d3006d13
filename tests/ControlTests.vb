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

End Class
