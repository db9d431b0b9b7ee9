<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphPoolRoomTemperatureHumidity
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
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphPoolRoomTemperatureHumidity))
        Me.PoolRoomTempC = New System.Windows.Forms.Label()
        Me.OutdoorTempCUnits = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.PressureLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.PoolRoomTemp = New System.Windows.Forms.Label()
        Me.PoolRoomHumidity = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PoolRoomTempC
        '
        Me.PoolRoomTempC.BackColor = System.Drawing.Color.White
        Me.PoolRoomTempC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PoolRoomTempC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoolRoomTempC.ForeColor = System.Drawing.Color.Green
        Me.PoolRoomTempC.Location = New System.Drawing.Point(200, 27)
        Me.PoolRoomTempC.Name = "PoolRoomTempC"
        Me.PoolRoomTempC.Size = New System.Drawing.Size(42, 18)
        Me.PoolRoomTempC.TabIndex = 401
        Me.PoolRoomTempC.Text = "0.0"
        Me.PoolRoomTempC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorTempCUnits
        '
        Me.OutdoorTempCUnits.AutoSize = True
        Me.OutdoorTempCUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTempCUnits.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTempCUnits.Location = New System.Drawing.Point(243, 31)
        Me.OutdoorTempCUnits.Name = "OutdoorTempCUnits"
        Me.OutdoorTempCUnits.Size = New System.Drawing.Size(18, 13)
        Me.OutdoorTempCUnits.TabIndex = 400
        Me.OutdoorTempCUnits.Text = "°C"
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(166, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 399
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
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 395
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Location = New System.Drawing.Point(557, 13)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(15, 13)
        Me.UnitsLabel2.TabIndex = 387
        Me.UnitsLabel2.Text = "%"
        '
        'PressureLabel
        '
        Me.PressureLabel.AutoSize = True
        Me.PressureLabel.ForeColor = System.Drawing.Color.Teal
        Me.PressureLabel.Location = New System.Drawing.Point(337, 31)
        Me.PressureLabel.Name = "PressureLabel"
        Me.PressureLabel.Size = New System.Drawing.Size(47, 13)
        Me.PressureLabel.TabIndex = 391
        Me.PressureLabel.Text = "Humidity"
        Me.PressureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(62, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 390
        Me.Label1.Text = "Temperature"
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel1.Location = New System.Drawing.Point(177, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 389
        Me.UnitsLabel1.Text = "°F"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea2.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea2.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisX.LabelStyle.Interval = 0R
        ChartArea2.AxisX.LabelStyle.IsStaggered = True
        ChartArea2.AxisX.MajorGrid.Interval = 0R
        ChartArea2.AxisX.MajorTickMark.Interval = 0R
        ChartArea2.AxisX.MajorTickMark.Size = 2.0!
        ChartArea2.AxisX.MinorTickMark.Enabled = True
        ChartArea2.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea2.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY.IsStartedFromZero = False
        ChartArea2.AxisY.LabelAutoFitMinFontSize = 8
        ChartArea2.AxisY.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea2.AxisY.LabelStyle.Interval = 0R
        ChartArea2.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea2.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorGrid.Interval = 0R
        ChartArea2.AxisY.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY.MajorTickMark.Interval = 0R
        ChartArea2.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea2.AxisY.MajorTickMark.Size = 1.5!
        ChartArea2.AxisY.MinorTickMark.Enabled = True
        ChartArea2.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea2.AxisY.Title = "POOL ROOM TEMPERATURE °F (°C)"
        ChartArea2.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea2.AxisY2.Crossing = -1.7976931348623157E+308R
        ChartArea2.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea2.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea2.AxisY2.IsStartedFromZero = False
        ChartArea2.AxisY2.LabelAutoFitMinFontSize = 8
        ChartArea2.AxisY2.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Teal
        ChartArea2.AxisY2.LabelStyle.Interval = 0R
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.Teal
        ChartArea2.AxisY2.MajorGrid.Interval = 0R
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Teal
        ChartArea2.AxisY2.MajorTickMark.Interval = 0R
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Teal
        ChartArea2.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea2.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea2.AxisY2.MinorTickMark.Enabled = True
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Teal
        ChartArea2.AxisY2.Title = "POOL ROOM HUMIDITY (%)"
        ChartArea2.AxisY2.TitleForeColor = System.Drawing.Color.Teal
        ChartArea2.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea2.CursorX.IsUserEnabled = True
        ChartArea2.CursorX.IsUserSelectionEnabled = True
        ChartArea2.CursorY.IsUserEnabled = True
        ChartArea2.CursorY.IsUserSelectionEnabled = True
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.SystemColors.Control
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend2.Enabled = False
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(-10, 30)
        Me.Chart1.Name = "Chart1"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Green
        Series3.LabelToolTip = """Value:"" #VALY{N1}\n""MIN:""  #MINY{N1}\n""MAX:""  #MAXY{N1}"
        Series3.Legend = "Legend1"
        Series3.Name = "Pool Room Temperature"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.Teal
        Series4.LabelToolTip = "Value: #VALY{N1}\nMIN: #MINY{N1}\nMAX: #MAXY{N1}"
        Series4.Legend = "Legend1"
        Series4.Name = "Pool Room Humidity"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(520, 380)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 384
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 385
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'PoolRoomTemp
        '
        Me.PoolRoomTemp.BackColor = System.Drawing.Color.White
        Me.PoolRoomTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PoolRoomTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoolRoomTemp.ForeColor = System.Drawing.Color.Green
        Me.PoolRoomTemp.Location = New System.Drawing.Point(133, 27)
        Me.PoolRoomTemp.Name = "PoolRoomTemp"
        Me.PoolRoomTemp.Size = New System.Drawing.Size(42, 18)
        Me.PoolRoomTemp.TabIndex = 402
        Me.PoolRoomTemp.Text = "0.0"
        Me.PoolRoomTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PoolRoomHumidity
        '
        Me.PoolRoomHumidity.BackColor = System.Drawing.Color.White
        Me.PoolRoomHumidity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PoolRoomHumidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoolRoomHumidity.ForeColor = System.Drawing.Color.Teal
        Me.PoolRoomHumidity.Location = New System.Drawing.Point(387, 27)
        Me.PoolRoomHumidity.Name = "PoolRoomHumidity"
        Me.PoolRoomHumidity.Size = New System.Drawing.Size(42, 18)
        Me.PoolRoomHumidity.TabIndex = 403
        Me.PoolRoomHumidity.Text = "0.0"
        Me.PoolRoomHumidity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(434, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "%"
        '
        'frmGraphPoolRoomTemperatureHumidity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PoolRoomHumidity)
        Me.Controls.Add(Me.PoolRoomTemp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PoolRoomTempC)
        Me.Controls.Add(Me.OutdoorTempCUnits)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.PressureLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphPoolRoomTemperatureHumidity"
        Me.Text = "Pool RoomTemperature & Humidity Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PoolRoomTempC As System.Windows.Forms.Label
    Friend WithEvents OutdoorTempCUnits As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents PressureLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents PoolRoomTemp As System.Windows.Forms.Label
    Friend WithEvents PoolRoomHumidity As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
