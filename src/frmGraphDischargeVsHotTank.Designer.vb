<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphDischargeVsHotTank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphDischargeVsHotTank))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.HotTankLabel = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.HotTank = New System.Windows.Forms.Label()
        Me.Discharge = New System.Windows.Forms.Label()
        Me.Discharge2 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 8
        ChartArea1.AxisX.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisX.LabelStyle.Interval = 0.0R
        ChartArea1.AxisX.LabelStyle.IsStaggered = True
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelAutoFitMinFontSize = 8
        ChartArea1.AxisY.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.LineColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY.Title = "HOT TANK TEMPERATURE °F (°C)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.CadetBlue
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelAutoFitStyle = CType((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Red
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.Red
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Red
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Red
        ChartArea1.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Red
        ChartArea1.AxisY2.Title = "DISCHARGE PRESSURE PISG(kPa)"
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.Red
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
        Legend1.IsEquallySpacedItems = True
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(-10, 30)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.CadetBlue
        Series1.LabelToolTip = "#VAL{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Hot Tank"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Red
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Discharge Pressure"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.DarkOrange
        Series3.Legend = "Legend1"
        Series3.Name = "Discharge Pressure 2"
        Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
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
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel2.Location = New System.Drawing.Point(326, 31)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel2.TabIndex = 237
        Me.UnitsLabel2.Text = "PSIG"
        Me.UnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.CadetBlue
        Me.UnitsLabel1.Location = New System.Drawing.Point(161, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 241
        Me.UnitsLabel1.Text = "°F"
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HotTankLabel
        '
        Me.HotTankLabel.ForeColor = System.Drawing.Color.CadetBlue
        Me.HotTankLabel.Location = New System.Drawing.Point(51, 31)
        Me.HotTankLabel.Name = "HotTankLabel"
        Me.HotTankLabel.Size = New System.Drawing.Size(60, 13)
        Me.HotTankLabel.TabIndex = 243
        Me.HotTankLabel.Text = "Pool Water"
        Me.HotTankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 252
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(179, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 254
        Me.Label2.Text = "Discharge Pressure"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel3.Location = New System.Drawing.Point(406, 31)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel3.TabIndex = 268
        Me.UnitsLabel3.Text = "PSIG"
        Me.UnitsLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HotTank
        '
        Me.HotTank.BackColor = System.Drawing.Color.White
        Me.HotTank.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HotTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HotTank.ForeColor = System.Drawing.Color.CadetBlue
        Me.HotTank.Location = New System.Drawing.Point(114, 29)
        Me.HotTank.Name = "HotTank"
        Me.HotTank.Size = New System.Drawing.Size(42, 18)
        Me.HotTank.TabIndex = 403
        Me.HotTank.Text = "0.0"
        Me.HotTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discharge
        '
        Me.Discharge.BackColor = System.Drawing.Color.White
        Me.Discharge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discharge.ForeColor = System.Drawing.Color.Red
        Me.Discharge.Location = New System.Drawing.Point(281, 29)
        Me.Discharge.Name = "Discharge"
        Me.Discharge.Size = New System.Drawing.Size(42, 18)
        Me.Discharge.TabIndex = 404
        Me.Discharge.Text = "0.0"
        Me.Discharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discharge2
        '
        Me.Discharge2.BackColor = System.Drawing.Color.White
        Me.Discharge2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discharge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discharge2.ForeColor = System.Drawing.Color.DarkOrange
        Me.Discharge2.Location = New System.Drawing.Point(361, 29)
        Me.Discharge2.Name = "Discharge2"
        Me.Discharge2.Size = New System.Drawing.Size(42, 18)
        Me.Discharge2.TabIndex = 405
        Me.Discharge2.Text = "0.0"
        Me.Discharge2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphDischargeVsHotTank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.Discharge2)
        Me.Controls.Add(Me.Discharge)
        Me.Controls.Add(Me.HotTank)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.HotTankLabel)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.RefreshRate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphDischargeVsHotTank"
        Me.Text = "Discharge Pressure Vs Hot Tank Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents HotTankLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents HotTank As System.Windows.Forms.Label
    Friend WithEvents Discharge As System.Windows.Forms.Label
    Friend WithEvents Discharge2 As System.Windows.Forms.Label
End Class
