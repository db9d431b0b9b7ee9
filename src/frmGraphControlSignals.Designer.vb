<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphControlSignals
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
        Dim ChartArea40 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend40 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series40 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea41 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend41 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series41 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea42 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend42 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series42 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea43 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend43 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea44 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend44 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea45 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend45 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series45 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphControlSignals))
        Dim ChartArea46 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend46 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series46 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Y2AChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Y1AChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DHChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.EChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.W2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.OChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Y2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Y1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chkDH = New System.Windows.Forms.CheckBox()
        Me.chkG = New System.Windows.Forms.CheckBox()
        Me.chkE = New System.Windows.Forms.CheckBox()
        Me.chkW2 = New System.Windows.Forms.CheckBox()
        Me.chkO = New System.Windows.Forms.CheckBox()
        Me.chkY2 = New System.Windows.Forms.CheckBox()
        Me.chkY1 = New System.Windows.Forms.CheckBox()
        Me.chkY2A = New System.Windows.Forms.CheckBox()
        Me.chkY1A = New System.Windows.Forms.CheckBox()
        Me.HydronicGroup = New System.Windows.Forms.GroupBox()
        Me.HydPictureBox = New System.Windows.Forms.PictureBox()
        Me.OALabel = New System.Windows.Forms.Label()
        Me.OA_ON_OFF = New System.Windows.Forms.Label()
        Me.Y1ALabel = New System.Windows.Forms.Label()
        Me.Y1A_ON_OFF = New System.Windows.Forms.Label()
        Me.Y2A_ON_OFF = New System.Windows.Forms.Label()
        Me.Y2ALabel = New System.Windows.Forms.Label()
        Me.AirGroup = New System.Windows.Forms.GroupBox()
        Me.AirPictureBox = New System.Windows.Forms.PictureBox()
        Me.DHLabel = New System.Windows.Forms.Label()
        Me.GLabel = New System.Windows.Forms.Label()
        Me.G_ON_OFF = New System.Windows.Forms.Label()
        Me.DH_ON_OFF = New System.Windows.Forms.Label()
        Me.OLabel = New System.Windows.Forms.Label()
        Me.O_ON_OFF = New System.Windows.Forms.Label()
        Me.Y1_ON_OFF = New System.Windows.Forms.Label()
        Me.Y1Label = New System.Windows.Forms.Label()
        Me.Y2Label = New System.Windows.Forms.Label()
        Me.ELabel = New System.Windows.Forms.Label()
        Me.Y2_ON_OFF = New System.Windows.Forms.Label()
        Me.W2Label = New System.Windows.Forms.Label()
        Me.E_ON_OFF = New System.Windows.Forms.Label()
        Me.W2_ON_OFF = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.GChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Y2AChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1AChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DHChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.W2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HydronicGroup.SuspendLayout()
        CType(Me.HydPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AirGroup.SuspendLayout()
        CType(Me.AirPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Y2AChart
        '
        Me.Y2AChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea40.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea40.AxisX.MajorTickMark.Size = 10!
        ChartArea40.AxisX.MinorTickMark.Enabled = True
        ChartArea40.AxisX.MinorTickMark.Size = 5.0!
        ChartArea40.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea40.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea40.AxisY.IsStartedFromZero = False
        ChartArea40.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea40.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea40.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea40.AxisY.MinorTickMark.Enabled = True
        ChartArea40.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea40.AxisY.Title = "Y1A"
        ChartArea40.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea40.AxisY2.Interval = 1.0R
        ChartArea40.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea40.AxisY2.Maximum = 1.0R
        ChartArea40.AxisY2.Minimum = 0.0R
        ChartArea40.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea40.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea40.BackColor = System.Drawing.Color.White
        ChartArea40.Name = "ChartArea1"
        Me.Y2AChart.ChartAreas.Add(ChartArea40)
        Legend40.Alignment = System.Drawing.StringAlignment.Center
        Legend40.BackColor = System.Drawing.Color.Transparent
        Legend40.DockedToChartArea = "ChartArea1"
        Legend40.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend40.Enabled = False
        Legend40.Name = "Legend1"
        Me.Y2AChart.Legends.Add(Legend40)
        Me.Y2AChart.Location = New System.Drawing.Point(98, 328)
        Me.Y2AChart.Name = "Y2AChart"
        Series40.BorderWidth = 2
        Series40.ChartArea = "ChartArea1"
        Series40.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series40.Color = System.Drawing.Color.DarkBlue
        Series40.Legend = "Legend1"
        Series40.Name = "Y2A"
        Series40.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Y2AChart.Series.Add(Series40)
        Me.Y2AChart.Size = New System.Drawing.Size(600, 65)
        Me.Y2AChart.SuppressExceptions = True
        Me.Y2AChart.TabIndex = 416
        Me.Y2AChart.TabStop = False
        Me.Y2AChart.Text = "Y2A Chart"
        '
        'Y1AChart
        '
        Me.Y1AChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea41.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea41.AxisX.MajorTickMark.Size = 10!
        ChartArea41.AxisX.MinorTickMark.Enabled = True
        ChartArea41.AxisX.MinorTickMark.Size = 5.0!
        ChartArea41.AxisX2.Interval = 1.0R
        ChartArea41.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea41.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea41.AxisY.IsStartedFromZero = False
        ChartArea41.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea41.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea41.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea41.AxisY.MinorTickMark.Enabled = True
        ChartArea41.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea41.AxisY.Title = "Y1A"
        ChartArea41.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea41.AxisY2.Interval = 1.0R
        ChartArea41.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea41.AxisY2.Maximum = 1.0R
        ChartArea41.AxisY2.Minimum = 0.0R
        ChartArea41.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea41.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea41.BackColor = System.Drawing.Color.White
        ChartArea41.Name = "ChartArea1"
        Me.Y1AChart.ChartAreas.Add(ChartArea41)
        Legend41.Alignment = System.Drawing.StringAlignment.Center
        Legend41.BackColor = System.Drawing.Color.Transparent
        Legend41.DockedToChartArea = "ChartArea1"
        Legend41.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend41.Enabled = False
        Legend41.Name = "Legend1"
        Me.Y1AChart.Legends.Add(Legend41)
        Me.Y1AChart.Location = New System.Drawing.Point(98, 286)
        Me.Y1AChart.Name = "Y1AChart"
        Series41.BorderWidth = 2
        Series41.ChartArea = "ChartArea1"
        Series41.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series41.Color = System.Drawing.Color.DeepSkyBlue
        Series41.Legend = "Legend1"
        Series41.Name = "Y1A"
        Series41.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Y1AChart.Series.Add(Series41)
        Me.Y1AChart.Size = New System.Drawing.Size(600, 65)
        Me.Y1AChart.SuppressExceptions = True
        Me.Y1AChart.TabIndex = 417
        Me.Y1AChart.TabStop = False
        Me.Y1AChart.Text = "Y1A Chart"
        '
        'DHChart
        '
        Me.DHChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisX.MajorTickMark.Size = 10!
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
        Me.DHChart.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.DHChart.Legends.Add(Legend1)
        Me.DHChart.Location = New System.Drawing.Point(5, 292)
        Me.DHChart.Name = "DHChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series1.Color = System.Drawing.Color.SpringGreen
        Series1.Legend = "Legend1"
        Series1.Name = "DH"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.DHChart.Series.Add(Series1)
        Me.DHChart.Size = New System.Drawing.Size(600, 65)
        Me.DHChart.SuppressExceptions = True
        Me.DHChart.TabIndex = 435
        Me.DHChart.TabStop = False
        Me.DHChart.Text = "DH Chart"
        '
        'EChart
        '
        Me.EChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea42.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea42.AxisX.MajorTickMark.Size = 10!
        ChartArea42.AxisX.MinorTickMark.Enabled = True
        ChartArea42.AxisX.MinorTickMark.Size = 5.0!
        ChartArea42.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea42.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea42.AxisY.IsStartedFromZero = False
        ChartArea42.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea42.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea42.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea42.AxisY.MinorTickMark.Enabled = True
        ChartArea42.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea42.AxisY.Title = "Y1A"
        ChartArea42.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea42.AxisY2.Interval = 1.0R
        ChartArea42.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea42.AxisY2.Maximum = 1.0R
        ChartArea42.AxisY2.Minimum = 0.0R
        ChartArea42.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea42.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea42.BackColor = System.Drawing.Color.White
        ChartArea42.Name = "ChartArea1"
        Me.EChart.ChartAreas.Add(ChartArea42)
        Legend42.Alignment = System.Drawing.StringAlignment.Center
        Legend42.BackColor = System.Drawing.Color.Transparent
        Legend42.DockedToChartArea = "ChartArea1"
        Legend42.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend42.Enabled = False
        Legend42.Name = "Legend1"
        Me.EChart.Legends.Add(Legend42)
        Me.EChart.Location = New System.Drawing.Point(98, 244)
        Me.EChart.Name = "EChart"
        Series42.BorderWidth = 2
        Series42.ChartArea = "ChartArea1"
        Series42.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series42.Color = System.Drawing.Color.Red
        Series42.Legend = "Legend1"
        Series42.Name = "E"
        Series42.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.EChart.Series.Add(Series42)
        Me.EChart.Size = New System.Drawing.Size(600, 65)
        Me.EChart.SuppressExceptions = True
        Me.EChart.TabIndex = 430
        Me.EChart.TabStop = False
        Me.EChart.Text = "E Chart"
        '
        'W2Chart
        '
        Me.W2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea43.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea43.AxisX.MajorTickMark.Size = 10!
        ChartArea43.AxisX.MinorTickMark.Enabled = True
        ChartArea43.AxisX.MinorTickMark.Size = 5.0!
        ChartArea43.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea43.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea43.AxisY.IsStartedFromZero = False
        ChartArea43.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea43.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea43.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea43.AxisY.MinorTickMark.Enabled = True
        ChartArea43.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea43.AxisY.Title = "Y1A"
        ChartArea43.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea43.AxisY2.Interval = 1.0R
        ChartArea43.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea43.AxisY2.Maximum = 1.0R
        ChartArea43.AxisY2.Minimum = 0.0R
        ChartArea43.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea43.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea43.BackColor = System.Drawing.Color.White
        ChartArea43.Name = "ChartArea1"
        Me.W2Chart.ChartAreas.Add(ChartArea43)
        Legend43.Alignment = System.Drawing.StringAlignment.Center
        Legend43.BackColor = System.Drawing.Color.Transparent
        Legend43.DockedToChartArea = "ChartArea1"
        Legend43.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend43.Enabled = False
        Legend43.Name = "Legend1"
        Me.W2Chart.Legends.Add(Legend43)
        Me.W2Chart.Location = New System.Drawing.Point(98, 202)
        Me.W2Chart.Name = "W2Chart"
        Series43.BorderWidth = 2
        Series43.ChartArea = "ChartArea1"
        Series43.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series43.Color = System.Drawing.Color.Purple
        Series43.Legend = "Legend1"
        Series43.Name = "W2"
        Series43.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.W2Chart.Series.Add(Series43)
        Me.W2Chart.Size = New System.Drawing.Size(600, 65)
        Me.W2Chart.SuppressExceptions = True
        Me.W2Chart.TabIndex = 425
        Me.W2Chart.TabStop = False
        Me.W2Chart.Text = "W2 Chart"
        '
        'OChart
        '
        Me.OChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea2.AxisX.MajorTickMark.Size = 10!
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
        Me.OChart.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.DockedToChartArea = "ChartArea1"
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.OChart.Legends.Add(Legend2)
        Me.OChart.Location = New System.Drawing.Point(98, 160)
        Me.OChart.Name = "OChart"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Orange
        Series2.Legend = "Legend1"
        Series2.Name = "O"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.OChart.Series.Add(Series2)
        Me.OChart.Size = New System.Drawing.Size(600, 65)
        Me.OChart.SuppressExceptions = True
        Me.OChart.TabIndex = 426
        Me.OChart.TabStop = False
        Me.OChart.Text = "O Chart"
        '
        'Y2Chart
        '
        Me.Y2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea44.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea44.AxisX.MajorTickMark.Size = 10!
        ChartArea44.AxisX.MinorTickMark.Enabled = True
        ChartArea44.AxisX.MinorTickMark.Size = 5.0!
        ChartArea44.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea44.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea44.AxisY.IsStartedFromZero = False
        ChartArea44.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea44.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea44.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea44.AxisY.MinorTickMark.Enabled = True
        ChartArea44.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea44.AxisY.Title = "Y1A"
        ChartArea44.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea44.AxisY2.Interval = 1.0R
        ChartArea44.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea44.AxisY2.Maximum = 1.0R
        ChartArea44.AxisY2.Minimum = 0.0R
        ChartArea44.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea44.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea44.BackColor = System.Drawing.Color.White
        ChartArea44.BorderColor = System.Drawing.Color.LightGray
        ChartArea44.Name = "ChartArea1"
        Me.Y2Chart.ChartAreas.Add(ChartArea44)
        Legend44.Alignment = System.Drawing.StringAlignment.Center
        Legend44.BackColor = System.Drawing.Color.Transparent
        Legend44.DockedToChartArea = "ChartArea1"
        Legend44.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend44.Enabled = False
        Legend44.Name = "Legend1"
        Me.Y2Chart.Legends.Add(Legend44)
        Me.Y2Chart.Location = New System.Drawing.Point(98, 118)
        Me.Y2Chart.Name = "Y2Chart"
        Series44.BorderWidth = 2
        Series44.ChartArea = "ChartArea1"
        Series44.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series44.Color = System.Drawing.Color.ForestGreen
        Series44.Legend = "Legend1"
        Series44.Name = "Y2"
        Series44.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Y2Chart.Series.Add(Series44)
        Me.Y2Chart.Size = New System.Drawing.Size(600, 65)
        Me.Y2Chart.SuppressExceptions = True
        Me.Y2Chart.TabIndex = 424
        Me.Y2Chart.TabStop = False
        Me.Y2Chart.Text = "Y1 Chart"
        '
        'Y1Chart
        '
        Me.Y1Chart.BackColor = System.Drawing.SystemColors.Control
        Me.Y1Chart.BorderlineColor = System.Drawing.Color.WhiteSmoke
        Me.Y1Chart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Me.Y1Chart.BorderSkin.BorderColor = System.Drawing.Color.LightGray
        ChartArea45.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea45.AxisX.LineColor = System.Drawing.Color.White
        ChartArea45.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea45.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea45.AxisX.MajorTickMark.Size = 10!
        ChartArea45.AxisX.MinorTickMark.Enabled = True
        ChartArea45.AxisX.MinorTickMark.Size = 5.0!
        ChartArea45.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea45.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea45.AxisY.IsStartedFromZero = False
        ChartArea45.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea45.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea45.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea45.AxisY.Maximum = 1.0R
        ChartArea45.AxisY.Minimum = 0.0R
        ChartArea45.AxisY.MinorTickMark.Enabled = True
        ChartArea45.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea45.AxisY.Title = "Y1"
        ChartArea45.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea45.AxisY.TitleForeColor = System.Drawing.Color.ForestGreen
        ChartArea45.AxisY2.Interval = 1.0R
        ChartArea45.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea45.AxisY2.Maximum = 1.0R
        ChartArea45.AxisY2.Minimum = 0.0R
        ChartArea45.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea45.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea45.BackColor = System.Drawing.Color.White
        ChartArea45.Name = "ChartArea1"
        ChartArea45.ShadowColor = System.Drawing.Color.LightGray
        Me.Y1Chart.ChartAreas.Add(ChartArea45)
        Legend45.Alignment = System.Drawing.StringAlignment.Center
        Legend45.BackColor = System.Drawing.Color.Transparent
        Legend45.DockedToChartArea = "ChartArea1"
        Legend45.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend45.Enabled = False
        Legend45.Name = "Legend1"
        Me.Y1Chart.Legends.Add(Legend45)
        Me.Y1Chart.Location = New System.Drawing.Point(98, 76)
        Me.Y1Chart.Name = "Y1Chart"
        Series45.BorderWidth = 2
        Series45.ChartArea = "ChartArea1"
        Series45.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series45.Color = System.Drawing.Color.LimeGreen
        Series45.Legend = "Legend1"
        Series45.Name = "Y1"
        Series45.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Y1Chart.Series.Add(Series45)
        Me.Y1Chart.Size = New System.Drawing.Size(600, 65)
        Me.Y1Chart.SuppressExceptions = True
        Me.Y1Chart.TabIndex = 423
        Me.Y1Chart.TabStop = False
        Me.Y1Chart.Text = "Y1 Chart"
        '
        'chkDH
        '
        Me.chkDH.AutoSize = True
        Me.chkDH.Location = New System.Drawing.Point(515, 50)
        Me.chkDH.Name = "chkDH"
        Me.chkDH.Size = New System.Drawing.Size(42, 17)
        Me.chkDH.TabIndex = 434
        Me.chkDH.Text = "DH"
        Me.chkDH.UseVisualStyleBackColor = True
        Me.chkDH.Visible = False
        '
        'chkG
        '
        Me.chkG.AutoSize = True
        Me.chkG.Location = New System.Drawing.Point(468, 50)
        Me.chkG.Name = "chkG"
        Me.chkG.Size = New System.Drawing.Size(34, 17)
        Me.chkG.TabIndex = 432
        Me.chkG.Text = "G"
        Me.chkG.UseVisualStyleBackColor = True
        Me.chkG.Visible = False
        '
        'chkE
        '
        Me.chkE.AutoSize = True
        Me.chkE.Location = New System.Drawing.Point(429, 50)
        Me.chkE.Name = "chkE"
        Me.chkE.Size = New System.Drawing.Size(33, 17)
        Me.chkE.TabIndex = 431
        Me.chkE.Text = "E"
        Me.chkE.UseVisualStyleBackColor = True
        Me.chkE.Visible = False
        '
        'chkW2
        '
        Me.chkW2.AutoSize = True
        Me.chkW2.Location = New System.Drawing.Point(227, 50)
        Me.chkW2.Name = "chkW2"
        Me.chkW2.Size = New System.Drawing.Size(43, 17)
        Me.chkW2.TabIndex = 427
        Me.chkW2.Text = "W2"
        Me.chkW2.UseVisualStyleBackColor = True
        Me.chkW2.Visible = False
        '
        'chkO
        '
        Me.chkO.AutoSize = True
        Me.chkO.Location = New System.Drawing.Point(276, 50)
        Me.chkO.Name = "chkO"
        Me.chkO.Size = New System.Drawing.Size(34, 17)
        Me.chkO.TabIndex = 422
        Me.chkO.Text = "O"
        Me.chkO.UseVisualStyleBackColor = True
        Me.chkO.Visible = False
        '
        'chkY2
        '
        Me.chkY2.AutoSize = True
        Me.chkY2.Location = New System.Drawing.Point(172, 50)
        Me.chkY2.Name = "chkY2"
        Me.chkY2.Size = New System.Drawing.Size(39, 17)
        Me.chkY2.TabIndex = 413
        Me.chkY2.Text = "Y2"
        Me.chkY2.UseVisualStyleBackColor = True
        Me.chkY2.Visible = False
        '
        'chkY1
        '
        Me.chkY1.AutoSize = True
        Me.chkY1.Location = New System.Drawing.Point(127, 50)
        Me.chkY1.Name = "chkY1"
        Me.chkY1.Size = New System.Drawing.Size(39, 17)
        Me.chkY1.TabIndex = 410
        Me.chkY1.Text = "Y1"
        Me.chkY1.UseVisualStyleBackColor = True
        Me.chkY1.Visible = False
        '
        'chkY2A
        '
        Me.chkY2A.AutoSize = True
        Me.chkY2A.Location = New System.Drawing.Point(378, 50)
        Me.chkY2A.Name = "chkY2A"
        Me.chkY2A.Size = New System.Drawing.Size(46, 17)
        Me.chkY2A.TabIndex = 412
        Me.chkY2A.Text = "Y2A"
        Me.chkY2A.UseVisualStyleBackColor = True
        Me.chkY2A.Visible = False
        '
        'chkY1A
        '
        Me.chkY1A.AutoSize = True
        Me.chkY1A.Location = New System.Drawing.Point(326, 50)
        Me.chkY1A.Name = "chkY1A"
        Me.chkY1A.Size = New System.Drawing.Size(46, 17)
        Me.chkY1A.TabIndex = 411
        Me.chkY1A.Text = "Y1A"
        Me.chkY1A.UseVisualStyleBackColor = True
        Me.chkY1A.Visible = False
        '
        'HydronicGroup
        '
        Me.HydronicGroup.Controls.Add(Me.HydPictureBox)
        Me.HydronicGroup.Controls.Add(Me.OALabel)
        Me.HydronicGroup.Controls.Add(Me.OA_ON_OFF)
        Me.HydronicGroup.Controls.Add(Me.Y1ALabel)
        Me.HydronicGroup.Controls.Add(Me.Y1A_ON_OFF)
        Me.HydronicGroup.Controls.Add(Me.Y2A_ON_OFF)
        Me.HydronicGroup.Controls.Add(Me.Y2ALabel)
        Me.HydronicGroup.Location = New System.Drawing.Point(6, 390)
        Me.HydronicGroup.Name = "HydronicGroup"
        Me.HydronicGroup.Size = New System.Drawing.Size(115, 124)
        Me.HydronicGroup.TabIndex = 429
        Me.HydronicGroup.TabStop = False
        '
        'HydPictureBox
        '
        Me.HydPictureBox.Image = CType(resources.GetObject("HydPictureBox.Image"), System.Drawing.Image)
        Me.HydPictureBox.Location = New System.Drawing.Point(3, 8)
        Me.HydPictureBox.Name = "HydPictureBox"
        Me.HydPictureBox.Size = New System.Drawing.Size(38, 69)
        Me.HydPictureBox.TabIndex = 440
        Me.HydPictureBox.TabStop = False
        '
        'OALabel
        '
        Me.OALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OALabel.Location = New System.Drawing.Point(40, 94)
        Me.OALabel.Name = "OALabel"
        Me.OALabel.Size = New System.Drawing.Size(30, 20)
        Me.OALabel.TabIndex = 404
        Me.OALabel.Text = "O"
        Me.OALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OA_ON_OFF
        '
        Me.OA_ON_OFF.BackColor = System.Drawing.Color.White
        Me.OA_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OA_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OA_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.OA_ON_OFF.Location = New System.Drawing.Point(74, 96)
        Me.OA_ON_OFF.Name = "OA_ON_OFF"
        Me.OA_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.OA_ON_OFF.TabIndex = 403
        Me.OA_ON_OFF.Text = "OFF"
        Me.OA_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1ALabel
        '
        Me.Y1ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1ALabel.Location = New System.Drawing.Point(40, 12)
        Me.Y1ALabel.Name = "Y1ALabel"
        Me.Y1ALabel.Size = New System.Drawing.Size(30, 20)
        Me.Y1ALabel.TabIndex = 395
        Me.Y1ALabel.Text = "Y1A"
        Me.Y1ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1A_ON_OFF
        '
        Me.Y1A_ON_OFF.BackColor = System.Drawing.Color.White
        Me.Y1A_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y1A_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.Y1A_ON_OFF.Location = New System.Drawing.Point(74, 12)
        Me.Y1A_ON_OFF.Name = "Y1A_ON_OFF"
        Me.Y1A_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.Y1A_ON_OFF.TabIndex = 389
        Me.Y1A_ON_OFF.Text = "OFF"
        Me.Y1A_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2A_ON_OFF
        '
        Me.Y2A_ON_OFF.BackColor = System.Drawing.Color.White
        Me.Y2A_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y2A_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.Y2A_ON_OFF.Location = New System.Drawing.Point(74, 54)
        Me.Y2A_ON_OFF.Name = "Y2A_ON_OFF"
        Me.Y2A_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.Y2A_ON_OFF.TabIndex = 390
        Me.Y2A_ON_OFF.Text = "OFF"
        Me.Y2A_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2ALabel
        '
        Me.Y2ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2ALabel.Location = New System.Drawing.Point(40, 54)
        Me.Y2ALabel.Name = "Y2ALabel"
        Me.Y2ALabel.Size = New System.Drawing.Size(30, 20)
        Me.Y2ALabel.TabIndex = 396
        Me.Y2ALabel.Text = "Y2A"
        Me.Y2ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AirGroup
        '
        Me.AirGroup.Controls.Add(Me.AirPictureBox)
        Me.AirGroup.Controls.Add(Me.DHLabel)
        Me.AirGroup.Controls.Add(Me.GLabel)
        Me.AirGroup.Controls.Add(Me.G_ON_OFF)
        Me.AirGroup.Controls.Add(Me.DH_ON_OFF)
        Me.AirGroup.Controls.Add(Me.OLabel)
        Me.AirGroup.Controls.Add(Me.O_ON_OFF)
        Me.AirGroup.Controls.Add(Me.Y1_ON_OFF)
        Me.AirGroup.Controls.Add(Me.Y1Label)
        Me.AirGroup.Controls.Add(Me.Y2Label)
        Me.AirGroup.Controls.Add(Me.ELabel)
        Me.AirGroup.Controls.Add(Me.Y2_ON_OFF)
        Me.AirGroup.Controls.Add(Me.W2Label)
        Me.AirGroup.Controls.Add(Me.E_ON_OFF)
        Me.AirGroup.Controls.Add(Me.W2_ON_OFF)
        Me.AirGroup.Location = New System.Drawing.Point(6, 37)
        Me.AirGroup.Name = "AirGroup"
        Me.AirGroup.Size = New System.Drawing.Size(115, 292)
        Me.AirGroup.TabIndex = 428
        Me.AirGroup.TabStop = False
        '
        'AirPictureBox
        '
        Me.AirPictureBox.Image = CType(resources.GetObject("AirPictureBox.Image"), System.Drawing.Image)
        Me.AirPictureBox.Location = New System.Drawing.Point(3, 87)
        Me.AirPictureBox.Name = "AirPictureBox"
        Me.AirPictureBox.Size = New System.Drawing.Size(38, 82)
        Me.AirPictureBox.TabIndex = 438
        Me.AirPictureBox.TabStop = False
        '
        'DHLabel
        '
        Me.DHLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHLabel.Location = New System.Drawing.Point(42, 264)
        Me.DHLabel.Name = "DHLabel"
        Me.DHLabel.Size = New System.Drawing.Size(30, 20)
        Me.DHLabel.TabIndex = 411
        Me.DHLabel.Text = "DH"
        Me.DHLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GLabel
        '
        Me.GLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel.Location = New System.Drawing.Point(42, 12)
        Me.GLabel.Name = "GLabel"
        Me.GLabel.Size = New System.Drawing.Size(30, 20)
        Me.GLabel.TabIndex = 409
        Me.GLabel.Text = "G"
        Me.GLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'G_ON_OFF
        '
        Me.G_ON_OFF.BackColor = System.Drawing.Color.White
        Me.G_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.G_ON_OFF.Location = New System.Drawing.Point(76, 12)
        Me.G_ON_OFF.Name = "G_ON_OFF"
        Me.G_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.G_ON_OFF.TabIndex = 408
        Me.G_ON_OFF.Text = "OFF"
        Me.G_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DH_ON_OFF
        '
        Me.DH_ON_OFF.BackColor = System.Drawing.Color.White
        Me.DH_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DH_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DH_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.DH_ON_OFF.Location = New System.Drawing.Point(76, 264)
        Me.DH_ON_OFF.Name = "DH_ON_OFF"
        Me.DH_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.DH_ON_OFF.TabIndex = 410
        Me.DH_ON_OFF.Text = "OFF"
        Me.DH_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OLabel
        '
        Me.OLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLabel.Location = New System.Drawing.Point(42, 138)
        Me.OLabel.Name = "OLabel"
        Me.OLabel.Size = New System.Drawing.Size(30, 20)
        Me.OLabel.TabIndex = 407
        Me.OLabel.Text = "O"
        Me.OLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_ON_OFF
        '
        Me.O_ON_OFF.BackColor = System.Drawing.Color.White
        Me.O_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.O_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.O_ON_OFF.Location = New System.Drawing.Point(76, 138)
        Me.O_ON_OFF.Name = "O_ON_OFF"
        Me.O_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.O_ON_OFF.TabIndex = 406
        Me.O_ON_OFF.Text = "OFF"
        Me.O_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1_ON_OFF
        '
        Me.Y1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.Y1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.Y1_ON_OFF.Location = New System.Drawing.Point(76, 54)
        Me.Y1_ON_OFF.Name = "Y1_ON_OFF"
        Me.Y1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.Y1_ON_OFF.TabIndex = 391
        Me.Y1_ON_OFF.Text = "OFF"
        Me.Y1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1Label
        '
        Me.Y1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1Label.Location = New System.Drawing.Point(42, 54)
        Me.Y1Label.Name = "Y1Label"
        Me.Y1Label.Size = New System.Drawing.Size(30, 20)
        Me.Y1Label.TabIndex = 397
        Me.Y1Label.Text = "Y1"
        Me.Y1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2Label
        '
        Me.Y2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2Label.Location = New System.Drawing.Point(42, 96)
        Me.Y2Label.Name = "Y2Label"
        Me.Y2Label.Size = New System.Drawing.Size(30, 20)
        Me.Y2Label.TabIndex = 398
        Me.Y2Label.Text = "Y2"
        Me.Y2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ELabel
        '
        Me.ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ELabel.Location = New System.Drawing.Point(42, 222)
        Me.ELabel.Name = "ELabel"
        Me.ELabel.Size = New System.Drawing.Size(30, 20)
        Me.ELabel.TabIndex = 400
        Me.ELabel.Text = "E"
        Me.ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2_ON_OFF
        '
        Me.Y2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.Y2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.Y2_ON_OFF.Location = New System.Drawing.Point(76, 96)
        Me.Y2_ON_OFF.Name = "Y2_ON_OFF"
        Me.Y2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.Y2_ON_OFF.TabIndex = 392
        Me.Y2_ON_OFF.Text = "OFF"
        Me.Y2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'W2Label
        '
        Me.W2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W2Label.Location = New System.Drawing.Point(42, 180)
        Me.W2Label.Name = "W2Label"
        Me.W2Label.Size = New System.Drawing.Size(30, 20)
        Me.W2Label.TabIndex = 399
        Me.W2Label.Text = "W2"
        Me.W2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'E_ON_OFF
        '
        Me.E_ON_OFF.BackColor = System.Drawing.Color.White
        Me.E_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.E_ON_OFF.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.E_ON_OFF.Location = New System.Drawing.Point(76, 222)
        Me.E_ON_OFF.Name = "E_ON_OFF"
        Me.E_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.E_ON_OFF.TabIndex = 394
        Me.E_ON_OFF.Text = "OFF"
        Me.E_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'W2_ON_OFF
        '
        Me.W2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.W2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.W2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.W2_ON_OFF.Location = New System.Drawing.Point(76, 180)
        Me.W2_ON_OFF.Name = "W2_ON_OFF"
        Me.W2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.W2_ON_OFF.TabIndex = 393
        Me.W2_ON_OFF.Text = "OFF"
        Me.W2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.ForeColor = System.Drawing.Color.Black
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(180, 11)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 421
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.ForeColor = System.Drawing.Color.Black
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(485, 11)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 418
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.ForeColor = System.Drawing.Color.Black
        Me.RefreshRate.Location = New System.Drawing.Point(78, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 415
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 409
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'GChart
        '
        Me.GChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea46.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea46.AxisX.MajorTickMark.Size = 10!
        ChartArea46.AxisX.MinorTickMark.Enabled = True
        ChartArea46.AxisX.MinorTickMark.Size = 5.0!
        ChartArea46.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea46.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea46.AxisY.IsStartedFromZero = False
        ChartArea46.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea46.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea46.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea46.AxisY.MinorTickMark.Enabled = True
        ChartArea46.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea46.AxisY.Title = "Y1A"
        ChartArea46.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea46.AxisY2.Interval = 1.0R
        ChartArea46.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea46.AxisY2.Maximum = 1.0R
        ChartArea46.AxisY2.Minimum = 0.0R
        ChartArea46.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea46.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea46.BackColor = System.Drawing.Color.White
        ChartArea46.Name = "ChartArea1"
        Me.GChart.ChartAreas.Add(ChartArea46)
        Legend46.Alignment = System.Drawing.StringAlignment.Center
        Legend46.BackColor = System.Drawing.Color.Transparent
        Legend46.DockedToChartArea = "ChartArea1"
        Legend46.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend46.Enabled = False
        Legend46.Name = "Legend1"
        Me.GChart.Legends.Add(Legend46)
        Me.GChart.Location = New System.Drawing.Point(98, 34)
        Me.GChart.Name = "GChart"
        Series46.BorderWidth = 2
        Series46.ChartArea = "ChartArea1"
        Series46.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series46.Color = System.Drawing.Color.SlateGray
        Series46.Legend = "Legend1"
        Series46.Name = "G"
        Series46.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.GChart.Series.Add(Series46)
        Me.GChart.Size = New System.Drawing.Size(600, 65)
        Me.GChart.SuppressExceptions = True
        Me.GChart.TabIndex = 433
        Me.GChart.TabStop = False
        Me.GChart.Text = "G Chart"
        '
        'frmGraphControlSignals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 548)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.HydronicGroup)
        Me.Controls.Add(Me.AirGroup)
        Me.Controls.Add(Me.Y2AChart)
        Me.Controls.Add(Me.Y1AChart)
        Me.Controls.Add(Me.DHChart)
        Me.Controls.Add(Me.EChart)
        Me.Controls.Add(Me.W2Chart)
        Me.Controls.Add(Me.OChart)
        Me.Controls.Add(Me.Y2Chart)
        Me.Controls.Add(Me.Y1Chart)
        Me.Controls.Add(Me.chkDH)
        Me.Controls.Add(Me.chkG)
        Me.Controls.Add(Me.chkE)
        Me.Controls.Add(Me.chkW2)
        Me.Controls.Add(Me.chkO)
        Me.Controls.Add(Me.chkY2)
        Me.Controls.Add(Me.chkY1)
        Me.Controls.Add(Me.chkY2A)
        Me.Controls.Add(Me.chkY1A)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.GChart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(685, 40)
        Me.Name = "frmGraphControlSignals"
        Me.Text = "Control Signals Graph"
        CType(Me.Y2AChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1AChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DHChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.W2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HydronicGroup.ResumeLayout(False)
        CType(Me.HydPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AirGroup.ResumeLayout(False)
        CType(Me.AirPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Y2AChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Y1AChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DHChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents W2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents OChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Y2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Y1Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chkDH As System.Windows.Forms.CheckBox
    Friend WithEvents chkG As System.Windows.Forms.CheckBox
    Friend WithEvents chkE As System.Windows.Forms.CheckBox
    Friend WithEvents chkW2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkO As System.Windows.Forms.CheckBox
    Friend WithEvents chkY2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkY1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkY2A As System.Windows.Forms.CheckBox
    Friend WithEvents chkY1A As System.Windows.Forms.CheckBox
    Friend WithEvents HydronicGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OALabel As System.Windows.Forms.Label
    Friend WithEvents OA_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents Y1ALabel As System.Windows.Forms.Label
    Friend WithEvents Y1A_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents Y2A_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents Y2ALabel As System.Windows.Forms.Label
    Friend WithEvents AirGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DHLabel As System.Windows.Forms.Label
    Friend WithEvents GLabel As System.Windows.Forms.Label
    Friend WithEvents G_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents DH_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents OLabel As System.Windows.Forms.Label
    Friend WithEvents O_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents Y1_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents Y1Label As System.Windows.Forms.Label
    Friend WithEvents Y2Label As System.Windows.Forms.Label
    Friend WithEvents ELabel As System.Windows.Forms.Label
    Friend WithEvents Y2_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents W2Label As System.Windows.Forms.Label
    Friend WithEvents E_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents W2_ON_OFF As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents GChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents AirPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HydPictureBox As System.Windows.Forms.PictureBox
End Class
