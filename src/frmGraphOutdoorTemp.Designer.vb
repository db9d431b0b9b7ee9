<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphOutdoorTemp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphOutdoorTemp))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PressureLabel = New System.Windows.Forms.Label()
        Me.Suction1 = New System.Windows.Forms.TextBox()
        Me.Discharge1 = New System.Windows.Forms.TextBox()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.OutdoorTempC = New System.Windows.Forms.Label()
        Me.OutdoorTempCUnits = New System.Windows.Forms.Label()
        Me.OutdoorTemp = New System.Windows.Forms.Label()
        Me.Pressure = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MajorGrid.Interval = 0R
        ChartArea1.AxisX.MajorTickMark.Interval = 0R
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LabelStyle.Interval = 0R
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.Interval = 0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.Title = "OUTDOOR TEMPERATURE °F (°C)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelStyle.Interval = 0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0R
        ChartArea1.AxisY2.MajorTickMark.Interval = 0R
        ChartArea1.AxisY2.MajorTickMark.Size = 2.0!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.Title = "PRESSURE PISG(kPa)"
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
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Green
        Series1.LabelToolTip = """Value:"" #VALY{N1}\n""MIN:""  #MINY{N1}\n""MAX:""  #MAXY{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Outdoor Temperature"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Blue
        Series2.LabelToolTip = "Value: #VALY{N1}\nMIN: #MINY{N1}\nMAX: #MAXY{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Refrigerant Pressure"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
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
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Location = New System.Drawing.Point(415, 31)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel2.TabIndex = 237
        Me.UnitsLabel2.Text = "PSIG"
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel1.Location = New System.Drawing.Point(191, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 241
        Me.UnitsLabel1.Text = "°F"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(66, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 243
        Me.Label1.Text = "Outdoor Temp"
        '
        'PressureLabel
        '
        Me.PressureLabel.Location = New System.Drawing.Point(246, 31)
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
        Me.Suction1.Location = New System.Drawing.Point(284, 16)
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
        Me.Discharge1.Location = New System.Drawing.Point(315, 16)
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
        'OutdoorTempC
        '
        Me.OutdoorTempC.BackColor = System.Drawing.Color.White
        Me.OutdoorTempC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorTempC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempC.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTempC.Location = New System.Drawing.Point(210, 27)
        Me.OutdoorTempC.Name = "OutdoorTempC"
        Me.OutdoorTempC.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorTempC.TabIndex = 383
        Me.OutdoorTempC.Text = "0.0"
        Me.OutdoorTempC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorTempCUnits
        '
        Me.OutdoorTempCUnits.AutoSize = True
        Me.OutdoorTempCUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempCUnits.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTempCUnits.Location = New System.Drawing.Point(254, 31)
        Me.OutdoorTempCUnits.Name = "OutdoorTempCUnits"
        Me.OutdoorTempCUnits.Size = New System.Drawing.Size(18, 13)
        Me.OutdoorTempCUnits.TabIndex = 382
        Me.OutdoorTempCUnits.Text = "°C"
        '
        'OutdoorTemp
        '
        Me.OutdoorTemp.BackColor = System.Drawing.Color.White
        Me.OutdoorTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTemp.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTemp.Location = New System.Drawing.Point(144, 27)
        Me.OutdoorTemp.Name = "OutdoorTemp"
        Me.OutdoorTemp.Size = New System.Drawing.Size(42, 18)
        Me.OutdoorTemp.TabIndex = 384
        Me.OutdoorTemp.Text = "0.0"
        Me.OutdoorTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pressure
        '
        Me.Pressure.BackColor = System.Drawing.Color.White
        Me.Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressure.ForeColor = System.Drawing.Color.Black
        Me.Pressure.Location = New System.Drawing.Point(367, 27)
        Me.Pressure.Name = "Pressure"
        Me.Pressure.Size = New System.Drawing.Size(42, 18)
        Me.Pressure.TabIndex = 385
        Me.Pressure.Text = "0.0"
        Me.Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphOutdoorTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.Pressure)
        Me.Controls.Add(Me.OutdoorTemp)
        Me.Controls.Add(Me.OutdoorTempC)
        Me.Controls.Add(Me.OutdoorTempCUnits)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.Discharge1)
        Me.Controls.Add(Me.Suction1)
        Me.Controls.Add(Me.PressureLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphOutdoorTemp"
        Me.Text = "Outdoor Temperature Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PressureLabel As System.Windows.Forms.Label
    Friend WithEvents Suction1 As System.Windows.Forms.TextBox
    Friend WithEvents Discharge1 As System.Windows.Forms.TextBox
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents OutdoorTempC As System.Windows.Forms.Label
    Friend WithEvents OutdoorTempCUnits As System.Windows.Forms.Label
    Friend WithEvents OutdoorTemp As System.Windows.Forms.Label
    Friend WithEvents Pressure As System.Windows.Forms.Label
End Class
