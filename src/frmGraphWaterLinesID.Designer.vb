<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphWaterLinesID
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphWaterLinesID))
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.IndoorDeltaT = New System.Windows.Forms.Label()
        Me.IndoorOUT = New System.Windows.Forms.Label()
        Me.IndoorIN = New System.Windows.Forms.Label()
        Me.IndoorDeltaTchkbox = New System.Windows.Forms.CheckBox()
        Me.IndoorINchkbox = New System.Windows.Forms.CheckBox()
        Me.IndoorOUTchkbox = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.IndoorChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.IndoorChart, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 254
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(340, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 259
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 263
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IndoorDeltaT
        '
        Me.IndoorDeltaT.BackColor = System.Drawing.Color.White
        Me.IndoorDeltaT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndoorDeltaT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorDeltaT.ForeColor = System.Drawing.Color.Magenta
        Me.IndoorDeltaT.Location = New System.Drawing.Point(382, 27)
        Me.IndoorDeltaT.Name = "IndoorDeltaT"
        Me.IndoorDeltaT.Size = New System.Drawing.Size(42, 20)
        Me.IndoorDeltaT.TabIndex = 423
        Me.IndoorDeltaT.Text = "0.0"
        Me.IndoorDeltaT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorOUT
        '
        Me.IndoorOUT.BackColor = System.Drawing.Color.White
        Me.IndoorOUT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndoorOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorOUT.ForeColor = System.Drawing.Color.Red
        Me.IndoorOUT.Location = New System.Drawing.Point(241, 27)
        Me.IndoorOUT.Name = "IndoorOUT"
        Me.IndoorOUT.Size = New System.Drawing.Size(42, 20)
        Me.IndoorOUT.TabIndex = 422
        Me.IndoorOUT.Text = "0.0"
        Me.IndoorOUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorIN
        '
        Me.IndoorIN.BackColor = System.Drawing.Color.White
        Me.IndoorIN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndoorIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorIN.ForeColor = System.Drawing.Color.DarkOrange
        Me.IndoorIN.Location = New System.Drawing.Point(118, 27)
        Me.IndoorIN.Name = "IndoorIN"
        Me.IndoorIN.Size = New System.Drawing.Size(42, 20)
        Me.IndoorIN.TabIndex = 421
        Me.IndoorIN.Text = "0.0"
        Me.IndoorIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorDeltaTchkbox
        '
        Me.IndoorDeltaTchkbox.AutoSize = True
        Me.IndoorDeltaTchkbox.Checked = True
        Me.IndoorDeltaTchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IndoorDeltaTchkbox.ForeColor = System.Drawing.Color.Magenta
        Me.IndoorDeltaTchkbox.Location = New System.Drawing.Point(309, 29)
        Me.IndoorDeltaTchkbox.Name = "IndoorDeltaTchkbox"
        Me.IndoorDeltaTchkbox.Size = New System.Drawing.Size(71, 17)
        Me.IndoorDeltaTchkbox.TabIndex = 420
        Me.IndoorDeltaTchkbox.Text = "DELTA T"
        Me.IndoorDeltaTchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IndoorDeltaTchkbox.UseVisualStyleBackColor = True
        '
        'IndoorINchkbox
        '
        Me.IndoorINchkbox.AutoSize = True
        Me.IndoorINchkbox.Checked = True
        Me.IndoorINchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IndoorINchkbox.ForeColor = System.Drawing.Color.DarkOrange
        Me.IndoorINchkbox.Location = New System.Drawing.Point(69, 29)
        Me.IndoorINchkbox.Name = "IndoorINchkbox"
        Me.IndoorINchkbox.Size = New System.Drawing.Size(46, 17)
        Me.IndoorINchkbox.TabIndex = 415
        Me.IndoorINchkbox.Text = "   IN"
        Me.IndoorINchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IndoorINchkbox.UseVisualStyleBackColor = True
        '
        'IndoorOUTchkbox
        '
        Me.IndoorOUTchkbox.AutoSize = True
        Me.IndoorOUTchkbox.Checked = True
        Me.IndoorOUTchkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IndoorOUTchkbox.ForeColor = System.Drawing.Color.Red
        Me.IndoorOUTchkbox.Location = New System.Drawing.Point(189, 29)
        Me.IndoorOUTchkbox.Name = "IndoorOUTchkbox"
        Me.IndoorOUTchkbox.Size = New System.Drawing.Size(49, 17)
        Me.IndoorOUTchkbox.TabIndex = 416
        Me.IndoorOUTchkbox.Text = "OUT"
        Me.IndoorOUTchkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IndoorOUTchkbox.UseVisualStyleBackColor = True
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.ForeColor = System.Drawing.Color.Magenta
        Me.UnitsLabel6.Location = New System.Drawing.Point(427, 31)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel6.TabIndex = 419
        Me.UnitsLabel6.Text = "°F"
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel5.Location = New System.Drawing.Point(285, 31)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel5.TabIndex = 418
        Me.UnitsLabel5.Text = "°F"
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel4.Location = New System.Drawing.Point(163, 31)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel4.TabIndex = 417
        Me.UnitsLabel4.Text = "°F"
        '
        'IndoorChart
        '
        Me.IndoorChart.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScaleBreakStyle.Enabled = True
        ChartArea1.AxisX.ScrollBar.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.SystemColors.ButtonFace
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.Title = "DELTA T degF(C)"
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.Title = "INDOOR deg F (C)"
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.IndoorChart.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.IndoorChart.Legends.Add(Legend1)
        Me.IndoorChart.Location = New System.Drawing.Point(-10, 32)
        Me.IndoorChart.Name = "IndoorChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DarkOrange
        Series1.LabelToolTip = "#VAL{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Indoor IN"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Red
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Indoor OUT"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Magenta
        Series3.LabelToolTip = "#VAL{N1}"
        Series3.Legend = "Legend1"
        Series3.Name = "Indoor Delta T"
        Me.IndoorChart.Series.Add(Series1)
        Me.IndoorChart.Series.Add(Series2)
        Me.IndoorChart.Series.Add(Series3)
        Me.IndoorChart.Size = New System.Drawing.Size(520, 380)
        Me.IndoorChart.SuppressExceptions = True
        Me.IndoorChart.TabIndex = 414
        Me.IndoorChart.TabStop = False
        Me.IndoorChart.Text = "Chart1"
        '
        'frmGraphWaterLinesID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.IndoorDeltaT)
        Me.Controls.Add(Me.IndoorOUT)
        Me.Controls.Add(Me.IndoorIN)
        Me.Controls.Add(Me.IndoorDeltaTchkbox)
        Me.Controls.Add(Me.IndoorINchkbox)
        Me.Controls.Add(Me.IndoorOUTchkbox)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.IndoorChart)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphWaterLinesID"
        Me.Text = "Indoor Water Lines Graph"
        CType(Me.IndoorChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents IndoorDeltaT As System.Windows.Forms.Label
    Friend WithEvents IndoorOUT As System.Windows.Forms.Label
    Friend WithEvents IndoorIN As System.Windows.Forms.Label
    Friend WithEvents IndoorDeltaTchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents IndoorINchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents IndoorOUTchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel6 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents IndoorChart As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
