<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TAS3004control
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
        Me.Woofertext = New System.Windows.Forms.TextBox()
        Me.Tweetertext = New System.Windows.Forms.TextBox()
        Me.Wooferbar = New System.Windows.Forms.VScrollBar()
        Me.Tweeterbar = New System.Windows.Forms.VScrollBar()
        Me.EQ_Allpass_button = New System.Windows.Forms.RadioButton()
        Me.EQ_normal_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Input_right_button = New System.Windows.Forms.RadioButton()
        Me.Input_Left_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Input_I2S_button = New System.Windows.Forms.RadioButton()
        Me.Input_analog_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Expand_Hi_button = New System.Windows.Forms.RadioButton()
        Me.Expand_Lo_button = New System.Windows.Forms.RadioButton()
        Me.Compress_Hi_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.Compress_Lo_button = New System.Windows.Forms.RadioButton()
        Me.DRC_off_button = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TrebleText = New System.Windows.Forms.TextBox()
        Me.BassText = New System.Windows.Forms.TextBox()
        Me.Treble_Bar = New System.Windows.Forms.VScrollBar()
        Me.Bass_Bar = New System.Windows.Forms.VScrollBar()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.Deemphasis_on_button = New System.Windows.Forms.RadioButton()
        Me.Deemphasis_off_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.Loudness_off_button = New System.Windows.Forms.RadioButton()
        Me.Loudness_on_button = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.SuspendLayout()
        '
        'Woofertext
        '
        Me.Woofertext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Woofertext.Location = New System.Drawing.Point(73, 10)
        Me.Woofertext.Name = "Woofertext"
        Me.Woofertext.Size = New System.Drawing.Size(30, 21)
        Me.Woofertext.TabIndex = 45
        Me.Woofertext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tweetertext
        '
        Me.Tweetertext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tweetertext.Location = New System.Drawing.Point(16, 10)
        Me.Tweetertext.Name = "Tweetertext"
        Me.Tweetertext.Size = New System.Drawing.Size(30, 21)
        Me.Tweetertext.TabIndex = 44
        Me.Tweetertext.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Wooferbar
        '
        Me.Wooferbar.Location = New System.Drawing.Point(73, 33)
        Me.Wooferbar.Maximum = 97
        Me.Wooferbar.Name = "Wooferbar"
        Me.Wooferbar.Size = New System.Drawing.Size(30, 183)
        Me.Wooferbar.TabIndex = 42
        '
        'Tweeterbar
        '
        Me.Tweeterbar.Location = New System.Drawing.Point(16, 33)
        Me.Tweeterbar.Maximum = 97
        Me.Tweeterbar.Name = "Tweeterbar"
        Me.Tweeterbar.Size = New System.Drawing.Size(30, 183)
        Me.Tweeterbar.TabIndex = 41
        '
        'EQ_Allpass_button
        '
        Me.EQ_Allpass_button.AutoSize = True
        Me.EQ_Allpass_button.Location = New System.Drawing.Point(10, 42)
        Me.EQ_Allpass_button.Name = "EQ_Allpass_button"
        Me.EQ_Allpass_button.Size = New System.Drawing.Size(85, 17)
        Me.EQ_Allpass_button.TabIndex = 48
        Me.EQ_Allpass_button.Text = "All Pass (Off)"
        Me.EQ_Allpass_button.UseVisualStyleBackColor = True
        '
        'EQ_normal_button
        '
        Me.EQ_normal_button.AutoSize = True
        Me.EQ_normal_button.Location = New System.Drawing.Point(9, 19)
        Me.EQ_normal_button.Name = "EQ_normal_button"
        Me.EQ_normal_button.Size = New System.Drawing.Size(81, 17)
        Me.EQ_normal_button.TabIndex = 49
        Me.EQ_normal_button.Text = "Normal (On)"
        Me.EQ_normal_button.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.EQ_Allpass_button)
        Me.GroupBox1.Controls.Add(Me.EQ_normal_button)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1.Location = New System.Drawing.Point(314, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(99, 68)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "EQ Enable"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton8)
        Me.GroupBox3.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "EQ = All Pass"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "EQ = All Pass"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton5.TabIndex = 48
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "All Pass"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton6.TabIndex = 49
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Normal (Off)"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton7.TabIndex = 48
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "All Pass"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton8.TabIndex = 49
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Normal (Off)"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "EQ = All Pass"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton3.TabIndex = 48
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "All Pass"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton4.TabIndex = 49
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Normal (Off)"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(9, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Tweeter"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(66, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Woofer"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.Input_right_button)
        Me.GroupBox5.Controls.Add(Me.Input_Left_button)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox5.Location = New System.Drawing.Point(314, 90)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(99, 68)
        Me.GroupBox5.TabIndex = 53
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Analog Input"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.RadioButton11)
        Me.GroupBox6.Controls.Add(Me.RadioButton12)
        Me.GroupBox6.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox6.TabIndex = 52
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "EQ = All Pass"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton9)
        Me.GroupBox7.Controls.Add(Me.RadioButton10)
        Me.GroupBox7.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox7.TabIndex = 51
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "EQ = All Pass"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton9.TabIndex = 48
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "All Pass"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton10.TabIndex = 49
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Normal (Off)"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton11.TabIndex = 48
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "All Pass"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton12.TabIndex = 49
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Normal (Off)"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton13)
        Me.GroupBox8.Controls.Add(Me.RadioButton14)
        Me.GroupBox8.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox8.TabIndex = 51
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "EQ = All Pass"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton13.TabIndex = 48
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "All Pass"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton14.TabIndex = 49
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Normal (Off)"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Input_right_button
        '
        Me.Input_right_button.AutoSize = True
        Me.Input_right_button.Location = New System.Drawing.Point(10, 42)
        Me.Input_right_button.Name = "Input_right_button"
        Me.Input_right_button.Size = New System.Drawing.Size(35, 17)
        Me.Input_right_button.TabIndex = 48
        Me.Input_right_button.Text = "B "
        Me.Input_right_button.UseVisualStyleBackColor = True
        '
        'Input_Left_button
        '
        Me.Input_Left_button.AutoSize = True
        Me.Input_Left_button.Checked = True
        Me.Input_Left_button.Location = New System.Drawing.Point(9, 19)
        Me.Input_Left_button.Name = "Input_Left_button"
        Me.Input_Left_button.Size = New System.Drawing.Size(32, 17)
        Me.Input_Left_button.TabIndex = 49
        Me.Input_Left_button.TabStop = True
        Me.Input_Left_button.Text = "A"
        Me.Input_Left_button.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Controls.Add(Me.GroupBox12)
        Me.GroupBox9.Controls.Add(Me.Input_I2S_button)
        Me.GroupBox9.Controls.Add(Me.Input_analog_button)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox9.Location = New System.Drawing.Point(314, 167)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(99, 68)
        Me.GroupBox9.TabIndex = 54
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Input Select"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.RadioButton19)
        Me.GroupBox10.Controls.Add(Me.RadioButton20)
        Me.GroupBox10.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox10.TabIndex = 52
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "EQ = All Pass"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton17)
        Me.GroupBox11.Controls.Add(Me.RadioButton18)
        Me.GroupBox11.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox11.TabIndex = 51
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "EQ = All Pass"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton17.TabIndex = 48
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "All Pass"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton18.TabIndex = 49
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Normal (Off)"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton19.TabIndex = 48
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "All Pass"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton20.TabIndex = 49
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Normal (Off)"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton21)
        Me.GroupBox12.Controls.Add(Me.RadioButton22)
        Me.GroupBox12.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox12.TabIndex = 51
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "EQ = All Pass"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton21.TabIndex = 48
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "All Pass"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton22.TabIndex = 49
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Normal (Off)"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Input_I2S_button
        '
        Me.Input_I2S_button.AutoSize = True
        Me.Input_I2S_button.Location = New System.Drawing.Point(10, 42)
        Me.Input_I2S_button.Name = "Input_I2S_button"
        Me.Input_I2S_button.Size = New System.Drawing.Size(74, 17)
        Me.Input_I2S_button.TabIndex = 48
        Me.Input_I2S_button.TabStop = True
        Me.Input_I2S_button.Text = "I2S/44.1K"
        Me.Input_I2S_button.UseVisualStyleBackColor = True
        '
        'Input_analog_button
        '
        Me.Input_analog_button.AutoSize = True
        Me.Input_analog_button.Checked = True
        Me.Input_analog_button.Location = New System.Drawing.Point(9, 19)
        Me.Input_analog_button.Name = "Input_analog_button"
        Me.Input_analog_button.Size = New System.Drawing.Size(82, 17)
        Me.Input_analog_button.TabIndex = 49
        Me.Input_analog_button.TabStop = True
        Me.Input_analog_button.Text = "Analog/48K"
        Me.Input_analog_button.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.Expand_Hi_button)
        Me.GroupBox13.Controls.Add(Me.Expand_Lo_button)
        Me.GroupBox13.Controls.Add(Me.Compress_Hi_button)
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.Compress_Lo_button)
        Me.GroupBox13.Controls.Add(Me.DRC_off_button)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox13.Location = New System.Drawing.Point(133, 167)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(173, 68)
        Me.GroupBox13.TabIndex = 55
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "DRC"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(118, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "Expand"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(57, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Compress"
        '
        'Expand_Hi_button
        '
        Me.Expand_Hi_button.AutoSize = True
        Me.Expand_Hi_button.Location = New System.Drawing.Point(121, 42)
        Me.Expand_Hi_button.Name = "Expand_Hi_button"
        Me.Expand_Hi_button.Size = New System.Drawing.Size(35, 17)
        Me.Expand_Hi_button.TabIndex = 55
        Me.Expand_Hi_button.TabStop = True
        Me.Expand_Hi_button.Text = "Hi"
        Me.Expand_Hi_button.UseVisualStyleBackColor = True
        '
        'Expand_Lo_button
        '
        Me.Expand_Lo_button.AutoSize = True
        Me.Expand_Lo_button.Location = New System.Drawing.Point(121, 19)
        Me.Expand_Lo_button.Name = "Expand_Lo_button"
        Me.Expand_Lo_button.Size = New System.Drawing.Size(37, 17)
        Me.Expand_Lo_button.TabIndex = 54
        Me.Expand_Lo_button.TabStop = True
        Me.Expand_Lo_button.Text = "Lo"
        Me.Expand_Lo_button.UseVisualStyleBackColor = True
        '
        'Compress_Hi_button
        '
        Me.Compress_Hi_button.AutoSize = True
        Me.Compress_Hi_button.Location = New System.Drawing.Point(68, 42)
        Me.Compress_Hi_button.Name = "Compress_Hi_button"
        Me.Compress_Hi_button.Size = New System.Drawing.Size(35, 17)
        Me.Compress_Hi_button.TabIndex = 53
        Me.Compress_Hi_button.TabStop = True
        Me.Compress_Hi_button.Text = "Hi"
        Me.Compress_Hi_button.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox15)
        Me.GroupBox14.Controls.Add(Me.RadioButton27)
        Me.GroupBox14.Controls.Add(Me.RadioButton28)
        Me.GroupBox14.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox14.TabIndex = 52
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "EQ = All Pass"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton25)
        Me.GroupBox15.Controls.Add(Me.RadioButton26)
        Me.GroupBox15.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox15.TabIndex = 51
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "EQ = All Pass"
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton25.TabIndex = 48
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "All Pass"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton26.TabIndex = 49
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Normal (Off)"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton27.TabIndex = 48
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "All Pass"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton28.TabIndex = 49
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "Normal (Off)"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton29)
        Me.GroupBox16.Controls.Add(Me.RadioButton30)
        Me.GroupBox16.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox16.TabIndex = 51
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "EQ = All Pass"
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton29.TabIndex = 48
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "All Pass"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton30.TabIndex = 49
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Normal (Off)"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'Compress_Lo_button
        '
        Me.Compress_Lo_button.AutoSize = True
        Me.Compress_Lo_button.Location = New System.Drawing.Point(68, 19)
        Me.Compress_Lo_button.Name = "Compress_Lo_button"
        Me.Compress_Lo_button.Size = New System.Drawing.Size(37, 17)
        Me.Compress_Lo_button.TabIndex = 48
        Me.Compress_Lo_button.TabStop = True
        Me.Compress_Lo_button.Text = "Lo"
        Me.Compress_Lo_button.UseVisualStyleBackColor = True
        '
        'DRC_off_button
        '
        Me.DRC_off_button.AutoSize = True
        Me.DRC_off_button.Checked = True
        Me.DRC_off_button.Location = New System.Drawing.Point(10, 19)
        Me.DRC_off_button.Name = "DRC_off_button"
        Me.DRC_off_button.Size = New System.Drawing.Size(39, 17)
        Me.DRC_off_button.TabIndex = 49
        Me.DRC_off_button.TabStop = True
        Me.DRC_off_button.Text = "Off"
        Me.DRC_off_button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(171, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Treble"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(128, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Bass"
        '
        'TrebleText
        '
        Me.TrebleText.Location = New System.Drawing.Point(175, 10)
        Me.TrebleText.Name = "TrebleText"
        Me.TrebleText.Size = New System.Drawing.Size(30, 20)
        Me.TrebleText.TabIndex = 59
        Me.TrebleText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BassText
        '
        Me.BassText.Location = New System.Drawing.Point(129, 10)
        Me.BassText.Name = "BassText"
        Me.BassText.Size = New System.Drawing.Size(30, 20)
        Me.BassText.TabIndex = 58
        Me.BassText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Treble_Bar
        '
        Me.Treble_Bar.Location = New System.Drawing.Point(179, 33)
        Me.Treble_Bar.Maximum = 45
        Me.Treble_Bar.Name = "Treble_Bar"
        Me.Treble_Bar.Size = New System.Drawing.Size(22, 85)
        Me.Treble_Bar.TabIndex = 57
        '
        'Bass_Bar
        '
        Me.Bass_Bar.Location = New System.Drawing.Point(133, 33)
        Me.Bass_Bar.Maximum = 45
        Me.Bass_Bar.Name = "Bass_Bar"
        Me.Bass_Bar.Size = New System.Drawing.Size(22, 85)
        Me.Bass_Bar.TabIndex = 56
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox17.Controls.Add(Me.GroupBox18)
        Me.GroupBox17.Controls.Add(Me.GroupBox20)
        Me.GroupBox17.Controls.Add(Me.Deemphasis_on_button)
        Me.GroupBox17.Controls.Add(Me.Deemphasis_off_button)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox17.Location = New System.Drawing.Point(216, 14)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(90, 68)
        Me.GroupBox17.TabIndex = 56
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "De-emphasis"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox19)
        Me.GroupBox18.Controls.Add(Me.RadioButton35)
        Me.GroupBox18.Controls.Add(Me.RadioButton36)
        Me.GroupBox18.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox18.TabIndex = 52
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "EQ = All Pass"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RadioButton33)
        Me.GroupBox19.Controls.Add(Me.RadioButton34)
        Me.GroupBox19.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox19.TabIndex = 51
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "EQ = All Pass"
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton33.TabIndex = 48
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "All Pass"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton34.TabIndex = 49
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "Normal (Off)"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton35.TabIndex = 48
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "All Pass"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton36.TabIndex = 49
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "Normal (Off)"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RadioButton37)
        Me.GroupBox20.Controls.Add(Me.RadioButton38)
        Me.GroupBox20.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox20.TabIndex = 51
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "EQ = All Pass"
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton37.TabIndex = 48
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "All Pass"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton38.TabIndex = 49
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Normal (Off)"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'Deemphasis_on_button
        '
        Me.Deemphasis_on_button.AutoSize = True
        Me.Deemphasis_on_button.Checked = True
        Me.Deemphasis_on_button.Location = New System.Drawing.Point(9, 42)
        Me.Deemphasis_on_button.Name = "Deemphasis_on_button"
        Me.Deemphasis_on_button.Size = New System.Drawing.Size(39, 17)
        Me.Deemphasis_on_button.TabIndex = 48
        Me.Deemphasis_on_button.TabStop = True
        Me.Deemphasis_on_button.Text = "On"
        Me.Deemphasis_on_button.UseVisualStyleBackColor = True
        '
        'Deemphasis_off_button
        '
        Me.Deemphasis_off_button.AutoSize = True
        Me.Deemphasis_off_button.Location = New System.Drawing.Point(9, 19)
        Me.Deemphasis_off_button.Name = "Deemphasis_off_button"
        Me.Deemphasis_off_button.Size = New System.Drawing.Size(39, 17)
        Me.Deemphasis_off_button.TabIndex = 49
        Me.Deemphasis_off_button.Text = "Off"
        Me.Deemphasis_off_button.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.GroupBox24)
        Me.GroupBox21.Controls.Add(Me.Loudness_off_button)
        Me.GroupBox21.Controls.Add(Me.Loudness_on_button)
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox21.Location = New System.Drawing.Point(216, 90)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(90, 68)
        Me.GroupBox21.TabIndex = 54
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Loudness"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.GroupBox23)
        Me.GroupBox22.Controls.Add(Me.RadioButton44)
        Me.GroupBox22.Controls.Add(Me.RadioButton45)
        Me.GroupBox22.Location = New System.Drawing.Point(8, -99)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox22.TabIndex = 52
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "EQ = All Pass"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioButton42)
        Me.GroupBox23.Controls.Add(Me.RadioButton43)
        Me.GroupBox23.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox23.TabIndex = 51
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "EQ = All Pass"
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton42.TabIndex = 48
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "All Pass"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton43.TabIndex = 49
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "Normal (Off)"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton44.TabIndex = 48
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "All Pass"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton45.TabIndex = 49
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "Normal (Off)"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RadioButton46)
        Me.GroupBox24.Controls.Add(Me.RadioButton47)
        Me.GroupBox24.Location = New System.Drawing.Point(1, -97)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(96, 68)
        Me.GroupBox24.TabIndex = 51
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "EQ = All Pass"
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(10, 42)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton46.TabIndex = 48
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "All Pass"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton47.TabIndex = 49
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "Normal (Off)"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'Loudness_off_button
        '
        Me.Loudness_off_button.AutoSize = True
        Me.Loudness_off_button.Checked = True
        Me.Loudness_off_button.Location = New System.Drawing.Point(10, 42)
        Me.Loudness_off_button.Name = "Loudness_off_button"
        Me.Loudness_off_button.Size = New System.Drawing.Size(39, 17)
        Me.Loudness_off_button.TabIndex = 48
        Me.Loudness_off_button.TabStop = True
        Me.Loudness_off_button.Text = "Off"
        Me.Loudness_off_button.UseVisualStyleBackColor = True
        '
        'Loudness_on_button
        '
        Me.Loudness_on_button.AutoSize = True
        Me.Loudness_on_button.Location = New System.Drawing.Point(9, 19)
        Me.Loudness_on_button.Name = "Loudness_on_button"
        Me.Loudness_on_button.Size = New System.Drawing.Size(39, 17)
        Me.Loudness_on_button.TabIndex = 49
        Me.Loudness_on_button.Text = "On"
        Me.Loudness_on_button.UseVisualStyleBackColor = True
        '
        'TAS3004control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(418, 242)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TrebleText)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.BassText)
        Me.Controls.Add(Me.Treble_Bar)
        Me.Controls.Add(Me.Bass_Bar)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Woofertext)
        Me.Controls.Add(Me.Tweetertext)
        Me.Controls.Add(Me.Wooferbar)
        Me.Controls.Add(Me.Tweeterbar)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "TAS3004control"
        Me.Text = "TAS3004control"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Woofertext As System.Windows.Forms.TextBox
    Friend WithEvents Tweetertext As System.Windows.Forms.TextBox
    Friend WithEvents Wooferbar As System.Windows.Forms.VScrollBar
    Friend WithEvents Tweeterbar As System.Windows.Forms.VScrollBar
    Friend WithEvents EQ_Allpass_button As System.Windows.Forms.RadioButton
    Friend WithEvents EQ_normal_button As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Input_right_button As System.Windows.Forms.RadioButton
    Friend WithEvents Input_Left_button As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Input_I2S_button As System.Windows.Forms.RadioButton
    Friend WithEvents Input_analog_button As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents Compress_Lo_button As System.Windows.Forms.RadioButton
    Friend WithEvents DRC_off_button As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrebleText As System.Windows.Forms.TextBox
    Friend WithEvents BassText As System.Windows.Forms.TextBox
    Friend WithEvents Treble_Bar As System.Windows.Forms.VScrollBar
    Friend WithEvents Bass_Bar As System.Windows.Forms.VScrollBar
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents Deemphasis_on_button As System.Windows.Forms.RadioButton
    Friend WithEvents Deemphasis_off_button As System.Windows.Forms.RadioButton
    Friend WithEvents Compress_Hi_button As System.Windows.Forms.RadioButton
    Friend WithEvents Expand_Hi_button As System.Windows.Forms.RadioButton
    Friend WithEvents Expand_Lo_button As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents Loudness_off_button As System.Windows.Forms.RadioButton
    Friend WithEvents Loudness_on_button As System.Windows.Forms.RadioButton
End Class
