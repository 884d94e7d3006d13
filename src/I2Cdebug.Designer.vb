<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class I2Cdebug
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
        Me.I2C_Command = New System.Windows.Forms.ComboBox()
        Me.I2C_addr = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CMD_buf = New System.Windows.Forms.TextBox()
        Me.Response = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Register = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Acknowledge = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.Chip_type = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CMD_len = New System.Windows.Forms.TextBox()
        Me.Block_select_box = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'I2C_Command
        '
        Me.I2C_Command.FormattingEnabled = True
        Me.I2C_Command.Items.AddRange(New Object() {"? - Dead or alive--returns ""!""", "A - set I2C addr ", "S - reg + data (bit-packed)", "R - reads from I2C register", "D - Data into register ", "M - multiple data (reg, len, data*len)", "L - display EEPROM contents", "P - Port B (relays)", "T,3 - Clear EEPROM"})
        Me.I2C_Command.Location = New System.Drawing.Point(16, 12)
        Me.I2C_Command.Name = "I2C_Command"
        Me.I2C_Command.Size = New System.Drawing.Size(188, 21)
        Me.I2C_Command.TabIndex = 0
        '
        'I2C_addr
        '
        Me.I2C_addr.Location = New System.Drawing.Point(16, 69)
        Me.I2C_addr.Name = "I2C_addr"
        Me.I2C_addr.Size = New System.Drawing.Size(41, 20)
        Me.I2C_addr.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(184, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 31)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(25, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 31)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Send Command"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CMD_buf
        '
        Me.CMD_buf.Location = New System.Drawing.Point(172, 123)
        Me.CMD_buf.Name = "CMD_buf"
        Me.CMD_buf.Size = New System.Drawing.Size(151, 20)
        Me.CMD_buf.TabIndex = 8
        '
        'Response
        '
        Me.Response.Location = New System.Drawing.Point(121, 69)
        Me.Response.Name = "Response"
        Me.Response.Size = New System.Drawing.Size(34, 20)
        Me.Response.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "I2C Address"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Command"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(110, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Response"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(192, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "16-char Buffer"
        '
        'Register
        '
        Me.Register.Location = New System.Drawing.Point(16, 123)
        Me.Register.Name = "Register"
        Me.Register.Size = New System.Drawing.Size(41, 20)
        Me.Register.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Reg"
        '
        'Acknowledge
        '
        Me.Acknowledge.Location = New System.Drawing.Point(195, 69)
        Me.Acknowledge.Name = "Acknowledge"
        Me.Acknowledge.Size = New System.Drawing.Size(115, 20)
        Me.Acknowledge.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(215, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Acknowledge"
        '
        'RTB1
        '
        Me.RTB1.Location = New System.Drawing.Point(329, 12)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.Size = New System.Drawing.Size(271, 167)
        Me.RTB1.TabIndex = 22
        Me.RTB1.Text = ""
        '
        'Chip_type
        '
        Me.Chip_type.FormattingEnabled = True
        Me.Chip_type.Items.AddRange(New Object() {"TAS3004", "LM4970", "24LC16", "24LC64", "TPA5051", "STA326", "8416"})
        Me.Chip_type.Location = New System.Drawing.Point(226, 12)
        Me.Chip_type.Name = "Chip_type"
        Me.Chip_type.Size = New System.Drawing.Size(97, 21)
        Me.Chip_type.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(235, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Chip Type"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(110, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Len"
        '
        'CMD_len
        '
        Me.CMD_len.Location = New System.Drawing.Point(103, 123)
        Me.CMD_len.Name = "CMD_len"
        Me.CMD_len.Size = New System.Drawing.Size(41, 20)
        Me.CMD_len.TabIndex = 31
        '
        'Block_select_box
        '
        Me.Block_select_box.FormattingEnabled = True
        Me.Block_select_box.Items.AddRange(New Object() {"EEPROM block 0 (self-load)", "EEPROM block 1", "EEPROM block 2", "EEPROM block 3", "CPU Block 1 (F800)", "CPU Block 2 (FA00)"})
        Me.Block_select_box.Location = New System.Drawing.Point(401, 185)
        Me.Block_select_box.Name = "Block_select_box"
        Me.Block_select_box.Size = New System.Drawing.Size(156, 21)
        Me.Block_select_box.TabIndex = 34
        Me.Block_select_box.Text = "Block Select"
        '
        'I2Cdebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 217)
        Me.Controls.Add(Me.Block_select_box)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CMD_len)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Chip_type)
        Me.Controls.Add(Me.RTB1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Acknowledge)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Register)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Response)
        Me.Controls.Add(Me.CMD_buf)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.I2C_addr)
        Me.Controls.Add(Me.I2C_Command)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "I2Cdebug"
        Me.Text = "I2C Bus Debugger"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents I2C_Command As System.Windows.Forms.ComboBox
    Friend WithEvents I2C_addr As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CMD_buf As System.Windows.Forms.TextBox
    Friend WithEvents Response As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Register As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Acknowledge As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Chip_type As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CMD_len As System.Windows.Forms.TextBox
    Friend WithEvents Block_select_box As System.Windows.Forms.ComboBox
End Class
