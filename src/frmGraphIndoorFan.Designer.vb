<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphIndoorFan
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
        Me.RPM = New System.Windows.Forms.Label()
        Me.IndoorFanSpeed = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RPMLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RPM
        '
        Me.RPM.BackColor = System.Drawing.Color.White
        Me.RPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPM.ForeColor = System.Drawing.Color.SteelBlue
        Me.RPM.Location = New System.Drawing.Point(361, 27)
        Me.RPM.Name = "RPM"
        Me.RPM.Size = New System.Drawing.Size(42, 18)
        Me.RPM.TabIndex = 399
        Me.RPM.Text = "0.0"
        Me.RPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IndoorFanSpeed
        '
        Me.IndoorFanSpeed.BackColor = System.Drawing.Color.White
        Me.IndoorFanSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndoorFanSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndoorFanSpeed.ForeColor = System.Drawing.Color.Green
        Me.IndoorFanSpeed.Location = New System.Drawing.Point(136, 27)
        Me.IndoorFanSpeed.Name = "IndoorFanSpeed"
        Me.IndoorFanSpeed.Size = New System.Drawing.Size(42, 18)
        Me.IndoorFanSpeed.TabIndex = 398
        Me.IndoorFanSpeed.Text = "0.0"
        Me.IndoorFanSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 395
        Me.RefreshRate.Text = "Refresh:  "
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 397
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(340, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 396
        Me.PrintedTimeDateStamp.Text = "Printed:  "
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RPMLabel
        '
        Me.RPMLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.RPMLabel.Location = New System.Drawing.Point(238, 30)
        Me.RPMLabel.Name = "RPMLabel"
        Me.RPMLabel.Size = New System.Drawing.Size(120, 13)
        Me.RPMLabel.TabIndex = 392
        Me.RPMLabel.Text = "Fan RPM"
        Me.RPMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(72, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 391
        Me.Label1.Text = "Fan Speed"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel3.Location = New System.Drawing.Point(182, 30)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(15, 13)
        Me.UnitsLabel3.TabIndex = 390
        Me.UnitsLabel3.Text = "%"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
                    Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisX.MajorTickMark.Size = 2!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.Interval = 10.0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 10.0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.Maximum = 100.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.Title = "FAN SPEED (%)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
                    Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY2.MajorTickMark.Size = 2!
        ChartArea1.AxisY2.Minimum = 0.0R
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.SteelBlue
        ChartArea1.AxisY2.Title = "RPM"
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.SteelBlue
        ChartArea1.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(-10, 30)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.StepLine
        Series1.Color = System.Drawing.Color.Green
        Series1.LabelToolTip = "#VALY{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Fan Speed"
        Series2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.SteelBlue
        Series2.LabelForeColor = System.Drawing.Color.SteelBlue
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "RPM"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(520, 380)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 387
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 388
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'frmGraphIndoorFan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.RPM)
        Me.Controls.Add(Me.IndoorFanSpeed)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RPMLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.ClearButton)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphIndoorFan"
        Me.Text = "Indoor Fan Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RPM As System.Windows.Forms.Label
    Friend WithEvents IndoorFanSpeed As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RPMLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
End Class
