<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGraphOperationMode
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphOperationMode))
        Me.AirAuxLabel = New System.Windows.Forms.Label()
        Me.AIR_AUX_ON_OFF = New System.Windows.Forms.Label()
        Me.chkAirAux = New System.Windows.Forms.CheckBox()
        Me.AirAuxChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.HydAuxLabel = New System.Windows.Forms.Label()
        Me.chkHydAux = New System.Windows.Forms.CheckBox()
        Me.HydAux_ON_OFF = New System.Windows.Forms.Label()
        Me.HydAuxChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Stage2Label = New System.Windows.Forms.Label()
        Me.chkStage2 = New System.Windows.Forms.CheckBox()
        Me.STAGE2_ON_OFF = New System.Windows.Forms.Label()
        Me.Stage2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Stage1Label = New System.Windows.Forms.Label()
        Me.STAGE1_ON_OFF = New System.Windows.Forms.Label()
        Me.Stage1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LevelLabel0 = New System.Windows.Forms.Label()
        Me.LevelLabel10 = New System.Windows.Forms.Label()
        Me.LevelLabel1 = New System.Windows.Forms.Label()
        Me.LevelLabel9 = New System.Windows.Forms.Label()
        Me.LevelLabel2 = New System.Windows.Forms.Label()
        Me.LevelLabel8 = New System.Windows.Forms.Label()
        Me.LevelLabel3 = New System.Windows.Forms.Label()
        Me.LevelLabel7 = New System.Windows.Forms.Label()
        Me.LevelLabel4 = New System.Windows.Forms.Label()
        Me.LevelLabel6 = New System.Windows.Forms.Label()
        Me.LevelLabel5 = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.OperationLabel = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.OperationChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.OperationMode = New System.Windows.Forms.Label()
        CType(Me.AirAuxChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HydAuxChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperationChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AirAuxLabel
        '
        Me.AirAuxLabel.BackColor = System.Drawing.SystemColors.Control
        Me.AirAuxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AirAuxLabel.Location = New System.Drawing.Point(6, 468)
        Me.AirAuxLabel.Name = "AirAuxLabel"
        Me.AirAuxLabel.Size = New System.Drawing.Size(74, 20)
        Me.AirAuxLabel.TabIndex = 447
        Me.AirAuxLabel.Text = "Air Auxiliary"
        Me.AirAuxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AIR_AUX_ON_OFF
        '
        Me.AIR_AUX_ON_OFF.BackColor = System.Drawing.Color.White
        Me.AIR_AUX_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AIR_AUX_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIR_AUX_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 468)
        Me.AIR_AUX_ON_OFF.Name = "AIR_AUX_ON_OFF"
        Me.AIR_AUX_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.AIR_AUX_ON_OFF.TabIndex = 445
        Me.AIR_AUX_ON_OFF.Text = "OFF"
        Me.AIR_AUX_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkAirAux
        '
        Me.chkAirAux.AutoSize = True
        Me.chkAirAux.Location = New System.Drawing.Point(136, 468)
        Me.chkAirAux.Name = "chkAirAux"
        Me.chkAirAux.Size = New System.Drawing.Size(69, 17)
        Me.chkAirAux.TabIndex = 444
        Me.chkAirAux.Text = "AIR AUX"
        Me.chkAirAux.UseVisualStyleBackColor = True
        Me.chkAirAux.Visible = False
        '
        'AirAuxChart
        '
        Me.AirAuxChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea7.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea7.AxisX.MajorTickMark.Size = 8.0!
        ChartArea7.AxisX.MinorTickMark.Enabled = True
        ChartArea7.AxisX.MinorTickMark.Size = 4.0!
        ChartArea7.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea7.AxisY.Interval = 1.0R
        ChartArea7.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea7.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY.Maximum = 2.0R
        ChartArea7.AxisY.Minimum = 0.0R
        ChartArea7.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea7.AxisY.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea7.AxisY.TitleForeColor = System.Drawing.Color.Orange
        ChartArea7.AxisY2.Interval = 1.0R
        ChartArea7.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea7.AxisY2.Maximum = 2.0R
        ChartArea7.AxisY2.Minimum = 0.0R
        ChartArea7.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea7.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea7.BackColor = System.Drawing.Color.White
        ChartArea7.BorderColor = System.Drawing.Color.LightGray
        ChartArea7.Name = "ChartArea1"
        Me.AirAuxChart.ChartAreas.Add(ChartArea7)
        Legend7.BackColor = System.Drawing.Color.Transparent
        Legend7.DockedToChartArea = "ChartArea1"
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend7.Enabled = False
        Legend7.Name = "Legend1"
        Me.AirAuxChart.Legends.Add(Legend7)
        Me.AirAuxChart.Location = New System.Drawing.Point(98, 443)
        Me.AirAuxChart.Name = "AirAuxChart"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series7.Color = System.Drawing.Color.DarkOrange
        Series7.Legend = "Legend1"
        Series7.Name = "AIR AUX"
        Series7.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.AirAuxChart.Series.Add(Series7)
        Me.AirAuxChart.Size = New System.Drawing.Size(600, 83)
        Me.AirAuxChart.SuppressExceptions = True
        Me.AirAuxChart.TabIndex = 440
        Me.AirAuxChart.TabStop = False
        Me.AirAuxChart.Text = "S2"
        '
        'HydAuxLabel
        '
        Me.HydAuxLabel.BackColor = System.Drawing.SystemColors.Control
        Me.HydAuxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HydAuxLabel.Location = New System.Drawing.Point(2, 413)
        Me.HydAuxLabel.Name = "HydAuxLabel"
        Me.HydAuxLabel.Size = New System.Drawing.Size(80, 20)
        Me.HydAuxLabel.TabIndex = 446
        Me.HydAuxLabel.Text = "Hyd Auxiliary"
        Me.HydAuxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkHydAux
        '
        Me.chkHydAux.AutoSize = True
        Me.chkHydAux.Location = New System.Drawing.Point(136, 413)
        Me.chkHydAux.Name = "chkHydAux"
        Me.chkHydAux.Size = New System.Drawing.Size(77, 17)
        Me.chkHydAux.TabIndex = 443
        Me.chkHydAux.Text = "HYD_AUX"
        Me.chkHydAux.UseVisualStyleBackColor = True
        Me.chkHydAux.Visible = False
        '
        'HydAux_ON_OFF
        '
        Me.HydAux_ON_OFF.BackColor = System.Drawing.Color.White
        Me.HydAux_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HydAux_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HydAux_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.HydAux_ON_OFF.Location = New System.Drawing.Point(85, 413)
        Me.HydAux_ON_OFF.Name = "HydAux_ON_OFF"
        Me.HydAux_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.HydAux_ON_OFF.TabIndex = 442
        Me.HydAux_ON_OFF.Text = "OFF"
        Me.HydAux_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HydAuxChart
        '
        Me.HydAuxChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MajorTickMark.Size = 8.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.MinorTickMark.Size = 4.0!
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea1.AxisY.Interval = 1.0R
        ChartArea1.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.Maximum = 1.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Orange
        ChartArea1.AxisY2.Interval = 1.0R
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea1.AxisY2.Maximum = 1.0R
        ChartArea1.AxisY2.Minimum = 0.0R
        ChartArea1.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea1.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.LightGray
        ChartArea1.Name = "ChartArea1"
        Me.HydAuxChart.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend1.Enabled = False
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend1.Name = "Legend1"
        Me.HydAuxChart.Legends.Add(Legend1)
        Me.HydAuxChart.Location = New System.Drawing.Point(98, 398)
        Me.HydAuxChart.Name = "HydAuxChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series1.Color = System.Drawing.Color.Orange
        Series1.LabelBackColor = System.Drawing.Color.WhiteSmoke
        Series1.LabelBorderWidth = 0
        Series1.Legend = "Legend1"
        Series1.Name = "HYD AUX"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.HydAuxChart.Series.Add(Series1)
        Me.HydAuxChart.Size = New System.Drawing.Size(600, 65)
        Me.HydAuxChart.SuppressExceptions = True
        Me.HydAuxChart.TabIndex = 441
        Me.HydAuxChart.TabStop = False
        Me.HydAuxChart.Text = "S2"
        '
        'Stage2Label
        '
        Me.Stage2Label.BackColor = System.Drawing.SystemColors.Control
        Me.Stage2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Label.Location = New System.Drawing.Point(6, 368)
        Me.Stage2Label.Name = "Stage2Label"
        Me.Stage2Label.Size = New System.Drawing.Size(74, 20)
        Me.Stage2Label.TabIndex = 454
        Me.Stage2Label.Text = "Stage 2"
        Me.Stage2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkStage2
        '
        Me.chkStage2.AutoSize = True
        Me.chkStage2.Checked = True
        Me.chkStage2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStage2.Location = New System.Drawing.Point(136, 368)
        Me.chkStage2.Name = "chkStage2"
        Me.chkStage2.Size = New System.Drawing.Size(68, 17)
        Me.chkStage2.TabIndex = 453
        Me.chkStage2.Text = "STAGE2"
        Me.chkStage2.UseVisualStyleBackColor = True
        Me.chkStage2.Visible = False
        '
        'STAGE2_ON_OFF
        '
        Me.STAGE2_ON_OFF.BackColor = System.Drawing.Color.White
        Me.STAGE2_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STAGE2_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAGE2_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 368)
        Me.STAGE2_ON_OFF.Name = "STAGE2_ON_OFF"
        Me.STAGE2_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.STAGE2_ON_OFF.TabIndex = 452
        Me.STAGE2_ON_OFF.Text = "OFF"
        Me.STAGE2_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage2Chart
        '
        Me.Stage2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea2.AxisX.MajorTickMark.Size = 8.0!
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisX.MinorTickMark.Size = 4.0!
        ChartArea2.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea2.AxisY.Interval = 1.0R
        ChartArea2.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.Maximum = 1.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.Orange
        ChartArea2.AxisY2.Interval = 1.0R
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea2.AxisY2.Maximum = 1.0R
        ChartArea2.AxisY2.Minimum = 0.0R
        ChartArea2.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea2.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea2.BackColor = System.Drawing.Color.White
        ChartArea2.BorderColor = System.Drawing.Color.LightGray
        ChartArea2.Name = "ChartArea1"
        Me.Stage2Chart.ChartAreas.Add(ChartArea2)
        Legend2.Alignment = System.Drawing.StringAlignment.Center
        Legend2.BackColor = System.Drawing.Color.Transparent
        Legend2.DockedToChartArea = "ChartArea1"
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend2.Enabled = False
        Legend2.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend2.Name = "Legend1"
        Me.Stage2Chart.Legends.Add(Legend2)
        Me.Stage2Chart.Location = New System.Drawing.Point(98, 353)
        Me.Stage2Chart.Name = "Stage2Chart"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Pink
        Series2.LabelBackColor = System.Drawing.Color.WhiteSmoke
        Series2.LabelBorderWidth = 0
        Series2.Legend = "Legend1"
        Series2.Name = "STAGE2"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Stage2Chart.Series.Add(Series2)
        Me.Stage2Chart.Size = New System.Drawing.Size(600, 65)
        Me.Stage2Chart.SuppressExceptions = True
        Me.Stage2Chart.TabIndex = 451
        Me.Stage2Chart.TabStop = False
        Me.Stage2Chart.Text = "S2"
        '
        'Stage1Label
        '
        Me.Stage1Label.BackColor = System.Drawing.SystemColors.Control
        Me.Stage1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Label.Location = New System.Drawing.Point(6, 325)
        Me.Stage1Label.Name = "Stage1Label"
        Me.Stage1Label.Size = New System.Drawing.Size(74, 20)
        Me.Stage1Label.TabIndex = 450
        Me.Stage1Label.Text = "Stage 1"
        Me.Stage1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'STAGE1_ON_OFF
        '
        Me.STAGE1_ON_OFF.BackColor = System.Drawing.Color.White
        Me.STAGE1_ON_OFF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STAGE1_ON_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAGE1_ON_OFF.ForeColor = System.Drawing.Color.Black
        Me.STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 325)
        Me.STAGE1_ON_OFF.Name = "STAGE1_ON_OFF"
        Me.STAGE1_ON_OFF.Size = New System.Drawing.Size(34, 20)
        Me.STAGE1_ON_OFF.TabIndex = 449
        Me.STAGE1_ON_OFF.Text = "OFF"
        Me.STAGE1_ON_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage1Chart
        '
        Me.Stage1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea3.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea3.AxisX.MajorTickMark.Size = 8.0!
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.MinorTickMark.Size = 4.0!
        ChartArea3.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea3.AxisY.Interval = 1.0R
        ChartArea3.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea3.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.Maximum = 1.0R
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.Orange
        ChartArea3.AxisY2.Interval = 1.0R
        ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.Maximum = 1.0R
        ChartArea3.AxisY2.Minimum = 0.0R
        ChartArea3.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea3.AxisY2.TitleAlignment = System.Drawing.StringAlignment.Near
        ChartArea3.BackColor = System.Drawing.Color.White
        ChartArea3.BorderColor = System.Drawing.Color.LightGray
        ChartArea3.Name = "ChartArea1"
        Me.Stage1Chart.ChartAreas.Add(ChartArea3)
        Legend3.Alignment = System.Drawing.StringAlignment.Center
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.DockedToChartArea = "ChartArea1"
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Legend3.Enabled = False
        Legend3.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend3.Name = "Legend1"
        Me.Stage1Chart.Legends.Add(Legend3)
        Me.Stage1Chart.Location = New System.Drawing.Point(98, 311)
        Me.Stage1Chart.Name = "Stage1Chart"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series3.Color = System.Drawing.Color.RoyalBlue
        Series3.LabelBackColor = System.Drawing.Color.WhiteSmoke
        Series3.LabelBorderWidth = 0
        Series3.Legend = "Legend1"
        Series3.Name = "STAGE1"
        Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Stage1Chart.Series.Add(Series3)
        Me.Stage1Chart.Size = New System.Drawing.Size(600, 65)
        Me.Stage1Chart.SuppressExceptions = True
        Me.Stage1Chart.TabIndex = 448
        Me.Stage1Chart.TabStop = False
        Me.Stage1Chart.Text = "S2"
        '
        'LevelLabel0
        '
        Me.LevelLabel0.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel0.Location = New System.Drawing.Point(1, 275)
        Me.LevelLabel0.Name = "LevelLabel0"
        Me.LevelLabel0.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel0.TabIndex = 429
        Me.LevelLabel0.Text = "Air Heating"
        Me.LevelLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel10
        '
        Me.LevelLabel10.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel10.Location = New System.Drawing.Point(1, 25)
        Me.LevelLabel10.Name = "LevelLabel10"
        Me.LevelLabel10.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel10.TabIndex = 439
        Me.LevelLabel10.Text = "Off (Heating)"
        Me.LevelLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel1
        '
        Me.LevelLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel1.Location = New System.Drawing.Point(1, 250)
        Me.LevelLabel1.Name = "LevelLabel1"
        Me.LevelLabel1.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel1.TabIndex = 430
        Me.LevelLabel1.Text = "Off (Heating)"
        Me.LevelLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel9
        '
        Me.LevelLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel9.Location = New System.Drawing.Point(1, 50)
        Me.LevelLabel9.Name = "LevelLabel9"
        Me.LevelLabel9.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel9.TabIndex = 438
        Me.LevelLabel9.Text = "Off (Heating)"
        Me.LevelLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel2
        '
        Me.LevelLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel2.Location = New System.Drawing.Point(1, 225)
        Me.LevelLabel2.Name = "LevelLabel2"
        Me.LevelLabel2.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel2.TabIndex = 431
        Me.LevelLabel2.Text = "Off (Heating)"
        Me.LevelLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel8
        '
        Me.LevelLabel8.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel8.Location = New System.Drawing.Point(1, 75)
        Me.LevelLabel8.Name = "LevelLabel8"
        Me.LevelLabel8.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel8.TabIndex = 437
        Me.LevelLabel8.Text = "Off (Heating)"
        Me.LevelLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel3
        '
        Me.LevelLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel3.Location = New System.Drawing.Point(1, 200)
        Me.LevelLabel3.Name = "LevelLabel3"
        Me.LevelLabel3.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel3.TabIndex = 432
        Me.LevelLabel3.Text = "Off (Heating)"
        Me.LevelLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel7
        '
        Me.LevelLabel7.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel7.Location = New System.Drawing.Point(1, 100)
        Me.LevelLabel7.Name = "LevelLabel7"
        Me.LevelLabel7.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel7.TabIndex = 436
        Me.LevelLabel7.Text = "Off (Heating)"
        Me.LevelLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel4
        '
        Me.LevelLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel4.Location = New System.Drawing.Point(1, 175)
        Me.LevelLabel4.Name = "LevelLabel4"
        Me.LevelLabel4.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel4.TabIndex = 433
        Me.LevelLabel4.Text = "Off (Heating)"
        Me.LevelLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel6
        '
        Me.LevelLabel6.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel6.Location = New System.Drawing.Point(1, 125)
        Me.LevelLabel6.Name = "LevelLabel6"
        Me.LevelLabel6.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel6.TabIndex = 435
        Me.LevelLabel6.Text = "Off (Heating)"
        Me.LevelLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LevelLabel5
        '
        Me.LevelLabel5.BackColor = System.Drawing.SystemColors.Control
        Me.LevelLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel5.Location = New System.Drawing.Point(1, 150)
        Me.LevelLabel5.Name = "LevelLabel5"
        Me.LevelLabel5.Size = New System.Drawing.Size(120, 20)
        Me.LevelLabel5.TabIndex = 434
        Me.LevelLabel5.Text = "Off (Heating)"
        Me.LevelLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(171, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 427
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(348, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 424
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OperationLabel
        '
        Me.OperationLabel.AutoSize = True
        Me.OperationLabel.Location = New System.Drawing.Point(528, 9)
        Me.OperationLabel.Name = "OperationLabel"
        Me.OperationLabel.Size = New System.Drawing.Size(86, 13)
        Me.OperationLabel.TabIndex = 421
        Me.OperationLabel.Text = "Operation Mode:"
        '
        'RefreshRate
        '
        Me.RefreshRate.BackColor = System.Drawing.SystemColors.Control
        Me.RefreshRate.Location = New System.Drawing.Point(78, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 423
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 3)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.TabIndex = 419
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'OperationChart
        '
        Me.OperationChart.BackColor = System.Drawing.SystemColors.Control
        Me.OperationChart.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea4.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea4.AxisX.MajorTickMark.Size = 2.0!
        ChartArea4.AxisX.MinorTickMark.Enabled = True
        ChartArea4.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea4.AxisX.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        ChartArea4.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea4.AxisY.Interval = 1.0R
        ChartArea4.AxisY.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisY.IsStartedFromZero = False
        ChartArea4.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea4.AxisY.LabelStyle.Enabled = False
        ChartArea4.AxisY.LabelStyle.ForeColor = System.Drawing.Color.DodgerBlue
        ChartArea4.AxisY.MajorGrid.Interval = 1.0R
        ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY.MajorTickMark.Interval = 1.0R
        ChartArea4.AxisY.Maximum = 10.0R
        ChartArea4.AxisY.Minimum = 0.0R
        ChartArea4.AxisY.MinorTickMark.Interval = 1.0R
        ChartArea4.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.DodgerBlue
        ChartArea4.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea4.AxisY2.Interval = 1.0R
        ChartArea4.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisY2.IsStartedFromZero = False
        ChartArea4.AxisY2.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Purple
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.Purple
        ChartArea4.AxisY2.MajorGrid.Interval = 1.0R
        ChartArea4.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisY2.MajorTickMark.Interval = 1.0R
        ChartArea4.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea4.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea4.AxisY2.Maximum = 10.0R
        ChartArea4.AxisY2.Minimum = 0.0R
        ChartArea4.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea4.AxisY2.MinorTickMark.Enabled = True
        ChartArea4.AxisY2.MinorTickMark.Interval = 1.0R
        ChartArea4.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea4.AxisY2.Title = "Operation Mode"
        ChartArea4.AxisY2.TitleForeColor = System.Drawing.Color.DodgerBlue
        ChartArea4.BackColor = System.Drawing.Color.White
        ChartArea4.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea4.CursorX.IsUserEnabled = True
        ChartArea4.CursorX.IsUserSelectionEnabled = True
        ChartArea4.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea4.CursorY.IsUserEnabled = True
        ChartArea4.CursorY.IsUserSelectionEnabled = True
        ChartArea4.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea4.Name = "ChartArea1"
        Me.OperationChart.ChartAreas.Add(ChartArea4)
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.Enabled = False
        Legend4.Name = "Legend1"
        Me.OperationChart.Legends.Add(Legend4)
        Me.OperationChart.Location = New System.Drawing.Point(102, 25)
        Me.OperationChart.Name = "OperationChart"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.MediumSlateBlue
        Series4.LabelAngle = 90
        Series4.LabelBackColor = System.Drawing.Color.Transparent
        Series4.LabelBorderColor = System.Drawing.Color.Transparent
        Series4.LabelForeColor = System.Drawing.Color.Transparent
        Series4.LabelToolTip = "#VALY{N1}"
        Series4.Legend = "Legend1"
        Series4.Name = "Operation Mode"
        Me.OperationChart.Series.Add(Series4)
        Me.OperationChart.Size = New System.Drawing.Size(580, 302)
        Me.OperationChart.SuppressExceptions = True
        Me.OperationChart.TabIndex = 428
        Me.OperationChart.TabStop = False
        Me.OperationChart.Text = "Chart1"
        '
        'OperationMode
        '
        Me.OperationMode.BackColor = System.Drawing.Color.Black
        Me.OperationMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationMode.ForeColor = System.Drawing.Color.Gray
        Me.OperationMode.Location = New System.Drawing.Point(616, 6)
        Me.OperationMode.Name = "OperationMode"
        Me.OperationMode.Size = New System.Drawing.Size(40, 20)
        Me.OperationMode.TabIndex = 456
        Me.OperationMode.Text = "0"
        Me.OperationMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmGraphOperationMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 529)
        Me.Controls.Add(Me.OperationMode)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.AirAuxLabel)
        Me.Controls.Add(Me.AIR_AUX_ON_OFF)
        Me.Controls.Add(Me.chkAirAux)
        Me.Controls.Add(Me.AirAuxChart)
        Me.Controls.Add(Me.HydAuxLabel)
        Me.Controls.Add(Me.chkHydAux)
        Me.Controls.Add(Me.HydAux_ON_OFF)
        Me.Controls.Add(Me.HydAuxChart)
        Me.Controls.Add(Me.Stage2Label)
        Me.Controls.Add(Me.chkStage2)
        Me.Controls.Add(Me.STAGE2_ON_OFF)
        Me.Controls.Add(Me.Stage2Chart)
        Me.Controls.Add(Me.Stage1Label)
        Me.Controls.Add(Me.STAGE1_ON_OFF)
        Me.Controls.Add(Me.Stage1Chart)
        Me.Controls.Add(Me.LevelLabel0)
        Me.Controls.Add(Me.LevelLabel10)
        Me.Controls.Add(Me.LevelLabel1)
        Me.Controls.Add(Me.LevelLabel9)
        Me.Controls.Add(Me.LevelLabel2)
        Me.Controls.Add(Me.LevelLabel8)
        Me.Controls.Add(Me.LevelLabel3)
        Me.Controls.Add(Me.LevelLabel7)
        Me.Controls.Add(Me.LevelLabel4)
        Me.Controls.Add(Me.LevelLabel6)
        Me.Controls.Add(Me.LevelLabel5)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.OperationLabel)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.OperationChart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(685, 39)
        Me.Name = "frmGraphOperationMode"
        Me.Text = "Operation Mode Graph"
        CType(Me.AirAuxChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HydAuxChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperationChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AirAuxLabel As Label
    Friend WithEvents AIR_AUX_ON_OFF As Label
    Friend WithEvents chkAirAux As CheckBox
    Friend WithEvents AirAuxChart As DataVisualization.Charting.Chart
    Friend WithEvents HydAuxLabel As Label
    Friend WithEvents chkHydAux As CheckBox
    Friend WithEvents HydAux_ON_OFF As Label
    Friend WithEvents HydAuxChart As DataVisualization.Charting.Chart
    Friend WithEvents Stage2Label As Label
    Friend WithEvents chkStage2 As CheckBox
    Friend WithEvents STAGE2_ON_OFF As Label
    Friend WithEvents Stage2Chart As DataVisualization.Charting.Chart
    Friend WithEvents Stage1Label As Label
    Friend WithEvents STAGE1_ON_OFF As Label
    Friend WithEvents Stage1Chart As DataVisualization.Charting.Chart
    Friend WithEvents LevelLabel0 As Label
    Friend WithEvents LevelLabel10 As Label
    Friend WithEvents LevelLabel1 As Label
    Friend WithEvents LevelLabel9 As Label
    Friend WithEvents LevelLabel2 As Label
    Friend WithEvents LevelLabel8 As Label
    Friend WithEvents LevelLabel3 As Label
    Friend WithEvents LevelLabel7 As Label
    Friend WithEvents LevelLabel4 As Label
    Friend WithEvents LevelLabel6 As Label
    Friend WithEvents LevelLabel5 As Label
    Friend WithEvents StartedTimeDateStamp As Label
    Friend WithEvents PrintedTimeDateStamp As Label
    Friend WithEvents OperationLabel As Label
    Friend WithEvents RefreshRate As Label
    Friend WithEvents ClearButton As Button
    Friend WithEvents OperationChart As DataVisualization.Charting.Chart
    Friend WithEvents OperationMode As Label
End Class
