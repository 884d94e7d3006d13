''' <summary>
''' Walks the block screens end to end with Frames capturing each click's output: Block_entry saves
''' block 2 with a note, then block 0, and Block_notes lists the note kept in Main.Bank_notes and
''' switches to block 2.
''' </summary>
Public Class BlockTests

    <Fact>
    Public Sub Saving_and_switching_blocks_sends_their_frames()
        VALRETEC.My.MyProject.Forms.TAS3004.TAS3004_init()
        Dim entry As New Block_entry
        entry.Show()

        entry.Block_box.SelectedIndex = 2
        entry.Note_box.Text = "party"
        Dim sent As List(Of String) = Frames(Sub() entry.Save_button.PerformClick())
        Assert.Equal("T 00 02", sent(0))
        Assert.Equal("N 01 01 60", sent(1))
        Assert.All(sent.Skip(1), Sub(f) Assert.StartsWith("N ", f))
        Assert.Contains("N 0A 0F " & T.Left_Biquad_0.data, sent)
        Assert.Equal("party", Main.Bank_notes.block_note(2))

        entry.Block_box.SelectedIndex = 0
        sent = Frames(Sub() entry.Save_button.PerformClick())
        ' Block 0 is saved as 32 W frames, each with a 32-hex-digit payload, unlike block 2's N
        ' frames.
        Assert.Equal(32, sent.Count)
        Assert.StartsWith("W 00 00 2A0060", sent(0))
        Assert.All(sent, Sub(f) Assert.Matches("^W 0[01] [0-9A-F]0 [0-9A-F]{32}$", f))
        entry.Close()

        Dim notes As New Block_notes
        notes.Show()
        Assert.Equal("Block 2: party", notes.Blocks_list.Items(2))
        notes.Blocks_list.SelectedIndex = 2
        Assert.Equal({"T 01 02"}, Frames(Sub() notes.Switch_button.PerformClick()))
        notes.Close()
    End Sub

End Class
