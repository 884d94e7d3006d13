''' <summary>
''' Lists the amp memory blocks with their notes; Switch makes the amp use the chosen block.
''' </summary>
Public Class Block_notes

    Private Sub Block_notes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For block As Integer = 0 To 3
            Blocks_list.Items.Add("Block " & block & ": " & Main.Bank_notes.block_note(block))
        Next
        Blocks_list.SelectedIndex = 0
    End Sub

    Public Sub Switch_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Switch_button.Click
        TAS3004.TAS3004_block_switch("0" & Blocks_list.SelectedIndex)
    End Sub

    Private Sub Close_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_button.Click
        Close()
    End Sub

End Class
