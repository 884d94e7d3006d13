''' <summary>
''' Saves the register records to one amp memory block and keeps the note typed for it. Block 0
''' is the block the amp loads itself from.
''' </summary>
Public Class Block_entry

    Private Sub Block_entry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Block_box.SelectedIndex = 0
    End Sub

    Public Sub Save_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_button.Click
        Dim block As Integer = Block_box.SelectedIndex
        Save_progress.Value = 0
        If block = 0 Then
            TAS3004.EEPROM_block0_write(0)
        Else
            Main.progress_del = AddressOf Progress_step
            TAS3004.TAS3004_block_write("0" & block)
        End If
        Main.Bank_notes.block_note(block) = Note_box.Text
    End Sub

    Private Sub Progress_step()
        If Save_progress.Value < Save_progress.Maximum Then Save_progress.Value += 10
    End Sub

    Private Sub Close_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_button.Click
        Close()
    End Sub

End Class
