<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load_drivers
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Driver_offset_box = New System.Windows.Forms.TextBox()
        Me.Driver_phase_button = New System.Windows.Forms.Button()
        Me.Close_button = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Phase_sum_text = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Apply_Offset_Button = New System.Windows.Forms.Button()
        Me.Analyze_Phase_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Phase_Units_Button = New System.Windows.Forms.Button()
        Me.Calculated_Offset_Text = New System.Windows.Forms.TextBox()
        Me.Driver_select_box = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Open_Driver_File = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Driver_offset_box
        '
        Me.Driver_offset_box.Location = New System.Drawing.Point(161, 35)
        Me.Driver_offset_box.Name = "Driver_offset_box"
        Me.Driver_offset_box.Size = New System.Drawing.Size(52, 20)
        Me.Driver_offset_box.TabIndex = 1
        Me.Driver_offset_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Driver_phase_button
        '
        Me.Driver_phase_button.Location = New System.Drawing.Point(240, 34)
        Me.Driver_phase_button.Name = "Driver_phase_button"
        Me.Driver_phase_button.Size = New System.Drawing.Size(27, 23)
        Me.Driver_phase_button.TabIndex = 13
        Me.Driver_phase_button.Text = "+"
        Me.Driver_phase_button.UseVisualStyleBackColor = True
        '
        'Close_button
        '
        Me.Close_button.Location = New System.Drawing.Point(96, 209)
        Me.Close_button.Name = "Close_button"
        Me.Close_button.Size = New System.Drawing.Size(74, 22)
        Me.Close_button.TabIndex = 16
        Me.Close_button.Text = "Close"
        Me.Close_button.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(314, 10)
        Me.TrackBar1.Maximum = 20
        Me.TrackBar1.Minimum = -20
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 196)
        Me.TrackBar1.TabIndex = 16
        '
        'Phase_sum_text
        '
        Me.Phase_sum_text.Location = New System.Drawing.Point(286, 212)
        Me.Phase_sum_text.Name = "Phase_sum_text"
        Me.Phase_sum_text.ReadOnly = True
        Me.Phase_sum_text.Size = New System.Drawing.Size(73, 20)
        Me.Phase_sum_text.TabIndex = 17
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Apply_Offset_Button)
        Me.GroupBox2.Controls.Add(Me.Analyze_Phase_Button)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Phase_Units_Button)
        Me.GroupBox2.Controls.Add(Me.Calculated_Offset_Text)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 110)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 77)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Measurement Phase Adjustment"
        '
        'Apply_Offset_Button
        '
        Me.Apply_Offset_Button.Location = New System.Drawing.Point(6, 48)
        Me.Apply_Offset_Button.Name = "Apply_Offset_Button"
        Me.Apply_Offset_Button.Size = New System.Drawing.Size(75, 23)
        Me.Apply_Offset_Button.TabIndex = 6
        Me.Apply_Offset_Button.Text = "Apply Offset"
        Me.Apply_Offset_Button.UseVisualStyleBackColor = True
        '
        'Analyze_Phase_Button
        '
        Me.Analyze_Phase_Button.Location = New System.Drawing.Point(6, 19)
        Me.Analyze_Phase_Button.Name = "Analyze_Phase_Button"
        Me.Analyze_Phase_Button.Size = New System.Drawing.Size(75, 23)
        Me.Analyze_Phase_Button.TabIndex = 5
        Me.Analyze_Phase_Button.Text = "Analyze"
        Me.Analyze_Phase_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(106, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Offset for Min Phase"
        '
        'Phase_Units_Button
        '
        Me.Phase_Units_Button.Location = New System.Drawing.Point(164, 47)
        Me.Phase_Units_Button.Name = "Phase_Units_Button"
        Me.Phase_Units_Button.Size = New System.Drawing.Size(45, 23)
        Me.Phase_Units_Button.TabIndex = 3
        Me.Phase_Units_Button.Text = "In"
        Me.Phase_Units_Button.UseVisualStyleBackColor = True
        '
        'Calculated_Offset_Text
        '
        Me.Calculated_Offset_Text.Location = New System.Drawing.Point(106, 50)
        Me.Calculated_Offset_Text.Name = "Calculated_Offset_Text"
        Me.Calculated_Offset_Text.Size = New System.Drawing.Size(52, 20)
        Me.Calculated_Offset_Text.TabIndex = 2
        '
        'Driver_select_box
        '
        Me.Driver_select_box.FormattingEnabled = True
        Me.Driver_select_box.Location = New System.Drawing.Point(23, 35)
        Me.Driver_select_box.Name = "Driver_select_box"
        Me.Driver_select_box.Size = New System.Drawing.Size(91, 21)
        Me.Driver_select_box.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Driver"
        '
        'Open_Driver_File
        '
        Me.Open_Driver_File.Location = New System.Drawing.Point(23, 62)
        Me.Open_Driver_File.Name = "Open_Driver_File"
        Me.Open_Driver_File.Size = New System.Drawing.Size(91, 23)
        Me.Open_Driver_File.TabIndex = 21
        Me.Open_Driver_File.Text = "Open Driver File"
        Me.Open_Driver_File.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(148, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Physical Offset"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(234, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Polarity"
        '
        'Load_drivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(372, 244)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Driver_phase_button)
        Me.Controls.Add(Me.Close_button)
        Me.Controls.Add(Me.Open_Driver_File)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Driver_select_box)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Phase_sum_text)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Driver_offset_box)
        Me.Name = "Load_drivers"
        Me.Text = "Load_drivers"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Driver_offset_box As System.Windows.Forms.TextBox
    Friend WithEvents Driver_phase_button As System.Windows.Forms.Button
    Friend WithEvents Close_button As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Phase_sum_text As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Phase_Units_Button As System.Windows.Forms.Button
    Friend WithEvents Calculated_Offset_Text As System.Windows.Forms.TextBox
    Friend WithEvents Apply_Offset_Button As System.Windows.Forms.Button
    Friend WithEvents Analyze_Phase_Button As System.Windows.Forms.Button
    Friend WithEvents Driver_select_box As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Open_Driver_File As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
