<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STA328control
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
        Me.Chan1label = New System.Windows.Forms.Label()
        Me.Chan1text = New System.Windows.Forms.TextBox()
        Me.Chan1bar = New System.Windows.Forms.VScrollBar()
        Me.Chan2label = New System.Windows.Forms.Label()
        Me.Chan2text = New System.Windows.Forms.TextBox()
        Me.Chan2bar = New System.Windows.Forms.VScrollBar()
        Me.SuspendLayout()
        '
        'Chan1label
        '
        Me.Chan1label.AutoSize = True
        Me.Chan1label.Location = New System.Drawing.Point(12, 9)
        Me.Chan1label.Name = "Chan1label"
        Me.Chan1label.TabIndex = 0
        Me.Chan1label.Text = "Channel 1"
        '
        'Chan1text
        '
        Me.Chan1text.Location = New System.Drawing.Point(16, 28)
        Me.Chan1text.Name = "Chan1text"
        Me.Chan1text.Size = New System.Drawing.Size(40, 20)
        Me.Chan1text.TabIndex = 1
        Me.Chan1text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chan1bar
        '
        Me.Chan1bar.LargeChange = 1
        Me.Chan1bar.Location = New System.Drawing.Point(21, 52)
        Me.Chan1bar.Maximum = 97
        Me.Chan1bar.Name = "Chan1bar"
        Me.Chan1bar.Size = New System.Drawing.Size(30, 183)
        Me.Chan1bar.TabIndex = 2
        '
        'Chan2label
        '
        Me.Chan2label.AutoSize = True
        Me.Chan2label.Location = New System.Drawing.Point(92, 9)
        Me.Chan2label.Name = "Chan2label"
        Me.Chan2label.TabIndex = 3
        Me.Chan2label.Text = "Channel 2"
        '
        'Chan2text
        '
        Me.Chan2text.Location = New System.Drawing.Point(96, 28)
        Me.Chan2text.Name = "Chan2text"
        Me.Chan2text.Size = New System.Drawing.Size(40, 20)
        Me.Chan2text.TabIndex = 4
        Me.Chan2text.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chan2bar
        '
        Me.Chan2bar.LargeChange = 1
        Me.Chan2bar.Location = New System.Drawing.Point(101, 52)
        Me.Chan2bar.Maximum = 97
        Me.Chan2bar.Name = "Chan2bar"
        Me.Chan2bar.Size = New System.Drawing.Size(30, 183)
        Me.Chan2bar.TabIndex = 5
        '
        'STA328control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(180, 250)
        Me.Controls.Add(Me.Chan1label)
        Me.Controls.Add(Me.Chan1text)
        Me.Controls.Add(Me.Chan1bar)
        Me.Controls.Add(Me.Chan2label)
        Me.Controls.Add(Me.Chan2text)
        Me.Controls.Add(Me.Chan2bar)
        Me.Name = "STA328control"
        Me.Text = "STA32X control"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chan1label As System.Windows.Forms.Label
    Friend WithEvents Chan1text As System.Windows.Forms.TextBox
    Friend WithEvents Chan1bar As System.Windows.Forms.VScrollBar
    Friend WithEvents Chan2label As System.Windows.Forms.Label
    Friend WithEvents Chan2text As System.Windows.Forms.TextBox
    Friend WithEvents Chan2bar As System.Windows.Forms.VScrollBar
End Class
