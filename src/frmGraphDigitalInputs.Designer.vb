<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphDigitalInputs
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
		Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Me.RefreshRate = New System.Windows.Forms.Label()
		Me.PM2Label = New System.Windows.Forms.Label()
		Me.PM1Label = New System.Windows.Forms.Label()
		Me.ARLabel = New System.Windows.Forms.Label()
		Me.IDFLOLabel = New System.Windows.Forms.Label()
		Me.ODFLOLabel = New System.Windows.Forms.Label()
		Me.PM2_ON_OFF = New System.Windows.Forms.Label()
		Me.PM2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.PM1_ON_OFF = New System.Windows.Forms.Label()
		Me.PM1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.AR_ON_OFF = New System.Windows.Forms.Label()
		Me.ARChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.IDFLO_ON_OFF = New System.Windows.Forms.Label()
		Me.IDFLOChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.chkIDFLO = New System.Windows.Forms.CheckBox()
		Me.chkAR = New System.Windows.Forms.CheckBox()
		Me.ODFLO_ON_OFF = New System.Windows.Forms.Label()
		Me.chkIN_SPARE = New System.Windows.Forms.CheckBox()
		Me.chkPWM_IN = New System.Windows.Forms.CheckBox()
		Me.chkDI1 = New System.Windows.Forms.CheckBox()
		Me.chkDI0 = New System.Windows.Forms.CheckBox()
		Me.chkPM1 = New System.Windows.Forms.CheckBox()
		Me.chkPM2 = New System.Windows.Forms.CheckBox()
		Me.chkODFLO = New System.Windows.Forms.CheckBox()
		Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
		Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
		Me.ClearButton = New System.Windows.Forms.Button()
		Me.ODFLOChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.IN_SPARELabel = New System.Windows.Forms.Label()
		Me.PWM_INLabel = New System.Windows.Forms.Label()
		Me.DI1Label = New System.Windows.Forms.Label()
		Me.DI0Label = New System.Windows.Forms.Label()
		Me.IN_SPARE_ON_OFF = New System.Windows.Forms.Label()
		Me.IN_SPAREChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.PWM_IN_ON_OFF = New System.Windows.Forms.Label()
		Me.PWM_INChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.DI1_ON_OFF = New System.Windows.Forms.Label()
		Me.DI1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.DI0_ON_OFF = New System.Windows.Forms.Label()
		Me.DI0Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
		CType(Me.PM2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PM1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ARChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IDFLOChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ODFLOChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IN_SPAREChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PWM_INChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DI1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DI0Chart, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'RefreshRate
		'
		Me.RefreshRate.BackColor = System.Drawing.SystemColors.Control
		Me.RefreshRate.Location = New System.Drawing.Point(78, 11)
		Me.RefreshRate.Name = "RefreshRate"
		Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
		Me.RefreshRate.TabIndex = 679
		Me.RefreshRate.Text = "Refresh:"
		Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PM2Label
		'
		Me.PM2Label.BackColor = System.Drawing.SystemColors.Control
		Me.PM2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PM2Label.Location = New System.Drawing.Point(6, 231)
		Me.PM2Label.Name = "PM2Label"
		Me.PM2Label.Size = New System.Drawing.Size(72, 20)
		Me.PM2Label.TabIndex = 678
		Me.PM2Label.Text = "PM2"
		Me.PM2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'PM1Label
		'
		Me.PM1Label.BackColor = System.Drawing.SystemColors.Control
		Me.PM1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PM1Label.Location = New System.Drawing.Point(6, 189)
		Me.PM1Label.Name = "PM1Label"
		Me.PM1Label.Size = New System.Drawing.Size(72, 20)
		Me.PM1Label.TabIndex = 677
		Me.PM1Label.Text = "PM1"
		Me.PM1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ARLabel
		'
		Me.ARLabel.BackColor = System.Drawing.SystemColors.Control
		Me.ARLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ARLabel.Location = New System.Drawing.Point(6, 147)
		Me.ARLabel.Name = "ARLabel"
		Me.ARLabel.Size = New System.Drawing.Size(72, 20)
		Me.ARLabel.TabIndex = 676
		Me.ARLabel.Text = "AR"
		Me.ARLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'IDFLOLabel
		'
		Me.IDFLOLabel.BackColor = System.Drawing.SystemColors.Control
		Me.IDFLOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IDFLOLabel.Location = New System.Drawing.Point(6, 105)
		Me.IDFLOLabel.Name = "IDFLOLabel"
		Me.IDFLOLabel.Size = New System.Drawing.Size(72, 20)
		Me.IDFLOLabel.TabIndex = 675
		Me.IDFLOLabel.Text = "IDFLO"
		Me.IDFLOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ODFLOLabel
		'
		Me.ODFLOLabel.BackColor = System.Drawing.SystemColors.Control
		Me.ODFLOLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ODFLOLabel.Location = New System.Drawing.Point(6, 63)
		Me.ODFLOLabel.Name = "ODFLOLabel"
		Me.ODFLOLabel.Size = New System.Drawing.Size(72, 20)
		Me.ODFLOLabel.TabIndex = 674
		Me.ODFLOLabel.Text = "ODFLO"
		Me.ODFLOLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'PM2_ON_OFF
		'
		Me.PM2_ON_OFF.BackColor = System.Drawing.Color.White
		Me.PM2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PM2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PM2_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.PM2_ON_OFF.Location = New System.Drawing.Point(84, 231)
		Me.PM2_ON_OFF.Name = "PM2_ON_OFF"
		Me.PM2_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.PM2_ON_OFF.TabIndex = 654
		Me.PM2_ON_OFF.Text = "OFF"
		Me.PM2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PM2Chart
		'
		Me.PM2Chart.BackColor = System.Drawing.SystemColors.Control
		ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea1.AxisX.MajorTickMark.Size = 10.0!
		ChartArea1.AxisX.MinorTickMark.Enabled = True
		ChartArea1.AxisX.MinorTickMark.Size = 5.0!
		ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea1.AxisY.IsStartedFromZero = False
		ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea1.AxisY.MinorTickMark.Enabled = True
		ChartArea1.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea1.AxisY.Title = "Y1A"
		ChartArea1.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea1.AxisY2.Interval = 1.0R
		ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea1.AxisY2.Maximum = 1.0R
		ChartArea1.AxisY2.Minimum = 0.0R
		ChartArea1.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea1.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea1.BackColor = System.Drawing.Color.White
		ChartArea1.Name = "ChartArea1"
		Me.PM2Chart.ChartAreas.Add(ChartArea1)
		Legend1.Alignment = System.Drawing.StringAlignment.Center
		Legend1.BackColor = System.Drawing.Color.Transparent
		Legend1.DockedToChartArea = "ChartArea1"
		Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend1.Enabled = False
		Legend1.Name = "Legend1"
		Me.PM2Chart.Legends.Add(Legend1)
		Me.PM2Chart.Location = New System.Drawing.Point(99, 218)
		Me.PM2Chart.Name = "PM2Chart"
		Series1.BorderWidth = 2
		Series1.ChartArea = "ChartArea1"
		Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series1.Color = System.Drawing.Color.Red
		Series1.Legend = "Legend1"
		Series1.Name = "PM2"
		Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.PM2Chart.Series.Add(Series1)
		Me.PM2Chart.Size = New System.Drawing.Size(600, 65)
		Me.PM2Chart.SuppressExceptions = True
		Me.PM2Chart.TabIndex = 669
		Me.PM2Chart.TabStop = False
		Me.PM2Chart.Text = "233+42"
		'
		'PM1_ON_OFF
		'
		Me.PM1_ON_OFF.BackColor = System.Drawing.Color.White
		Me.PM1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PM1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PM1_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.PM1_ON_OFF.Location = New System.Drawing.Point(84, 189)
		Me.PM1_ON_OFF.Name = "PM1_ON_OFF"
		Me.PM1_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.PM1_ON_OFF.TabIndex = 653
		Me.PM1_ON_OFF.Text = "OFF"
		Me.PM1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PM1Chart
		'
		Me.PM1Chart.BackColor = System.Drawing.SystemColors.Control
		ChartArea2.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea2.AxisX.MajorTickMark.Size = 10.0!
		ChartArea2.AxisX.MinorTickMark.Enabled = True
		ChartArea2.AxisX.MinorTickMark.Size = 5.0!
		ChartArea2.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea2.AxisY.IsStartedFromZero = False
		ChartArea2.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea2.AxisY.MinorTickMark.Enabled = True
		ChartArea2.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea2.AxisY.Title = "Y1A"
		ChartArea2.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea2.AxisY2.Interval = 1.0R
		ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea2.AxisY2.Maximum = 1.0R
		ChartArea2.AxisY2.Minimum = 0.0R
		ChartArea2.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea2.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea2.BackColor = System.Drawing.Color.White
		ChartArea2.Name = "ChartArea1"
		Me.PM1Chart.ChartAreas.Add(ChartArea2)
		Legend2.Alignment = System.Drawing.StringAlignment.Center
		Legend2.BackColor = System.Drawing.Color.Transparent
		Legend2.DockedToChartArea = "ChartArea1"
		Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend2.Enabled = False
		Legend2.Name = "Legend1"
		Me.PM1Chart.Legends.Add(Legend2)
		Me.PM1Chart.Location = New System.Drawing.Point(98, 176)
		Me.PM1Chart.Name = "PM1Chart"
		Series2.BorderWidth = 2
		Series2.ChartArea = "ChartArea1"
		Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series2.Color = System.Drawing.Color.Orange
		Series2.Legend = "Legend1"
		Series2.Name = "PM1"
		Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.PM1Chart.Series.Add(Series2)
		Me.PM1Chart.Size = New System.Drawing.Size(600, 65)
		Me.PM1Chart.SuppressExceptions = True
		Me.PM1Chart.TabIndex = 666
		Me.PM1Chart.TabStop = False
		Me.PM1Chart.Text = "W2 Chart"
		'
		'AR_ON_OFF
		'
		Me.AR_ON_OFF.BackColor = System.Drawing.Color.White
		Me.AR_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.AR_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AR_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.AR_ON_OFF.Location = New System.Drawing.Point(84, 147)
		Me.AR_ON_OFF.Name = "AR_ON_OFF"
		Me.AR_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.AR_ON_OFF.TabIndex = 652
		Me.AR_ON_OFF.Text = "OFF"
		Me.AR_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ARChart
		'
		Me.ARChart.BackColor = System.Drawing.SystemColors.Control
		ChartArea3.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea3.AxisX.MajorTickMark.Size = 10.0!
		ChartArea3.AxisX.MinorTickMark.Enabled = True
		ChartArea3.AxisX.MinorTickMark.Size = 5.0!
		ChartArea3.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea3.AxisY.IsStartedFromZero = False
		ChartArea3.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea3.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea3.AxisY.MinorTickMark.Enabled = True
		ChartArea3.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea3.AxisY.Title = "Y1A"
		ChartArea3.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea3.AxisY2.Interval = 1.0R
		ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea3.AxisY2.Maximum = 1.0R
		ChartArea3.AxisY2.Minimum = 0.0R
		ChartArea3.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea3.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea3.BackColor = System.Drawing.Color.White
		ChartArea3.BorderColor = System.Drawing.Color.LightGray
		ChartArea3.Name = "ChartArea1"
		Me.ARChart.ChartAreas.Add(ChartArea3)
		Legend3.Alignment = System.Drawing.StringAlignment.Center
		Legend3.BackColor = System.Drawing.Color.Transparent
		Legend3.DockedToChartArea = "ChartArea1"
		Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend3.Enabled = False
		Legend3.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
		Legend3.Name = "Legend1"
		Me.ARChart.Legends.Add(Legend3)
		Me.ARChart.Location = New System.Drawing.Point(98, 134)
		Me.ARChart.Name = "ARChart"
		Series3.BorderWidth = 2
		Series3.ChartArea = "ChartArea1"
		Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series3.Color = System.Drawing.Color.ForestGreen
		Series3.Legend = "Legend1"
		Series3.Name = "AR"
		Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.ARChart.Series.Add(Series3)
		Me.ARChart.Size = New System.Drawing.Size(600, 65)
		Me.ARChart.SuppressExceptions = True
		Me.ARChart.TabIndex = 665
		Me.ARChart.TabStop = False
		Me.ARChart.Text = "149-107"
		'
		'IDFLO_ON_OFF
		'
		Me.IDFLO_ON_OFF.BackColor = System.Drawing.Color.White
		Me.IDFLO_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.IDFLO_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IDFLO_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.IDFLO_ON_OFF.Location = New System.Drawing.Point(84, 105)
		Me.IDFLO_ON_OFF.Name = "IDFLO_ON_OFF"
		Me.IDFLO_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.IDFLO_ON_OFF.TabIndex = 651
		Me.IDFLO_ON_OFF.Text = "OFF"
		Me.IDFLO_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'IDFLOChart
		'
		Me.IDFLOChart.BackColor = System.Drawing.SystemColors.Control
		Me.IDFLOChart.BorderlineColor = System.Drawing.SystemColors.Control
		Me.IDFLOChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		Me.IDFLOChart.BorderSkin.BorderColor = System.Drawing.Color.LightGray
		ChartArea4.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea4.AxisX.LineColor = System.Drawing.Color.White
		ChartArea4.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
		ChartArea4.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea4.AxisX.MajorTickMark.Size = 10.0!
		ChartArea4.AxisX.MinorTickMark.Enabled = True
		ChartArea4.AxisX.MinorTickMark.Size = 5.0!
		ChartArea4.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea4.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea4.AxisY.IsStartedFromZero = False
		ChartArea4.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea4.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea4.AxisY.Maximum = 1.0R
		ChartArea4.AxisY.Minimum = 0.0R
		ChartArea4.AxisY.MinorTickMark.Enabled = True
		ChartArea4.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea4.AxisY.Title = "Y1"
		ChartArea4.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.ForestGreen
		ChartArea4.AxisY2.Interval = 1.0R
		ChartArea4.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea4.AxisY2.Maximum = 1.0R
		ChartArea4.AxisY2.Minimum = 0.0R
		ChartArea4.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea4.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea4.BackColor = System.Drawing.Color.White
		ChartArea4.Name = "ChartArea1"
		ChartArea4.ShadowColor = System.Drawing.Color.LightGray
		Me.IDFLOChart.ChartAreas.Add(ChartArea4)
		Legend4.Alignment = System.Drawing.StringAlignment.Center
		Legend4.BackColor = System.Drawing.Color.Transparent
		Legend4.DockedToChartArea = "ChartArea1"
		Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend4.Enabled = False
		Legend4.Name = "Legend1"
		Me.IDFLOChart.Legends.Add(Legend4)
		Me.IDFLOChart.Location = New System.Drawing.Point(98, 92)
		Me.IDFLOChart.Name = "IDFLOChart"
		Series4.BorderWidth = 2
		Series4.ChartArea = "ChartArea1"
		Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series4.Color = System.Drawing.Color.LimeGreen
		Series4.Legend = "Legend1"
		Series4.Name = "IDFLO"
		Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.IDFLOChart.Series.Add(Series4)
		Me.IDFLOChart.Size = New System.Drawing.Size(600, 65)
		Me.IDFLOChart.SuppressExceptions = True
		Me.IDFLOChart.TabIndex = 664
		Me.IDFLOChart.TabStop = False
		Me.IDFLOChart.Text = "DO0 Chart"
		'
		'chkIDFLO
		'
		Me.chkIDFLO.AutoSize = True
		Me.chkIDFLO.Location = New System.Drawing.Point(78, 34)
		Me.chkIDFLO.Name = "chkIDFLO"
		Me.chkIDFLO.Size = New System.Drawing.Size(57, 17)
		Me.chkIDFLO.TabIndex = 658
		Me.chkIDFLO.Text = "IDFLO"
		Me.chkIDFLO.UseVisualStyleBackColor = True
		'
		'chkAR
		'
		Me.chkAR.AutoSize = True
		Me.chkAR.Location = New System.Drawing.Point(148, 34)
		Me.chkAR.Name = "chkAR"
		Me.chkAR.Size = New System.Drawing.Size(41, 17)
		Me.chkAR.TabIndex = 659
		Me.chkAR.Text = "AR"
		Me.chkAR.UseVisualStyleBackColor = True
		'
		'ODFLO_ON_OFF
		'
		Me.ODFLO_ON_OFF.BackColor = System.Drawing.Color.White
		Me.ODFLO_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ODFLO_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ODFLO_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.ODFLO_ON_OFF.Location = New System.Drawing.Point(84, 63)
		Me.ODFLO_ON_OFF.Name = "ODFLO_ON_OFF"
		Me.ODFLO_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.ODFLO_ON_OFF.TabIndex = 655
		Me.ODFLO_ON_OFF.Text = "OFF"
		Me.ODFLO_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'chkIN_SPARE
		'
		Me.chkIN_SPARE.AutoSize = True
		Me.chkIN_SPARE.Location = New System.Drawing.Point(562, 27)
		Me.chkIN_SPARE.Name = "chkIN_SPARE"
		Me.chkIN_SPARE.Size = New System.Drawing.Size(97, 30)
		Me.chkIN_SPARE.TabIndex = 663
		Me.chkIN_SPARE.Text = " CONTROLS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EN (0) /DIS (1)"
		Me.chkIN_SPARE.UseVisualStyleBackColor = True
		'
		'chkPWM_IN
		'
		Me.chkPWM_IN.AutoSize = True
		Me.chkPWM_IN.Location = New System.Drawing.Point(488, 34)
		Me.chkPWM_IN.Name = "chkPWM_IN"
		Me.chkPWM_IN.Size = New System.Drawing.Size(70, 17)
		Me.chkPWM_IN.TabIndex = 668
		Me.chkPWM_IN.Text = "PWM_IN"
		Me.chkPWM_IN.UseVisualStyleBackColor = True
		'
		'chkDI1
		'
		Me.chkDI1.AutoSize = True
		Me.chkDI1.Location = New System.Drawing.Point(423, 34)
		Me.chkDI1.Name = "chkDI1"
		Me.chkDI1.Size = New System.Drawing.Size(43, 17)
		Me.chkDI1.TabIndex = 660
		Me.chkDI1.Text = "DI1"
		Me.chkDI1.UseVisualStyleBackColor = True
		'
		'chkDI0
		'
		Me.chkDI0.AutoSize = True
		Me.chkDI0.Location = New System.Drawing.Point(344, 34)
		Me.chkDI0.Name = "chkDI0"
		Me.chkDI0.Size = New System.Drawing.Size(43, 17)
		Me.chkDI0.TabIndex = 657
		Me.chkDI0.Text = "DI0"
		Me.chkDI0.UseVisualStyleBackColor = True
		'
		'chkPM1
		'
		Me.chkPM1.AutoSize = True
		Me.chkPM1.Location = New System.Drawing.Point(206, 34)
		Me.chkPM1.Name = "chkPM1"
		Me.chkPM1.Size = New System.Drawing.Size(48, 17)
		Me.chkPM1.TabIndex = 671
		Me.chkPM1.Text = "PM1"
		Me.chkPM1.UseVisualStyleBackColor = True
		'
		'chkPM2
		'
		Me.chkPM2.AutoSize = True
		Me.chkPM2.Location = New System.Drawing.Point(275, 34)
		Me.chkPM2.Name = "chkPM2"
		Me.chkPM2.Size = New System.Drawing.Size(48, 17)
		Me.chkPM2.TabIndex = 672
		Me.chkPM2.Text = "PM2"
		Me.chkPM2.UseVisualStyleBackColor = True
		'
		'chkODFLO
		'
		Me.chkODFLO.AutoSize = True
		Me.chkODFLO.Location = New System.Drawing.Point(10, 34)
		Me.chkODFLO.Name = "chkODFLO"
		Me.chkODFLO.Size = New System.Drawing.Size(62, 17)
		Me.chkODFLO.TabIndex = 673
		Me.chkODFLO.Text = "ODFLO"
		Me.chkODFLO.UseVisualStyleBackColor = True
		'
		'StartedTimeDateStamp
		'
		Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
		Me.StartedTimeDateStamp.Location = New System.Drawing.Point(180, 11)
		Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
		Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
		Me.StartedTimeDateStamp.TabIndex = 662
		Me.StartedTimeDateStamp.Text = "Start Time and Date"
		Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PrintedTimeDateStamp
		'
		Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
		Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(485, 11)
		Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
		Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
		Me.PrintedTimeDateStamp.TabIndex = 661
		Me.PrintedTimeDateStamp.Text = "Time and Date"
		Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ClearButton
		'
		Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ClearButton.Location = New System.Drawing.Point(6, 6)
		Me.ClearButton.Name = "ClearButton"
		Me.ClearButton.Size = New System.Drawing.Size(70, 22)
		Me.ClearButton.TabIndex = 656
		Me.ClearButton.Text = "CLEAR"
		Me.ClearButton.UseVisualStyleBackColor = True
		'
		'ODFLOChart
		'
		Me.ODFLOChart.BackColor = System.Drawing.SystemColors.Control
		ChartArea5.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea5.AxisX.MajorTickMark.Size = 10.0!
		ChartArea5.AxisX.MinorTickMark.Enabled = True
		ChartArea5.AxisX.MinorTickMark.Size = 5.0!
		ChartArea5.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea5.AxisY.IsStartedFromZero = False
		ChartArea5.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea5.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea5.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea5.AxisY.MinorTickMark.Enabled = True
		ChartArea5.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea5.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea5.AxisY2.Interval = 1.0R
		ChartArea5.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ChartArea5.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea5.AxisY2.Maximum = 1.0R
		ChartArea5.AxisY2.Minimum = 0.0R
		ChartArea5.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea5.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea5.BackColor = System.Drawing.Color.White
		ChartArea5.Name = "ChartArea1"
		Me.ODFLOChart.ChartAreas.Add(ChartArea5)
		Legend5.Alignment = System.Drawing.StringAlignment.Center
		Legend5.BackColor = System.Drawing.Color.Transparent
		Legend5.DockedToChartArea = "ChartArea1"
		Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend5.Enabled = False
		Legend5.Name = "Legend1"
		Me.ODFLOChart.Legends.Add(Legend5)
		Me.ODFLOChart.Location = New System.Drawing.Point(98, 50)
		Me.ODFLOChart.Name = "ODFLOChart"
		Series5.BorderWidth = 2
		Series5.ChartArea = "ChartArea1"
		Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series5.Color = System.Drawing.Color.MediumOrchid
		Series5.Legend = "Legend1"
		Series5.Name = "ODFLO"
		Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.ODFLOChart.Series.Add(Series5)
		Me.ODFLOChart.Size = New System.Drawing.Size(600, 65)
		Me.ODFLOChart.SuppressExceptions = True
		Me.ODFLOChart.TabIndex = 667
		Me.ODFLOChart.TabStop = False
		Me.ODFLOChart.Text = "ICR Chart"
		'
		'IN_SPARELabel
		'
		Me.IN_SPARELabel.BackColor = System.Drawing.SystemColors.Control
		Me.IN_SPARELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IN_SPARELabel.Location = New System.Drawing.Point(7, 399)
		Me.IN_SPARELabel.Name = "IN_SPARELabel"
		Me.IN_SPARELabel.Size = New System.Drawing.Size(72, 20)
		Me.IN_SPARELabel.TabIndex = 692
		Me.IN_SPARELabel.Text = "EN / DIS"
		Me.IN_SPARELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'PWM_INLabel
		'
		Me.PWM_INLabel.BackColor = System.Drawing.SystemColors.Control
		Me.PWM_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PWM_INLabel.Location = New System.Drawing.Point(7, 357)
		Me.PWM_INLabel.Name = "PWM_INLabel"
		Me.PWM_INLabel.Size = New System.Drawing.Size(72, 20)
		Me.PWM_INLabel.TabIndex = 691
		Me.PWM_INLabel.Text = "PMW_IN"
		Me.PWM_INLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'DI1Label
		'
		Me.DI1Label.BackColor = System.Drawing.SystemColors.Control
		Me.DI1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DI1Label.Location = New System.Drawing.Point(7, 315)
		Me.DI1Label.Name = "DI1Label"
		Me.DI1Label.Size = New System.Drawing.Size(72, 20)
		Me.DI1Label.TabIndex = 690
		Me.DI1Label.Text = "DI1"
		Me.DI1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'DI0Label
		'
		Me.DI0Label.BackColor = System.Drawing.SystemColors.Control
		Me.DI0Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DI0Label.Location = New System.Drawing.Point(7, 273)
		Me.DI0Label.Name = "DI0Label"
		Me.DI0Label.Size = New System.Drawing.Size(72, 20)
		Me.DI0Label.TabIndex = 689
		Me.DI0Label.Text = "DI0"
		Me.DI0Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'IN_SPARE_ON_OFF
		'
		Me.IN_SPARE_ON_OFF.BackColor = System.Drawing.Color.White
		Me.IN_SPARE_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.IN_SPARE_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IN_SPARE_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.IN_SPARE_ON_OFF.Location = New System.Drawing.Point(85, 399)
		Me.IN_SPARE_ON_OFF.Name = "IN_SPARE_ON_OFF"
		Me.IN_SPARE_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.IN_SPARE_ON_OFF.TabIndex = 683
		Me.IN_SPARE_ON_OFF.Text = "OFF"
		Me.IN_SPARE_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'IN_SPAREChart
		'
		Me.IN_SPAREChart.BackColor = System.Drawing.SystemColors.Control
		ChartArea6.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea6.AxisX.MajorTickMark.Size = 10.0!
		ChartArea6.AxisX.MinorTickMark.Enabled = True
		ChartArea6.AxisX.MinorTickMark.Size = 5.0!
		ChartArea6.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea6.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea6.AxisY.IsStartedFromZero = False
		ChartArea6.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea6.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea6.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea6.AxisY.MinorTickMark.Enabled = True
		ChartArea6.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea6.AxisY.Title = "Y1A"
		ChartArea6.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea6.AxisY2.Interval = 1.0R
		ChartArea6.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea6.AxisY2.Maximum = 1.0R
		ChartArea6.AxisY2.Minimum = 0.0R
		ChartArea6.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea6.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea6.BackColor = System.Drawing.Color.White
		ChartArea6.Name = "ChartArea1"
		Me.IN_SPAREChart.ChartAreas.Add(ChartArea6)
		Legend6.Alignment = System.Drawing.StringAlignment.Center
		Legend6.BackColor = System.Drawing.Color.Transparent
		Legend6.DockedToChartArea = "ChartArea1"
		Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend6.Enabled = False
		Legend6.Name = "Legend1"
		Me.IN_SPAREChart.Legends.Add(Legend6)
		Me.IN_SPAREChart.Location = New System.Drawing.Point(99, 386)
		Me.IN_SPAREChart.Name = "IN_SPAREChart"
		Series6.BorderWidth = 2
		Series6.ChartArea = "ChartArea1"
		Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series6.Color = System.Drawing.Color.DarkBlue
		Series6.Legend = "Legend1"
		Series6.Name = "IN_SPARE"
		Series6.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.IN_SPAREChart.Series.Add(Series6)
		Me.IN_SPAREChart.Size = New System.Drawing.Size(600, 65)
		Me.IN_SPAREChart.SuppressExceptions = True
		Me.IN_SPAREChart.TabIndex = 685
		Me.IN_SPAREChart.TabStop = False
		Me.IN_SPAREChart.Text = "RV2 Chart"
		'
		'PWM_IN_ON_OFF
		'
		Me.PWM_IN_ON_OFF.BackColor = System.Drawing.Color.White
		Me.PWM_IN_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PWM_IN_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PWM_IN_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.PWM_IN_ON_OFF.Location = New System.Drawing.Point(85, 357)
		Me.PWM_IN_ON_OFF.Name = "PWM_IN_ON_OFF"
		Me.PWM_IN_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.PWM_IN_ON_OFF.TabIndex = 682
		Me.PWM_IN_ON_OFF.Text = "OFF"
		Me.PWM_IN_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PWM_INChart
		'
		Me.PWM_INChart.BackColor = System.Drawing.SystemColors.Control
		ChartArea7.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea7.AxisX.MajorTickMark.Size = 10.0!
		ChartArea7.AxisX.MinorTickMark.Enabled = True
		ChartArea7.AxisX.MinorTickMark.Size = 5.0!
		ChartArea7.AxisX2.Interval = 1.0R
		ChartArea7.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea7.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea7.AxisY.IsStartedFromZero = False
		ChartArea7.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea7.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea7.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea7.AxisY.MinorTickMark.Enabled = True
		ChartArea7.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea7.AxisY.Title = "Y1A"
		ChartArea7.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea7.AxisY2.Interval = 1.0R
		ChartArea7.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea7.AxisY2.Maximum = 1.0R
		ChartArea7.AxisY2.Minimum = 0.0R
		ChartArea7.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea7.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea7.BackColor = System.Drawing.Color.White
		ChartArea7.Name = "ChartArea1"
		Me.PWM_INChart.ChartAreas.Add(ChartArea7)
		Legend7.Alignment = System.Drawing.StringAlignment.Center
		Legend7.BackColor = System.Drawing.Color.Transparent
		Legend7.DockedToChartArea = "ChartArea1"
		Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend7.Enabled = False
		Legend7.Name = "Legend1"
		Me.PWM_INChart.Legends.Add(Legend7)
		Me.PWM_INChart.Location = New System.Drawing.Point(99, 344)
		Me.PWM_INChart.Name = "PWM_INChart"
		Series7.BorderWidth = 2
		Series7.ChartArea = "ChartArea1"
		Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series7.Color = System.Drawing.Color.DeepSkyBlue
		Series7.Legend = "Legend1"
		Series7.Name = "PWM_IN"
		Series7.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.PWM_INChart.Series.Add(Series7)
		Me.PWM_INChart.Size = New System.Drawing.Size(600, 65)
		Me.PWM_INChart.SuppressExceptions = True
		Me.PWM_INChart.TabIndex = 686
		Me.PWM_INChart.TabStop = False
		Me.PWM_INChart.Text = "RV1 Chart"
		'
		'DI1_ON_OFF
		'
		Me.DI1_ON_OFF.BackColor = System.Drawing.Color.White
		Me.DI1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DI1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DI1_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.DI1_ON_OFF.Location = New System.Drawing.Point(85, 315)
		Me.DI1_ON_OFF.Name = "DI1_ON_OFF"
		Me.DI1_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.DI1_ON_OFF.TabIndex = 681
		Me.DI1_ON_OFF.Text = "OFF"
		Me.DI1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'DI1Chart
		'
		Me.DI1Chart.BackColor = System.Drawing.SystemColors.Control
		ChartArea8.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea8.AxisX.MajorTickMark.Size = 10.0!
		ChartArea8.AxisX.MinorTickMark.Enabled = True
		ChartArea8.AxisX.MinorTickMark.Size = 5.0!
		ChartArea8.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea8.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea8.AxisY.IsStartedFromZero = False
		ChartArea8.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea8.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea8.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea8.AxisY.MinorTickMark.Enabled = True
		ChartArea8.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea8.AxisY.Title = "Y1A"
		ChartArea8.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea8.AxisY2.Interval = 1.0R
		ChartArea8.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea8.AxisY2.Maximum = 1.0R
		ChartArea8.AxisY2.Minimum = 0.0R
		ChartArea8.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea8.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea8.BackColor = System.Drawing.Color.White
		ChartArea8.Name = "ChartArea1"
		Me.DI1Chart.ChartAreas.Add(ChartArea8)
		Legend8.Alignment = System.Drawing.StringAlignment.Center
		Legend8.BackColor = System.Drawing.Color.Transparent
		Legend8.DockedToChartArea = "ChartArea1"
		Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend8.Enabled = False
		Legend8.Name = "Legend1"
		Me.DI1Chart.Legends.Add(Legend8)
		Me.DI1Chart.Location = New System.Drawing.Point(99, 302)
		Me.DI1Chart.Name = "DI1Chart"
		Series8.BorderWidth = 2
		Series8.ChartArea = "ChartArea1"
		Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series8.Color = System.Drawing.Color.PaleVioletRed
		Series8.Legend = "Legend1"
		Series8.Name = "DI1"
		Series8.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.DI1Chart.Series.Add(Series8)
		Me.DI1Chart.Size = New System.Drawing.Size(600, 65)
		Me.DI1Chart.SuppressExceptions = True
		Me.DI1Chart.TabIndex = 688
		Me.DI1Chart.TabStop = False
		Me.DI1Chart.Text = "STAGE 2 Chart"
		'
		'DI0_ON_OFF
		'
		Me.DI0_ON_OFF.BackColor = System.Drawing.Color.White
		Me.DI0_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DI0_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DI0_ON_OFF.ForeColor = System.Drawing.Color.Black
		Me.DI0_ON_OFF.Location = New System.Drawing.Point(85, 273)
		Me.DI0_ON_OFF.Name = "DI0_ON_OFF"
		Me.DI0_ON_OFF.Size = New System.Drawing.Size(34, 20)
		Me.DI0_ON_OFF.TabIndex = 680
		Me.DI0_ON_OFF.Text = "OFF"
		Me.DI0_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'DI0Chart
		'
		Me.DI0Chart.BackColor = System.Drawing.SystemColors.Control
		ChartArea9.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
		ChartArea9.AxisX.MajorTickMark.Size = 10.0!
		ChartArea9.AxisX.MinorTickMark.Enabled = True
		ChartArea9.AxisX.MinorTickMark.Size = 5.0!
		ChartArea9.AxisY.InterlacedColor = System.Drawing.Color.Black
		ChartArea9.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
		ChartArea9.AxisY.IsStartedFromZero = False
		ChartArea9.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
		ChartArea9.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea9.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
		ChartArea9.AxisY.MinorTickMark.Enabled = True
		ChartArea9.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea9.AxisY.Title = "Y1A"
		ChartArea9.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea9.AxisY2.Interval = 1.0R
		ChartArea9.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
		ChartArea9.AxisY2.Maximum = 1.0R
		ChartArea9.AxisY2.Minimum = 0.0R
		ChartArea9.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
		ChartArea9.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
		ChartArea9.BackColor = System.Drawing.Color.White
		ChartArea9.Name = "ChartArea1"
		Me.DI0Chart.ChartAreas.Add(ChartArea9)
		Legend9.Alignment = System.Drawing.StringAlignment.Center
		Legend9.BackColor = System.Drawing.Color.Transparent
		Legend9.DockedToChartArea = "ChartArea1"
		Legend9.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
		Legend9.Enabled = False
		Legend9.Name = "Legend1"
		Me.DI0Chart.Legends.Add(Legend9)
		Me.DI0Chart.Location = New System.Drawing.Point(99, 260)
		Me.DI0Chart.Name = "DI0Chart"
		Series9.BorderWidth = 2
		Series9.ChartArea = "ChartArea1"
		Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
		Series9.Color = System.Drawing.Color.RoyalBlue
		Series9.Legend = "Legend1"
		Series9.Name = "DI0"
		Series9.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
		Me.DI0Chart.Series.Add(Series9)
		Me.DI0Chart.Size = New System.Drawing.Size(600, 65)
		Me.DI0Chart.SuppressExceptions = True
		Me.DI0Chart.TabIndex = 687
		Me.DI0Chart.TabStop = False
		Me.DI0Chart.Text = "STAGE1 Chart"
		'
		'frmGraphDigitalInputs
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(669, 451)
		Me.Controls.Add(Me.IN_SPARELabel)
		Me.Controls.Add(Me.PWM_INLabel)
		Me.Controls.Add(Me.DI1Label)
		Me.Controls.Add(Me.DI0Label)
		Me.Controls.Add(Me.IN_SPARE_ON_OFF)
		Me.Controls.Add(Me.IN_SPAREChart)
		Me.Controls.Add(Me.PWM_IN_ON_OFF)
		Me.Controls.Add(Me.PWM_INChart)
		Me.Controls.Add(Me.DI1_ON_OFF)
		Me.Controls.Add(Me.DI1Chart)
		Me.Controls.Add(Me.DI0_ON_OFF)
		Me.Controls.Add(Me.DI0Chart)
		Me.Controls.Add(Me.RefreshRate)
		Me.Controls.Add(Me.PM2Label)
		Me.Controls.Add(Me.PM1Label)
		Me.Controls.Add(Me.ARLabel)
		Me.Controls.Add(Me.IDFLOLabel)
		Me.Controls.Add(Me.ODFLOLabel)
		Me.Controls.Add(Me.PM2_ON_OFF)
		Me.Controls.Add(Me.PM2Chart)
		Me.Controls.Add(Me.PM1_ON_OFF)
		Me.Controls.Add(Me.PM1Chart)
		Me.Controls.Add(Me.AR_ON_OFF)
		Me.Controls.Add(Me.ARChart)
		Me.Controls.Add(Me.IDFLO_ON_OFF)
		Me.Controls.Add(Me.IDFLOChart)
		Me.Controls.Add(Me.chkIDFLO)
		Me.Controls.Add(Me.chkAR)
		Me.Controls.Add(Me.ODFLO_ON_OFF)
		Me.Controls.Add(Me.chkIN_SPARE)
		Me.Controls.Add(Me.chkPWM_IN)
		Me.Controls.Add(Me.chkDI1)
		Me.Controls.Add(Me.chkDI0)
		Me.Controls.Add(Me.chkPM1)
		Me.Controls.Add(Me.chkPM2)
		Me.Controls.Add(Me.chkODFLO)
		Me.Controls.Add(Me.StartedTimeDateStamp)
		Me.Controls.Add(Me.PrintedTimeDateStamp)
		Me.Controls.Add(Me.ClearButton)
		Me.Controls.Add(Me.ODFLOChart)
		Me.Name = "frmGraphDigitalInputs"
		Me.Text = "Digital Inputs Graph"
		CType(Me.PM2Chart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PM1Chart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ARChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IDFLOChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ODFLOChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IN_SPAREChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PWM_INChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DI1Chart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DI0Chart, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents PM2Label As System.Windows.Forms.Label
    Friend WithEvents PM1Label As System.Windows.Forms.Label
    Friend WithEvents ARLabel As System.Windows.Forms.Label
    Friend WithEvents IDFLOLabel As System.Windows.Forms.Label
    Friend WithEvents ODFLOLabel As System.Windows.Forms.Label
    Friend WithEvents PM2_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents PM2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PM1_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents PM1Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents AR_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents ARChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents IDFLO_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents IDFLOChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chkIDFLO As System.Windows.Forms.CheckBox
    Friend WithEvents chkAR As System.Windows.Forms.CheckBox
    Friend WithEvents ODFLO_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents chkIN_SPARE As System.Windows.Forms.CheckBox
    Friend WithEvents chkPWM_IN As System.Windows.Forms.CheckBox
    Friend WithEvents chkDI1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDI0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPM1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPM2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkODFLO As System.Windows.Forms.CheckBox
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ODFLOChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents IN_SPARELabel As System.Windows.Forms.Label
    Friend WithEvents PWM_INLabel As System.Windows.Forms.Label
    Friend WithEvents DI1Label As System.Windows.Forms.Label
    Friend WithEvents DI0Label As System.Windows.Forms.Label
    Friend WithEvents IN_SPARE_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents IN_SPAREChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PWM_IN_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents PWM_INChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DI1_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents DI1Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DI0_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents DI0Chart As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
