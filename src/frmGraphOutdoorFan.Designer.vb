<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphOutdoorFan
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
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphOutdoorFan))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PressureLabel = New System.Windows.Forms.Label()
        Me.Suction1 = New System.Windows.Forms.TextBox()
        Me.Discharge1 = New System.Windows.Forms.TextBox()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.OutdoorFanSpeed = New System.Windows.Forms.Label()
        Me.Pressure = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea9.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea9.AxisX.IsStartedFromZero = False
        ChartArea9.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
                    Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea9.AxisX.MajorTickMark.Size = 2.0!
        ChartArea9.AxisX.MinorTickMark.Enabled = True
        ChartArea9.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea9.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea9.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea9.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea9.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisY.MajorGrid.Interval = 10.0R
        ChartArea9.AxisY.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea9.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea9.AxisY.MajorTickMark.Interval = 10.0R
        ChartArea9.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea9.AxisY.MajorTickMark.Size = 1.5!
        ChartArea9.AxisY.Maximum = 100.0R
        ChartArea9.AxisY.Minimum = 0.0R
        ChartArea9.AxisY.MinorTickMark.Enabled = True
        ChartArea9.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea9.AxisY.Title = "FAN SPEED (%)"
        ChartArea9.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea9.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea9.AxisY2.IsStartedFromZero = False
        ChartArea9.AxisY2.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
                    Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea9.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea9.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea9.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea9.AxisY2.MajorTickMark.Size = 2.0!
        ChartArea9.AxisY2.MinorTickMark.Enabled = True
        ChartArea9.AxisY2.Title = "PRESSURE PISG(kPa)"
        ChartArea9.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea9.CursorX.IsUserEnabled = True
        ChartArea9.CursorX.IsUserSelectionEnabled = True
        ChartArea9.CursorY.IsUserEnabled = True
        ChartArea9.CursorY.IsUserSelectionEnabled = True
        ChartArea9.Name = "ChartArea1"
        ChartArea9.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea9)
        Legend3.BackColor = System.Drawing.SystemColors.Control
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Enabled = False
        Legend3.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend3)
        Me.Chart1.Location = New System.Drawing.Point(-10, 30)
        Me.Chart1.Name = "Chart1"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series4.Color = System.Drawing.Color.Green
        Series4.LabelToolTip = "#VALY{N1}"
        Series4.Legend = "Legend1"
        Series4.Name = "Fan Speed"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.Blue
        Series5.LabelToolTip = "#VAL{N1}"
        Series5.Legend = "Legend1"
        Series5.Name = "Refrigerant Pressure"
        Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(520, 380)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 0
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 1
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.Location = New System.Drawing.Point(405, 30)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel1.TabIndex = 237
        Me.UnitsLabel1.Text = "PSIG"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel3.Location = New System.Drawing.Point(182, 30)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(15, 13)
        Me.UnitsLabel3.TabIndex = 241
        Me.UnitsLabel3.Text = "%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(72, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 243
        Me.Label1.Text = "Fan Speed"
        '
        'PressureLabel
        '
        Me.PressureLabel.Location = New System.Drawing.Point(238, 30)
        Me.PressureLabel.Name = "PressureLabel"
        Me.PressureLabel.Size = New System.Drawing.Size(120, 13)
        Me.PressureLabel.TabIndex = 244
        Me.PressureLabel.Text = "Control"
        Me.PressureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suction1
        '
        Me.Suction1.BackColor = System.Drawing.Color.White
        Me.Suction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suction1.ForeColor = System.Drawing.Color.Blue
        Me.Suction1.Location = New System.Drawing.Point(230, 27)
        Me.Suction1.Name = "Suction1"
        Me.Suction1.Size = New System.Drawing.Size(42, 20)
        Me.Suction1.TabIndex = 245
        Me.Suction1.Text = "0.0"
        Me.Suction1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Suction1.Visible = False
        '
        'Discharge1
        '
        Me.Discharge1.BackColor = System.Drawing.Color.White
        Me.Discharge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discharge1.ForeColor = System.Drawing.Color.Red
        Me.Discharge1.Location = New System.Drawing.Point(257, 27)
        Me.Discharge1.Name = "Discharge1"
        Me.Discharge1.Size = New System.Drawing.Size(42, 20)
        Me.Discharge1.TabIndex = 246
        Me.Discharge1.Text = "0.0"
        Me.Discharge1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Discharge1.Visible = False
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 254
        Me.RefreshRate.Text = "Refresh:  "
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
        Me.PrintedTimeDateStamp.Text = "Printed:  "
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorFanSpeed
        '
        Me.OutdoorFanSpeed.BackColor = System.Drawing.Color.White
        Me.OutdoorFanSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorFanSpeed.ForeColor = System.Drawing.Color.Green
        Me.OutdoorFanSpeed.Location = New System.Drawing.Point(136, 27)
        Me.OutdoorFanSpeed.Name = "OutdoorFanSpeed"
        Me.OutdoorFanSpeed.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorFanSpeed.TabIndex = 385
        Me.OutdoorFanSpeed.Text = "0.0"
        Me.OutdoorFanSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pressure
        '
        Me.Pressure.BackColor = System.Drawing.Color.White
        Me.Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressure.ForeColor = System.Drawing.Color.Black
        Me.Pressure.Location = New System.Drawing.Point(361, 27)
        Me.Pressure.Name = "Pressure"
        Me.Pressure.Size = New System.Drawing.Size(42, 18)
        Me.Pressure.TabIndex = 386
        Me.Pressure.Text = "0.0"
        Me.Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphOutdoorFan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.Pressure)
        Me.Controls.Add(Me.OutdoorFanSpeed)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.Discharge1)
        Me.Controls.Add(Me.Suction1)
        Me.Controls.Add(Me.PressureLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphOutdoorFan"
        Me.Text = "Outdoor Fan Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PressureLabel As System.Windows.Forms.Label
    Friend WithEvents Suction1 As System.Windows.Forms.TextBox
    Friend WithEvents Discharge1 As System.Windows.Forms.TextBox
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents OutdoorFanSpeed As System.Windows.Forms.Label
    Friend WithEvents Pressure As System.Windows.Forms.Label

End Class
