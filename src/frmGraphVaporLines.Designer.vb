<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphVaporLines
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphVaporLines))
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.EEV1VaporLineChkBox = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.EEV2VaporLineChkBox = New System.Windows.Forms.CheckBox()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.EEV1VaporLine = New System.Windows.Forms.Label()
        Me.EEV2VaporLine = New System.Windows.Forms.Label()
        Me.TS1RollingAverage = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 8
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.UnitsLabel2.Location = New System.Drawing.Point(190, 29)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel2.TabIndex = 244
        Me.UnitsLabel2.Text = "°F"
        '
        'EEV1VaporLineChkBox
        '
        Me.EEV1VaporLineChkBox.AutoSize = True
        Me.EEV1VaporLineChkBox.Checked = True
        Me.EEV1VaporLineChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV1VaporLineChkBox.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.EEV1VaporLineChkBox.Location = New System.Drawing.Point(60, 27)
        Me.EEV1VaporLineChkBox.Name = "EEV1VaporLineChkBox"
        Me.EEV1VaporLineChkBox.Size = New System.Drawing.Size(86, 17)
        Me.EEV1VaporLineChkBox.TabIndex = 242
        Me.EEV1VaporLineChkBox.Text = "Vapor Line 1"
        Me.EEV1VaporLineChkBox.UseVisualStyleBackColor = True
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrchid
        Me.UnitsLabel4.Location = New System.Drawing.Point(427, 29)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel4.TabIndex = 247
        Me.UnitsLabel4.Text = "°F"
        '
        'EEV2VaporLineChkBox
        '
        Me.EEV2VaporLineChkBox.AutoSize = True
        Me.EEV2VaporLineChkBox.Checked = True
        Me.EEV2VaporLineChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EEV2VaporLineChkBox.ForeColor = System.Drawing.Color.DarkOrchid
        Me.EEV2VaporLineChkBox.Location = New System.Drawing.Point(297, 27)
        Me.EEV2VaporLineChkBox.Name = "EEV2VaporLineChkBox"
        Me.EEV2VaporLineChkBox.Size = New System.Drawing.Size(86, 17)
        Me.EEV2VaporLineChkBox.TabIndex = 245
        Me.EEV2VaporLineChkBox.Text = "Vapor Line 2"
        Me.EEV2VaporLineChkBox.UseVisualStyleBackColor = True
        '
        'RefreshRate
        '
        Me.RefreshRate.BackColor = System.Drawing.SystemColors.Control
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
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisX.ScrollBar.ButtonColor = System.Drawing.Color.Transparent
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.LineColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.Title = " VAPOR LINE 1 °F (°C)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.DarkSlateGray
        ChartArea1.AxisY.ToolTip = "X Value:  #VALX\nSuperheat: #VAL"
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.LabelAutoFitStyle = CType(((System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.IncreaseFont Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.DecreaseFont) _
            Or System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles.WordWrap), System.Windows.Forms.DataVisualization.Charting.LabelAutoFitStyles)
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY2.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.Title = "VAPOR LINE(S) °F (°C)"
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
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(45, 30)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.DarkSlateGray
        Series1.LabelBackColor = System.Drawing.Color.Transparent
        Series1.LabelBorderColor = System.Drawing.Color.Transparent
        Series1.LabelForeColor = System.Drawing.Color.Transparent
        Series1.LabelToolTip = "#VALY{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Vapor Line 1"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.DarkOrchid
        Series2.LabelToolTip = "#VALY{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Vapor Line 2"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Green
        Series3.Legend = "Legend1"
        Series3.Name = "TS1 Rolling"
        Series3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(480, 380)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 272
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'EEV1VaporLine
        '
        Me.EEV1VaporLine.BackColor = System.Drawing.Color.White
        Me.EEV1VaporLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1VaporLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1VaporLine.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.EEV1VaporLine.Location = New System.Drawing.Point(146, 25)
        Me.EEV1VaporLine.Name = "EEV1VaporLine"
        Me.EEV1VaporLine.Size = New System.Drawing.Size(42, 18)
        Me.EEV1VaporLine.TabIndex = 407
        Me.EEV1VaporLine.Text = "0.0"
        Me.EEV1VaporLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2VaporLine
        '
        Me.EEV2VaporLine.BackColor = System.Drawing.Color.White
        Me.EEV2VaporLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2VaporLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2VaporLine.ForeColor = System.Drawing.Color.DarkOrchid
        Me.EEV2VaporLine.Location = New System.Drawing.Point(383, 25)
        Me.EEV2VaporLine.Name = "EEV2VaporLine"
        Me.EEV2VaporLine.Size = New System.Drawing.Size(42, 18)
        Me.EEV2VaporLine.TabIndex = 408
        Me.EEV2VaporLine.Text = "0.0"
        Me.EEV2VaporLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TS1RollingAverage
        '
        Me.TS1RollingAverage.BackColor = System.Drawing.Color.White
        Me.TS1RollingAverage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TS1RollingAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS1RollingAverage.ForeColor = System.Drawing.Color.Green
        Me.TS1RollingAverage.Location = New System.Drawing.Point(321, 4)
        Me.TS1RollingAverage.Name = "TS1RollingAverage"
        Me.TS1RollingAverage.Size = New System.Drawing.Size(42, 18)
        Me.TS1RollingAverage.TabIndex = 409
        Me.TS1RollingAverage.Text = "0.0"
        Me.TS1RollingAverage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TS1RollingAverage.Visible = False
        '
        'frmGraphVaporLines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.TS1RollingAverage)
        Me.Controls.Add(Me.EEV2VaporLine)
        Me.Controls.Add(Me.EEV1VaporLine)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.EEV1VaporLineChkBox)
        Me.Controls.Add(Me.EEV2VaporLineChkBox)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphVaporLines"
        Me.Text = "Vapor Lines Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents EEV1VaporLineChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents EEV2VaporLineChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EEV1VaporLine As System.Windows.Forms.Label
    Friend WithEvents EEV2VaporLine As System.Windows.Forms.Label
    Friend WithEvents TS1RollingAverage As System.Windows.Forms.Label
End Class
