Partial Class frmGraphOutputSignals
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea67 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend67 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series67 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea68 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend68 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series68 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea69 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend69 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series69 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea70 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend70 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series70 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea71 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend71 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series71 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea72 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend72 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series72 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea73 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend73 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series73 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea74 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend74 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series74 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea75 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend75 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series75 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea76 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend76 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series76 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea77 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend77 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series77 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea78 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend78 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series78 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea79 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend79 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series79 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea80 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend80 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series80 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea81 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend81 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series81 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea82 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend82 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series82 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea83 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend83 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series83 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea84 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend84 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series84 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea85 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend85 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series85 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea86 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend86 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series86 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphOutputSignals))
        Me.SH_ON_OFF = New System.Windows.Forms.Label()
        Me.SHChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L6_ON_OFF = New System.Windows.Forms.Label()
        Me.L6Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L5_ON_OFF = New System.Windows.Forms.Label()
        Me.L5Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L4_ON_OFF = New System.Windows.Forms.Label()
        Me.L4Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L3_ON_OFF = New System.Windows.Forms.Label()
        Me.L3Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L2_ON_OFF = New System.Windows.Forms.Label()
        Me.L2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L1_ON_OFF = New System.Windows.Forms.Label()
        Me.L1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chkL1toSH = New System.Windows.Forms.CheckBox()
        Me.chkSH = New System.Windows.Forms.CheckBox()
        Me.chkL6 = New System.Windows.Forms.CheckBox()
        Me.chkL5 = New System.Windows.Forms.CheckBox()
        Me.chkL4 = New System.Windows.Forms.CheckBox()
        Me.chkL3 = New System.Windows.Forms.CheckBox()
        Me.chkL2 = New System.Windows.Forms.CheckBox()
        Me.chkL1 = New System.Windows.Forms.CheckBox()
        Me.SOL2_ON_OFF = New System.Windows.Forms.Label()
        Me.SOL2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SOL1_ON_OFF = New System.Windows.Forms.Label()
        Me.SOL1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RV2_ON_OFF = New System.Windows.Forms.Label()
        Me.RV2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RV1_ON_OFF = New System.Windows.Forms.Label()
        Me.RV1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.STAGE2_ON_OFF = New System.Windows.Forms.Label()
        Me.STAGE2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.STAGE1_ON_OFF = New System.Windows.Forms.Label()
        Me.STAGE1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DO3_ON_OFF = New System.Windows.Forms.Label()
        Me.DO3Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DO2_ON_OFF = New System.Windows.Forms.Label()
        Me.DO2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DO1_ON_OFF = New System.Windows.Forms.Label()
        Me.DO1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DO0_ON_OFF = New System.Windows.Forms.Label()
        Me.DO0Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chkDO0 = New System.Windows.Forms.CheckBox()
        Me.chkDO1 = New System.Windows.Forms.CheckBox()
        Me.ICR_ON_OFF = New System.Windows.Forms.Label()
        Me.chkSOL2 = New System.Windows.Forms.CheckBox()
        Me.chkSOL1 = New System.Windows.Forms.CheckBox()
        Me.chkRV2 = New System.Windows.Forms.CheckBox()
        Me.chkRV1 = New System.Windows.Forms.CheckBox()
        Me.chkSTAGE2 = New System.Windows.Forms.CheckBox()
        Me.chkSTAGE1 = New System.Windows.Forms.CheckBox()
        Me.chkDO2 = New System.Windows.Forms.CheckBox()
        Me.chkDO3 = New System.Windows.Forms.CheckBox()
        Me.chkICR = New System.Windows.Forms.CheckBox()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.ICRChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ICRLabel = New System.Windows.Forms.Label()
        Me.DO0Label = New System.Windows.Forms.Label()
        Me.DO1Label = New System.Windows.Forms.Label()
        Me.DO2Label = New System.Windows.Forms.Label()
        Me.DO3Label = New System.Windows.Forms.Label()
        Me.Stage1Label = New System.Windows.Forms.Label()
        Me.Stage2Label = New System.Windows.Forms.Label()
        Me.RV1Label = New System.Windows.Forms.Label()
        Me.RV2Label = New System.Windows.Forms.Label()
        Me.SOL1Label = New System.Windows.Forms.Label()
        Me.SOL2Label = New System.Windows.Forms.Label()
        Me.L1Label = New System.Windows.Forms.Label()
        Me.L2Label = New System.Windows.Forms.Label()
        Me.L3Label = New System.Windows.Forms.Label()
        Me.L4Label = New System.Windows.Forms.Label()
        Me.L5Label = New System.Windows.Forms.Label()
        Me.L6Label = New System.Windows.Forms.Label()
        Me.SHLabel = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.chkPHS2 = New System.Windows.Forms.CheckBox()
        Me.chkPHS1 = New System.Windows.Forms.CheckBox()
        Me.PHS2Label = New System.Windows.Forms.Label()
        Me.PHS2_ON_OFF = New System.Windows.Forms.Label()
        Me.PHS2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PHS1Label = New System.Windows.Forms.Label()
        Me.PHS1_ON_OFF = New System.Windows.Forms.Label()
        Me.PHS1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.L4_Tip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SHChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L6Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L5Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L4Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOL2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOL1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RV2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RV1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STAGE2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STAGE1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DO0Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICRChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHS2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PHS1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SH_ON_OFF
        '
        Me.SH_ON_OFF.BackColor = System.Drawing.Color.White
        Me.SH_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SH_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.SH_ON_OFF.Location = New System.Drawing.Point(85, 795)
        Me.SH_ON_OFF.Name = "SH_ON_OFF"
        Me.SH_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.SH_ON_OFF.TabIndex = 629
        Me.SH_ON_OFF.Text = "OFF"
        Me.SH_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SHChart
        '
        Me.SHChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea67.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea67.AxisX.MajorTickMark.Size = 5.0!
        ChartArea67.AxisX.MinorTickMark.Enabled = True
        ChartArea67.AxisX.MinorTickMark.Size = 5.0!
        ChartArea67.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea67.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea67.AxisY.IsStartedFromZero = False
        ChartArea67.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea67.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea67.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea67.AxisY.MinorTickMark.Enabled = True
        ChartArea67.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea67.AxisY.Title = "Y1A"
        ChartArea67.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea67.AxisY2.Interval = 1.0R
        ChartArea67.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea67.AxisY2.Maximum = 1.0R
        ChartArea67.AxisY2.Minimum = 0.0R
        ChartArea67.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea67.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea67.BackColor = System.Drawing.Color.White
        ChartArea67.Name = "ChartArea1"
        Me.SHChart.ChartAreas.Add(ChartArea67)
        Legend67.Alignment = System.Drawing.StringAlignment.Center
        Legend67.BackColor = System.Drawing.Color.Transparent
        Legend67.DockedToChartArea = "ChartArea1"
        Legend67.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend67.Enabled = False
        Legend67.Name = "Legend1"
        Me.SHChart.Legends.Add(Legend67)
        Me.SHChart.Location = New System.Drawing.Point(99, 779)
        Me.SHChart.Name = "SHChart"
        Series67.BorderWidth = 2
        Series67.ChartArea = "ChartArea1"
        Series67.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series67.Color = System.Drawing.Color.SteelBlue
        Series67.Legend = "Legend1"
        Series67.Name = "SH"
        Series67.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SHChart.Series.Add(Series67)
        Me.SHChart.Size = New System.Drawing.Size(600, 65)
        Me.SHChart.SuppressExceptions = True
        Me.SHChart.TabIndex = 630
        Me.SHChart.TabStop = False
        Me.SHChart.Text = "SH Chart"
        '
        'L6_ON_OFF
        '
        Me.L6_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L6_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L6_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L6_ON_OFF.Location = New System.Drawing.Point(86, 753)
        Me.L6_ON_OFF.Name = "L6_ON_OFF"
        Me.L6_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L6_ON_OFF.TabIndex = 620
        Me.L6_ON_OFF.Text = "OFF"
        Me.L6_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6Chart
        '
        Me.L6Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea68.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea68.AxisX.MajorTickMark.Size = 5.0!
        ChartArea68.AxisX.MinorTickMark.Enabled = True
        ChartArea68.AxisX.MinorTickMark.Size = 5.0!
        ChartArea68.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea68.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea68.AxisY.IsStartedFromZero = False
        ChartArea68.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea68.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea68.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea68.AxisY.MinorTickMark.Enabled = True
        ChartArea68.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea68.AxisY.Title = "Y1A"
        ChartArea68.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea68.AxisY2.Interval = 1.0R
        ChartArea68.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea68.AxisY2.Maximum = 1.0R
        ChartArea68.AxisY2.Minimum = 0.0R
        ChartArea68.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea68.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea68.BackColor = System.Drawing.Color.White
        ChartArea68.Name = "ChartArea1"
        Me.L6Chart.ChartAreas.Add(ChartArea68)
        Legend68.Alignment = System.Drawing.StringAlignment.Center
        Legend68.BackColor = System.Drawing.Color.Transparent
        Legend68.DockedToChartArea = "ChartArea1"
        Legend68.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend68.Enabled = False
        Legend68.Name = "Legend1"
        Me.L6Chart.Legends.Add(Legend68)
        Me.L6Chart.Location = New System.Drawing.Point(100, 737)
        Me.L6Chart.Name = "L6Chart"
        Series68.BorderWidth = 2
        Series68.ChartArea = "ChartArea1"
        Series68.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series68.Color = System.Drawing.Color.SlateGray
        Series68.Legend = "Legend1"
        Series68.Name = "L6"
        Series68.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L6Chart.Series.Add(Series68)
        Me.L6Chart.Size = New System.Drawing.Size(600, 65)
        Me.L6Chart.SuppressExceptions = True
        Me.L6Chart.TabIndex = 621
        Me.L6Chart.TabStop = False
        Me.L6Chart.Text = "L6 Chart"
        '
        'L5_ON_OFF
        '
        Me.L5_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L5_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L5_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L5_ON_OFF.Location = New System.Drawing.Point(86, 711)
        Me.L5_ON_OFF.Name = "L5_ON_OFF"
        Me.L5_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L5_ON_OFF.TabIndex = 618
        Me.L5_ON_OFF.Text = "OFF"
        Me.L5_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L5Chart
        '
        Me.L5Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea69.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea69.AxisX.MajorTickMark.Size = 5.0!
        ChartArea69.AxisX.MinorTickMark.Enabled = True
        ChartArea69.AxisX.MinorTickMark.Size = 5.0!
        ChartArea69.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea69.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea69.AxisY.IsStartedFromZero = False
        ChartArea69.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea69.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea69.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea69.AxisY.MinorTickMark.Enabled = True
        ChartArea69.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea69.AxisY.Title = "Y1A"
        ChartArea69.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea69.AxisY2.Interval = 1.0R
        ChartArea69.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea69.AxisY2.Maximum = 1.0R
        ChartArea69.AxisY2.Minimum = 0.0R
        ChartArea69.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea69.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea69.BackColor = System.Drawing.Color.White
        ChartArea69.Name = "ChartArea1"
        Me.L5Chart.ChartAreas.Add(ChartArea69)
        Legend69.Alignment = System.Drawing.StringAlignment.Center
        Legend69.BackColor = System.Drawing.Color.Transparent
        Legend69.DockedToChartArea = "ChartArea1"
        Legend69.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend69.Enabled = False
        Legend69.Name = "Legend1"
        Me.L5Chart.Legends.Add(Legend69)
        Me.L5Chart.Location = New System.Drawing.Point(100, 695)
        Me.L5Chart.Name = "L5Chart"
        Series69.BorderWidth = 2
        Series69.ChartArea = "ChartArea1"
        Series69.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series69.Color = System.Drawing.Color.Brown
        Series69.Legend = "Legend1"
        Series69.Name = "L5"
        Series69.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L5Chart.Series.Add(Series69)
        Me.L5Chart.Size = New System.Drawing.Size(600, 65)
        Me.L5Chart.SuppressExceptions = True
        Me.L5Chart.TabIndex = 619
        Me.L5Chart.TabStop = False
        Me.L5Chart.Text = "L5 Chart"
        '
        'L4_ON_OFF
        '
        Me.L4_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L4_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L4_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L4_ON_OFF.Location = New System.Drawing.Point(85, 669)
        Me.L4_ON_OFF.Name = "L4_ON_OFF"
        Me.L4_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L4_ON_OFF.TabIndex = 616
        Me.L4_ON_OFF.Text = "OFF"
        Me.L4_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L4Chart
        '
        Me.L4Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea70.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea70.AxisX.MajorTickMark.Size = 5.0!
        ChartArea70.AxisX.MinorTickMark.Enabled = True
        ChartArea70.AxisX.MinorTickMark.Size = 5.0!
        ChartArea70.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea70.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea70.AxisY.IsStartedFromZero = False
        ChartArea70.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea70.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea70.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea70.AxisY.MinorTickMark.Enabled = True
        ChartArea70.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea70.AxisY.Title = "Y1A"
        ChartArea70.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea70.AxisY2.Interval = 1.0R
        ChartArea70.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea70.AxisY2.Maximum = 1.0R
        ChartArea70.AxisY2.Minimum = 0.0R
        ChartArea70.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea70.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea70.BackColor = System.Drawing.Color.White
        ChartArea70.Name = "ChartArea1"
        Me.L4Chart.ChartAreas.Add(ChartArea70)
        Legend70.Alignment = System.Drawing.StringAlignment.Center
        Legend70.BackColor = System.Drawing.Color.Transparent
        Legend70.DockedToChartArea = "ChartArea1"
        Legend70.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend70.Enabled = False
        Legend70.Name = "Legend1"
        Me.L4Chart.Legends.Add(Legend70)
        Me.L4Chart.Location = New System.Drawing.Point(99, 653)
        Me.L4Chart.Name = "L4Chart"
        Series70.BorderWidth = 2
        Series70.ChartArea = "ChartArea1"
        Series70.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series70.Color = System.Drawing.Color.Red
        Series70.Legend = "Legend1"
        Series70.Name = "L4"
        Series70.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L4Chart.Series.Add(Series70)
        Me.L4Chart.Size = New System.Drawing.Size(600, 65)
        Me.L4Chart.SuppressExceptions = True
        Me.L4Chart.TabIndex = 617
        Me.L4Chart.TabStop = False
        Me.L4Chart.Text = "L4 Chart"
        '
        'L3_ON_OFF
        '
        Me.L3_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L3_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L3_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L3_ON_OFF.Location = New System.Drawing.Point(84, 627)
        Me.L3_ON_OFF.Name = "L3_ON_OFF"
        Me.L3_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L3_ON_OFF.TabIndex = 614
        Me.L3_ON_OFF.Text = "OFF"
        Me.L3_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3Chart
        '
        Me.L3Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea71.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea71.AxisX.MajorTickMark.Size = 5.0!
        ChartArea71.AxisX.MinorTickMark.Enabled = True
        ChartArea71.AxisX.MinorTickMark.Size = 5.0!
        ChartArea71.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea71.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea71.AxisY.IsStartedFromZero = False
        ChartArea71.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea71.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea71.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea71.AxisY.MinorTickMark.Enabled = True
        ChartArea71.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea71.AxisY.Title = "Y1A"
        ChartArea71.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea71.AxisY2.Interval = 1.0R
        ChartArea71.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea71.AxisY2.Maximum = 1.0R
        ChartArea71.AxisY2.Minimum = 0.0R
        ChartArea71.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea71.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea71.BackColor = System.Drawing.Color.White
        ChartArea71.Name = "ChartArea1"
        Me.L3Chart.ChartAreas.Add(ChartArea71)
        Legend71.Alignment = System.Drawing.StringAlignment.Center
        Legend71.BackColor = System.Drawing.Color.Transparent
        Legend71.DockedToChartArea = "ChartArea1"
        Legend71.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend71.Enabled = False
        Legend71.Name = "Legend1"
        Me.L3Chart.Legends.Add(Legend71)
        Me.L3Chart.Location = New System.Drawing.Point(98, 611)
        Me.L3Chart.Name = "L3Chart"
        Series71.BorderWidth = 2
        Series71.ChartArea = "ChartArea1"
        Series71.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series71.Color = System.Drawing.Color.Pink
        Series71.Legend = "Legend1"
        Series71.Name = "L3"
        Series71.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L3Chart.Series.Add(Series71)
        Me.L3Chart.Size = New System.Drawing.Size(600, 65)
        Me.L3Chart.SuppressExceptions = True
        Me.L3Chart.TabIndex = 615
        Me.L3Chart.TabStop = False
        Me.L3Chart.Text = "L3 Chart"
        '
        'L2_ON_OFF
        '
        Me.L2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L2_ON_OFF.Location = New System.Drawing.Point(84, 585)
        Me.L2_ON_OFF.Name = "L2_ON_OFF"
        Me.L2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L2_ON_OFF.TabIndex = 612
        Me.L2_ON_OFF.Text = "OFF"
        Me.L2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2Chart
        '
        Me.L2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea72.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea72.AxisX.MajorTickMark.Size = 5.0!
        ChartArea72.AxisX.MinorTickMark.Enabled = True
        ChartArea72.AxisX.MinorTickMark.Size = 5.0!
        ChartArea72.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea72.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea72.AxisY.IsStartedFromZero = False
        ChartArea72.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea72.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea72.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea72.AxisY.MinorTickMark.Enabled = True
        ChartArea72.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea72.AxisY.Title = "Y1A"
        ChartArea72.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea72.AxisY2.Interval = 1.0R
        ChartArea72.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea72.AxisY2.Maximum = 1.0R
        ChartArea72.AxisY2.Minimum = 0.0R
        ChartArea72.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea72.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea72.BackColor = System.Drawing.Color.White
        ChartArea72.Name = "ChartArea1"
        Me.L2Chart.ChartAreas.Add(ChartArea72)
        Legend72.Alignment = System.Drawing.StringAlignment.Center
        Legend72.BackColor = System.Drawing.Color.Transparent
        Legend72.DockedToChartArea = "ChartArea1"
        Legend72.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend72.Enabled = False
        Legend72.Name = "Legend1"
        Me.L2Chart.Legends.Add(Legend72)
        Me.L2Chart.Location = New System.Drawing.Point(98, 569)
        Me.L2Chart.Name = "L2Chart"
        Series72.BorderWidth = 2
        Series72.ChartArea = "ChartArea1"
        Series72.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series72.Color = System.Drawing.Color.Purple
        Series72.Legend = "Legend1"
        Series72.Name = "L2"
        Series72.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L2Chart.Series.Add(Series72)
        Me.L2Chart.Size = New System.Drawing.Size(600, 65)
        Me.L2Chart.SuppressExceptions = True
        Me.L2Chart.TabIndex = 613
        Me.L2Chart.TabStop = False
        Me.L2Chart.Text = "L2 Chart"
        '
        'L1_ON_OFF
        '
        Me.L1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.L1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.L1_ON_OFF.Location = New System.Drawing.Point(84, 543)
        Me.L1_ON_OFF.Name = "L1_ON_OFF"
        Me.L1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.L1_ON_OFF.TabIndex = 610
        Me.L1_ON_OFF.Text = "OFF"
        Me.L1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1Chart
        '
        Me.L1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea73.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea73.AxisX.MajorTickMark.Size = 5.0!
        ChartArea73.AxisX.MinorTickMark.Enabled = True
        ChartArea73.AxisX.MinorTickMark.Size = 5.0!
        ChartArea73.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea73.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea73.AxisY.IsStartedFromZero = False
        ChartArea73.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea73.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea73.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea73.AxisY.MinorTickMark.Enabled = True
        ChartArea73.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea73.AxisY.Title = "Y1A"
        ChartArea73.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea73.AxisY2.Interval = 1.0R
        ChartArea73.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea73.AxisY2.Maximum = 1.0R
        ChartArea73.AxisY2.Minimum = 0.0R
        ChartArea73.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea73.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea73.BackColor = System.Drawing.Color.White
        ChartArea73.Name = "ChartArea1"
        Me.L1Chart.ChartAreas.Add(ChartArea73)
        Legend73.Alignment = System.Drawing.StringAlignment.Center
        Legend73.BackColor = System.Drawing.Color.Transparent
        Legend73.DockedToChartArea = "ChartArea1"
        Legend73.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend73.Enabled = False
        Legend73.Name = "Legend1"
        Me.L1Chart.Legends.Add(Legend73)
        Me.L1Chart.Location = New System.Drawing.Point(98, 527)
        Me.L1Chart.Name = "L1Chart"
        Series73.BorderWidth = 2
        Series73.ChartArea = "ChartArea1"
        Series73.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series73.Color = System.Drawing.Color.Blue
        Series73.Legend = "Legend1"
        Series73.Name = "L1"
        Series73.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.L1Chart.Series.Add(Series73)
        Me.L1Chart.Size = New System.Drawing.Size(600, 65)
        Me.L1Chart.SuppressExceptions = True
        Me.L1Chart.TabIndex = 611
        Me.L1Chart.TabStop = False
        Me.L1Chart.Text = "L1 Chart"
        '
        'chkL1toSH
        '
        Me.chkL1toSH.AutoSize = True
        Me.chkL1toSH.Location = New System.Drawing.Point(446, 55)
        Me.chkL1toSH.Name = "chkL1toSH"
        Me.chkL1toSH.Size = New System.Drawing.Size(68, 17)
        Me.chkL1toSH.TabIndex = 631
        Me.chkL1toSH.Text = "L1 to SH"
        Me.chkL1toSH.UseVisualStyleBackColor = True
        '
        'chkSH
        '
        Me.chkSH.AutoSize = True
        Me.chkSH.Location = New System.Drawing.Point(371, 55)
        Me.chkSH.Name = "chkSH"
        Me.chkSH.Size = New System.Drawing.Size(41, 17)
        Me.chkSH.TabIndex = 628
        Me.chkSH.Text = "SH"
        Me.chkSH.UseVisualStyleBackColor = True
        '
        'chkL6
        '
        Me.chkL6.AutoSize = True
        Me.chkL6.Location = New System.Drawing.Point(298, 55)
        Me.chkL6.Name = "chkL6"
        Me.chkL6.Size = New System.Drawing.Size(38, 17)
        Me.chkL6.TabIndex = 627
        Me.chkL6.Text = "L6"
        Me.chkL6.UseVisualStyleBackColor = True
        '
        'chkL5
        '
        Me.chkL5.AutoSize = True
        Me.chkL5.Location = New System.Drawing.Point(239, 55)
        Me.chkL5.Name = "chkL5"
        Me.chkL5.Size = New System.Drawing.Size(38, 17)
        Me.chkL5.TabIndex = 626
        Me.chkL5.Text = "L5"
        Me.chkL5.UseVisualStyleBackColor = True
        '
        'chkL4
        '
        Me.chkL4.AutoSize = True
        Me.chkL4.Location = New System.Drawing.Point(179, 55)
        Me.chkL4.Name = "chkL4"
        Me.chkL4.Size = New System.Drawing.Size(38, 17)
        Me.chkL4.TabIndex = 625
        Me.chkL4.Text = "L4"
        Me.chkL4.UseVisualStyleBackColor = True
        '
        'chkL3
        '
        Me.chkL3.AutoSize = True
        Me.chkL3.Location = New System.Drawing.Point(123, 55)
        Me.chkL3.Name = "chkL3"
        Me.chkL3.Size = New System.Drawing.Size(38, 17)
        Me.chkL3.TabIndex = 624
        Me.chkL3.Text = "L3"
        Me.chkL3.UseVisualStyleBackColor = True
        '
        'chkL2
        '
        Me.chkL2.AutoSize = True
        Me.chkL2.Location = New System.Drawing.Point(65, 55)
        Me.chkL2.Name = "chkL2"
        Me.chkL2.Size = New System.Drawing.Size(38, 17)
        Me.chkL2.TabIndex = 623
        Me.chkL2.Text = "L2"
        Me.chkL2.UseVisualStyleBackColor = True
        '
        'chkL1
        '
        Me.chkL1.AutoSize = True
        Me.chkL1.Location = New System.Drawing.Point(10, 55)
        Me.chkL1.Name = "chkL1"
        Me.chkL1.Size = New System.Drawing.Size(38, 17)
        Me.chkL1.TabIndex = 622
        Me.chkL1.Text = "L1"
        Me.chkL1.UseVisualStyleBackColor = True
        '
        'SOL2_ON_OFF
        '
        Me.SOL2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.SOL2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SOL2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.SOL2_ON_OFF.Location = New System.Drawing.Point(84, 501)
        Me.SOL2_ON_OFF.Name = "SOL2_ON_OFF"
        Me.SOL2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.SOL2_ON_OFF.TabIndex = 579
        Me.SOL2_ON_OFF.Text = "OFF"
        Me.SOL2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SOL2Chart
        '
        Me.SOL2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea74.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea74.AxisX.MajorTickMark.Size = 5.0!
        ChartArea74.AxisX.MinorTickMark.Enabled = True
        ChartArea74.AxisX.MinorTickMark.Size = 5.0!
        ChartArea74.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea74.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea74.AxisY.IsStartedFromZero = False
        ChartArea74.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea74.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea74.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea74.AxisY.MinorTickMark.Enabled = True
        ChartArea74.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea74.AxisY.Title = "Y1A"
        ChartArea74.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea74.AxisY2.Interval = 1.0R
        ChartArea74.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea74.AxisY2.Maximum = 1.0R
        ChartArea74.AxisY2.Minimum = 0.0R
        ChartArea74.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea74.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea74.BackColor = System.Drawing.Color.White
        ChartArea74.Name = "ChartArea1"
        Me.SOL2Chart.ChartAreas.Add(ChartArea74)
        Legend74.Alignment = System.Drawing.StringAlignment.Center
        Legend74.BackColor = System.Drawing.Color.Transparent
        Legend74.DockedToChartArea = "ChartArea1"
        Legend74.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend74.Enabled = False
        Legend74.Name = "Legend1"
        Me.SOL2Chart.Legends.Add(Legend74)
        Me.SOL2Chart.Location = New System.Drawing.Point(98, 485)
        Me.SOL2Chart.Name = "SOL2Chart"
        Series74.BorderWidth = 2
        Series74.ChartArea = "ChartArea1"
        Series74.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series74.Color = System.Drawing.Color.Goldenrod
        Series74.Legend = "Legend1"
        Series74.Name = "SOL2"
        Series74.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SOL2Chart.Series.Add(Series74)
        Me.SOL2Chart.Size = New System.Drawing.Size(600, 65)
        Me.SOL2Chart.SuppressExceptions = True
        Me.SOL2Chart.TabIndex = 609
        Me.SOL2Chart.TabStop = False
        Me.SOL2Chart.Text = "SOL2 Chart"
        '
        'SOL1_ON_OFF
        '
        Me.SOL1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.SOL1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SOL1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.SOL1_ON_OFF.Location = New System.Drawing.Point(84, 459)
        Me.SOL1_ON_OFF.Name = "SOL1_ON_OFF"
        Me.SOL1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.SOL1_ON_OFF.TabIndex = 577
        Me.SOL1_ON_OFF.Text = "OFF"
        Me.SOL1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SOL1Chart
        '
        Me.SOL1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea75.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea75.AxisX.MajorTickMark.Size = 10.0!
        ChartArea75.AxisX.MinorTickMark.Enabled = True
        ChartArea75.AxisX.MinorTickMark.Size = 5.0!
        ChartArea75.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea75.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea75.AxisY.IsStartedFromZero = False
        ChartArea75.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea75.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea75.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea75.AxisY.MinorTickMark.Enabled = True
        ChartArea75.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea75.AxisY.Title = "Y1A"
        ChartArea75.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea75.AxisY2.Interval = 1.0R
        ChartArea75.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea75.AxisY2.Maximum = 1.0R
        ChartArea75.AxisY2.Minimum = 0.0R
        ChartArea75.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea75.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea75.BackColor = System.Drawing.Color.White
        ChartArea75.Name = "ChartArea1"
        Me.SOL1Chart.ChartAreas.Add(ChartArea75)
        Legend75.Alignment = System.Drawing.StringAlignment.Center
        Legend75.BackColor = System.Drawing.Color.Transparent
        Legend75.DockedToChartArea = "ChartArea1"
        Legend75.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend75.Enabled = False
        Legend75.Name = "Legend1"
        Me.SOL1Chart.Legends.Add(Legend75)
        Me.SOL1Chart.Location = New System.Drawing.Point(98, 443)
        Me.SOL1Chart.Name = "SOL1Chart"
        Series75.BorderWidth = 2
        Series75.ChartArea = "ChartArea1"
        Series75.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series75.Color = System.Drawing.Color.OliveDrab
        Series75.Legend = "Legend1"
        Series75.Name = "SOL1"
        Series75.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SOL1Chart.Series.Add(Series75)
        Me.SOL1Chart.Size = New System.Drawing.Size(600, 65)
        Me.SOL1Chart.SuppressExceptions = True
        Me.SOL1Chart.TabIndex = 608
        Me.SOL1Chart.TabStop = False
        Me.SOL1Chart.Text = "SOL1 Chart"
        '
        'RV2_ON_OFF
        '
        Me.RV2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.RV2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RV2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.RV2_ON_OFF.Location = New System.Drawing.Point(84, 414)
        Me.RV2_ON_OFF.Name = "RV2_ON_OFF"
        Me.RV2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.RV2_ON_OFF.TabIndex = 575
        Me.RV2_ON_OFF.Text = "OFF"
        Me.RV2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RV2Chart
        '
        Me.RV2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea76.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea76.AxisX.MajorTickMark.Size = 10.0!
        ChartArea76.AxisX.MinorTickMark.Enabled = True
        ChartArea76.AxisX.MinorTickMark.Size = 5.0!
        ChartArea76.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea76.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea76.AxisY.IsStartedFromZero = False
        ChartArea76.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea76.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea76.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea76.AxisY.MinorTickMark.Enabled = True
        ChartArea76.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea76.AxisY.Title = "Y1A"
        ChartArea76.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea76.AxisY2.Interval = 1.0R
        ChartArea76.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea76.AxisY2.Maximum = 1.0R
        ChartArea76.AxisY2.Minimum = 0.0R
        ChartArea76.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea76.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea76.BackColor = System.Drawing.Color.White
        ChartArea76.Name = "ChartArea1"
        Me.RV2Chart.ChartAreas.Add(ChartArea76)
        Legend76.Alignment = System.Drawing.StringAlignment.Center
        Legend76.BackColor = System.Drawing.Color.Transparent
        Legend76.DockedToChartArea = "ChartArea1"
        Legend76.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend76.Enabled = False
        Legend76.Name = "Legend1"
        Me.RV2Chart.Legends.Add(Legend76)
        Me.RV2Chart.Location = New System.Drawing.Point(98, 401)
        Me.RV2Chart.Name = "RV2Chart"
        Series76.BorderWidth = 2
        Series76.ChartArea = "ChartArea1"
        Series76.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series76.Color = System.Drawing.Color.DarkBlue
        Series76.Legend = "Legend1"
        Series76.Name = "RV2"
        Series76.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.RV2Chart.Series.Add(Series76)
        Me.RV2Chart.Size = New System.Drawing.Size(600, 65)
        Me.RV2Chart.SuppressExceptions = True
        Me.RV2Chart.TabIndex = 588
        Me.RV2Chart.TabStop = False
        Me.RV2Chart.Text = "RV2 Chart"
        '
        'RV1_ON_OFF
        '
        Me.RV1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.RV1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RV1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.RV1_ON_OFF.Location = New System.Drawing.Point(84, 372)
        Me.RV1_ON_OFF.Name = "RV1_ON_OFF"
        Me.RV1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.RV1_ON_OFF.TabIndex = 574
        Me.RV1_ON_OFF.Text = "OFF"
        Me.RV1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RV1Chart
        '
        Me.RV1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea77.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea77.AxisX.MajorTickMark.Size = 10.0!
        ChartArea77.AxisX.MinorTickMark.Enabled = True
        ChartArea77.AxisX.MinorTickMark.Size = 5.0!
        ChartArea77.AxisX2.Interval = 1.0R
        ChartArea77.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea77.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea77.AxisY.IsStartedFromZero = False
        ChartArea77.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea77.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea77.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea77.AxisY.MinorTickMark.Enabled = True
        ChartArea77.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea77.AxisY.Title = "Y1A"
        ChartArea77.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea77.AxisY2.Interval = 1.0R
        ChartArea77.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea77.AxisY2.Maximum = 1.0R
        ChartArea77.AxisY2.Minimum = 0.0R
        ChartArea77.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea77.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea77.BackColor = System.Drawing.Color.White
        ChartArea77.Name = "ChartArea1"
        Me.RV1Chart.ChartAreas.Add(ChartArea77)
        Legend77.Alignment = System.Drawing.StringAlignment.Center
        Legend77.BackColor = System.Drawing.Color.Transparent
        Legend77.DockedToChartArea = "ChartArea1"
        Legend77.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend77.Enabled = False
        Legend77.Name = "Legend1"
        Me.RV1Chart.Legends.Add(Legend77)
        Me.RV1Chart.Location = New System.Drawing.Point(98, 359)
        Me.RV1Chart.Name = "RV1Chart"
        Series77.BorderWidth = 2
        Series77.ChartArea = "ChartArea1"
        Series77.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series77.Color = System.Drawing.Color.DeepSkyBlue
        Series77.Legend = "Legend1"
        Series77.Name = "RV1"
        Series77.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.RV1Chart.Series.Add(Series77)
        Me.RV1Chart.Size = New System.Drawing.Size(600, 65)
        Me.RV1Chart.SuppressExceptions = True
        Me.RV1Chart.TabIndex = 589
        Me.RV1Chart.TabStop = False
        Me.RV1Chart.Text = "RV1 Chart"
        '
        'STAGE2_ON_OFF
        '
        Me.STAGE2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.STAGE2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STAGE2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAGE2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.STAGE2_ON_OFF.Location = New System.Drawing.Point(84, 330)
        Me.STAGE2_ON_OFF.Name = "STAGE2_ON_OFF"
        Me.STAGE2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.STAGE2_ON_OFF.TabIndex = 573
        Me.STAGE2_ON_OFF.Text = "OFF"
        Me.STAGE2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'STAGE2Chart
        '
        Me.STAGE2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea78.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea78.AxisX.MajorTickMark.Size = 10.0!
        ChartArea78.AxisX.MinorTickMark.Enabled = True
        ChartArea78.AxisX.MinorTickMark.Size = 5.0!
        ChartArea78.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea78.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea78.AxisY.IsStartedFromZero = False
        ChartArea78.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea78.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea78.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea78.AxisY.MinorTickMark.Enabled = True
        ChartArea78.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea78.AxisY.Title = "Y1A"
        ChartArea78.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea78.AxisY2.Interval = 1.0R
        ChartArea78.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea78.AxisY2.Maximum = 1.0R
        ChartArea78.AxisY2.Minimum = 0.0R
        ChartArea78.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea78.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea78.BackColor = System.Drawing.Color.White
        ChartArea78.Name = "ChartArea1"
        Me.STAGE2Chart.ChartAreas.Add(ChartArea78)
        Legend78.Alignment = System.Drawing.StringAlignment.Center
        Legend78.BackColor = System.Drawing.Color.Transparent
        Legend78.DockedToChartArea = "ChartArea1"
        Legend78.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend78.Enabled = False
        Legend78.Name = "Legend1"
        Me.STAGE2Chart.Legends.Add(Legend78)
        Me.STAGE2Chart.Location = New System.Drawing.Point(98, 317)
        Me.STAGE2Chart.Name = "STAGE2Chart"
        Series78.BorderWidth = 2
        Series78.ChartArea = "ChartArea1"
        Series78.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series78.Color = System.Drawing.Color.PaleVioletRed
        Series78.Legend = "Legend1"
        Series78.Name = "STAGE2"
        Series78.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.STAGE2Chart.Series.Add(Series78)
        Me.STAGE2Chart.Size = New System.Drawing.Size(600, 65)
        Me.STAGE2Chart.SuppressExceptions = True
        Me.STAGE2Chart.TabIndex = 604
        Me.STAGE2Chart.TabStop = False
        Me.STAGE2Chart.Text = "STAGE 2 Chart"
        '
        'STAGE1_ON_OFF
        '
        Me.STAGE1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.STAGE1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STAGE1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAGE1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.STAGE1_ON_OFF.Location = New System.Drawing.Point(84, 288)
        Me.STAGE1_ON_OFF.Name = "STAGE1_ON_OFF"
        Me.STAGE1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.STAGE1_ON_OFF.TabIndex = 572
        Me.STAGE1_ON_OFF.Text = "OFF"
        Me.STAGE1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'STAGE1Chart
        '
        Me.STAGE1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea79.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea79.AxisX.MajorTickMark.Size = 10.0!
        ChartArea79.AxisX.MinorTickMark.Enabled = True
        ChartArea79.AxisX.MinorTickMark.Size = 5.0!
        ChartArea79.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea79.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea79.AxisY.IsStartedFromZero = False
        ChartArea79.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea79.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea79.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea79.AxisY.MinorTickMark.Enabled = True
        ChartArea79.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea79.AxisY.Title = "Y1A"
        ChartArea79.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea79.AxisY2.Interval = 1.0R
        ChartArea79.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea79.AxisY2.Maximum = 1.0R
        ChartArea79.AxisY2.Minimum = 0.0R
        ChartArea79.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea79.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea79.BackColor = System.Drawing.Color.White
        ChartArea79.Name = "ChartArea1"
        Me.STAGE1Chart.ChartAreas.Add(ChartArea79)
        Legend79.Alignment = System.Drawing.StringAlignment.Center
        Legend79.BackColor = System.Drawing.Color.Transparent
        Legend79.DockedToChartArea = "ChartArea1"
        Legend79.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend79.Enabled = False
        Legend79.Name = "Legend1"
        Me.STAGE1Chart.Legends.Add(Legend79)
        Me.STAGE1Chart.Location = New System.Drawing.Point(98, 275)
        Me.STAGE1Chart.Name = "STAGE1Chart"
        Series79.BorderWidth = 2
        Series79.ChartArea = "ChartArea1"
        Series79.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series79.Color = System.Drawing.Color.RoyalBlue
        Series79.Legend = "Legend1"
        Series79.Name = "STAGE1"
        Series79.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.STAGE1Chart.Series.Add(Series79)
        Me.STAGE1Chart.Size = New System.Drawing.Size(600, 65)
        Me.STAGE1Chart.SuppressExceptions = True
        Me.STAGE1Chart.TabIndex = 603
        Me.STAGE1Chart.TabStop = False
        Me.STAGE1Chart.Text = "STAGE1 Chart"
        '
        'DO3_ON_OFF
        '
        Me.DO3_ON_OFF.BackColor = System.Drawing.Color.White
        Me.DO3_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO3_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO3_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.DO3_ON_OFF.Location = New System.Drawing.Point(84, 246)
        Me.DO3_ON_OFF.Name = "DO3_ON_OFF"
        Me.DO3_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.DO3_ON_OFF.TabIndex = 578
        Me.DO3_ON_OFF.Text = "OFF"
        Me.DO3_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DO3Chart
        '
        Me.DO3Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea80.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea80.AxisX.MajorTickMark.Size = 10.0!
        ChartArea80.AxisX.MinorTickMark.Enabled = True
        ChartArea80.AxisX.MinorTickMark.Size = 5.0!
        ChartArea80.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea80.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea80.AxisY.IsStartedFromZero = False
        ChartArea80.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea80.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea80.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea80.AxisY.MinorTickMark.Enabled = True
        ChartArea80.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea80.AxisY.Title = "Y1A"
        ChartArea80.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea80.AxisY2.Interval = 1.0R
        ChartArea80.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea80.AxisY2.Maximum = 1.0R
        ChartArea80.AxisY2.Minimum = 0.0R
        ChartArea80.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea80.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea80.BackColor = System.Drawing.Color.White
        ChartArea80.Name = "ChartArea1"
        Me.DO3Chart.ChartAreas.Add(ChartArea80)
        Legend80.Alignment = System.Drawing.StringAlignment.Center
        Legend80.BackColor = System.Drawing.Color.Transparent
        Legend80.DockedToChartArea = "ChartArea1"
        Legend80.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend80.Enabled = False
        Legend80.Name = "Legend1"
        Me.DO3Chart.Legends.Add(Legend80)
        Me.DO3Chart.Location = New System.Drawing.Point(99, 233)
        Me.DO3Chart.Name = "DO3Chart"
        Series80.BorderWidth = 2
        Series80.ChartArea = "ChartArea1"
        Series80.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series80.Color = System.Drawing.Color.Red
        Series80.Legend = "Legend1"
        Series80.Name = "DO3"
        Series80.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.DO3Chart.Series.Add(Series80)
        Me.DO3Chart.Size = New System.Drawing.Size(600, 65)
        Me.DO3Chart.SuppressExceptions = True
        Me.DO3Chart.TabIndex = 600
        Me.DO3Chart.TabStop = False
        Me.DO3Chart.Text = "E Chart"
        '
        'DO2_ON_OFF
        '
        Me.DO2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.DO2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.DO2_ON_OFF.Location = New System.Drawing.Point(84, 204)
        Me.DO2_ON_OFF.Name = "DO2_ON_OFF"
        Me.DO2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.DO2_ON_OFF.TabIndex = 576
        Me.DO2_ON_OFF.Text = "OFF"
        Me.DO2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DO2Chart
        '
        Me.DO2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea81.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea81.AxisX.MajorTickMark.Size = 10.0!
        ChartArea81.AxisX.MinorTickMark.Enabled = True
        ChartArea81.AxisX.MinorTickMark.Size = 5.0!
        ChartArea81.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea81.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea81.AxisY.IsStartedFromZero = False
        ChartArea81.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea81.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea81.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea81.AxisY.MinorTickMark.Enabled = True
        ChartArea81.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea81.AxisY.Title = "Y1A"
        ChartArea81.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea81.AxisY2.Interval = 1.0R
        ChartArea81.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea81.AxisY2.Maximum = 1.0R
        ChartArea81.AxisY2.Minimum = 0.0R
        ChartArea81.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea81.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea81.BackColor = System.Drawing.Color.White
        ChartArea81.Name = "ChartArea1"
        Me.DO2Chart.ChartAreas.Add(ChartArea81)
        Legend81.Alignment = System.Drawing.StringAlignment.Center
        Legend81.BackColor = System.Drawing.Color.Transparent
        Legend81.DockedToChartArea = "ChartArea1"
        Legend81.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend81.Enabled = False
        Legend81.Name = "Legend1"
        Me.DO2Chart.Legends.Add(Legend81)
        Me.DO2Chart.Location = New System.Drawing.Point(98, 191)
        Me.DO2Chart.Name = "DO2Chart"
        Series81.BorderWidth = 2
        Series81.ChartArea = "ChartArea1"
        Series81.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series81.Color = System.Drawing.Color.Orange
        Series81.Legend = "Legend1"
        Series81.Name = "DO2"
        Series81.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.DO2Chart.Series.Add(Series81)
        Me.DO2Chart.Size = New System.Drawing.Size(600, 65)
        Me.DO2Chart.SuppressExceptions = True
        Me.DO2Chart.TabIndex = 597
        Me.DO2Chart.TabStop = False
        Me.DO2Chart.Text = "W2 Chart"
        '
        'DO1_ON_OFF
        '
        Me.DO1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.DO1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.DO1_ON_OFF.Location = New System.Drawing.Point(84, 162)
        Me.DO1_ON_OFF.Name = "DO1_ON_OFF"
        Me.DO1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.DO1_ON_OFF.TabIndex = 571
        Me.DO1_ON_OFF.Text = "OFF"
        Me.DO1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DO1Chart
        '
        Me.DO1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea82.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea82.AxisX.MajorTickMark.Size = 10.0!
        ChartArea82.AxisX.MinorTickMark.Enabled = True
        ChartArea82.AxisX.MinorTickMark.Size = 5.0!
        ChartArea82.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea82.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea82.AxisY.IsStartedFromZero = False
        ChartArea82.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea82.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea82.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea82.AxisY.MinorTickMark.Enabled = True
        ChartArea82.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea82.AxisY.Title = "Y1A"
        ChartArea82.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea82.AxisY2.Interval = 1.0R
        ChartArea82.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea82.AxisY2.Maximum = 1.0R
        ChartArea82.AxisY2.Minimum = 0.0R
        ChartArea82.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea82.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea82.BackColor = System.Drawing.Color.White
        ChartArea82.BorderColor = System.Drawing.Color.LightGray
        ChartArea82.Name = "ChartArea1"
        Me.DO1Chart.ChartAreas.Add(ChartArea82)
        Legend82.Alignment = System.Drawing.StringAlignment.Center
        Legend82.BackColor = System.Drawing.Color.Transparent
        Legend82.DockedToChartArea = "ChartArea1"
        Legend82.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend82.Enabled = False
        Legend82.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend82.Name = "Legend1"
        Me.DO1Chart.Legends.Add(Legend82)
        Me.DO1Chart.Location = New System.Drawing.Point(98, 149)
        Me.DO1Chart.Name = "DO1Chart"
        Series82.BorderWidth = 2
        Series82.ChartArea = "ChartArea1"
        Series82.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series82.Color = System.Drawing.Color.ForestGreen
        Series82.Legend = "Legend1"
        Series82.Name = "DO1"
        Series82.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.DO1Chart.Series.Add(Series82)
        Me.DO1Chart.Size = New System.Drawing.Size(600, 65)
        Me.DO1Chart.SuppressExceptions = True
        Me.DO1Chart.TabIndex = 596
        Me.DO1Chart.TabStop = False
        Me.DO1Chart.Text = "Y1 Chart"
        '
        'DO0_ON_OFF
        '
        Me.DO0_ON_OFF.BackColor = System.Drawing.Color.White
        Me.DO0_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO0_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO0_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.DO0_ON_OFF.Location = New System.Drawing.Point(84, 120)
        Me.DO0_ON_OFF.Name = "DO0_ON_OFF"
        Me.DO0_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.DO0_ON_OFF.TabIndex = 570
        Me.DO0_ON_OFF.Text = "OFF"
        Me.DO0_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DO0Chart
        '
        Me.DO0Chart.BackColor = System.Drawing.SystemColors.Control
        Me.DO0Chart.BorderlineColor = System.Drawing.SystemColors.Control
        Me.DO0Chart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Me.DO0Chart.BorderSkin.BorderColor = System.Drawing.Color.LightGray
        ChartArea83.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea83.AxisX.LineColor = System.Drawing.Color.White
        ChartArea83.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea83.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea83.AxisX.MajorTickMark.Size = 10.0!
        ChartArea83.AxisX.MinorTickMark.Enabled = True
        ChartArea83.AxisX.MinorTickMark.Size = 5.0!
        ChartArea83.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea83.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea83.AxisY.IsStartedFromZero = False
        ChartArea83.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea83.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea83.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea83.AxisY.Maximum = 1.0R
        ChartArea83.AxisY.Minimum = 0.0R
        ChartArea83.AxisY.MinorTickMark.Enabled = True
        ChartArea83.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea83.AxisY.Title = "Y1"
        ChartArea83.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea83.AxisY.TitleForeColor = System.Drawing.Color.ForestGreen
        ChartArea83.AxisY2.Interval = 1.0R
        ChartArea83.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea83.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea83.AxisY2.Maximum = 1.0R
        ChartArea83.AxisY2.Minimum = 0.0R
        ChartArea83.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea83.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea83.BackColor = System.Drawing.Color.White
        ChartArea83.Name = "ChartArea1"
        ChartArea83.ShadowColor = System.Drawing.Color.LightGray
        Me.DO0Chart.ChartAreas.Add(ChartArea83)
        Legend83.Alignment = System.Drawing.StringAlignment.Center
        Legend83.BackColor = System.Drawing.Color.Transparent
        Legend83.DockedToChartArea = "ChartArea1"
        Legend83.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend83.Enabled = False
        Legend83.Name = "Legend1"
        Me.DO0Chart.Legends.Add(Legend83)
        Me.DO0Chart.Location = New System.Drawing.Point(98, 107)
        Me.DO0Chart.Name = "DO0Chart"
        Series83.BorderWidth = 2
        Series83.ChartArea = "ChartArea1"
        Series83.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series83.Color = System.Drawing.Color.LimeGreen
        Series83.Legend = "Legend1"
        Series83.Name = "DO0"
        Series83.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.DO0Chart.Series.Add(Series83)
        Me.DO0Chart.Size = New System.Drawing.Size(600, 65)
        Me.DO0Chart.SuppressExceptions = True
        Me.DO0Chart.TabIndex = 595
        Me.DO0Chart.TabStop = False
        Me.DO0Chart.Text = "DO0 Chart"
        '
        'chkDO0
        '
        Me.chkDO0.AutoSize = True
        Me.chkDO0.Location = New System.Drawing.Point(65, 34)
        Me.chkDO0.Name = "chkDO0"
        Me.chkDO0.Size = New System.Drawing.Size(48, 17)
        Me.chkDO0.TabIndex = 583
        Me.chkDO0.Text = "DO0"
        Me.chkDO0.UseVisualStyleBackColor = True
        '
        'chkDO1
        '
        Me.chkDO1.AutoSize = True
        Me.chkDO1.Location = New System.Drawing.Point(123, 34)
        Me.chkDO1.Name = "chkDO1"
        Me.chkDO1.Size = New System.Drawing.Size(48, 17)
        Me.chkDO1.TabIndex = 584
        Me.chkDO1.Text = "DO1"
        Me.chkDO1.UseVisualStyleBackColor = True
        '
        'ICR_ON_OFF
        '
        Me.ICR_ON_OFF.BackColor = System.Drawing.Color.White
        Me.ICR_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICR_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICR_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.ICR_ON_OFF.Location = New System.Drawing.Point(84, 78)
        Me.ICR_ON_OFF.Name = "ICR_ON_OFF"
        Me.ICR_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.ICR_ON_OFF.TabIndex = 580
        Me.ICR_ON_OFF.Text = "OFF"
        Me.ICR_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSOL2
        '
        Me.chkSOL2.AutoSize = True
        Me.chkSOL2.Location = New System.Drawing.Point(554, 55)
        Me.chkSOL2.Name = "chkSOL2"
        Me.chkSOL2.Size = New System.Drawing.Size(53, 17)
        Me.chkSOL2.TabIndex = 602
        Me.chkSOL2.Text = "SOL2"
        Me.chkSOL2.UseVisualStyleBackColor = True
        '
        'chkSOL1
        '
        Me.chkSOL1.AutoSize = True
        Me.chkSOL1.Location = New System.Drawing.Point(554, 34)
        Me.chkSOL1.Name = "chkSOL1"
        Me.chkSOL1.Size = New System.Drawing.Size(53, 17)
        Me.chkSOL1.TabIndex = 601
        Me.chkSOL1.Text = "SOL1"
        Me.chkSOL1.UseVisualStyleBackColor = True
        '
        'chkRV2
        '
        Me.chkRV2.AutoSize = True
        Me.chkRV2.Location = New System.Drawing.Point(501, 34)
        Me.chkRV2.Name = "chkRV2"
        Me.chkRV2.Size = New System.Drawing.Size(47, 17)
        Me.chkRV2.TabIndex = 594
        Me.chkRV2.Text = "RV2"
        Me.chkRV2.UseVisualStyleBackColor = True
        '
        'chkRV1
        '
        Me.chkRV1.AutoSize = True
        Me.chkRV1.Location = New System.Drawing.Point(446, 34)
        Me.chkRV1.Name = "chkRV1"
        Me.chkRV1.Size = New System.Drawing.Size(47, 17)
        Me.chkRV1.TabIndex = 599
        Me.chkRV1.Text = "RV1"
        Me.chkRV1.UseVisualStyleBackColor = True
        '
        'chkSTAGE2
        '
        Me.chkSTAGE2.AutoSize = True
        Me.chkSTAGE2.Location = New System.Drawing.Point(371, 34)
        Me.chkSTAGE2.Name = "chkSTAGE2"
        Me.chkSTAGE2.Size = New System.Drawing.Size(68, 17)
        Me.chkSTAGE2.TabIndex = 585
        Me.chkSTAGE2.Text = "STAGE2"
        Me.chkSTAGE2.UseVisualStyleBackColor = True
        '
        'chkSTAGE1
        '
        Me.chkSTAGE1.AutoSize = True
        Me.chkSTAGE1.Location = New System.Drawing.Point(298, 34)
        Me.chkSTAGE1.Name = "chkSTAGE1"
        Me.chkSTAGE1.Size = New System.Drawing.Size(68, 17)
        Me.chkSTAGE1.TabIndex = 582
        Me.chkSTAGE1.Text = "STAGE1"
        Me.chkSTAGE1.UseVisualStyleBackColor = True
        '
        'chkDO2
        '
        Me.chkDO2.AutoSize = True
        Me.chkDO2.Location = New System.Drawing.Point(179, 34)
        Me.chkDO2.Name = "chkDO2"
        Me.chkDO2.Size = New System.Drawing.Size(48, 17)
        Me.chkDO2.TabIndex = 605
        Me.chkDO2.Text = "DO2"
        Me.chkDO2.UseVisualStyleBackColor = True
        '
        'chkDO3
        '
        Me.chkDO3.AutoSize = True
        Me.chkDO3.Location = New System.Drawing.Point(239, 34)
        Me.chkDO3.Name = "chkDO3"
        Me.chkDO3.Size = New System.Drawing.Size(48, 17)
        Me.chkDO3.TabIndex = 606
        Me.chkDO3.Text = "DO3"
        Me.chkDO3.UseVisualStyleBackColor = True
        '
        'chkICR
        '
        Me.chkICR.AutoSize = True
        Me.chkICR.Location = New System.Drawing.Point(10, 34)
        Me.chkICR.Name = "chkICR"
        Me.chkICR.Size = New System.Drawing.Size(44, 17)
        Me.chkICR.TabIndex = 607
        Me.chkICR.Text = "ICR"
        Me.chkICR.UseVisualStyleBackColor = True
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(180, 11)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 593
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(485, 11)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 590
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(6, 6)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 581
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'ICRChart
        '
        Me.ICRChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea84.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea84.AxisX.MajorTickMark.Size = 10.0!
        ChartArea84.AxisX.MinorTickMark.Enabled = True
        ChartArea84.AxisX.MinorTickMark.Size = 5.0!
        ChartArea84.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea84.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea84.AxisY.IsStartedFromZero = False
        ChartArea84.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea84.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea84.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea84.AxisY.MinorTickMark.Enabled = True
        ChartArea84.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea84.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea84.AxisY2.Interval = 1.0R
        ChartArea84.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea84.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea84.AxisY2.Maximum = 1.0R
        ChartArea84.AxisY2.Minimum = 0.0R
        ChartArea84.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea84.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea84.BackColor = System.Drawing.Color.White
        ChartArea84.Name = "ChartArea1"
        Me.ICRChart.ChartAreas.Add(ChartArea84)
        Legend84.Alignment = System.Drawing.StringAlignment.Center
        Legend84.BackColor = System.Drawing.Color.Transparent
        Legend84.DockedToChartArea = "ChartArea1"
        Legend84.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend84.Enabled = False
        Legend84.Name = "Legend1"
        Me.ICRChart.Legends.Add(Legend84)
        Me.ICRChart.Location = New System.Drawing.Point(98, 65)
        Me.ICRChart.Name = "ICRChart"
        Series84.BorderWidth = 2
        Series84.ChartArea = "ChartArea1"
        Series84.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series84.Color = System.Drawing.Color.MediumOrchid
        Series84.Legend = "Legend1"
        Series84.Name = "ICR"
        Series84.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.ICRChart.Series.Add(Series84)
        Me.ICRChart.Size = New System.Drawing.Size(600, 65)
        Me.ICRChart.SuppressExceptions = True
        Me.ICRChart.TabIndex = 598
        Me.ICRChart.TabStop = False
        Me.ICRChart.Text = "ICR Chart"
        '
        'ICRLabel
        '
        Me.ICRLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ICRLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICRLabel.Location = New System.Drawing.Point(6, 78)
        Me.ICRLabel.Name = "ICRLabel"
        Me.ICRLabel.Size = New System.Drawing.Size(72, 20)
        Me.ICRLabel.TabIndex = 632
        Me.ICRLabel.Text = "ICR"
        Me.ICRLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DO0Label
        '
        Me.DO0Label.BackColor = System.Drawing.SystemColors.Control
        Me.DO0Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO0Label.Location = New System.Drawing.Point(6, 120)
        Me.DO0Label.Name = "DO0Label"
        Me.DO0Label.Size = New System.Drawing.Size(72, 20)
        Me.DO0Label.TabIndex = 633
        Me.DO0Label.Text = "DO0"
        Me.DO0Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DO1Label
        '
        Me.DO1Label.BackColor = System.Drawing.SystemColors.Control
        Me.DO1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO1Label.Location = New System.Drawing.Point(6, 162)
        Me.DO1Label.Name = "DO1Label"
        Me.DO1Label.Size = New System.Drawing.Size(72, 20)
        Me.DO1Label.TabIndex = 634
        Me.DO1Label.Text = "DO1"
        Me.DO1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DO2Label
        '
        Me.DO2Label.BackColor = System.Drawing.SystemColors.Control
        Me.DO2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO2Label.Location = New System.Drawing.Point(6, 204)
        Me.DO2Label.Name = "DO2Label"
        Me.DO2Label.Size = New System.Drawing.Size(72, 20)
        Me.DO2Label.TabIndex = 635
        Me.DO2Label.Text = "DO2"
        Me.DO2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DO3Label
        '
        Me.DO3Label.BackColor = System.Drawing.SystemColors.Control
        Me.DO3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO3Label.Location = New System.Drawing.Point(6, 246)
        Me.DO3Label.Name = "DO3Label"
        Me.DO3Label.Size = New System.Drawing.Size(72, 20)
        Me.DO3Label.TabIndex = 636
        Me.DO3Label.Text = "DO3"
        Me.DO3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage1Label
        '
        Me.Stage1Label.BackColor = System.Drawing.SystemColors.Control
        Me.Stage1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Label.Location = New System.Drawing.Point(6, 288)
        Me.Stage1Label.Name = "Stage1Label"
        Me.Stage1Label.Size = New System.Drawing.Size(72, 20)
        Me.Stage1Label.TabIndex = 637
        Me.Stage1Label.Text = "STAGE 1"
        Me.Stage1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage2Label
        '
        Me.Stage2Label.BackColor = System.Drawing.SystemColors.Control
        Me.Stage2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Label.Location = New System.Drawing.Point(6, 330)
        Me.Stage2Label.Name = "Stage2Label"
        Me.Stage2Label.Size = New System.Drawing.Size(72, 20)
        Me.Stage2Label.TabIndex = 638
        Me.Stage2Label.Text = "STAGE 2"
        Me.Stage2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RV1Label
        '
        Me.RV1Label.BackColor = System.Drawing.SystemColors.Control
        Me.RV1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV1Label.Location = New System.Drawing.Point(6, 372)
        Me.RV1Label.Name = "RV1Label"
        Me.RV1Label.Size = New System.Drawing.Size(72, 20)
        Me.RV1Label.TabIndex = 639
        Me.RV1Label.Text = "RV1"
        Me.RV1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RV2Label
        '
        Me.RV2Label.BackColor = System.Drawing.SystemColors.Control
        Me.RV2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV2Label.Location = New System.Drawing.Point(6, 414)
        Me.RV2Label.Name = "RV2Label"
        Me.RV2Label.Size = New System.Drawing.Size(72, 20)
        Me.RV2Label.TabIndex = 640
        Me.RV2Label.Text = "RV2"
        Me.RV2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SOL1Label
        '
        Me.SOL1Label.BackColor = System.Drawing.SystemColors.Control
        Me.SOL1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL1Label.Location = New System.Drawing.Point(6, 459)
        Me.SOL1Label.Name = "SOL1Label"
        Me.SOL1Label.Size = New System.Drawing.Size(72, 20)
        Me.SOL1Label.TabIndex = 641
        Me.SOL1Label.Text = "SOL1"
        Me.SOL1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SOL2Label
        '
        Me.SOL2Label.BackColor = System.Drawing.SystemColors.Control
        Me.SOL2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL2Label.Location = New System.Drawing.Point(6, 501)
        Me.SOL2Label.Name = "SOL2Label"
        Me.SOL2Label.Size = New System.Drawing.Size(72, 20)
        Me.SOL2Label.TabIndex = 642
        Me.SOL2Label.Text = "SOL2"
        Me.SOL2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L1Label
        '
        Me.L1Label.BackColor = System.Drawing.SystemColors.Control
        Me.L1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label.Location = New System.Drawing.Point(6, 543)
        Me.L1Label.Name = "L1Label"
        Me.L1Label.Size = New System.Drawing.Size(72, 20)
        Me.L1Label.TabIndex = 643
        Me.L1Label.Text = "L1"
        Me.L1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L2Label
        '
        Me.L2Label.BackColor = System.Drawing.SystemColors.Control
        Me.L2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2Label.Location = New System.Drawing.Point(6, 585)
        Me.L2Label.Name = "L2Label"
        Me.L2Label.Size = New System.Drawing.Size(72, 20)
        Me.L2Label.TabIndex = 644
        Me.L2Label.Text = "L2"
        Me.L2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L3Label
        '
        Me.L3Label.BackColor = System.Drawing.SystemColors.Control
        Me.L3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3Label.Location = New System.Drawing.Point(6, 627)
        Me.L3Label.Name = "L3Label"
        Me.L3Label.Size = New System.Drawing.Size(72, 20)
        Me.L3Label.TabIndex = 645
        Me.L3Label.Text = "L3"
        Me.L3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L4Label
        '
        Me.L4Label.BackColor = System.Drawing.SystemColors.Control
        Me.L4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4Label.Location = New System.Drawing.Point(6, 669)
        Me.L4Label.Name = "L4Label"
        Me.L4Label.Size = New System.Drawing.Size(72, 20)
        Me.L4Label.TabIndex = 646
        Me.L4Label.Text = "L4"
        Me.L4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L4_Tip.SetToolTip(Me.L4Label, "Pin OFF = Auxiliary ON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin  ON = Auxiliary OFF")
        '
        'L5Label
        '
        Me.L5Label.BackColor = System.Drawing.SystemColors.Control
        Me.L5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5Label.Location = New System.Drawing.Point(6, 711)
        Me.L5Label.Name = "L5Label"
        Me.L5Label.Size = New System.Drawing.Size(72, 20)
        Me.L5Label.TabIndex = 647
        Me.L5Label.Text = "L5"
        Me.L5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L6Label
        '
        Me.L6Label.BackColor = System.Drawing.SystemColors.Control
        Me.L6Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6Label.Location = New System.Drawing.Point(6, 753)
        Me.L6Label.Name = "L6Label"
        Me.L6Label.Size = New System.Drawing.Size(72, 20)
        Me.L6Label.TabIndex = 648
        Me.L6Label.Text = "L6"
        Me.L6Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SHLabel
        '
        Me.SHLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SHLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHLabel.Location = New System.Drawing.Point(6, 795)
        Me.SHLabel.Name = "SHLabel"
        Me.SHLabel.Size = New System.Drawing.Size(72, 20)
        Me.SHLabel.TabIndex = 649
        Me.SHLabel.Text = "SH"
        Me.SHLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.BackColor = System.Drawing.SystemColors.Control
        Me.RefreshRate.Location = New System.Drawing.Point(78, 11)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 650
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPHS2
        '
        Me.chkPHS2.AutoSize = True
        Me.chkPHS2.Location = New System.Drawing.Point(613, 55)
        Me.chkPHS2.Name = "chkPHS2"
        Me.chkPHS2.Size = New System.Drawing.Size(54, 17)
        Me.chkPHS2.TabIndex = 652
        Me.chkPHS2.Text = "PHS2"
        Me.chkPHS2.UseVisualStyleBackColor = True
        '
        'chkPHS1
        '
        Me.chkPHS1.AutoSize = True
        Me.chkPHS1.Location = New System.Drawing.Point(613, 34)
        Me.chkPHS1.Name = "chkPHS1"
        Me.chkPHS1.Size = New System.Drawing.Size(54, 17)
        Me.chkPHS1.TabIndex = 651
        Me.chkPHS1.Text = "PHS1"
        Me.chkPHS1.UseVisualStyleBackColor = True
        '
        'PHS2Label
        '
        Me.PHS2Label.BackColor = System.Drawing.SystemColors.Control
        Me.PHS2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS2Label.Location = New System.Drawing.Point(6, 879)
        Me.PHS2Label.Name = "PHS2Label"
        Me.PHS2Label.Size = New System.Drawing.Size(72, 20)
        Me.PHS2Label.TabIndex = 664
        Me.PHS2Label.Text = "PHS2"
        Me.PHS2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PHS2_ON_OFF
        '
        Me.PHS2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.PHS2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PHS2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.PHS2_ON_OFF.Location = New System.Drawing.Point(85, 879)
        Me.PHS2_ON_OFF.Name = "PHS2_ON_OFF"
        Me.PHS2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.PHS2_ON_OFF.TabIndex = 662
        Me.PHS2_ON_OFF.Text = "OFF"
        Me.PHS2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PHS2Chart
        '
        Me.PHS2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea85.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea85.AxisX.MajorTickMark.Size = 10.0!
        ChartArea85.AxisX.MinorTickMark.Enabled = True
        ChartArea85.AxisX.MinorTickMark.Size = 5.0!
        ChartArea85.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea85.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea85.AxisY.IsStartedFromZero = False
        ChartArea85.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea85.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea85.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea85.AxisY.MinorTickMark.Enabled = True
        ChartArea85.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea85.AxisY.Title = "Y1A"
        ChartArea85.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea85.AxisY2.Interval = 1.0R
        ChartArea85.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea85.AxisY2.Maximum = 1.0R
        ChartArea85.AxisY2.Minimum = 0.0R
        ChartArea85.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea85.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea85.BackColor = System.Drawing.Color.White
        ChartArea85.Name = "ChartArea1"
        Me.PHS2Chart.ChartAreas.Add(ChartArea85)
        Legend85.Alignment = System.Drawing.StringAlignment.Center
        Legend85.BackColor = System.Drawing.Color.Transparent
        Legend85.DockedToChartArea = "ChartArea1"
        Legend85.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend85.Enabled = False
        Legend85.Name = "Legend1"
        Me.PHS2Chart.Legends.Add(Legend85)
        Me.PHS2Chart.Location = New System.Drawing.Point(99, 863)
        Me.PHS2Chart.Name = "PHS2Chart"
        Series85.BorderWidth = 2
        Series85.ChartArea = "ChartArea1"
        Series85.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series85.Color = System.Drawing.Color.DarkOrange
        Series85.Legend = "Legend1"
        Series85.Name = "PHS2"
        Series85.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.PHS2Chart.Series.Add(Series85)
        Me.PHS2Chart.Size = New System.Drawing.Size(600, 65)
        Me.PHS2Chart.SuppressExceptions = True
        Me.PHS2Chart.TabIndex = 663
        Me.PHS2Chart.TabStop = False
        Me.PHS2Chart.Text = "PHS2 Chart"
        '
        'PHS1Label
        '
        Me.PHS1Label.BackColor = System.Drawing.SystemColors.Control
        Me.PHS1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS1Label.Location = New System.Drawing.Point(5, 837)
        Me.PHS1Label.Name = "PHS1Label"
        Me.PHS1Label.Size = New System.Drawing.Size(72, 20)
        Me.PHS1Label.TabIndex = 661
        Me.PHS1Label.Text = "PHS1"
        Me.PHS1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PHS1_ON_OFF
        '
        Me.PHS1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.PHS1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PHS1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.PHS1_ON_OFF.Location = New System.Drawing.Point(84, 837)
        Me.PHS1_ON_OFF.Name = "PHS1_ON_OFF"
        Me.PHS1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.PHS1_ON_OFF.TabIndex = 659
        Me.PHS1_ON_OFF.Text = "OFF"
        Me.PHS1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PHS1Chart
        '
        Me.PHS1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea86.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea86.AxisX.MajorTickMark.Size = 10.0!
        ChartArea86.AxisX.MinorTickMark.Enabled = True
        ChartArea86.AxisX.MinorTickMark.Size = 5.0!
        ChartArea86.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea86.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea86.AxisY.IsStartedFromZero = False
        ChartArea86.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea86.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea86.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea86.AxisY.MinorTickMark.Enabled = True
        ChartArea86.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea86.AxisY.Title = "Y1A"
        ChartArea86.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea86.AxisY2.Interval = 1.0R
        ChartArea86.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea86.AxisY2.Maximum = 1.0R
        ChartArea86.AxisY2.Minimum = 0.0R
        ChartArea86.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea86.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea86.BackColor = System.Drawing.Color.White
        ChartArea86.Name = "ChartArea1"
        Me.PHS1Chart.ChartAreas.Add(ChartArea86)
        Legend86.Alignment = System.Drawing.StringAlignment.Center
        Legend86.BackColor = System.Drawing.Color.Transparent
        Legend86.DockedToChartArea = "ChartArea1"
        Legend86.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend86.Enabled = False
        Legend86.Name = "Legend1"
        Me.PHS1Chart.Legends.Add(Legend86)
        Me.PHS1Chart.Location = New System.Drawing.Point(98, 821)
        Me.PHS1Chart.Name = "PHS1Chart"
        Series86.BorderWidth = 2
        Series86.ChartArea = "ChartArea1"
        Series86.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series86.Color = System.Drawing.Color.Orange
        Series86.Legend = "Legend1"
        Series86.Name = "PHS1"
        Series86.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.PHS1Chart.Series.Add(Series86)
        Me.PHS1Chart.Size = New System.Drawing.Size(600, 65)
        Me.PHS1Chart.SuppressExceptions = True
        Me.PHS1Chart.TabIndex = 660
        Me.PHS1Chart.TabStop = False
        Me.PHS1Chart.Text = "PHS1 Chart"
        '
        'L4_Tip
        '
        Me.L4_Tip.AutomaticDelay = 1000
        Me.L4_Tip.IsBalloon = True
        '
        'frmGraphOutputSignals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 926)
        Me.Controls.Add(Me.PHS2Label)
        Me.Controls.Add(Me.PHS2_ON_OFF)
        Me.Controls.Add(Me.PHS2Chart)
        Me.Controls.Add(Me.PHS1Label)
        Me.Controls.Add(Me.PHS1_ON_OFF)
        Me.Controls.Add(Me.PHS1Chart)
        Me.Controls.Add(Me.chkPHS2)
        Me.Controls.Add(Me.chkPHS1)
        Me.Controls.Add(Me.chkSOL2)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.SHLabel)
        Me.Controls.Add(Me.L6Label)
        Me.Controls.Add(Me.L5Label)
        Me.Controls.Add(Me.L4Label)
        Me.Controls.Add(Me.L3Label)
        Me.Controls.Add(Me.L2Label)
        Me.Controls.Add(Me.L1Label)
        Me.Controls.Add(Me.SOL2Label)
        Me.Controls.Add(Me.SOL1Label)
        Me.Controls.Add(Me.RV2Label)
        Me.Controls.Add(Me.RV1Label)
        Me.Controls.Add(Me.Stage2Label)
        Me.Controls.Add(Me.Stage1Label)
        Me.Controls.Add(Me.DO3Label)
        Me.Controls.Add(Me.DO2Label)
        Me.Controls.Add(Me.DO1Label)
        Me.Controls.Add(Me.DO0Label)
        Me.Controls.Add(Me.ICRLabel)
        Me.Controls.Add(Me.SH_ON_OFF)
        Me.Controls.Add(Me.SHChart)
        Me.Controls.Add(Me.L6_ON_OFF)
        Me.Controls.Add(Me.L6Chart)
        Me.Controls.Add(Me.L5_ON_OFF)
        Me.Controls.Add(Me.L5Chart)
        Me.Controls.Add(Me.L4_ON_OFF)
        Me.Controls.Add(Me.L4Chart)
        Me.Controls.Add(Me.L3_ON_OFF)
        Me.Controls.Add(Me.L3Chart)
        Me.Controls.Add(Me.L2_ON_OFF)
        Me.Controls.Add(Me.L2Chart)
        Me.Controls.Add(Me.L1_ON_OFF)
        Me.Controls.Add(Me.L1Chart)
        Me.Controls.Add(Me.chkL1toSH)
        Me.Controls.Add(Me.chkSH)
        Me.Controls.Add(Me.chkL6)
        Me.Controls.Add(Me.chkL5)
        Me.Controls.Add(Me.chkL4)
        Me.Controls.Add(Me.chkL3)
        Me.Controls.Add(Me.chkL2)
        Me.Controls.Add(Me.chkL1)
        Me.Controls.Add(Me.SOL2_ON_OFF)
        Me.Controls.Add(Me.SOL2Chart)
        Me.Controls.Add(Me.SOL1_ON_OFF)
        Me.Controls.Add(Me.SOL1Chart)
        Me.Controls.Add(Me.RV2_ON_OFF)
        Me.Controls.Add(Me.RV2Chart)
        Me.Controls.Add(Me.RV1_ON_OFF)
        Me.Controls.Add(Me.RV1Chart)
        Me.Controls.Add(Me.STAGE2_ON_OFF)
        Me.Controls.Add(Me.STAGE2Chart)
        Me.Controls.Add(Me.STAGE1_ON_OFF)
        Me.Controls.Add(Me.STAGE1Chart)
        Me.Controls.Add(Me.DO3_ON_OFF)
        Me.Controls.Add(Me.DO3Chart)
        Me.Controls.Add(Me.DO2_ON_OFF)
        Me.Controls.Add(Me.DO2Chart)
        Me.Controls.Add(Me.DO1_ON_OFF)
        Me.Controls.Add(Me.DO1Chart)
        Me.Controls.Add(Me.DO0_ON_OFF)
        Me.Controls.Add(Me.DO0Chart)
        Me.Controls.Add(Me.chkDO0)
        Me.Controls.Add(Me.chkDO1)
        Me.Controls.Add(Me.ICR_ON_OFF)
        Me.Controls.Add(Me.chkSOL1)
        Me.Controls.Add(Me.chkRV2)
        Me.Controls.Add(Me.chkRV1)
        Me.Controls.Add(Me.chkSTAGE2)
        Me.Controls.Add(Me.chkSTAGE1)
        Me.Controls.Add(Me.chkDO2)
        Me.Controls.Add(Me.chkDO3)
        Me.Controls.Add(Me.chkICR)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.ICRChart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(685, 795)
        Me.Name = "frmGraphOutputSignals"
        Me.Text = "Output Signals Graph"
        CType(Me.SHChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L6Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L5Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L4Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOL2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOL1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RV2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RV1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STAGE2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STAGE1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO0Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICRChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHS2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHS1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
