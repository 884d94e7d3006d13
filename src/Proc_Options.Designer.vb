<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Proc_Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frequency_min_box = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frequency_max_box = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Steps_box = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Sample_rate_box = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Resampling_box = New System.Windows.Forms.ComboBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Minimum frequency (Hz)"
        '
        'Frequency_min_box
        '
        Me.Frequency_min_box.Location = New System.Drawing.Point(160, 12)
        Me.Frequency_min_box.Name = "Frequency_min_box"
        Me.Frequency_min_box.Size = New System.Drawing.Size(100, 20)
        Me.Frequency_min_box.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Maximum frequency (Hz)"
        '
        'Frequency_max_box
        '
        Me.Frequency_max_box.Location = New System.Drawing.Point(160, 38)
        Me.Frequency_max_box.Name = "Frequency_max_box"
        Me.Frequency_max_box.Size = New System.Drawing.Size(100, 20)
        Me.Frequency_max_box.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Steps (at most 500)"
        '
        'Steps_box
        '
        Me.Steps_box.Location = New System.Drawing.Point(160, 64)
        Me.Steps_box.Name = "Steps_box"
        Me.Steps_box.Size = New System.Drawing.Size(100, 20)
        Me.Steps_box.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sample rate (Hz)"
        '
        'Sample_rate_box
        '
        Me.Sample_rate_box.Location = New System.Drawing.Point(160, 90)
        Me.Sample_rate_box.Name = "Sample_rate_box"
        Me.Sample_rate_box.Size = New System.Drawing.Size(100, 20)
        Me.Sample_rate_box.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Resampling method"
        '
        'Resampling_box
        '
        Me.Resampling_box.Location = New System.Drawing.Point(160, 116)
        Me.Resampling_box.Name = "Resampling_box"
        Me.Resampling_box.Size = New System.Drawing.Size(112, 21)
        Me.Resampling_box.TabIndex = 9
        Me.Resampling_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Resampling_box.Items.AddRange(New Object() {"Nearest Neighbor", "Linear Interpolate"})
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(116, 160)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(197, 160)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 11
        Me.Cancel_Button.Text = "Cancel"
        '
        'Proc_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 200)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Frequency_min_box)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Frequency_max_box)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Steps_box)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Sample_rate_box)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Resampling_box)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.Name = "Proc_Options"
        Me.Text = "Resolution and Range Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Frequency_min_box As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Frequency_max_box As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Steps_box As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Sample_rate_box As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Resampling_box As System.Windows.Forms.ComboBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
