<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TAS3004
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
        Dim CA As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim L As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim S1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim CA1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim L1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim S8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim S12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Me.Label2 = New System.Windows.Forms.Label
        Me.BiquadBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Drivertype = New System.Windows.Forms.GroupBox
        Me.BiquadBox7 = New System.Windows.Forms.ComboBox
        Me.BiquadBox6 = New System.Windows.Forms.ComboBox
        Me.BiquadBox5 = New System.Windows.Forms.ComboBox
        Me.BiquadBox4 = New System.Windows.Forms.ComboBox
        Me.BiquadBox3 = New System.Windows.Forms.ComboBox
        Me.BiquadBox2 = New System.Windows.Forms.ComboBox
        Me.BQ1box = New System.Windows.Forms.GroupBox
        Me.Gbox1 = New System.Windows.Forms.TextBox
        Me.Qbox1 = New System.Windows.Forms.TextBox
        Me.FC1box = New System.Windows.Forms.TextBox
        Me.BQ2box = New System.Windows.Forms.GroupBox
        Me.Gbox2 = New System.Windows.Forms.TextBox
        Me.Qbox2 = New System.Windows.Forms.TextBox
        Me.FC2box = New System.Windows.Forms.TextBox
        Me.BQ4box = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Gbox4 = New System.Windows.Forms.TextBox
        Me.Qbox4 = New System.Windows.Forms.TextBox
        Me.FC4box = New System.Windows.Forms.TextBox
        Me.BQ3box = New System.Windows.Forms.GroupBox
        Me.Gbox3 = New System.Windows.Forms.TextBox
        Me.Qbox3 = New System.Windows.Forms.TextBox
        Me.FC3box = New System.Windows.Forms.TextBox
        Me.BQ5box = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Gbox5 = New System.Windows.Forms.TextBox
        Me.Qbox5 = New System.Windows.Forms.TextBox
        Me.FC5box = New System.Windows.Forms.TextBox
        Me.BQ6box = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Gbox6 = New System.Windows.Forms.TextBox
        Me.Qbox6 = New System.Windows.Forms.TextBox
        Me.FC6box = New System.Windows.Forms.TextBox
        Me.BQ7box = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Gbox7 = New System.Windows.Forms.TextBox
        Me.Qbox7 = New System.Windows.Forms.TextBox
        Me.FC7box = New System.Windows.Forms.TextBox
        Me.TargetSlopebox = New System.Windows.Forms.ComboBox
        Me.Phase_off_button = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Phase_wrap_button = New System.Windows.Forms.RadioButton
        Me.Phase_on_button = New System.Windows.Forms.RadioButton
        Me.Targetfreqbox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Load_target = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Target_Off_button = New System.Windows.Forms.RadioButton
        Me.Target_LP_button = New System.Windows.Forms.RadioButton
        Me.Target_HP_button = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.Biquad_response_chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Combined_response_chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Drivertype.SuspendLayout()
        Me.BQ1box.SuspendLayout()
        Me.BQ2box.SuspendLayout()
        Me.BQ4box.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.BQ3box.SuspendLayout()
        Me.BQ5box.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.BQ6box.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.BQ7box.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Biquad_response_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combined_response_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Filter Type"
        '
        'BiquadBox1
        '
        Me.BiquadBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox1.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox1.Location = New System.Drawing.Point(89, 38)
        Me.BiquadBox1.MaxDropDownItems = 11
        Me.BiquadBox1.Name = "BiquadBox1"
        Me.BiquadBox1.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Fc"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Q (=Fc / BW)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(47, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Gain"
        '
        'Drivertype
        '
        Me.Drivertype.BackColor = System.Drawing.SystemColors.Window
        Me.Drivertype.Controls.Add(Me.BiquadBox7)
        Me.Drivertype.Controls.Add(Me.BiquadBox6)
        Me.Drivertype.Controls.Add(Me.BiquadBox5)
        Me.Drivertype.Controls.Add(Me.BiquadBox4)
        Me.Drivertype.Controls.Add(Me.BiquadBox3)
        Me.Drivertype.Controls.Add(Me.BiquadBox2)
        Me.Drivertype.Controls.Add(Me.Label5)
        Me.Drivertype.Controls.Add(Me.Label4)
        Me.Drivertype.Controls.Add(Me.Label3)
        Me.Drivertype.Controls.Add(Me.BiquadBox1)
        Me.Drivertype.Controls.Add(Me.Label2)
        Me.Drivertype.Controls.Add(Me.BQ1box)
        Me.Drivertype.Controls.Add(Me.BQ2box)
        Me.Drivertype.Controls.Add(Me.BQ4box)
        Me.Drivertype.Controls.Add(Me.BQ3box)
        Me.Drivertype.Controls.Add(Me.BQ5box)
        Me.Drivertype.Controls.Add(Me.BQ6box)
        Me.Drivertype.Controls.Add(Me.BQ7box)
        Me.Drivertype.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Drivertype.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Drivertype.Location = New System.Drawing.Point(5, 6)
        Me.Drivertype.Name = "Drivertype"
        Me.Drivertype.Size = New System.Drawing.Size(729, 156)
        Me.Drivertype.TabIndex = 10
        Me.Drivertype.TabStop = False
        Me.Drivertype.Text = "Tweeter"
        '
        'BiquadBox7
        '
        Me.BiquadBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox7.FormattingEnabled = True
        Me.BiquadBox7.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox7.Location = New System.Drawing.Point(629, 38)
        Me.BiquadBox7.MaxDropDownItems = 11
        Me.BiquadBox7.Name = "BiquadBox7"
        Me.BiquadBox7.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox7.TabIndex = 18
        '
        'BiquadBox6
        '
        Me.BiquadBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox6.FormattingEnabled = True
        Me.BiquadBox6.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox6.Location = New System.Drawing.Point(539, 38)
        Me.BiquadBox6.MaxDropDownItems = 11
        Me.BiquadBox6.Name = "BiquadBox6"
        Me.BiquadBox6.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox6.TabIndex = 17
        '
        'BiquadBox5
        '
        Me.BiquadBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox5.FormattingEnabled = True
        Me.BiquadBox5.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox5.Location = New System.Drawing.Point(449, 38)
        Me.BiquadBox5.MaxDropDownItems = 11
        Me.BiquadBox5.Name = "BiquadBox5"
        Me.BiquadBox5.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox5.TabIndex = 16
        '
        'BiquadBox4
        '
        Me.BiquadBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox4.FormattingEnabled = True
        Me.BiquadBox4.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox4.Location = New System.Drawing.Point(359, 38)
        Me.BiquadBox4.MaxDropDownItems = 11
        Me.BiquadBox4.Name = "BiquadBox4"
        Me.BiquadBox4.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox4.TabIndex = 15
        '
        'BiquadBox3
        '
        Me.BiquadBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox3.FormattingEnabled = True
        Me.BiquadBox3.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox3.Location = New System.Drawing.Point(269, 38)
        Me.BiquadBox3.MaxDropDownItems = 11
        Me.BiquadBox3.Name = "BiquadBox3"
        Me.BiquadBox3.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox3.TabIndex = 14
        '
        'BiquadBox2
        '
        Me.BiquadBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BiquadBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiquadBox2.FormattingEnabled = True
        Me.BiquadBox2.Items.AddRange(New Object() {"None", "1st order LP", "2nd order LP", "1st order HP", "2nd order HP", "LP Shelf", "HP Shelf", "Bandpass", "Notch", "Peaking", "All Pass"})
        Me.BiquadBox2.Location = New System.Drawing.Point(179, 38)
        Me.BiquadBox2.MaxDropDownItems = 11
        Me.BiquadBox2.Name = "BiquadBox2"
        Me.BiquadBox2.Size = New System.Drawing.Size(86, 21)
        Me.BiquadBox2.TabIndex = 13
        '
        'BQ1box
        '
        Me.BQ1box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ1box.Controls.Add(Me.Gbox1)
        Me.BQ1box.Controls.Add(Me.Qbox1)
        Me.BQ1box.Controls.Add(Me.FC1box)
        Me.BQ1box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ1box.ForeColor = System.Drawing.Color.Black
        Me.BQ1box.Location = New System.Drawing.Point(86, 16)
        Me.BQ1box.Name = "BQ1box"
        Me.BQ1box.Size = New System.Drawing.Size(92, 131)
        Me.BQ1box.TabIndex = 19
        Me.BQ1box.TabStop = False
        Me.BQ1box.Text = "Biquad1"
        '
        'Gbox1
        '
        Me.Gbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox1.Location = New System.Drawing.Point(12, 101)
        Me.Gbox1.Name = "Gbox1"
        Me.Gbox1.Size = New System.Drawing.Size(68, 22)
        Me.Gbox1.TabIndex = 25
        Me.Gbox1.Text = "1"
        Me.Gbox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox1
        '
        Me.Qbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox1.Location = New System.Drawing.Point(12, 74)
        Me.Qbox1.Name = "Qbox1"
        Me.Qbox1.Size = New System.Drawing.Size(68, 22)
        Me.Qbox1.TabIndex = 24
        Me.Qbox1.Text = "1"
        Me.Qbox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC1box
        '
        Me.FC1box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC1box.Location = New System.Drawing.Point(12, 47)
        Me.FC1box.Name = "FC1box"
        Me.FC1box.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FC1box.Size = New System.Drawing.Size(68, 22)
        Me.FC1box.TabIndex = 10
        Me.FC1box.Text = "2000"
        Me.FC1box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ2box
        '
        Me.BQ2box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ2box.Controls.Add(Me.Gbox2)
        Me.BQ2box.Controls.Add(Me.Qbox2)
        Me.BQ2box.Controls.Add(Me.FC2box)
        Me.BQ2box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ2box.ForeColor = System.Drawing.Color.Black
        Me.BQ2box.Location = New System.Drawing.Point(176, 16)
        Me.BQ2box.Name = "BQ2box"
        Me.BQ2box.Size = New System.Drawing.Size(92, 131)
        Me.BQ2box.TabIndex = 20
        Me.BQ2box.TabStop = False
        Me.BQ2box.Text = "Biquad2"
        '
        'Gbox2
        '
        Me.Gbox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox2.Location = New System.Drawing.Point(12, 101)
        Me.Gbox2.Name = "Gbox2"
        Me.Gbox2.Size = New System.Drawing.Size(68, 22)
        Me.Gbox2.TabIndex = 23
        Me.Gbox2.Text = "1"
        Me.Gbox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox2
        '
        Me.Qbox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox2.Location = New System.Drawing.Point(12, 74)
        Me.Qbox2.Name = "Qbox2"
        Me.Qbox2.Size = New System.Drawing.Size(68, 22)
        Me.Qbox2.TabIndex = 22
        Me.Qbox2.Text = "1"
        Me.Qbox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC2box
        '
        Me.FC2box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC2box.Location = New System.Drawing.Point(12, 47)
        Me.FC2box.Name = "FC2box"
        Me.FC2box.Size = New System.Drawing.Size(68, 22)
        Me.FC2box.TabIndex = 21
        Me.FC2box.Text = "2000"
        Me.FC2box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ4box
        '
        Me.BQ4box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ4box.Controls.Add(Me.GroupBox5)
        Me.BQ4box.Controls.Add(Me.Gbox4)
        Me.BQ4box.Controls.Add(Me.Qbox4)
        Me.BQ4box.Controls.Add(Me.FC4box)
        Me.BQ4box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ4box.ForeColor = System.Drawing.Color.Black
        Me.BQ4box.Location = New System.Drawing.Point(356, 16)
        Me.BQ4box.Name = "BQ4box"
        Me.BQ4box.Size = New System.Drawing.Size(92, 131)
        Me.BQ4box.TabIndex = 24
        Me.BQ4box.TabStop = False
        Me.BQ4box.Text = "Biquad4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox13)
        Me.GroupBox5.Controls.Add(Me.TextBox14)
        Me.GroupBox5.Controls.Add(Me.TextBox15)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(93, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(92, 141)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Biquad2"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(9, 109)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(69, 22)
        Me.TextBox13.TabIndex = 23
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(9, 79)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(69, 22)
        Me.TextBox14.TabIndex = 22
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(9, 50)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(69, 22)
        Me.TextBox15.TabIndex = 21
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gbox4
        '
        Me.Gbox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox4.Location = New System.Drawing.Point(12, 101)
        Me.Gbox4.Name = "Gbox4"
        Me.Gbox4.Size = New System.Drawing.Size(68, 22)
        Me.Gbox4.TabIndex = 23
        Me.Gbox4.Text = "1"
        Me.Gbox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox4
        '
        Me.Qbox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox4.Location = New System.Drawing.Point(12, 74)
        Me.Qbox4.Name = "Qbox4"
        Me.Qbox4.Size = New System.Drawing.Size(68, 22)
        Me.Qbox4.TabIndex = 22
        Me.Qbox4.Text = "1"
        Me.Qbox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC4box
        '
        Me.FC4box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC4box.Location = New System.Drawing.Point(12, 47)
        Me.FC4box.Name = "FC4box"
        Me.FC4box.Size = New System.Drawing.Size(68, 22)
        Me.FC4box.TabIndex = 21
        Me.FC4box.Text = "2000"
        Me.FC4box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ3box
        '
        Me.BQ3box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ3box.Controls.Add(Me.Gbox3)
        Me.BQ3box.Controls.Add(Me.Qbox3)
        Me.BQ3box.Controls.Add(Me.FC3box)
        Me.BQ3box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ3box.ForeColor = System.Drawing.Color.Black
        Me.BQ3box.Location = New System.Drawing.Point(266, 16)
        Me.BQ3box.Name = "BQ3box"
        Me.BQ3box.Size = New System.Drawing.Size(92, 131)
        Me.BQ3box.TabIndex = 24
        Me.BQ3box.TabStop = False
        Me.BQ3box.Text = "Biquad3"
        '
        'Gbox3
        '
        Me.Gbox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox3.Location = New System.Drawing.Point(12, 101)
        Me.Gbox3.Name = "Gbox3"
        Me.Gbox3.Size = New System.Drawing.Size(68, 22)
        Me.Gbox3.TabIndex = 23
        Me.Gbox3.Text = "1"
        Me.Gbox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox3
        '
        Me.Qbox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox3.Location = New System.Drawing.Point(12, 74)
        Me.Qbox3.Name = "Qbox3"
        Me.Qbox3.Size = New System.Drawing.Size(68, 22)
        Me.Qbox3.TabIndex = 22
        Me.Qbox3.Text = "1"
        Me.Qbox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC3box
        '
        Me.FC3box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC3box.Location = New System.Drawing.Point(12, 47)
        Me.FC3box.Name = "FC3box"
        Me.FC3box.Size = New System.Drawing.Size(68, 22)
        Me.FC3box.TabIndex = 21
        Me.FC3box.Text = "2000"
        Me.FC3box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ5box
        '
        Me.BQ5box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ5box.Controls.Add(Me.GroupBox7)
        Me.BQ5box.Controls.Add(Me.Gbox5)
        Me.BQ5box.Controls.Add(Me.Qbox5)
        Me.BQ5box.Controls.Add(Me.FC5box)
        Me.BQ5box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ5box.ForeColor = System.Drawing.Color.Black
        Me.BQ5box.Location = New System.Drawing.Point(446, 16)
        Me.BQ5box.Name = "BQ5box"
        Me.BQ5box.Size = New System.Drawing.Size(92, 131)
        Me.BQ5box.TabIndex = 25
        Me.BQ5box.TabStop = False
        Me.BQ5box.Text = "Biquad5"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox17)
        Me.GroupBox7.Controls.Add(Me.TextBox18)
        Me.GroupBox7.Controls.Add(Me.TextBox19)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(93, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(92, 141)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Biquad2"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(9, 109)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(69, 22)
        Me.TextBox17.TabIndex = 23
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(9, 79)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(69, 22)
        Me.TextBox18.TabIndex = 22
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(9, 50)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(69, 22)
        Me.TextBox19.TabIndex = 21
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gbox5
        '
        Me.Gbox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox5.Location = New System.Drawing.Point(12, 101)
        Me.Gbox5.Name = "Gbox5"
        Me.Gbox5.Size = New System.Drawing.Size(68, 22)
        Me.Gbox5.TabIndex = 23
        Me.Gbox5.Text = "1"
        Me.Gbox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox5
        '
        Me.Qbox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox5.Location = New System.Drawing.Point(12, 74)
        Me.Qbox5.Name = "Qbox5"
        Me.Qbox5.Size = New System.Drawing.Size(68, 22)
        Me.Qbox5.TabIndex = 22
        Me.Qbox5.Text = "1"
        Me.Qbox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC5box
        '
        Me.FC5box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC5box.Location = New System.Drawing.Point(12, 47)
        Me.FC5box.Name = "FC5box"
        Me.FC5box.Size = New System.Drawing.Size(68, 22)
        Me.FC5box.TabIndex = 21
        Me.FC5box.Text = "2000"
        Me.FC5box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ6box
        '
        Me.BQ6box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ6box.Controls.Add(Me.GroupBox9)
        Me.BQ6box.Controls.Add(Me.Gbox6)
        Me.BQ6box.Controls.Add(Me.Qbox6)
        Me.BQ6box.Controls.Add(Me.FC6box)
        Me.BQ6box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ6box.ForeColor = System.Drawing.Color.Black
        Me.BQ6box.Location = New System.Drawing.Point(536, 16)
        Me.BQ6box.Name = "BQ6box"
        Me.BQ6box.Size = New System.Drawing.Size(92, 131)
        Me.BQ6box.TabIndex = 25
        Me.BQ6box.TabStop = False
        Me.BQ6box.Text = "Biquad6"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox23)
        Me.GroupBox9.Controls.Add(Me.TextBox24)
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(93, 0)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(92, 141)
        Me.GroupBox9.TabIndex = 24
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Biquad2"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(9, 109)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(69, 22)
        Me.TextBox23.TabIndex = 23
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(9, 79)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(69, 22)
        Me.TextBox24.TabIndex = 22
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(9, 50)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(69, 22)
        Me.TextBox25.TabIndex = 21
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gbox6
        '
        Me.Gbox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox6.Location = New System.Drawing.Point(12, 101)
        Me.Gbox6.Name = "Gbox6"
        Me.Gbox6.Size = New System.Drawing.Size(68, 22)
        Me.Gbox6.TabIndex = 23
        Me.Gbox6.Text = "1"
        Me.Gbox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox6
        '
        Me.Qbox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox6.Location = New System.Drawing.Point(12, 74)
        Me.Qbox6.Name = "Qbox6"
        Me.Qbox6.Size = New System.Drawing.Size(68, 22)
        Me.Qbox6.TabIndex = 22
        Me.Qbox6.Text = "1"
        Me.Qbox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC6box
        '
        Me.FC6box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC6box.Location = New System.Drawing.Point(12, 47)
        Me.FC6box.Name = "FC6box"
        Me.FC6box.Size = New System.Drawing.Size(68, 22)
        Me.FC6box.TabIndex = 21
        Me.FC6box.Text = "2000"
        Me.FC6box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BQ7box
        '
        Me.BQ7box.BackColor = System.Drawing.Color.AliceBlue
        Me.BQ7box.Controls.Add(Me.GroupBox11)
        Me.BQ7box.Controls.Add(Me.Gbox7)
        Me.BQ7box.Controls.Add(Me.Qbox7)
        Me.BQ7box.Controls.Add(Me.FC7box)
        Me.BQ7box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ7box.ForeColor = System.Drawing.Color.Black
        Me.BQ7box.Location = New System.Drawing.Point(626, 16)
        Me.BQ7box.Name = "BQ7box"
        Me.BQ7box.Size = New System.Drawing.Size(92, 131)
        Me.BQ7box.TabIndex = 25
        Me.BQ7box.TabStop = False
        Me.BQ7box.Text = "Biquad7"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox29)
        Me.GroupBox11.Controls.Add(Me.TextBox30)
        Me.GroupBox11.Controls.Add(Me.TextBox31)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(93, 0)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(92, 141)
        Me.GroupBox11.TabIndex = 24
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Biquad2"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(9, 109)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(69, 22)
        Me.TextBox29.TabIndex = 23
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(9, 79)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(69, 22)
        Me.TextBox30.TabIndex = 22
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(9, 50)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(69, 22)
        Me.TextBox31.TabIndex = 21
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gbox7
        '
        Me.Gbox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox7.Location = New System.Drawing.Point(12, 101)
        Me.Gbox7.Name = "Gbox7"
        Me.Gbox7.Size = New System.Drawing.Size(68, 22)
        Me.Gbox7.TabIndex = 23
        Me.Gbox7.Text = "1"
        Me.Gbox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Qbox7
        '
        Me.Qbox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qbox7.Location = New System.Drawing.Point(12, 74)
        Me.Qbox7.Name = "Qbox7"
        Me.Qbox7.Size = New System.Drawing.Size(68, 22)
        Me.Qbox7.TabIndex = 22
        Me.Qbox7.Text = "1"
        Me.Qbox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FC7box
        '
        Me.FC7box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FC7box.Location = New System.Drawing.Point(12, 47)
        Me.FC7box.Name = "FC7box"
        Me.FC7box.Size = New System.Drawing.Size(68, 22)
        Me.FC7box.TabIndex = 21
        Me.FC7box.Text = "2000"
        Me.FC7box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetSlopebox
        '
        Me.TargetSlopebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetSlopebox.FormattingEnabled = True
        Me.TargetSlopebox.Items.AddRange(New Object() {"First Order Butterworth", "Second Order Butterworth", "2nd Order Linkwitz-Riley", "Second Order Bessel", "Third Order Butterworth", "Fourth Order Butterworth", "Fourth Order Linkwitz-Riley", "Fourth Order Bessel", "Fifth Order Butterworth", "Fifth Order Bessel", "Sixth Order Butterworth", "Sixth Order Bessel", "Sixth Order Linkwitz-Riley", "Eighth Order Linkwitz-Riley", "10th Order Linkwitz-Riley", "12th Order Linkwitz-Riley", "14th Order Linkwitz-Riley"})
        Me.TargetSlopebox.Location = New System.Drawing.Point(740, 19)
        Me.TargetSlopebox.MaxDropDownItems = 9
        Me.TargetSlopebox.Name = "TargetSlopebox"
        Me.TargetSlopebox.Size = New System.Drawing.Size(148, 21)
        Me.TargetSlopebox.TabIndex = 21
        '
        'Phase_off_button
        '
        Me.Phase_off_button.AutoSize = True
        Me.Phase_off_button.CausesValidation = False
        Me.Phase_off_button.Location = New System.Drawing.Point(5, 14)
        Me.Phase_off_button.Name = "Phase_off_button"
        Me.Phase_off_button.Size = New System.Drawing.Size(39, 17)
        Me.Phase_off_button.TabIndex = 22
        Me.Phase_off_button.Text = "Off"
        Me.Phase_off_button.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.Phase_wrap_button)
        Me.GroupBox2.Controls.Add(Me.Phase_on_button)
        Me.GroupBox2.Controls.Add(Me.Phase_off_button)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(743, 127)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(144, 35)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Phase"
        '
        'Phase_wrap_button
        '
        Me.Phase_wrap_button.AutoSize = True
        Me.Phase_wrap_button.Location = New System.Drawing.Point(88, 14)
        Me.Phase_wrap_button.Name = "Phase_wrap_button"
        Me.Phase_wrap_button.Size = New System.Drawing.Size(51, 17)
        Me.Phase_wrap_button.TabIndex = 24
        Me.Phase_wrap_button.Text = "Wrap"
        Me.Phase_wrap_button.UseVisualStyleBackColor = True
        '
        'Phase_on_button
        '
        Me.Phase_on_button.AutoSize = True
        Me.Phase_on_button.CausesValidation = False
        Me.Phase_on_button.Location = New System.Drawing.Point(47, 14)
        Me.Phase_on_button.Name = "Phase_on_button"
        Me.Phase_on_button.Size = New System.Drawing.Size(39, 17)
        Me.Phase_on_button.TabIndex = 23
        Me.Phase_on_button.Text = "On"
        Me.Phase_on_button.UseVisualStyleBackColor = True
        '
        'Targetfreqbox
        '
        Me.Targetfreqbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Targetfreqbox.Location = New System.Drawing.Point(749, 62)
        Me.Targetfreqbox.Name = "Targetfreqbox"
        Me.Targetfreqbox.Size = New System.Drawing.Size(43, 20)
        Me.Targetfreqbox.TabIndex = 25
        Me.Targetfreqbox.Text = "2000"
        Me.Targetfreqbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(740, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Target Freq"
        '
        'Load_target
        '
        Me.Load_target.Location = New System.Drawing.Point(805, 49)
        Me.Load_target.Name = "Load_target"
        Me.Load_target.Size = New System.Drawing.Size(82, 35)
        Me.Load_target.TabIndex = 29
        Me.Load_target.Text = """Textbook"" Biquad Load"
        Me.Load_target.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.Target_Off_button)
        Me.GroupBox1.Controls.Add(Me.Target_LP_button)
        Me.GroupBox1.Controls.Add(Me.Target_HP_button)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1.Location = New System.Drawing.Point(743, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 35)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Target"
        '
        'Target_Off_button
        '
        Me.Target_Off_button.AutoSize = True
        Me.Target_Off_button.Location = New System.Drawing.Point(5, 13)
        Me.Target_Off_button.Name = "Target_Off_button"
        Me.Target_Off_button.Size = New System.Drawing.Size(39, 17)
        Me.Target_Off_button.TabIndex = 2
        Me.Target_Off_button.TabStop = True
        Me.Target_Off_button.Text = "Off"
        Me.Target_Off_button.UseVisualStyleBackColor = True
        '
        'Target_LP_button
        '
        Me.Target_LP_button.AutoSize = True
        Me.Target_LP_button.Location = New System.Drawing.Point(50, 13)
        Me.Target_LP_button.Name = "Target_LP_button"
        Me.Target_LP_button.Size = New System.Drawing.Size(38, 17)
        Me.Target_LP_button.TabIndex = 1
        Me.Target_LP_button.TabStop = True
        Me.Target_LP_button.Text = "LP"
        Me.Target_LP_button.UseVisualStyleBackColor = True
        '
        'Target_HP_button
        '
        Me.Target_HP_button.AutoSize = True
        Me.Target_HP_button.Location = New System.Drawing.Point(99, 13)
        Me.Target_HP_button.Name = "Target_HP_button"
        Me.Target_HP_button.Size = New System.Drawing.Size(40, 17)
        Me.Target_HP_button.TabIndex = 0
        Me.Target_HP_button.TabStop = True
        Me.Target_HP_button.Text = "HP"
        Me.Target_HP_button.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(746, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Target Filter Type"
        '
        'Biquad_response_chart
        '
        CA.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        CA.Area3DStyle.PointDepth = 10
        CA.AxisX.IsLogarithmic = True
        CA.AxisX.IsStartedFromZero = False
        CA.AxisX.MajorTickMark.Interval = 0
        CA.AxisX.Maximum = 20000
        CA.AxisX.Minimum = 10
        CA.AxisX.MinorGrid.Enabled = True
        CA.AxisX.MinorGrid.Interval = 1
        CA.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        CA.CursorX.IsUserSelectionEnabled = True
        CA.CursorY.IsUserEnabled = True
        CA.Name = "ChartArea1"
        Me.Biquad_response_chart.ChartAreas.Add(CA)
        L.Alignment = System.Drawing.StringAlignment.Center
        L.DockedToChartArea = "ChartArea1"
        L.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        L.IsDockedInsideChartArea = False
        L.Name = "Legend1"
        L.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Wide
        L.Title = "Biquads"
        Me.Biquad_response_chart.Legends.Add(L)
        Me.Biquad_response_chart.Location = New System.Drawing.Point(8, 168)
        Me.Biquad_response_chart.Name = "Biquad_response_chart"
        Me.Biquad_response_chart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        S1.ChartArea = "ChartArea1"
        S1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S1.Color = System.Drawing.Color.Brown
        S1.Legend = "Legend1"
        S1.Name = "1"
        S2.ChartArea = "ChartArea1"
        S2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S2.Color = System.Drawing.Color.Red
        S2.Legend = "Legend1"
        S2.Name = "2"
        S3.ChartArea = "ChartArea1"
        S3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S3.Color = System.Drawing.Color.Orange
        S3.Legend = "Legend1"
        S3.Name = "3"
        S4.ChartArea = "ChartArea1"
        S4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S4.Color = System.Drawing.Color.Yellow
        S4.Legend = "Legend1"
        S4.Name = "4"
        S5.ChartArea = "ChartArea1"
        S5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S5.Color = System.Drawing.Color.Green
        S5.Legend = "Legend1"
        S5.Name = "5"
        S6.ChartArea = "ChartArea1"
        S6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S6.Color = System.Drawing.Color.Blue
        S6.Legend = "Legend1"
        S6.Name = "6"
        S7.ChartArea = "ChartArea1"
        S7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S7.Color = System.Drawing.Color.Purple
        S7.Legend = "Legend1"
        S7.Name = "7"
        Me.Biquad_response_chart.Series.Add(S1)
        Me.Biquad_response_chart.Series.Add(S2)
        Me.Biquad_response_chart.Series.Add(S3)
        Me.Biquad_response_chart.Series.Add(S4)
        Me.Biquad_response_chart.Series.Add(S5)
        Me.Biquad_response_chart.Series.Add(S6)
        Me.Biquad_response_chart.Series.Add(S7)
        Me.Biquad_response_chart.Size = New System.Drawing.Size(437, 227)
        Me.Biquad_response_chart.TabIndex = 32
        Me.Biquad_response_chart.Text = "Chart1"
        '
        'Combined_response_chart
        '
        CA1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        CA1.Area3DStyle.PointDepth = 10
        CA1.AxisX.IsLogarithmic = True
        CA1.AxisX.IsStartedFromZero = False
        CA1.AxisX.MajorTickMark.Interval = 0
        CA1.AxisX.Maximum = 20000
        CA1.AxisX.Minimum = 10
        CA1.AxisX.MinorGrid.Enabled = True
        CA1.AxisX.MinorGrid.Interval = 1
        CA1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        CA1.CursorX.IsUserSelectionEnabled = True
        CA1.CursorY.IsUserSelectionEnabled = True
        CA1.Name = "ChartArea1"
        Me.Combined_response_chart.ChartAreas.Add(CA1)
        L1.Alignment = System.Drawing.StringAlignment.Center
        L1.DockedToChartArea = "ChartArea1"
        L1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        L1.IsDockedInsideChartArea = False
        L1.Name = "Legend1"
        L1.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Wide
        Me.Combined_response_chart.Legends.Add(L1)
        Me.Combined_response_chart.Location = New System.Drawing.Point(451, 168)
        Me.Combined_response_chart.Name = "Combined_response_chart"
        Me.Combined_response_chart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        S8.ChartArea = "ChartArea1"
        S8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S8.Color = System.Drawing.Color.Brown
        S8.Legend = "Legend1"
        S8.Name = "Driver"
        S9.ChartArea = "ChartArea1"
        S9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S9.Color = System.Drawing.Color.Red
        S9.Legend = "Legend1"
        S9.Name = "Biquads"
        S10.ChartArea = "ChartArea1"
        S10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S10.Color = System.Drawing.Color.Orange
        S10.Legend = "Legend1"
        S10.Name = "Amp."
        S11.ChartArea = "ChartArea1"
        S11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S11.Color = System.Drawing.Color.Yellow
        S11.Legend = "Legend1"
        S11.Name = "Target"
        S12.ChartArea = "ChartArea1"
        S12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S12.Color = System.Drawing.Color.Green
        S12.Legend = "Legend1"
        S12.Name = "Phase"
        Me.Combined_response_chart.Series.Add(S8)
        Me.Combined_response_chart.Series.Add(S9)
        Me.Combined_response_chart.Series.Add(S10)
        Me.Combined_response_chart.Series.Add(S11)
        Me.Combined_response_chart.Series.Add(S12)
        Me.Combined_response_chart.Size = New System.Drawing.Size(437, 227)
        Me.Combined_response_chart.TabIndex = 33
        Me.Combined_response_chart.Text = "Chart1"
        '
        'TAS3004
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(894, 398)
        Me.Controls.Add(Me.Combined_response_chart)
        Me.Controls.Add(Me.Biquad_response_chart)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Load_target)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Targetfreqbox)
        Me.Controls.Add(Me.TargetSlopebox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Drivertype)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "TAS3004"
        Me.Text = "                             "
        Me.Drivertype.ResumeLayout(False)
        Me.Drivertype.PerformLayout()
        Me.BQ1box.ResumeLayout(False)
        Me.BQ1box.PerformLayout()
        Me.BQ2box.ResumeLayout(False)
        Me.BQ2box.PerformLayout()
        Me.BQ4box.ResumeLayout(False)
        Me.BQ4box.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.BQ3box.ResumeLayout(False)
        Me.BQ3box.PerformLayout()
        Me.BQ5box.ResumeLayout(False)
        Me.BQ5box.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.BQ6box.ResumeLayout(False)
        Me.BQ6box.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.BQ7box.ResumeLayout(False)
        Me.BQ7box.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Biquad_response_chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combined_response_chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BiquadBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Drivertype As System.Windows.Forms.GroupBox
    Friend WithEvents FC1box As System.Windows.Forms.TextBox
    Friend WithEvents BQ1box As System.Windows.Forms.GroupBox
    Friend WithEvents BiquadBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents BiquadBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents BiquadBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents BiquadBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents BiquadBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents BiquadBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents BQ2box As System.Windows.Forms.GroupBox
    Friend WithEvents Gbox2 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox2 As System.Windows.Forms.TextBox
    Friend WithEvents FC2box As System.Windows.Forms.TextBox
    Friend WithEvents TargetSlopebox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BQ4box As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Gbox4 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox4 As System.Windows.Forms.TextBox
    Friend WithEvents FC4box As System.Windows.Forms.TextBox
    Friend WithEvents BQ3box As System.Windows.Forms.GroupBox
    Friend WithEvents Gbox3 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox3 As System.Windows.Forms.TextBox
    Friend WithEvents FC3box As System.Windows.Forms.TextBox
    Friend WithEvents BQ5box As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Gbox5 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox5 As System.Windows.Forms.TextBox
    Friend WithEvents FC5box As System.Windows.Forms.TextBox
    Friend WithEvents BQ6box As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Gbox6 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox6 As System.Windows.Forms.TextBox
    Friend WithEvents FC6box As System.Windows.Forms.TextBox
    Friend WithEvents BQ7box As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Gbox7 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox7 As System.Windows.Forms.TextBox
    Friend WithEvents FC7box As System.Windows.Forms.TextBox
    Friend WithEvents Gbox1 As System.Windows.Forms.TextBox
    Friend WithEvents Qbox1 As System.Windows.Forms.TextBox
    Friend WithEvents Targetfreqbox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Phase_off_button As System.Windows.Forms.RadioButton
    Public WithEvents Phase_on_button As System.Windows.Forms.RadioButton
    Public WithEvents Phase_wrap_button As System.Windows.Forms.RadioButton
    Friend WithEvents Load_target As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Target_LP_button As System.Windows.Forms.RadioButton
    Friend WithEvents Target_HP_button As System.Windows.Forms.RadioButton
    Friend WithEvents Target_Off_button As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Biquad_response_chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Combined_response_chart As System.Windows.Forms.DataVisualization.Charting.Chart

End Class
