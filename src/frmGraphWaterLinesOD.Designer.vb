<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphWaterLinesOD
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
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphWaterLinesOD))
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.OutdoorDeltaT = New System.Windows.Forms.Label()
        Me.OutdoorOUT = New System.Windows.Forms.Label()
        Me.OutdoorIN = New System.Windows.Forms.Label()
        Me.OutdoorDeltaTchkbox = New System.Windows.Forms.CheckBox()
        Me.OutdoorINchkbox = New System.Windows.Forms.CheckBox()
        Me.OutdoorOUTchkbox = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.OutdoorChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.OutdoorChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PrintedTimeDateStamp.TabIndex = 266
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 265
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 24)
        Me.ClearButton.TabIndex = 264
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'OutdoorDeltaT
        '
        Me.OutdoorDeltaT.BackColor = System.Drawing.Color.White
        Me.OutdoorDeltaT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorDeltaT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorDeltaT.ForeColor = System.Drawing.Color.Purple
        Me.OutdoorDeltaT.Location = New System.Drawing.Point(382, 27)
        Me.OutdoorDeltaT.Name = "OutdoorDeltaT"
        Me.OutdoorDeltaT.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorDeltaT.TabIndex = 420
        Me.OutdoorDeltaT.Text = "0.0"
        Me.OutdoorDeltaT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorOUT
        '
        Me.OutdoorOUT.BackColor = System.Drawing.Color.White
        Me.OutdoorOUT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorOUT.ForeColor = System.Drawing.Color.Blue
        Me.OutdoorOUT.Location = New System.Drawing.Point(241, 27)
        Me.OutdoorOUT.Name = "OutdoorOUT"
        Me.OutdoorOUT.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorOUT.TabIndex = 419
        Me.OutdoorOUT.Text = "0.0"
        Me.OutdoorOUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorIN
        '
        Me.OutdoorIN.BackColor = System.Drawing.Color.White
        Me.OutdoorIN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorIN.ForeColor = System.Drawing.Color.DodgerBlue
        Me.OutdoorIN.Location = New System.Drawing.Point(118, 27)
        Me.OutdoorIN.Name = "OutdoorIN"
        Me.OutdoorIN.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorIN.TabIndex = 418
        Me.OutdoorIN.Text = "0.0"
        Me.OutdoorIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorDeltaTchkbox
        '
        Me.OutdoorDeltaTchkbox.AutoSize = True
        Me.OutdoorDeltaTchkbox.Checked = True
        Me.OutdoorDeltaTchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OutdoorDeltaTchkbox.ForeColor = System.Drawing.Color.Purple
        Me.OutdoorDeltaTchkbox.Location = New System.Drawing.Point(309, 29)
        Me.OutdoorDeltaTchkbox.Name = "OutdoorDeltaTchkbox"
        Me.OutdoorDeltaTchkbox.Size = New System.Drawing.Size(71, 17)
        Me.OutdoorDeltaTchkbox.TabIndex = 417
        Me.OutdoorDeltaTchkbox.Text = "DELTA T"
        Me.OutdoorDeltaTchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutdoorDeltaTchkbox.UseVisualStyleBackColor = True
        '
        'OutdoorINchkbox
        '
        Me.OutdoorINchkbox.AutoSize = True
        Me.OutdoorINchkbox.Checked = True
        Me.OutdoorINchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OutdoorINchkbox.ForeColor = System.Drawing.Color.DodgerBlue
        Me.OutdoorINchkbox.Location = New System.Drawing.Point(69, 29)
        Me.OutdoorINchkbox.Name = "OutdoorINchkbox"
        Me.OutdoorINchkbox.Size = New System.Drawing.Size(46, 17)
        Me.OutdoorINchkbox.TabIndex = 412
        Me.OutdoorINchkbox.Text = "   IN"
        Me.OutdoorINchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutdoorINchkbox.UseVisualStyleBackColor = True
        '
        'OutdoorOUTchkbox
        '
        Me.OutdoorOUTchkbox.AutoSize = True
        Me.OutdoorOUTchkbox.Checked = True
        Me.OutdoorOUTchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OutdoorOUTchkbox.ForeColor = System.Drawing.Color.Blue
        Me.OutdoorOUTchkbox.Location = New System.Drawing.Point(189, 29)
        Me.OutdoorOUTchkbox.Name = "OutdoorOUTchkbox"
        Me.OutdoorOUTchkbox.Size = New System.Drawing.Size(49, 17)
        Me.OutdoorOUTchkbox.TabIndex = 413
        Me.OutdoorOUTchkbox.Text = "OUT"
        Me.OutdoorOUTchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutdoorOUTchkbox.UseVisualStyleBackColor = True
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.UnitsLabel1.Location = New System.Drawing.Point(163, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 414
        Me.UnitsLabel1.Text = "°F"
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel2.Location = New System.Drawing.Point(285, 31)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel2.TabIndex = 415
        Me.UnitsLabel2.Text = "°F"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel3.Location = New System.Drawing.Point(427, 31)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel3.TabIndex = 416
        Me.UnitsLabel3.Text = "°F"
        '
        'OutdoorChart
        '
        Me.OutdoorChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScaleBreakStyle.Enabled = True
        ChartArea1.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ControlDarkDark
        ChartArea1.AxisX.ScrollBar.IsPositionedInside = False
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Purple
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Purple
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Purple
        ChartArea1.AxisY.Title = "DELTA T °F (°C)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Purple
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.Title = "OUTDOOR °F (°C)"
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.OutdoorChart.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.OutdoorChart.Legends.Add(Legend1)
        Me.OutdoorChart.Location = New System.Drawing.Point(-10, 32)
        Me.OutdoorChart.Name = "OutdoorChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DodgerBlue
        Series1.LabelToolTip = "#VAL{N1}"
        Series1.Legend = "Legend1"
        Series1.MarkerColor = System.Drawing.Color.Green
        Series1.Name = "Outdoor IN"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Blue
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Outdoor OUT"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Purple
        Series3.LabelToolTip = "#VAL{N1}"
        Series3.Legend = "Legend1"
        Series3.Name = "Outdoor Delta T"
        Me.OutdoorChart.Series.Add(Series1)
        Me.OutdoorChart.Series.Add(Series2)
        Me.OutdoorChart.Series.Add(Series3)
        Me.OutdoorChart.Size = New System.Drawing.Size(520, 380)
        Me.OutdoorChart.SuppressExceptions = True
        Me.OutdoorChart.TabIndex = 411
        Me.OutdoorChart.TabStop = False
        Me.OutdoorChart.Text = "Chart1"
        '
        'frmGraphWaterLinesOD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.OutdoorDeltaT)
        Me.Controls.Add(Me.OutdoorOUT)
        Me.Controls.Add(Me.OutdoorIN)
        Me.Controls.Add(Me.OutdoorDeltaTchkbox)
        Me.Controls.Add(Me.OutdoorINchkbox)
        Me.Controls.Add(Me.OutdoorOUTchkbox)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.OutdoorChart)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphWaterLinesOD"
        Me.Text = "Outdoor Water Lines Graph"
        CType(Me.OutdoorChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents OutdoorDeltaT As System.Windows.Forms.Label
    Friend WithEvents OutdoorOUT As System.Windows.Forms.Label
    Friend WithEvents OutdoorIN As System.Windows.Forms.Label
    Friend WithEvents OutdoorDeltaTchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents OutdoorINchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents OutdoorOUTchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents OutdoorChart As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
