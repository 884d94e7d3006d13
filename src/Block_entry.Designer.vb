<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Block_entry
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
        Me.Block_box = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Note_box = New System.Windows.Forms.TextBox()
        Me.Save_progress = New System.Windows.Forms.ProgressBar()
        Me.Save_button = New System.Windows.Forms.Button()
        Me.Close_button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Memory block"
        '
        'Block_box
        '
        Me.Block_box.Location = New System.Drawing.Point(100, 12)
        Me.Block_box.Name = "Block_box"
        Me.Block_box.Size = New System.Drawing.Size(232, 21)
        Me.Block_box.TabIndex = 1
        Me.Block_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Block_box.Items.AddRange(New Object() {"Block 0 (self-load)", "Block 1", "Block 2", "Block 3"})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Note"
        '
        'Note_box
        '
        Me.Note_box.Location = New System.Drawing.Point(100, 41)
        Me.Note_box.Name = "Note_box"
        Me.Note_box.Size = New System.Drawing.Size(232, 20)
        Me.Note_box.TabIndex = 3
        '
        'Save_progress
        '
        Me.Save_progress.Location = New System.Drawing.Point(12, 75)
        Me.Save_progress.Name = "Save_progress"
        Me.Save_progress.Size = New System.Drawing.Size(320, 23)
        Me.Save_progress.TabIndex = 4
        '
        'Save_button
        '
        Me.Save_button.Location = New System.Drawing.Point(176, 150)
        Me.Save_button.Name = "Save_button"
        Me.Save_button.Size = New System.Drawing.Size(75, 23)
        Me.Save_button.TabIndex = 5
        Me.Save_button.Text = "Save"
        '
        'Close_button
        '
        Me.Close_button.Location = New System.Drawing.Point(257, 150)
        Me.Close_button.Name = "Close_button"
        Me.Close_button.Size = New System.Drawing.Size(75, 23)
        Me.Close_button.TabIndex = 6
        Me.Close_button.Text = "Close"
        '
        'Block_entry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 190)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Block_box)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Note_box)
        Me.Controls.Add(Me.Save_progress)
        Me.Controls.Add(Me.Save_button)
        Me.Controls.Add(Me.Close_button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CancelButton = Me.Close_button
        Me.Name = "Block_entry"
        Me.Text = "Save to Amp Memory Block"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Block_box As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Note_box As System.Windows.Forms.TextBox
    Friend WithEvents Save_progress As System.Windows.Forms.ProgressBar
    Friend WithEvents Save_button As System.Windows.Forms.Button
    Friend WithEvents Close_button As System.Windows.Forms.Button
End Class
