<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphEEV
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
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphEEV))
        Me.ClearButton = New System.Windows.Forms.Button
        Me.EEV1PositionChkBox = New System.Windows.Forms.CheckBox
        Me.EEV1SuperheatChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2PositionChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2SuperheatChkBox = New System.Windows.Forms.CheckBox
        Me.EEV1Chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.UnitsLabel1 = New System.Windows.Forms.Label
        Me.EEV1PositionLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.UnitsLabel3 = New System.Windows.Forms.Label
        Me.SH_DeadbandTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshRate = New System.Windows.Forms.Label
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label
        Me.SHSetpointLabel = New System.Windows.Forms.Label
        Me.CursorX = New System.Windows.Forms.Label
        Me.CursorY1 = New System.Windows.Forms.Label
        Me.CursorY2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.EEV1Tab = New System.Windows.Forms.TabPage
        Me.EEV2_SHerrorLabelTab1 = New System.Windows.Forms.Label
        Me.EEV1_SHerrorLabelTab1 = New System.Windows.Forms.Label
        Me.EEV2_SHerrorTab1 = New System.Windows.Forms.TextBox
        Me.EEV1_SHerrorTab1 = New System.Windows.Forms.TextBox
        Me.EEV1Superheat = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.EEV1TabEEV2Position = New System.Windows.Forms.Label
        Me.EEV1Position = New System.Windows.Forms.Label
        Me.EEV1TabEEV2PositionChkBox = New System.Windows.Forms.CheckBox
        Me.EEV1TabEEV2PositionLabel = New System.Windows.Forms.Label
        Me.EEV2Tab = New System.Windows.Forms.TabPage
        Me.EEV2_SHerrorLabelTab2 = New System.Windows.Forms.Label
        Me.EEV2_SHerrorTab2 = New System.Windows.Forms.TextBox
        Me.EEV2Superheat = New System.Windows.Forms.Label
        Me.EEV2Position = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SHSetpointLabel2 = New System.Windows.Forms.Label
        Me.EEV2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.EEV_ErrorTab = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.SH_I_Average = New System.Windows.Forms.Label
        Me.EEV2_SHerror = New System.Windows.Forms.TextBox
        Me.EEV2_SH_Derror = New System.Windows.Forms.TextBox
        Me.DstepsLabel = New System.Windows.Forms.Label
        Me.PDSum = New System.Windows.Forms.TextBox
        Me.PDSumLabel = New System.Windows.Forms.Label
        Me.PstepsLabel = New System.Windows.Forms.Label
        Me.Dsteps = New System.Windows.Forms.TextBox
        Me.Psteps = New System.Windows.Forms.TextBox
        Me.EEV1_SH_Derror = New System.Windows.Forms.TextBox
        Me.EEV1_SHerror = New System.Windows.Forms.TextBox
        Me.EEV1_SH_DerrorChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2_SH_DerrorChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2_SHerrorChkBox = New System.Windows.Forms.CheckBox
        Me.EEV1_SHerrorChkBox = New System.Windows.Forms.CheckBox
        Me.SHerrorChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.EEV2_Reference = New System.Windows.Forms.Label
        Me.EEV1_Reference = New System.Windows.Forms.Label
        Me.EEV1_ReferenceChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2_ReferenceChkBox = New System.Windows.Forms.CheckBox
        Me.EEV1_ReferencePCT = New System.Windows.Forms.Label
        Me.EEV2_ReferencePCT = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EEV2_RefPCT_Label = New System.Windows.Forms.Label
        CType(Me.EEV1Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.EEV1Tab.SuspendLayout()
        Me.EEV2Tab.SuspendLayout()
        CType(Me.EEV2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV_ErrorTab.SuspendLayout()
        CType(Me.SHerrorChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.TabIndex = 8
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'EEV1PositionChkBox
        '
        Me.EEV1PositionChkBox.AutoSize = True
        Me.EEV1PositionChkBox.Checked = True
        Me.EEV1PositionChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1PositionChkBox.ForeColor = System.Drawing.Color.Olive
        Me.EEV1PositionChkBox.Location = New System.Drawing.Point(5, 1)
        Me.EEV1PositionChkBox.Name = "EEV1PositionChkBox"
        Me.EEV1PositionChkBox.Size = New System.Drawing.Size(93, 17)
        Me.EEV1PositionChkBox.TabIndex = 11
        Me.EEV1PositionChkBox.Text = "EEV1 Position"
        Me.EEV1PositionChkBox.UseVisualStyleBackColor = True
        '
        'EEV1SuperheatChkBox
        '
        Me.EEV1SuperheatChkBox.AutoSize = True
        Me.EEV1SuperheatChkBox.Checked = True
        Me.EEV1SuperheatChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1SuperheatChkBox.ForeColor = System.Drawing.Color.DodgerBlue
        Me.EEV1SuperheatChkBox.Location = New System.Drawing.Point(330, 1)
        Me.EEV1SuperheatChkBox.Name = "EEV1SuperheatChkBox"
        Me.EEV1SuperheatChkBox.Size = New System.Drawing.Size(75, 17)
        Me.EEV1SuperheatChkBox.TabIndex = 9
        Me.EEV1SuperheatChkBox.Text = "Superheat"
        Me.EEV1SuperheatChkBox.UseVisualStyleBackColor = True
        '
        'EEV2PositionChkBox
        '
        Me.EEV2PositionChkBox.AutoSize = True
        Me.EEV2PositionChkBox.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EEV2PositionChkBox.Location = New System.Drawing.Point(90, 6)
        Me.EEV2PositionChkBox.Name = "EEV2PositionChkBox"
        Me.EEV2PositionChkBox.Size = New System.Drawing.Size(93, 17)
        Me.EEV2PositionChkBox.TabIndex = 12
        Me.EEV2PositionChkBox.Text = "EEV2 Position"
        Me.EEV2PositionChkBox.UseVisualStyleBackColor = True
        '
        'EEV2SuperheatChkBox
        '
        Me.EEV2SuperheatChkBox.AutoSize = True
        Me.EEV2SuperheatChkBox.ForeColor = System.Drawing.Color.Purple
        Me.EEV2SuperheatChkBox.Location = New System.Drawing.Point(330, 6)
        Me.EEV2SuperheatChkBox.Name = "EEV2SuperheatChkBox"
        Me.EEV2SuperheatChkBox.Size = New System.Drawing.Size(75, 17)
        Me.EEV2SuperheatChkBox.TabIndex = 10
        Me.EEV2SuperheatChkBox.Text = "Superheat"
        Me.EEV2SuperheatChkBox.UseVisualStyleBackColor = True
        '
        'EEV1Chart
        '
        Me.EEV1Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.Interval = 10
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.LabelStyle.Interval = 10
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.Interval = 10
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 10
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.MajorTickMark.Size = 2
        ChartArea1.AxisY.Maximum = 100
        ChartArea1.AxisY.Minimum = 0
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.Interval = 2
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.Title = "POSITION (%)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Olive
        ChartArea1.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea1.AxisY2.Interval = 2
        ChartArea1.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DodgerBlue
        ChartArea1.AxisY2.LabelStyle.Interval = 2
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea1.AxisY2.MajorGrid.Interval = 2
        ChartArea1.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.Interval = 2
        ChartArea1.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea1.AxisY2.MajorTickMark.Size = 2
        ChartArea1.AxisY2.Maximum = 20
        ChartArea1.AxisY2.Minimum = 0
        ChartArea1.AxisY2.MinorGrid.Interval = 0.5
        ChartArea1.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.MinorTickMark.Interval = 0.5
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea1.AxisY2.Title = "SUPERHEAT °F (°C)"
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.DodgerBlue
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.EEV1Chart.ChartAreas.Add(ChartArea1)
        legend1.BackColor = System.Drawing.SystemColors.Control
        legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        legend1.Enabled = False
        legend1.Name = "Legend1"
        Me.EEV1Chart.Legends.Add(legend1)
        Me.EEV1Chart.Location = New System.Drawing.Point(-5, 10)
        Me.EEV1Chart.Name = "EEV1Chart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DodgerBlue
        Series1.LabelBackColor = System.Drawing.SystemColors.Control
        Series1.LabelToolTip = "#VALY{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "EEV1 Superheat"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series2.Color = System.Drawing.Color.Olive
        Series2.LabelBackColor = System.Drawing.SystemColors.Control
        Series2.LabelToolTip = "#VALY{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "EEV1 Position"
        Series3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series3.Color = System.Drawing.Color.Green
        Series3.LabelBackColor = System.Drawing.SystemColors.Control
        Series3.Legend = "Legend1"
        Series3.Name = "EEV1 Reference"
        Series4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.DarkRed
        Series4.LabelBackColor = System.Drawing.SystemColors.Control
        Series4.Legend = "Legend1"
        Series4.Name = "EEV2 Position"
        Series5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series5.Color = System.Drawing.Color.Fuchsia
        Series5.LabelBackColor = System.Drawing.SystemColors.Control
        Series5.Legend = "Legend1"
        Series5.Name = "EEV2 Reference"
        Me.EEV1Chart.Series.Add(Series1)
        Me.EEV1Chart.Series.Add(Series2)
        Me.EEV1Chart.Series.Add(Series3)
        Me.EEV1Chart.Series.Add(Series4)
        Me.EEV1Chart.Series.Add(Series5)
        Me.EEV1Chart.Size = New System.Drawing.Size(520, 350)
        Me.EEV1Chart.SuppressExceptions = True
        Me.EEV1Chart.TabIndex = 7
        Me.EEV1Chart.TabStop = False
        Me.EEV1Chart.Text = "Chart1"
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.UnitsLabel1.Location = New System.Drawing.Point(446, 3)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 235
        Me.UnitsLabel1.Text = "°F"
        '
        'EEV1PositionLabel
        '
        Me.EEV1PositionLabel.AutoSize = True
        Me.EEV1PositionLabel.ForeColor = System.Drawing.Color.Olive
        Me.EEV1PositionLabel.Location = New System.Drawing.Point(142, 4)
        Me.EEV1PositionLabel.Name = "EEV1PositionLabel"
        Me.EEV1PositionLabel.Size = New System.Drawing.Size(15, 13)
        Me.EEV1PositionLabel.TabIndex = 237
        Me.EEV1PositionLabel.Text = "%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(236, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "%"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel3.Location = New System.Drawing.Point(446, 7)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel3.TabIndex = 239
        Me.UnitsLabel3.Text = "°F"
        '
        'SH_DeadbandTimer
        '
        Me.SH_DeadbandTimer.Interval = 10000
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 254
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 267
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(340, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 264
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SHSetpointLabel
        '
        Me.SHSetpointLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SHSetpointLabel.Location = New System.Drawing.Point(482, 13)
        Me.SHSetpointLabel.Name = "SHSetpointLabel"
        Me.SHSetpointLabel.Size = New System.Drawing.Size(34, 13)
        Me.SHSetpointLabel.TabIndex = 268
        Me.SHSetpointLabel.Text = "8.0 F"
        Me.SHSetpointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CursorX
        '
        Me.CursorX.AutoSize = True
        Me.CursorX.BackColor = System.Drawing.SystemColors.Control
        Me.CursorX.Location = New System.Drawing.Point(302, 37)
        Me.CursorX.Name = "CursorX"
        Me.CursorX.Size = New System.Drawing.Size(43, 13)
        Me.CursorX.TabIndex = 269
        Me.CursorX.Text = "X value"
        Me.CursorX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CursorX.Visible = False
        '
        'CursorY1
        '
        Me.CursorY1.AutoSize = True
        Me.CursorY1.BackColor = System.Drawing.SystemColors.Control
        Me.CursorY1.Location = New System.Drawing.Point(191, 37)
        Me.CursorY1.Name = "CursorY1"
        Me.CursorY1.Size = New System.Drawing.Size(49, 13)
        Me.CursorY1.TabIndex = 270
        Me.CursorY1.Text = "Y1 value"
        Me.CursorY1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CursorY1.Visible = False
        '
        'CursorY2
        '
        Me.CursorY2.AutoSize = True
        Me.CursorY2.BackColor = System.Drawing.SystemColors.Control
        Me.CursorY2.Location = New System.Drawing.Point(246, 37)
        Me.CursorY2.Name = "CursorY2"
        Me.CursorY2.Size = New System.Drawing.Size(50, 13)
        Me.CursorY2.TabIndex = 271
        Me.CursorY2.Text = "Y2 Value"
        Me.CursorY2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CursorY2.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.EEV1Tab)
        Me.TabControl1.Controls.Add(Me.EEV2Tab)
        Me.TabControl1.Controls.Add(Me.EEV_ErrorTab)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 390)
        Me.TabControl1.TabIndex = 272
        '
        'EEV1Tab
        '
        Me.EEV1Tab.BackColor = System.Drawing.SystemColors.Control
        Me.EEV1Tab.Controls.Add(Me.EEV2_SHerrorLabelTab1)
        Me.EEV1Tab.Controls.Add(Me.EEV1_SHerrorLabelTab1)
        Me.EEV1Tab.Controls.Add(Me.EEV2_SHerrorTab1)
        Me.EEV1Tab.Controls.Add(Me.EEV1_SHerrorTab1)
        Me.EEV1Tab.Controls.Add(Me.EEV1Superheat)
        Me.EEV1Tab.Controls.Add(Me.SHSetpointLabel)
        Me.EEV1Tab.Controls.Add(Me.Label3)
        Me.EEV1Tab.Controls.Add(Me.EEV1TabEEV2Position)
        Me.EEV1Tab.Controls.Add(Me.EEV1Position)
        Me.EEV1Tab.Controls.Add(Me.EEV1TabEEV2PositionChkBox)
        Me.EEV1Tab.Controls.Add(Me.EEV1TabEEV2PositionLabel)
        Me.EEV1Tab.Controls.Add(Me.EEV1SuperheatChkBox)
        Me.EEV1Tab.Controls.Add(Me.EEV1PositionChkBox)
        Me.EEV1Tab.Controls.Add(Me.CursorX)
        Me.EEV1Tab.Controls.Add(Me.CursorY2)
        Me.EEV1Tab.Controls.Add(Me.UnitsLabel1)
        Me.EEV1Tab.Controls.Add(Me.CursorY1)
        Me.EEV1Tab.Controls.Add(Me.EEV1PositionLabel)
        Me.EEV1Tab.Controls.Add(Me.EEV1Chart)
        Me.EEV1Tab.Location = New System.Drawing.Point(4, 22)
        Me.EEV1Tab.Name = "EEV1Tab"
        Me.EEV1Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.EEV1Tab.Size = New System.Drawing.Size(512, 364)
        Me.EEV1Tab.TabIndex = 0
        Me.EEV1Tab.Text = "EEV1"
        '
        'EEV2_SHerrorLabelTab1
        '
        Me.EEV2_SHerrorLabelTab1.AutoSize = True
        Me.EEV2_SHerrorLabelTab1.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerrorLabelTab1.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorLabelTab1.Location = New System.Drawing.Point(315, 39)
        Me.EEV2_SHerrorLabelTab1.Name = "EEV2_SHerrorLabelTab1"
        Me.EEV2_SHerrorLabelTab1.Size = New System.Drawing.Size(77, 13)
        Me.EEV2_SHerrorLabelTab1.TabIndex = 434
        Me.EEV2_SHerrorLabelTab1.Text = "EEV2 SH Error"
        Me.EEV2_SHerrorLabelTab1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV2_SHerrorLabelTab1.Visible = False
        '
        'EEV1_SHerrorLabelTab1
        '
        Me.EEV1_SHerrorLabelTab1.AutoSize = True
        Me.EEV1_SHerrorLabelTab1.BackColor = System.Drawing.Color.White
        Me.EEV1_SHerrorLabelTab1.ForeColor = System.Drawing.Color.Red
        Me.EEV1_SHerrorLabelTab1.Location = New System.Drawing.Point(129, 39)
        Me.EEV1_SHerrorLabelTab1.Name = "EEV1_SHerrorLabelTab1"
        Me.EEV1_SHerrorLabelTab1.Size = New System.Drawing.Size(77, 13)
        Me.EEV1_SHerrorLabelTab1.TabIndex = 433
        Me.EEV1_SHerrorLabelTab1.Text = "EEV1 SH Error"
        Me.EEV1_SHerrorLabelTab1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV1_SHerrorLabelTab1.Visible = False
        '
        'EEV2_SHerrorTab1
        '
        Me.EEV2_SHerrorTab1.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerrorTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SHerrorTab1.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorTab1.Location = New System.Drawing.Point(396, 35)
        Me.EEV2_SHerrorTab1.Name = "EEV2_SHerrorTab1"
        Me.EEV2_SHerrorTab1.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SHerrorTab1.TabIndex = 429
        Me.EEV2_SHerrorTab1.Text = "0.0"
        Me.EEV2_SHerrorTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EEV2_SHerrorTab1.Visible = False
        '
        'EEV1_SHerrorTab1
        '
        Me.EEV1_SHerrorTab1.BackColor = System.Drawing.Color.White
        Me.EEV1_SHerrorTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_SHerrorTab1.ForeColor = System.Drawing.Color.Red
        Me.EEV1_SHerrorTab1.Location = New System.Drawing.Point(82, 35)
        Me.EEV1_SHerrorTab1.Name = "EEV1_SHerrorTab1"
        Me.EEV1_SHerrorTab1.Size = New System.Drawing.Size(43, 20)
        Me.EEV1_SHerrorTab1.TabIndex = 428
        Me.EEV1_SHerrorTab1.Text = "0.0"
        Me.EEV1_SHerrorTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EEV1_SHerrorTab1.Visible = False
        '
        'EEV1Superheat
        '
        Me.EEV1Superheat.BackColor = System.Drawing.Color.White
        Me.EEV1Superheat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1Superheat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1Superheat.ForeColor = System.Drawing.Color.DodgerBlue
        Me.EEV1Superheat.Location = New System.Drawing.Point(402, 0)
        Me.EEV1Superheat.Name = "EEV1Superheat"
        Me.EEV1Superheat.Size = New System.Drawing.Size(42, 18)
        Me.EEV1Superheat.TabIndex = 412
        Me.EEV1Superheat.Text = "0.0"
        Me.EEV1Superheat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(471, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 415
        Me.Label3.Text = "Setpoint" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    F"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1TabEEV2Position
        '
        Me.EEV1TabEEV2Position.BackColor = System.Drawing.Color.White
        Me.EEV1TabEEV2Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1TabEEV2Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1TabEEV2Position.ForeColor = System.Drawing.Color.DarkRed
        Me.EEV1TabEEV2Position.Location = New System.Drawing.Point(252, 0)
        Me.EEV1TabEEV2Position.Name = "EEV1TabEEV2Position"
        Me.EEV1TabEEV2Position.Size = New System.Drawing.Size(42, 18)
        Me.EEV1TabEEV2Position.TabIndex = 414
        Me.EEV1TabEEV2Position.Text = "0.0"
        Me.EEV1TabEEV2Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1Position
        '
        Me.EEV1Position.BackColor = System.Drawing.Color.White
        Me.EEV1Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1Position.ForeColor = System.Drawing.Color.Olive
        Me.EEV1Position.Location = New System.Drawing.Point(97, 0)
        Me.EEV1Position.Name = "EEV1Position"
        Me.EEV1Position.Size = New System.Drawing.Size(42, 18)
        Me.EEV1Position.TabIndex = 413
        Me.EEV1Position.Text = "0.0"
        Me.EEV1Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1TabEEV2PositionChkBox
        '
        Me.EEV1TabEEV2PositionChkBox.AutoSize = True
        Me.EEV1TabEEV2PositionChkBox.Checked = True
        Me.EEV1TabEEV2PositionChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1TabEEV2PositionChkBox.ForeColor = System.Drawing.Color.DarkRed
        Me.EEV1TabEEV2PositionChkBox.Location = New System.Drawing.Point(159, 1)
        Me.EEV1TabEEV2PositionChkBox.Name = "EEV1TabEEV2PositionChkBox"
        Me.EEV1TabEEV2PositionChkBox.Size = New System.Drawing.Size(93, 17)
        Me.EEV1TabEEV2PositionChkBox.TabIndex = 269
        Me.EEV1TabEEV2PositionChkBox.Text = "EEV2 Position"
        Me.EEV1TabEEV2PositionChkBox.UseVisualStyleBackColor = True
        '
        'EEV1TabEEV2PositionLabel
        '
        Me.EEV1TabEEV2PositionLabel.AutoSize = True
        Me.EEV1TabEEV2PositionLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.EEV1TabEEV2PositionLabel.Location = New System.Drawing.Point(298, 4)
        Me.EEV1TabEEV2PositionLabel.Name = "EEV1TabEEV2PositionLabel"
        Me.EEV1TabEEV2PositionLabel.Size = New System.Drawing.Size(15, 13)
        Me.EEV1TabEEV2PositionLabel.TabIndex = 271
        Me.EEV1TabEEV2PositionLabel.Text = "%"
        '
        'EEV2Tab
        '
        Me.EEV2Tab.BackColor = System.Drawing.SystemColors.Control
        Me.EEV2Tab.Controls.Add(Me.EEV2_SHerrorLabelTab2)
        Me.EEV2Tab.Controls.Add(Me.EEV2_SHerrorTab2)
        Me.EEV2Tab.Controls.Add(Me.EEV2Superheat)
        Me.EEV2Tab.Controls.Add(Me.EEV2Position)
        Me.EEV2Tab.Controls.Add(Me.Label5)
        Me.EEV2Tab.Controls.Add(Me.SHSetpointLabel2)
        Me.EEV2Tab.Controls.Add(Me.EEV2SuperheatChkBox)
        Me.EEV2Tab.Controls.Add(Me.EEV2PositionChkBox)
        Me.EEV2Tab.Controls.Add(Me.UnitsLabel3)
        Me.EEV2Tab.Controls.Add(Me.Label2)
        Me.EEV2Tab.Controls.Add(Me.EEV2Chart)
        Me.EEV2Tab.Location = New System.Drawing.Point(4, 22)
        Me.EEV2Tab.Name = "EEV2Tab"
        Me.EEV2Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.EEV2Tab.Size = New System.Drawing.Size(512, 364)
        Me.EEV2Tab.TabIndex = 1
        Me.EEV2Tab.Text = "EEV2"
        '
        'EEV2_SHerrorLabelTab2
        '
        Me.EEV2_SHerrorLabelTab2.AutoSize = True
        Me.EEV2_SHerrorLabelTab2.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerrorLabelTab2.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorLabelTab2.Location = New System.Drawing.Point(318, 41)
        Me.EEV2_SHerrorLabelTab2.Name = "EEV2_SHerrorLabelTab2"
        Me.EEV2_SHerrorLabelTab2.Size = New System.Drawing.Size(77, 13)
        Me.EEV2_SHerrorLabelTab2.TabIndex = 436
        Me.EEV2_SHerrorLabelTab2.Text = "EEV2 SH Error"
        Me.EEV2_SHerrorLabelTab2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EEV2_SHerrorLabelTab2.Visible = False
        '
        'EEV2_SHerrorTab2
        '
        Me.EEV2_SHerrorTab2.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerrorTab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SHerrorTab2.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorTab2.Location = New System.Drawing.Point(401, 36)
        Me.EEV2_SHerrorTab2.Name = "EEV2_SHerrorTab2"
        Me.EEV2_SHerrorTab2.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SHerrorTab2.TabIndex = 435
        Me.EEV2_SHerrorTab2.Text = "0.0"
        Me.EEV2_SHerrorTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EEV2_SHerrorTab2.Visible = False
        '
        'EEV2Superheat
        '
        Me.EEV2Superheat.BackColor = System.Drawing.Color.White
        Me.EEV2Superheat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2Superheat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2Superheat.ForeColor = System.Drawing.Color.Purple
        Me.EEV2Superheat.Location = New System.Drawing.Point(402, 4)
        Me.EEV2Superheat.Name = "EEV2Superheat"
        Me.EEV2Superheat.Size = New System.Drawing.Size(42, 18)
        Me.EEV2Superheat.TabIndex = 413
        Me.EEV2Superheat.Text = "0.0"
        Me.EEV2Superheat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2Position
        '
        Me.EEV2Position.BackColor = System.Drawing.Color.White
        Me.EEV2Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2Position.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EEV2Position.Location = New System.Drawing.Point(191, 4)
        Me.EEV2Position.Name = "EEV2Position"
        Me.EEV2Position.Size = New System.Drawing.Size(42, 18)
        Me.EEV2Position.TabIndex = 414
        Me.EEV2Position.Text = "0.0"
        Me.EEV2Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(471, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 415
        Me.Label5.Text = "Setpoint"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SHSetpointLabel2
        '
        Me.SHSetpointLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.SHSetpointLabel2.Location = New System.Drawing.Point(482, 14)
        Me.SHSetpointLabel2.Name = "SHSetpointLabel2"
        Me.SHSetpointLabel2.Size = New System.Drawing.Size(34, 13)
        Me.SHSetpointLabel2.TabIndex = 269
        Me.SHSetpointLabel2.Text = "8.0 F"
        Me.SHSetpointLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2Chart
        '
        Me.EEV2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea2.AxisX.MajorTickMark.Size = 2
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea2.AxisY.InterlacedColor = System.Drawing.Color.Gray
        ChartArea2.AxisY.Interval = 10
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisY.LabelStyle.ForeColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.LabelStyle.Interval = 10
        ChartArea2.AxisY.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorGrid.Interval = 10
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.Interval = 10
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.MajorTickMark.Size = 1.5
        ChartArea2.AxisY.Maximum = 100
        ChartArea2.AxisY.Minimum = 0
        ChartArea2.AxisY.MinorTickMark.Enabled = True
        ChartArea2.AxisY.MinorTickMark.Interval = 2
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.Title = "POSITION (%)"
        ChartArea2.AxisY.TitleForeColor = System.Drawing.SystemColors.GrayText
        ChartArea2.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea2.AxisY2.Interval = 2
        ChartArea2.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY2.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Purple
        ChartArea2.AxisY2.LabelStyle.Interval = 2
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.Purple
        ChartArea2.AxisY2.MajorGrid.Interval = 2
        ChartArea2.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY2.MajorTickMark.Interval = 2
        ChartArea2.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea2.AxisY2.MajorTickMark.Size = 1.5
        ChartArea2.AxisY2.Maximum = 20
        ChartArea2.AxisY2.Minimum = 0
        ChartArea2.AxisY2.MinorGrid.Interval = 0.5
        ChartArea2.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea2.AxisY2.MinorTickMark.Enabled = True
        ChartArea2.AxisY2.MinorTickMark.Interval = 0.5
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea2.AxisY2.Title = "SUPERHEAT °F (°C)"
        ChartArea2.AxisY2.TitleForeColor = System.Drawing.Color.Purple
        ChartArea2.BackColor = System.Drawing.Color.White
        ChartArea2.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea2.CursorX.IsUserEnabled = True
        ChartArea2.CursorX.IsUserSelectionEnabled = True
        ChartArea2.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea2.CursorY.IsUserEnabled = True
        ChartArea2.CursorY.IsUserSelectionEnabled = True
        ChartArea2.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowOffset = 2
        Me.EEV2Chart.ChartAreas.Add(ChartArea2)
        legend2.BackColor = System.Drawing.SystemColors.Control
        legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        legend2.Enabled = False
        legend2.Name = "Legend1"
        Me.EEV2Chart.Legends.Add(legend2)
        Me.EEV2Chart.Location = New System.Drawing.Point(-5, 10)
        Me.EEV2Chart.Name = "EEV2Chart"
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.Purple
        Series6.LabelBackColor = System.Drawing.SystemColors.Control
        Series6.LabelToolTip = "#VALY{N1}"
        Series6.Legend = "Legend1"
        Series6.Name = "EEV2 Superheat"
        Series6.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series7.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series7.Color = System.Drawing.SystemColors.GrayText
        Series7.LabelToolTip = "#VALY{N1}"
        Series7.Legend = "Legend1"
        Series7.Name = "EEV2 Position"
        Series8.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series8.Color = System.Drawing.Color.Fuchsia
        Series8.Legend = "Legend1"
        Series8.Name = "EEV2 Reference"
        Me.EEV2Chart.Series.Add(Series6)
        Me.EEV2Chart.Series.Add(Series7)
        Me.EEV2Chart.Series.Add(Series8)
        Me.EEV2Chart.Size = New System.Drawing.Size(520, 350)
        Me.EEV2Chart.SuppressExceptions = True
        Me.EEV2Chart.TabIndex = 248
        Me.EEV2Chart.TabStop = False
        Me.EEV2Chart.Text = "Chart1"
        '
        'EEV_ErrorTab
        '
        Me.EEV_ErrorTab.BackColor = System.Drawing.SystemColors.Control
        Me.EEV_ErrorTab.Controls.Add(Me.Label4)
        Me.EEV_ErrorTab.Controls.Add(Me.SH_I_Average)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV2_SHerror)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV2_SH_Derror)
        Me.EEV_ErrorTab.Controls.Add(Me.DstepsLabel)
        Me.EEV_ErrorTab.Controls.Add(Me.PDSum)
        Me.EEV_ErrorTab.Controls.Add(Me.PDSumLabel)
        Me.EEV_ErrorTab.Controls.Add(Me.PstepsLabel)
        Me.EEV_ErrorTab.Controls.Add(Me.Dsteps)
        Me.EEV_ErrorTab.Controls.Add(Me.Psteps)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV1_SH_Derror)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV1_SHerror)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV1_SH_DerrorChkBox)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV2_SH_DerrorChkBox)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV2_SHerrorChkBox)
        Me.EEV_ErrorTab.Controls.Add(Me.EEV1_SHerrorChkBox)
        Me.EEV_ErrorTab.Controls.Add(Me.SHerrorChart)
        Me.EEV_ErrorTab.Location = New System.Drawing.Point(4, 22)
        Me.EEV_ErrorTab.Name = "EEV_ErrorTab"
        Me.EEV_ErrorTab.Padding = New System.Windows.Forms.Padding(3)
        Me.EEV_ErrorTab.Size = New System.Drawing.Size(512, 364)
        Me.EEV_ErrorTab.TabIndex = 2
        Me.EEV_ErrorTab.Text = "SH Error"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(337, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 437
        Me.Label4.Text = "SH I Avg"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH_I_Average
        '
        Me.SH_I_Average.BackColor = System.Drawing.Color.White
        Me.SH_I_Average.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH_I_Average.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_I_Average.ForeColor = System.Drawing.Color.Blue
        Me.SH_I_Average.Location = New System.Drawing.Point(392, 36)
        Me.SH_I_Average.Name = "SH_I_Average"
        Me.SH_I_Average.Size = New System.Drawing.Size(42, 18)
        Me.SH_I_Average.TabIndex = 436
        Me.SH_I_Average.Text = "0.0"
        Me.SH_I_Average.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_SHerror
        '
        Me.EEV2_SHerror.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SHerror.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerror.Location = New System.Drawing.Point(362, 3)
        Me.EEV2_SHerror.Name = "EEV2_SHerror"
        Me.EEV2_SHerror.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SHerror.TabIndex = 423
        Me.EEV2_SHerror.Text = "0.0"
        Me.EEV2_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EEV2_SHerror.Visible = False
        '
        'EEV2_SH_Derror
        '
        Me.EEV2_SH_Derror.BackColor = System.Drawing.Color.White
        Me.EEV2_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SH_Derror.ForeColor = System.Drawing.Color.Salmon
        Me.EEV2_SH_Derror.Location = New System.Drawing.Point(466, 3)
        Me.EEV2_SH_Derror.Name = "EEV2_SH_Derror"
        Me.EEV2_SH_Derror.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SH_Derror.TabIndex = 425
        Me.EEV2_SH_Derror.Text = "0.0"
        Me.EEV2_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EEV2_SH_Derror.Visible = False
        '
        'DstepsLabel
        '
        Me.DstepsLabel.AutoSize = True
        Me.DstepsLabel.BackColor = System.Drawing.Color.White
        Me.DstepsLabel.Location = New System.Drawing.Point(185, 39)
        Me.DstepsLabel.Name = "DstepsLabel"
        Me.DstepsLabel.Size = New System.Drawing.Size(15, 13)
        Me.DstepsLabel.TabIndex = 435
        Me.DstepsLabel.Text = "D"
        Me.DstepsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PDSum
        '
        Me.PDSum.BackColor = System.Drawing.Color.White
        Me.PDSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDSum.Location = New System.Drawing.Point(283, 36)
        Me.PDSum.Name = "PDSum"
        Me.PDSum.Size = New System.Drawing.Size(47, 20)
        Me.PDSum.TabIndex = 434
        Me.PDSum.Text = "0.0"
        Me.PDSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PDSumLabel
        '
        Me.PDSumLabel.AutoSize = True
        Me.PDSumLabel.BackColor = System.Drawing.Color.White
        Me.PDSumLabel.Location = New System.Drawing.Point(257, 39)
        Me.PDSumLabel.Name = "PDSumLabel"
        Me.PDSumLabel.Size = New System.Drawing.Size(23, 13)
        Me.PDSumLabel.TabIndex = 433
        Me.PDSumLabel.Text = "Tot"
        Me.PDSumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PstepsLabel
        '
        Me.PstepsLabel.AutoSize = True
        Me.PstepsLabel.BackColor = System.Drawing.Color.White
        Me.PstepsLabel.Location = New System.Drawing.Point(84, 39)
        Me.PstepsLabel.Name = "PstepsLabel"
        Me.PstepsLabel.Size = New System.Drawing.Size(44, 13)
        Me.PstepsLabel.TabIndex = 432
        Me.PstepsLabel.Text = "Steps P"
        Me.PstepsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dsteps
        '
        Me.Dsteps.BackColor = System.Drawing.Color.White
        Me.Dsteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dsteps.Location = New System.Drawing.Point(202, 36)
        Me.Dsteps.Name = "Dsteps"
        Me.Dsteps.Size = New System.Drawing.Size(47, 20)
        Me.Dsteps.TabIndex = 431
        Me.Dsteps.Text = "0.0"
        Me.Dsteps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Psteps
        '
        Me.Psteps.BackColor = System.Drawing.Color.White
        Me.Psteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Psteps.Location = New System.Drawing.Point(131, 36)
        Me.Psteps.Name = "Psteps"
        Me.Psteps.Size = New System.Drawing.Size(47, 20)
        Me.Psteps.TabIndex = 430
        Me.Psteps.Text = "0.0"
        Me.Psteps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_SH_Derror
        '
        Me.EEV1_SH_Derror.BackColor = System.Drawing.Color.White
        Me.EEV1_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_SH_Derror.ForeColor = System.Drawing.Color.DarkRed
        Me.EEV1_SH_Derror.Location = New System.Drawing.Point(195, 3)
        Me.EEV1_SH_Derror.Name = "EEV1_SH_Derror"
        Me.EEV1_SH_Derror.Size = New System.Drawing.Size(43, 20)
        Me.EEV1_SH_Derror.TabIndex = 429
        Me.EEV1_SH_Derror.Text = "0.0"
        Me.EEV1_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_SHerror
        '
        Me.EEV1_SHerror.BackColor = System.Drawing.Color.White
        Me.EEV1_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_SHerror.ForeColor = System.Drawing.Color.Red
        Me.EEV1_SHerror.Location = New System.Drawing.Point(91, 3)
        Me.EEV1_SHerror.Name = "EEV1_SHerror"
        Me.EEV1_SHerror.Size = New System.Drawing.Size(43, 20)
        Me.EEV1_SHerror.TabIndex = 427
        Me.EEV1_SHerror.Text = "0.0"
        Me.EEV1_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_SH_DerrorChkBox
        '
        Me.EEV1_SH_DerrorChkBox.AutoSize = True
        Me.EEV1_SH_DerrorChkBox.Checked = True
        Me.EEV1_SH_DerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1_SH_DerrorChkBox.ForeColor = System.Drawing.Color.DarkRed
        Me.EEV1_SH_DerrorChkBox.Location = New System.Drawing.Point(138, 5)
        Me.EEV1_SH_DerrorChkBox.Name = "EEV1_SH_DerrorChkBox"
        Me.EEV1_SH_DerrorChkBox.Size = New System.Drawing.Size(59, 17)
        Me.EEV1_SH_DerrorChkBox.TabIndex = 18
        Me.EEV1_SH_DerrorChkBox.Text = "D Error"
        Me.EEV1_SH_DerrorChkBox.UseVisualStyleBackColor = True
        '
        'EEV2_SH_DerrorChkBox
        '
        Me.EEV2_SH_DerrorChkBox.AutoSize = True
        Me.EEV2_SH_DerrorChkBox.Checked = True
        Me.EEV2_SH_DerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV2_SH_DerrorChkBox.ForeColor = System.Drawing.Color.Salmon
        Me.EEV2_SH_DerrorChkBox.Location = New System.Drawing.Point(410, 5)
        Me.EEV2_SH_DerrorChkBox.Name = "EEV2_SH_DerrorChkBox"
        Me.EEV2_SH_DerrorChkBox.Size = New System.Drawing.Size(59, 17)
        Me.EEV2_SH_DerrorChkBox.TabIndex = 17
        Me.EEV2_SH_DerrorChkBox.Text = "D Error"
        Me.EEV2_SH_DerrorChkBox.UseVisualStyleBackColor = True
        Me.EEV2_SH_DerrorChkBox.Visible = False
        '
        'EEV2_SHerrorChkBox
        '
        Me.EEV2_SHerrorChkBox.AutoSize = True
        Me.EEV2_SHerrorChkBox.Checked = True
        Me.EEV2_SHerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV2_SHerrorChkBox.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorChkBox.Location = New System.Drawing.Point(277, 5)
        Me.EEV2_SHerrorChkBox.Name = "EEV2_SHerrorChkBox"
        Me.EEV2_SHerrorChkBox.Size = New System.Drawing.Size(88, 17)
        Me.EEV2_SHerrorChkBox.TabIndex = 15
        Me.EEV2_SHerrorChkBox.Text = "EEV2 P Error"
        Me.EEV2_SHerrorChkBox.UseVisualStyleBackColor = True
        Me.EEV2_SHerrorChkBox.Visible = False
        '
        'EEV1_SHerrorChkBox
        '
        Me.EEV1_SHerrorChkBox.AutoSize = True
        Me.EEV1_SHerrorChkBox.Checked = True
        Me.EEV1_SHerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1_SHerrorChkBox.ForeColor = System.Drawing.Color.Red
        Me.EEV1_SHerrorChkBox.Location = New System.Drawing.Point(4, 5)
        Me.EEV1_SHerrorChkBox.Name = "EEV1_SHerrorChkBox"
        Me.EEV1_SHerrorChkBox.Size = New System.Drawing.Size(88, 17)
        Me.EEV1_SHerrorChkBox.TabIndex = 13
        Me.EEV1_SHerrorChkBox.Text = "EEV1 P Error"
        Me.EEV1_SHerrorChkBox.UseVisualStyleBackColor = True
        '
        'SHerrorChart
        '
        Me.SHerrorChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea3.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea3.AxisX.MajorTickMark.Size = 2
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea3.AxisY.InterlacedColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea3.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea3.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.LineColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorGrid.Interval = 0
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorTickMark.Interval = 0
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.Maximum = 2500
        ChartArea3.AxisY.Minimum = 0
        ChartArea3.AxisY.MinorTickMark.Enabled = True
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.Title = "REFERENCE (STEPS)"
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.Olive
        ChartArea3.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea3.AxisY2.Interval = 2
        ChartArea3.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DodgerBlue
        ChartArea3.AxisY2.LabelStyle.Interval = 2
        ChartArea3.AxisY2.MajorGrid.Interval = 2
        ChartArea3.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea3.AxisY2.MajorTickMark.Interval = 2
        ChartArea3.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea3.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea3.AxisY2.MajorTickMark.Size = 1.5
        ChartArea3.AxisY2.Maximum = 15
        ChartArea3.AxisY2.Minimum = -10
        ChartArea3.AxisY2.MinorGrid.Interval = 0.5
        ChartArea3.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea3.AxisY2.MinorTickMark.Enabled = True
        ChartArea3.AxisY2.MinorTickMark.Interval = 0.5
        ChartArea3.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea3.AxisY2.Title = "SUPERHEAT ERROR °F (°C)"
        ChartArea3.AxisY2.TitleForeColor = System.Drawing.Color.DodgerBlue
        ChartArea3.BackColor = System.Drawing.Color.White
        ChartArea3.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea3.CursorX.IsUserEnabled = True
        ChartArea3.CursorX.IsUserSelectionEnabled = True
        ChartArea3.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea3.CursorY.IsUserEnabled = True
        ChartArea3.CursorY.IsUserSelectionEnabled = True
        ChartArea3.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea3.Name = "ChartArea1"
        ChartArea3.ShadowOffset = 2
        Me.SHerrorChart.ChartAreas.Add(ChartArea3)
        legend3.BackColor = System.Drawing.SystemColors.Control
        legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        legend3.Enabled = False
        legend3.Name = "Legend1"
        Me.SHerrorChart.Legends.Add(legend3)
        Me.SHerrorChart.Location = New System.Drawing.Point(-5, 10)
        Me.SHerrorChart.Name = "SHerrorChart"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series9.Color = System.Drawing.Color.Green
        Series9.LabelToolTip = "#VALY{N1}"
        Series9.Legend = "Legend1"
        Series9.Name = "EEV1 Reference (I)"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Color = System.Drawing.Color.Red
        Series10.LabelToolTip = "#VALY{N1}"
        Series10.Legend = "Legend1"
        Series10.Name = "EEV1 SH Error (P)"
        Series10.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Color = System.Drawing.Color.DarkRed
        Series11.Legend = "Legend1"
        Series11.Name = "EEV1 SH D Error (D)"
        Series11.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series12.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series12.BorderWidth = 2
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series12.Color = System.Drawing.Color.Fuchsia
        Series12.Legend = "Legend1"
        Series12.Name = "EEV2 Reference (I)"
        Series13.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Color = System.Drawing.Color.Purple
        Series13.Legend = "Legend1"
        Series13.Name = "EEV2 SH Error (P)"
        Series13.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series14.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.Salmon
        Series14.Legend = "Legend1"
        Series14.Name = "EEV2 SH D Error (D)"
        Series14.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.Blue
        Series15.Legend = "Legend1"
        Series15.Name = "SH I Average"
        Series15.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SHerrorChart.Series.Add(Series9)
        Me.SHerrorChart.Series.Add(Series10)
        Me.SHerrorChart.Series.Add(Series11)
        Me.SHerrorChart.Series.Add(Series12)
        Me.SHerrorChart.Series.Add(Series13)
        Me.SHerrorChart.Series.Add(Series14)
        Me.SHerrorChart.Series.Add(Series15)
        Me.SHerrorChart.Size = New System.Drawing.Size(520, 350)
        Me.SHerrorChart.SuppressExceptions = True
        Me.SHerrorChart.TabIndex = 8
        Me.SHerrorChart.TabStop = False
        Me.SHerrorChart.Text = "Chart1"
        '
        'EEV2_Reference
        '
        Me.EEV2_Reference.BackColor = System.Drawing.Color.White
        Me.EEV2_Reference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Reference.ForeColor = System.Drawing.Color.Fuchsia
        Me.EEV2_Reference.Location = New System.Drawing.Point(462, 30)
        Me.EEV2_Reference.Name = "EEV2_Reference"
        Me.EEV2_Reference.Size = New System.Drawing.Size(42, 18)
        Me.EEV2_Reference.TabIndex = 415
        Me.EEV2_Reference.Text = "0"
        Me.EEV2_Reference.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Reference
        '
        Me.EEV1_Reference.BackColor = System.Drawing.Color.White
        Me.EEV1_Reference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Reference.ForeColor = System.Drawing.Color.Green
        Me.EEV1_Reference.Location = New System.Drawing.Point(251, 30)
        Me.EEV1_Reference.Name = "EEV1_Reference"
        Me.EEV1_Reference.Size = New System.Drawing.Size(42, 18)
        Me.EEV1_Reference.TabIndex = 416
        Me.EEV1_Reference.Text = "0"
        Me.EEV1_Reference.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_ReferenceChkBox
        '
        Me.EEV1_ReferenceChkBox.AutoSize = True
        Me.EEV1_ReferenceChkBox.Checked = True
        Me.EEV1_ReferenceChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1_ReferenceChkBox.ForeColor = System.Drawing.Color.Green
        Me.EEV1_ReferenceChkBox.Location = New System.Drawing.Point(90, 32)
        Me.EEV1_ReferenceChkBox.Name = "EEV1_ReferenceChkBox"
        Me.EEV1_ReferenceChkBox.Size = New System.Drawing.Size(106, 17)
        Me.EEV1_ReferenceChkBox.TabIndex = 415
        Me.EEV1_ReferenceChkBox.Text = "EEV1 Reference"
        Me.EEV1_ReferenceChkBox.UseVisualStyleBackColor = True
        '
        'EEV2_ReferenceChkBox
        '
        Me.EEV2_ReferenceChkBox.AutoSize = True
        Me.EEV2_ReferenceChkBox.Checked = True
        Me.EEV2_ReferenceChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV2_ReferenceChkBox.ForeColor = System.Drawing.Color.Fuchsia
        Me.EEV2_ReferenceChkBox.Location = New System.Drawing.Point(300, 32)
        Me.EEV2_ReferenceChkBox.Name = "EEV2_ReferenceChkBox"
        Me.EEV2_ReferenceChkBox.Size = New System.Drawing.Size(106, 17)
        Me.EEV2_ReferenceChkBox.TabIndex = 417
        Me.EEV2_ReferenceChkBox.Text = "EEV2 Reference"
        Me.EEV2_ReferenceChkBox.UseVisualStyleBackColor = True
        '
        'EEV1_ReferencePCT
        '
        Me.EEV1_ReferencePCT.BackColor = System.Drawing.Color.White
        Me.EEV1_ReferencePCT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_ReferencePCT.ForeColor = System.Drawing.Color.Green
        Me.EEV1_ReferencePCT.Location = New System.Drawing.Point(191, 30)
        Me.EEV1_ReferencePCT.Name = "EEV1_ReferencePCT"
        Me.EEV1_ReferencePCT.Size = New System.Drawing.Size(42, 18)
        Me.EEV1_ReferencePCT.TabIndex = 418
        Me.EEV1_ReferencePCT.Text = "0.0"
        Me.EEV1_ReferencePCT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_ReferencePCT
        '
        Me.EEV2_ReferencePCT.BackColor = System.Drawing.Color.White
        Me.EEV2_ReferencePCT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_ReferencePCT.ForeColor = System.Drawing.Color.Fuchsia
        Me.EEV2_ReferencePCT.Location = New System.Drawing.Point(402, 30)
        Me.EEV2_ReferencePCT.Name = "EEV2_ReferencePCT"
        Me.EEV2_ReferencePCT.Size = New System.Drawing.Size(42, 18)
        Me.EEV2_ReferencePCT.TabIndex = 419
        Me.EEV2_ReferencePCT.Text = "0.0"
        Me.EEV2_ReferencePCT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(236, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 415
        Me.Label1.Text = "%"
        '
        'EEV2_RefPCT_Label
        '
        Me.EEV2_RefPCT_Label.AutoSize = True
        Me.EEV2_RefPCT_Label.ForeColor = System.Drawing.Color.Fuchsia
        Me.EEV2_RefPCT_Label.Location = New System.Drawing.Point(447, 34)
        Me.EEV2_RefPCT_Label.Name = "EEV2_RefPCT_Label"
        Me.EEV2_RefPCT_Label.Size = New System.Drawing.Size(15, 13)
        Me.EEV2_RefPCT_Label.TabIndex = 420
        Me.EEV2_RefPCT_Label.Text = "%"
        '
        'frmGraphEEV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.EEV1_ReferencePCT)
        Me.Controls.Add(Me.EEV2_Reference)
        Me.Controls.Add(Me.EEV2_ReferencePCT)
        Me.Controls.Add(Me.EEV2_RefPCT_Label)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EEV1_Reference)
        Me.Controls.Add(Me.EEV2_ReferenceChkBox)
        Me.Controls.Add(Me.EEV1_ReferenceChkBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphEEV"
        Me.Text = "EEV Position / Superheat Graph"
        CType(Me.EEV1Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.EEV1Tab.ResumeLayout(False)
        Me.EEV1Tab.PerformLayout()
        Me.EEV2Tab.ResumeLayout(False)
        Me.EEV2Tab.PerformLayout()
        CType(Me.EEV2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV_ErrorTab.ResumeLayout(False)
        Me.EEV_ErrorTab.PerformLayout()
        CType(Me.SHerrorChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents EEV1PositionChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1SuperheatChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2PositionChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2SuperheatChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents EEV1PositionLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents SH_DeadbandTimer As System.Windows.Forms.Timer
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents SHSetpointLabel As System.Windows.Forms.Label
    Friend WithEvents CursorX As System.Windows.Forms.Label
    Friend WithEvents CursorY1 As System.Windows.Forms.Label
    Friend WithEvents CursorY2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents EEV1Tab As System.Windows.Forms.TabPage
    Friend WithEvents EEV2Tab As System.Windows.Forms.TabPage
    Friend WithEvents EEV2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SHSetpointLabel2 As System.Windows.Forms.Label
    Friend WithEvents EEV1TabEEV2PositionChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1TabEEV2PositionLabel As System.Windows.Forms.Label
    Friend WithEvents EEV_ErrorTab As System.Windows.Forms.TabPage
    Friend WithEvents SHerrorChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EEV2_SHerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1_SHerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1_SH_DerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2_SH_DerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1TabEEV2Position As System.Windows.Forms.Label
    Friend WithEvents EEV1Position As System.Windows.Forms.Label
    Friend WithEvents EEV1Superheat As System.Windows.Forms.Label
    Friend WithEvents EEV2Position As System.Windows.Forms.Label
    Friend WithEvents EEV2Superheat As System.Windows.Forms.Label
    Friend WithEvents EEV1_SH_Derror As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_SHerror As System.Windows.Forms.TextBox
    Friend WithEvents EEV2_SH_Derror As System.Windows.Forms.TextBox
    Friend WithEvents EEV2_SHerror As System.Windows.Forms.TextBox
    Friend WithEvents EEV2_Reference As System.Windows.Forms.Label
    Friend WithEvents DstepsLabel As System.Windows.Forms.Label
    Friend WithEvents PDSum As System.Windows.Forms.TextBox
    Friend WithEvents PDSumLabel As System.Windows.Forms.Label
    Friend WithEvents PstepsLabel As System.Windows.Forms.Label
    Friend WithEvents Dsteps As System.Windows.Forms.TextBox
    Friend WithEvents Psteps As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_Reference As System.Windows.Forms.Label
    Friend WithEvents EEV1_ReferenceChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2_ReferenceChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1_ReferencePCT As System.Windows.Forms.Label
    Friend WithEvents EEV2_ReferencePCT As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EEV2_RefPCT_Label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EEV2_SHerrorLabelTab1 As System.Windows.Forms.Label
    Friend WithEvents EEV1_SHerrorLabelTab1 As System.Windows.Forms.Label
    Friend WithEvents EEV2_SHerrorTab1 As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_SHerrorTab1 As System.Windows.Forms.TextBox
    Friend WithEvents EEV2_SHerrorLabelTab2 As System.Windows.Forms.Label
    Friend WithEvents EEV2_SHerrorTab2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SH_I_Average As System.Windows.Forms.Label

End Class
