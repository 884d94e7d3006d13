<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Systemview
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
        Me.System_response_chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        CType(Me.System_response_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'System_response_chart
        '
        CA.AxisX.IsLogarithmic = True
        CA.AxisX.IsStartedFromZero = False
        CA.AxisX.Maximum = 20000
        CA.AxisX.Minimum = 10
        CA.AxisX.MinorGrid.Enabled = True
        CA.AxisX.MinorGrid.Interval = 1
        CA.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        CA.Name = "ChartArea1"
        Me.System_response_chart.ChartAreas.Add(CA)
        L.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        L.Name = "Legend1"
        Me.System_response_chart.Legends.Add(L)
        Me.System_response_chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.System_response_chart.Location = New System.Drawing.Point(0, 0)
        Me.System_response_chart.Name = "System_response_chart"
        Me.System_response_chart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        S1.ChartArea = "ChartArea1"
        S1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S1.Color = System.Drawing.Color.Brown
        S1.Legend = "Legend1"
        S1.Name = "Driver1"
        S2.ChartArea = "ChartArea1"
        S2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S2.Color = System.Drawing.Color.Red
        S2.Legend = "Legend1"
        S2.Name = "Driver2"
        S3.ChartArea = "ChartArea1"
        S3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S3.Color = System.Drawing.Color.Orange
        S3.Legend = "Legend1"
        S3.Name = "Driver3"
        S4.ChartArea = "ChartArea1"
        S4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S4.Color = System.Drawing.Color.Blue
        S4.Legend = "Legend1"
        S4.Name = "System"
        S5.ChartArea = "ChartArea1"
        S5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        S5.Color = System.Drawing.Color.Green
        S5.Legend = "Legend1"
        S5.Name = "Phase"
        Me.System_response_chart.Series.Add(S1)
        Me.System_response_chart.Series.Add(S2)
        Me.System_response_chart.Series.Add(S3)
        Me.System_response_chart.Series.Add(S4)
        Me.System_response_chart.Series.Add(S5)
        Me.System_response_chart.Size = New System.Drawing.Size(600, 400)
        Me.System_response_chart.TabIndex = 0
        '
        'Systemview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.System_response_chart)
        Me.Name = "Systemview"
        Me.Text = "System Response"
        CType(Me.System_response_chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents System_response_chart As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
