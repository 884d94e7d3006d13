''' <summary>
''' Dumps CPU Block 2 from I2Cdebug with command index 6 and checks the printed L frames and the
''' RTB1 lines, each led by its row address.
''' </summary>
Public Class I2CdebugTests

    <Fact>
    Public Sub Dumping_a_CPU_block_reads_its_two_pages()
        Dim debug As New I2Cdebug
        debug.Show()
        Try
            debug.Block_select_box.SelectedItem = "CPU Block 2 (FA00)"
            debug.I2C_Command.SelectedIndex = 6
            Dim sent As List(Of String) = Frames(Sub() debug.Button2.PerformClick())
            ' Addresses FA00 to FBF0 in steps of 0x10 give 32 rows.
            Assert.Equal(32, sent.Count)
            Assert.Equal("L FA 00", sent(0))
            Assert.Equal("L FB F0", sent(31))
            Assert.StartsWith("FA00 ", debug.RTB1.Lines(0))
            Assert.StartsWith("FBF0 ", debug.RTB1.Lines(31))
        Finally
            debug.Close()
        End Try
    End Sub

End Class
