''' <summary>
''' The note text kept for each amp memory block, 0 to 3.
''' </summary>
Public Class note
    Public block_note(3) As String
End Class
