<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Block_notes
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
        Me.Blocks_list = New System.Windows.Forms.ListBox()
        Me.Switch_button = New System.Windows.Forms.Button()
        Me.Close_button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Blocks_list
        '
        Me.Blocks_list.Location = New System.Drawing.Point(12, 12)
        Me.Blocks_list.Name = "Blocks_list"
        Me.Blocks_list.Size = New System.Drawing.Size(320, 121)
        Me.Blocks_list.TabIndex = 0
        '
        'Switch_button
        '
        Me.Switch_button.Location = New System.Drawing.Point(176, 150)
        Me.Switch_button.Name = "Switch_button"
        Me.Switch_button.Size = New System.Drawing.Size(75, 23)
        Me.Switch_button.TabIndex = 1
        Me.Switch_button.Text = "Switch"
        '
        'Close_button
        '
        Me.Close_button.Location = New System.Drawing.Point(257, 150)
        Me.Close_button.Name = "Close_button"
        Me.Close_button.Size = New System.Drawing.Size(75, 23)
        Me.Close_button.TabIndex = 2
        Me.Close_button.Text = "Close"
        '
        'Block_notes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 190)
        Me.Controls.Add(Me.Blocks_list)
        Me.Controls.Add(Me.Switch_button)
        Me.Controls.Add(Me.Close_button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.CancelButton = Me.Close_button
        Me.Name = "Block_notes"
        Me.Text = "Amp Memory Blocks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Blocks_list As System.Windows.Forms.ListBox
    Friend WithEvents Switch_button As System.Windows.Forms.Button
    Friend WithEvents Close_button As System.Windows.Forms.Button
End Class
