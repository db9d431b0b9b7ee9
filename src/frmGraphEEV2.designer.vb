<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphEEV2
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
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend14 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series53 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series58 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series59 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphEEV2))
        Me.EEV2_Reference = New System.Windows.Forms.Label
        Me.EEV2_ReferencePCT = New System.Windows.Forms.Label
        Me.EEV2_RefPCT_Label = New System.Windows.Forms.Label
        Me.EEV2_ReferenceChkBox = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.EEV2Tab = New System.Windows.Forms.TabPage
        Me.EEV2_SHerrorLabelTab2 = New System.Windows.Forms.Label
        Me.EEV2_SHerrorTab2 = New System.Windows.Forms.TextBox
        Me.EEV2Superheat = New System.Windows.Forms.Label
        Me.EEV2Position = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SHSetpointLabel2 = New System.Windows.Forms.Label
        Me.EEV2SuperheatChkBox = New System.Windows.Forms.CheckBox
        Me.EEV2PositionChkBox = New System.Windows.Forms.CheckBox
        Me.UnitsLabel3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.EEV2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.EEV_ErrorTab = New System.Windows.Forms.TabPage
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
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label
        Me.RefreshRate = New System.Windows.Forms.Label
        Me.ClearButton = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.EEV2Tab.SuspendLayout()
        CType(Me.EEV2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV_ErrorTab.SuspendLayout()
        CType(Me.SHerrorChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.EEV2_Reference.TabIndex = 426
        Me.EEV2_Reference.Text = "0"
        Me.EEV2_Reference.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.EEV2_ReferencePCT.TabIndex = 432
        Me.EEV2_ReferencePCT.Text = "0.0"
        Me.EEV2_ReferencePCT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_RefPCT_Label
        '
        Me.EEV2_RefPCT_Label.AutoSize = True
        Me.EEV2_RefPCT_Label.ForeColor = System.Drawing.Color.Fuchsia
        Me.EEV2_RefPCT_Label.Location = New System.Drawing.Point(447, 34)
        Me.EEV2_RefPCT_Label.Name = "EEV2_RefPCT_Label"
        Me.EEV2_RefPCT_Label.Size = New System.Drawing.Size(15, 13)
        Me.EEV2_RefPCT_Label.TabIndex = 433
        Me.EEV2_RefPCT_Label.Text = "%"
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
        Me.EEV2_ReferenceChkBox.TabIndex = 430
        Me.EEV2_ReferenceChkBox.Text = "EEV2 Reference"
        Me.EEV2_ReferenceChkBox.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.EEV2Tab)
        Me.TabControl1.Controls.Add(Me.EEV_ErrorTab)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 390)
        Me.TabControl1.TabIndex = 425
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
        Me.EEV2_SHerrorLabelTab2.Location = New System.Drawing.Point(315, 39)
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
        Me.EEV2_SHerrorTab2.Location = New System.Drawing.Point(396, 35)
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
        Me.EEV2Superheat.Location = New System.Drawing.Point(400, 0)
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
        Me.EEV2Position.Location = New System.Drawing.Point(189, 0)
        Me.EEV2Position.Name = "EEV2Position"
        Me.EEV2Position.Size = New System.Drawing.Size(42, 18)
        Me.EEV2Position.TabIndex = 414
        Me.EEV2Position.Text = "0.0"
        Me.EEV2Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(469, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 415
        Me.Label5.Text = "Setpoint"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SHSetpointLabel2
        '
        Me.SHSetpointLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.SHSetpointLabel2.Location = New System.Drawing.Point(480, 13)
        Me.SHSetpointLabel2.Name = "SHSetpointLabel2"
        Me.SHSetpointLabel2.Size = New System.Drawing.Size(34, 13)
        Me.SHSetpointLabel2.TabIndex = 269
        Me.SHSetpointLabel2.Text = "8.0 F"
        Me.SHSetpointLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2SuperheatChkBox
        '
        Me.EEV2SuperheatChkBox.AutoSize = True
        Me.EEV2SuperheatChkBox.ForeColor = System.Drawing.Color.Purple
        Me.EEV2SuperheatChkBox.Location = New System.Drawing.Point(330, 1)
        Me.EEV2SuperheatChkBox.Name = "EEV2SuperheatChkBox"
        Me.EEV2SuperheatChkBox.Size = New System.Drawing.Size(75, 17)
        Me.EEV2SuperheatChkBox.TabIndex = 10
        Me.EEV2SuperheatChkBox.Text = "Superheat"
        Me.EEV2SuperheatChkBox.UseVisualStyleBackColor = True
        '
        'EEV2PositionChkBox
        '
        Me.EEV2PositionChkBox.AutoSize = True
        Me.EEV2PositionChkBox.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EEV2PositionChkBox.Location = New System.Drawing.Point(88, 1)
        Me.EEV2PositionChkBox.Name = "EEV2PositionChkBox"
        Me.EEV2PositionChkBox.Size = New System.Drawing.Size(93, 17)
        Me.EEV2PositionChkBox.TabIndex = 12
        Me.EEV2PositionChkBox.Text = "EEV2 Position"
        Me.EEV2PositionChkBox.UseVisualStyleBackColor = True
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel3.Location = New System.Drawing.Point(444, 4)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel3.TabIndex = 239
        Me.UnitsLabel3.Text = "°F"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label2.Location = New System.Drawing.Point(234, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "%"
        '
        'EEV2Chart
        '
        Me.EEV2Chart.BackColor = System.Drawing.SystemColors.Control
        ChartArea14.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea14.AxisX.MajorTickMark.Size = 2.0!
        ChartArea14.AxisX.MinorTickMark.Enabled = True
        ChartArea14.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea14.AxisY.InterlacedColor = System.Drawing.Color.Gray
        ChartArea14.AxisY.Interval = 10.0R
        ChartArea14.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea14.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea14.AxisY.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea14.AxisY.LabelStyle.ForeColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.LabelStyle.Interval = 10.0R
        ChartArea14.AxisY.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea14.AxisY.MajorGrid.Interval = 10.0R
        ChartArea14.AxisY.MajorGrid.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea14.AxisY.MajorTickMark.Interval = 10.0R
        ChartArea14.AxisY.MajorTickMark.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.MajorTickMark.Size = 1.5!
        ChartArea14.AxisY.Maximum = 100.0R
        ChartArea14.AxisY.Minimum = 0.0R
        ChartArea14.AxisY.MinorTickMark.Enabled = True
        ChartArea14.AxisY.MinorTickMark.Interval = 2.0R
        ChartArea14.AxisY.MinorTickMark.LineColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.Title = "POSITION (%)"
        ChartArea14.AxisY.TitleForeColor = System.Drawing.SystemColors.GrayText
        ChartArea14.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea14.AxisY2.Interval = 2.0R
        ChartArea14.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea14.AxisY2.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea14.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Purple
        ChartArea14.AxisY2.LabelStyle.Interval = 2.0R
        ChartArea14.AxisY2.LineColor = System.Drawing.Color.Purple
        ChartArea14.AxisY2.MajorGrid.Interval = 2.0R
        ChartArea14.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea14.AxisY2.MajorTickMark.Interval = 2.0R
        ChartArea14.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea14.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea14.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea14.AxisY2.Maximum = 20.0R
        ChartArea14.AxisY2.Minimum = 0.0R
        ChartArea14.AxisY2.MinorGrid.Interval = 0.5R
        ChartArea14.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea14.AxisY2.MinorTickMark.Enabled = True
        ChartArea14.AxisY2.MinorTickMark.Interval = 0.5R
        ChartArea14.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea14.AxisY2.Title = "SUPERHEAT °F (°C)"
        ChartArea14.AxisY2.TitleForeColor = System.Drawing.Color.Purple
        ChartArea14.BackColor = System.Drawing.Color.White
        ChartArea14.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea14.CursorX.IsUserEnabled = True
        ChartArea14.CursorX.IsUserSelectionEnabled = True
        ChartArea14.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea14.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea14.CursorY.IsUserEnabled = True
        ChartArea14.CursorY.IsUserSelectionEnabled = True
        ChartArea14.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea14.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea14.Name = "ChartArea1"
        ChartArea14.ShadowOffset = 2
        Me.EEV2Chart.ChartAreas.Add(ChartArea14)
        legend14.BackColor = System.Drawing.SystemColors.Control
        legend14.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        legend14.Enabled = False
        legend14.Name = "Legend1"
        Me.EEV2Chart.Legends.Add(legend14)
        Me.EEV2Chart.Location = New System.Drawing.Point(-5, 10)
        Me.EEV2Chart.Name = "EEV2Chart"
        Series53.BorderWidth = 2
        Series53.ChartArea = "ChartArea1"
        Series53.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series53.Color = System.Drawing.Color.Purple
        Series53.LabelBackColor = System.Drawing.SystemColors.Control
        Series53.LabelToolTip = "#VALY{N1}"
        Series53.Legend = "Legend1"
        Series53.Name = "EEV2 Superheat"
        Series53.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series58.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series58.BorderWidth = 2
        Series58.ChartArea = "ChartArea1"
        Series58.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series58.Color = System.Drawing.SystemColors.GrayText
        Series58.LabelToolTip = "#VALY{N1}"
        Series58.Legend = "Legend1"
        Series58.Name = "EEV2 Position"
        Series59.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series59.BorderWidth = 2
        Series59.ChartArea = "ChartArea1"
        Series59.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series59.Color = System.Drawing.Color.Fuchsia
        Series59.Legend = "Legend1"
        Series59.Name = "EEV2 Reference"
        Me.EEV2Chart.Series.Add(Series53)
        Me.EEV2Chart.Series.Add(Series58)
        Me.EEV2Chart.Series.Add(Series59)
        Me.EEV2Chart.Size = New System.Drawing.Size(520, 350)
        Me.EEV2Chart.SuppressExceptions = True
        Me.EEV2Chart.TabIndex = 248
        Me.EEV2Chart.TabStop = False
        Me.EEV2Chart.Text = "Chart1"
        '
        'EEV_ErrorTab
        '
        Me.EEV_ErrorTab.BackColor = System.Drawing.SystemColors.Control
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
        'EEV2_SHerror
        '
        Me.EEV2_SHerror.BackColor = System.Drawing.Color.White
        Me.EEV2_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SHerror.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerror.Location = New System.Drawing.Point(360, 10)
        Me.EEV2_SHerror.Name = "EEV2_SHerror"
        Me.EEV2_SHerror.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SHerror.TabIndex = 423
        Me.EEV2_SHerror.Text = "0.0"
        Me.EEV2_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2_SH_Derror
        '
        Me.EEV2_SH_Derror.BackColor = System.Drawing.Color.White
        Me.EEV2_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SH_Derror.ForeColor = System.Drawing.Color.Salmon
        Me.EEV2_SH_Derror.Location = New System.Drawing.Point(464, 10)
        Me.EEV2_SH_Derror.Name = "EEV2_SH_Derror"
        Me.EEV2_SH_Derror.Size = New System.Drawing.Size(43, 20)
        Me.EEV2_SH_Derror.TabIndex = 425
        Me.EEV2_SH_Derror.Text = "0.0"
        Me.EEV2_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DstepsLabel
        '
        Me.DstepsLabel.AutoSize = True
        Me.DstepsLabel.BackColor = System.Drawing.Color.White
        Me.DstepsLabel.Location = New System.Drawing.Point(238, 46)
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
        Me.PDSum.Location = New System.Drawing.Point(336, 43)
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
        Me.PDSumLabel.Location = New System.Drawing.Point(310, 46)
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
        Me.PstepsLabel.Location = New System.Drawing.Point(137, 46)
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
        Me.Dsteps.Location = New System.Drawing.Point(255, 43)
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
        Me.Psteps.Location = New System.Drawing.Point(184, 43)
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
        Me.EEV1_SH_Derror.Location = New System.Drawing.Point(193, 10)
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
        Me.EEV1_SHerror.Location = New System.Drawing.Point(89, 10)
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
        Me.EEV1_SH_DerrorChkBox.Location = New System.Drawing.Point(136, 12)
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
        Me.EEV2_SH_DerrorChkBox.Location = New System.Drawing.Point(408, 12)
        Me.EEV2_SH_DerrorChkBox.Name = "EEV2_SH_DerrorChkBox"
        Me.EEV2_SH_DerrorChkBox.Size = New System.Drawing.Size(59, 17)
        Me.EEV2_SH_DerrorChkBox.TabIndex = 17
        Me.EEV2_SH_DerrorChkBox.Text = "D Error"
        Me.EEV2_SH_DerrorChkBox.UseVisualStyleBackColor = True
        '
        'EEV2_SHerrorChkBox
        '
        Me.EEV2_SHerrorChkBox.AutoSize = True
        Me.EEV2_SHerrorChkBox.Checked = True
        Me.EEV2_SHerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV2_SHerrorChkBox.ForeColor = System.Drawing.Color.Purple
        Me.EEV2_SHerrorChkBox.Location = New System.Drawing.Point(275, 12)
        Me.EEV2_SHerrorChkBox.Name = "EEV2_SHerrorChkBox"
        Me.EEV2_SHerrorChkBox.Size = New System.Drawing.Size(88, 17)
        Me.EEV2_SHerrorChkBox.TabIndex = 15
        Me.EEV2_SHerrorChkBox.Text = "EEV2 P Error"
        Me.EEV2_SHerrorChkBox.UseVisualStyleBackColor = True
        '
        'EEV1_SHerrorChkBox
        '
        Me.EEV1_SHerrorChkBox.AutoSize = True
        Me.EEV1_SHerrorChkBox.Checked = True
        Me.EEV1_SHerrorChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1_SHerrorChkBox.ForeColor = System.Drawing.Color.Red
        Me.EEV1_SHerrorChkBox.Location = New System.Drawing.Point(2, 12)
        Me.EEV1_SHerrorChkBox.Name = "EEV1_SHerrorChkBox"
        Me.EEV1_SHerrorChkBox.Size = New System.Drawing.Size(88, 17)
        Me.EEV1_SHerrorChkBox.TabIndex = 13
        Me.EEV1_SHerrorChkBox.Text = "EEV1 P Error"
        Me.EEV1_SHerrorChkBox.UseVisualStyleBackColor = True
        '
        'SHerrorChart
        '
        Me.SHerrorChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea13.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea13.AxisX.MajorTickMark.Size = 2.0!
        ChartArea13.AxisX.MinorTickMark.Enabled = True
        ChartArea13.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea13.AxisY.InterlacedColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea13.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea13.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.LineColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.AxisY.MajorGrid.Interval = 0.0R
        ChartArea13.AxisY.MajorGrid.LineColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea13.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.Maximum = 2500.0R
        ChartArea13.AxisY.Minimum = 0.0R
        ChartArea13.AxisY.MinorTickMark.Enabled = True
        ChartArea13.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.Title = "REFERENCE (STEPS)"
        ChartArea13.AxisY.TitleForeColor = System.Drawing.Color.Olive
        ChartArea13.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea13.AxisY2.Interval = 2.0R
        ChartArea13.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea13.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DodgerBlue
        ChartArea13.AxisY2.LabelStyle.Interval = 2.0R
        ChartArea13.AxisY2.MajorGrid.Interval = 2.0R
        ChartArea13.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea13.AxisY2.MajorTickMark.Interval = 2.0R
        ChartArea13.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea13.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea13.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea13.AxisY2.Maximum = 15.0R
        ChartArea13.AxisY2.Minimum = -10.0R
        ChartArea13.AxisY2.MinorGrid.Interval = 0.5R
        ChartArea13.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea13.AxisY2.MinorTickMark.Enabled = True
        ChartArea13.AxisY2.MinorTickMark.Interval = 0.5R
        ChartArea13.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.DodgerBlue
        ChartArea13.AxisY2.Title = "SUPERHEAT ERROR °F (°C)"
        ChartArea13.AxisY2.TitleForeColor = System.Drawing.Color.DodgerBlue
        ChartArea13.BackColor = System.Drawing.Color.White
        ChartArea13.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea13.CursorX.IsUserEnabled = True
        ChartArea13.CursorX.IsUserSelectionEnabled = True
        ChartArea13.CursorX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.CursorX.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea13.CursorY.IsUserEnabled = True
        ChartArea13.CursorY.IsUserSelectionEnabled = True
        ChartArea13.CursorY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.CursorY.SelectionColor = System.Drawing.Color.DarkGray
        ChartArea13.Name = "ChartArea1"
        ChartArea13.ShadowOffset = 2
        Me.SHerrorChart.ChartAreas.Add(ChartArea13)
        legend13.BackColor = System.Drawing.SystemColors.Control
        legend13.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        legend13.Enabled = False
        legend13.Name = "Legend1"
        Me.SHerrorChart.Legends.Add(legend13)
        Me.SHerrorChart.Location = New System.Drawing.Point(-7, 17)
        Me.SHerrorChart.Name = "SHerrorChart"
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series17.Color = System.Drawing.Color.Green
        Series17.LabelToolTip = "#VALY{N1}"
        Series17.Legend = "Legend1"
        Series17.Name = "EEV1 Reference (I)"
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Color = System.Drawing.Color.Red
        Series18.LabelToolTip = "#VALY{N1}"
        Series18.Legend = "Legend1"
        Series18.Name = "EEV1 SH Error (P)"
        Series18.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series19.BorderWidth = 2
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Color = System.Drawing.Color.DarkRed
        Series19.Legend = "Legend1"
        Series19.Name = "EEV1 SH D Error (D)"
        Series19.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series20.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series20.BorderWidth = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series20.Color = System.Drawing.Color.Fuchsia
        Series20.Legend = "Legend1"
        Series20.Name = "EEV2 Reference (I)"
        Series21.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Color = System.Drawing.Color.Purple
        Series21.Legend = "Legend1"
        Series21.Name = "EEV2 SH Error (P)"
        Series21.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series22.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series22.BorderWidth = 2
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series22.Color = System.Drawing.Color.Salmon
        Series22.Legend = "Legend1"
        Series22.Name = "EEV2 SH D Error (D)"
        Series22.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SHerrorChart.Series.Add(Series17)
        Me.SHerrorChart.Series.Add(Series18)
        Me.SHerrorChart.Series.Add(Series19)
        Me.SHerrorChart.Series.Add(Series20)
        Me.SHerrorChart.Series.Add(Series21)
        Me.SHerrorChart.Series.Add(Series22)
        Me.SHerrorChart.Size = New System.Drawing.Size(520, 350)
        Me.SHerrorChart.SuppressExceptions = True
        Me.SHerrorChart.TabIndex = 8
        Me.SHerrorChart.TabStop = False
        Me.SHerrorChart.Text = "Chart1"
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 424
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(340, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 423
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 422
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.TabIndex = 421
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'frmGraphEEV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.EEV2_Reference)
        Me.Controls.Add(Me.EEV2_ReferencePCT)
        Me.Controls.Add(Me.EEV2_RefPCT_Label)
        Me.Controls.Add(Me.EEV2_ReferenceChkBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphEEV2"
        Me.Text = "EEV2 Position / Superheat Graph"
        Me.TabControl1.ResumeLayout(False)
        Me.EEV2Tab.ResumeLayout(False)
        Me.EEV2Tab.PerformLayout()
        CType(Me.EEV2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV_ErrorTab.ResumeLayout(False)
        Me.EEV_ErrorTab.PerformLayout()
        CType(Me.SHerrorChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EEV2_Reference As System.Windows.Forms.Label
    Friend WithEvents EEV2_ReferencePCT As System.Windows.Forms.Label
    Friend WithEvents EEV2_RefPCT_Label As System.Windows.Forms.Label
    Friend WithEvents EEV2_ReferenceChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents EEV2Tab As System.Windows.Forms.TabPage
    Friend WithEvents EEV2_SHerrorLabelTab2 As System.Windows.Forms.Label
    Friend WithEvents EEV2_SHerrorTab2 As System.Windows.Forms.TextBox
    Friend WithEvents EEV2Superheat As System.Windows.Forms.Label
    Friend WithEvents EEV2Position As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SHSetpointLabel2 As System.Windows.Forms.Label
    Friend WithEvents EEV2SuperheatChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2PositionChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EEV2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EEV_ErrorTab As System.Windows.Forms.TabPage
    Friend WithEvents EEV2_SHerror As System.Windows.Forms.TextBox
    Friend WithEvents EEV2_SH_Derror As System.Windows.Forms.TextBox
    Friend WithEvents DstepsLabel As System.Windows.Forms.Label
    Friend WithEvents PDSum As System.Windows.Forms.TextBox
    Friend WithEvents PDSumLabel As System.Windows.Forms.Label
    Friend WithEvents PstepsLabel As System.Windows.Forms.Label
    Friend WithEvents Dsteps As System.Windows.Forms.TextBox
    Friend WithEvents Psteps As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_SH_Derror As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_SHerror As System.Windows.Forms.TextBox
    Friend WithEvents EEV1_SH_DerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2_SH_DerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2_SHerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1_SHerrorChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents SHerrorChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
End Class
