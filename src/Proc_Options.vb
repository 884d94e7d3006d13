''' <summary>
''' Edits Main.VALRETEC.Project.Processing_Options. OK stores the values and rebuilds the
''' frequency grid; Cancel leaves them as they were.
''' </summary>
Public Class Proc_Options

    Private Sub Proc_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Main.VALRETEC.Project.Processing_Options
            Frequency_min_box.Text = .Frequency_min
            Frequency_max_box.Text = .Frequency_max
            Steps_box.Text = .Steps
            Sample_rate_box.Text = .Sample_rate
            Resampling_box.SelectedItem = .Resampling_method
        End With
    End Sub

    ''' <summary>
    ''' Main's arrays hold 500 points, so Steps is at most 500, and the grid is log-spaced, so both
    ''' frequencies must be positive.
    ''' </summary>
    Public Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If Val(Frequency_min_box.Text) <= 0 Or Val(Frequency_max_box.Text) <= 0 Or Val(Steps_box.Text) < 1 Or Val(Steps_box.Text) > 500 Or Val(Sample_rate_box.Text) <= 0 Then
            MsgBox("Frequencies and sample rate must be positive, and Steps from 1 to 500")
            Exit Sub
        End If
        With Main.VALRETEC.Project.Processing_Options
            .Frequency_min = Val(Frequency_min_box.Text)
            .Frequency_max = Val(Frequency_max_box.Text)
            .Steps = Val(Steps_box.Text)
            .Sample_rate = Val(Sample_rate_box.Text)
            If Resampling_box.SelectedItem IsNot Nothing Then .Resampling_method = Resampling_box.SelectedItem
        End With
        Main.Init_Processing()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
