<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphRefrigerationStage2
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
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.chkSuction2 = New System.Windows.Forms.CheckBox()
        Me.Suction2 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.chkDischarge2 = New System.Windows.Forms.CheckBox()
        Me.Discharge2 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.chkVapor2 = New System.Windows.Forms.CheckBox()
        Me.Vapor2 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.chkSaturated2 = New System.Windows.Forms.CheckBox()
        Me.Saturated2 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.chkRefDiff1 = New System.Windows.Forms.CheckBox()
        Me.RefDiff1 = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.Title = "TEMPERATURE °F (°C)"
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
        ChartArea1.AxisY2.MajorTickMark.Size = 2.0!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.Title = "PRESSURE PSIG (kPa)"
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
        Series1.Color = System.Drawing.Color.Blue
        Series1.LabelToolTip = "#VALY{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Suction Pressure"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Red
        Series2.LabelToolTip = "#VALY{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Discharge Pressure"
        Series2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.DarkSlateGray
        Series3.LabelToolTip = "#VALY{N1}"
        Series3.Legend = "Legend1"
        Series3.Name = "Vapor Line"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.DarkOrchid
        Series4.LabelToolTip = "#VALY{N1}"
        Series4.Legend = "Legend1"
        Series4.Name = "Saturated"
        Series5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.DarkOrange
        Series5.LabelToolTip = "#VALY{N1}"
        Series5.Legend = "Legend1"
        Series5.Name = "Ref Diff"
        Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(756, 380)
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
        'chkSuction2
        '
        Me.chkSuction2.AutoSize = True
        Me.chkSuction2.Checked = True
        Me.chkSuction2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSuction2.ForeColor = System.Drawing.Color.Blue
        Me.chkSuction2.Location = New System.Drawing.Point(2, 27)
        Me.chkSuction2.Name = "chkSuction2"
        Me.chkSuction2.Size = New System.Drawing.Size(72, 17)
        Me.chkSuction2.TabIndex = 240
        Me.chkSuction2.Text = "Suction"
        Me.chkSuction2.UseVisualStyleBackColor = True
        '
        'Suction2
        '
        Me.Suction2.BackColor = System.Drawing.Color.White
        Me.Suction2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Suction2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suction2.ForeColor = System.Drawing.Color.Blue
        Me.Suction2.Location = New System.Drawing.Point(76, 25)
        Me.Suction2.Name = "Suction2"
        Me.Suction2.Size = New System.Drawing.Size(42, 18)
        Me.Suction2.TabIndex = 241
        Me.Suction2.Text = "0.0"
        Me.Suction2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel1.Location = New System.Drawing.Point(120, 29)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel1.TabIndex = 242
        Me.UnitsLabel1.Text = "PSIG"
        '
        'chkDischarge2
        '
        Me.chkDischarge2.AutoSize = True
        Me.chkDischarge2.Checked = True
        Me.chkDischarge2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDischarge2.ForeColor = System.Drawing.Color.Red
        Me.chkDischarge2.Location = New System.Drawing.Point(152, 27)
        Me.chkDischarge2.Name = "chkDischarge2"
        Me.chkDischarge2.Size = New System.Drawing.Size(72, 17)
        Me.chkDischarge2.TabIndex = 243
        Me.chkDischarge2.Text = "Discharge"
        Me.chkDischarge2.UseVisualStyleBackColor = True
        '
        'Discharge2
        '
        Me.Discharge2.BackColor = System.Drawing.Color.White
        Me.Discharge2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discharge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discharge2.ForeColor = System.Drawing.Color.Red
        Me.Discharge2.Location = New System.Drawing.Point(226, 25)
        Me.Discharge2.Name = "Discharge2"
        Me.Discharge2.Size = New System.Drawing.Size(42, 18)
        Me.Discharge2.TabIndex = 244
        Me.Discharge2.Text = "0.0"
        Me.Discharge2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel2.Location = New System.Drawing.Point(270, 29)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel2.TabIndex = 245
        Me.UnitsLabel2.Text = "PSIG"
        '
        'chkVapor2
        '
        Me.chkVapor2.AutoSize = True
        Me.chkVapor2.Checked = True
        Me.chkVapor2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVapor2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkVapor2.Location = New System.Drawing.Point(302, 27)
        Me.chkVapor2.Name = "chkVapor2"
        Me.chkVapor2.Size = New System.Drawing.Size(72, 17)
        Me.chkVapor2.TabIndex = 246
        Me.chkVapor2.Text = "Vapor Line"
        Me.chkVapor2.UseVisualStyleBackColor = True
        '
        'Vapor2
        '
        Me.Vapor2.BackColor = System.Drawing.Color.White
        Me.Vapor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Vapor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vapor2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Vapor2.Location = New System.Drawing.Point(376, 25)
        Me.Vapor2.Name = "Vapor2"
        Me.Vapor2.Size = New System.Drawing.Size(42, 18)
        Me.Vapor2.TabIndex = 247
        Me.Vapor2.Text = "0.0"
        Me.Vapor2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.UnitsLabel3.Location = New System.Drawing.Point(420, 29)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel3.TabIndex = 248
        Me.UnitsLabel3.Text = "°F"
        '
        'chkSaturated2
        '
        Me.chkSaturated2.AutoSize = True
        Me.chkSaturated2.Checked = True
        Me.chkSaturated2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSaturated2.ForeColor = System.Drawing.Color.DarkOrchid
        Me.chkSaturated2.Location = New System.Drawing.Point(452, 27)
        Me.chkSaturated2.Name = "chkSaturated2"
        Me.chkSaturated2.Size = New System.Drawing.Size(72, 17)
        Me.chkSaturated2.TabIndex = 249
        Me.chkSaturated2.Text = "Saturated"
        Me.chkSaturated2.UseVisualStyleBackColor = True
        '
        'Saturated2
        '
        Me.Saturated2.BackColor = System.Drawing.Color.White
        Me.Saturated2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Saturated2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saturated2.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Saturated2.Location = New System.Drawing.Point(526, 25)
        Me.Saturated2.Name = "Saturated2"
        Me.Saturated2.Size = New System.Drawing.Size(42, 18)
        Me.Saturated2.TabIndex = 250
        Me.Saturated2.Text = "0.0"
        Me.Saturated2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.DarkOrchid
        Me.UnitsLabel4.Location = New System.Drawing.Point(570, 29)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel4.TabIndex = 251
        Me.UnitsLabel4.Text = "°F"
        '
        'chkRefDiff1
        '
        Me.chkRefDiff1.AutoSize = True
        Me.chkRefDiff1.ForeColor = System.Drawing.Color.DarkOrange
        Me.chkRefDiff1.Location = New System.Drawing.Point(602, 27)
        Me.chkRefDiff1.Name = "chkRefDiff1"
        Me.chkRefDiff1.Size = New System.Drawing.Size(72, 17)
        Me.chkRefDiff1.TabIndex = 252
        Me.chkRefDiff1.Text = "Ref Diff"
        Me.chkRefDiff1.UseVisualStyleBackColor = True
        Me.chkRefDiff1.Visible = False
        '
        'RefDiff1
        '
        Me.RefDiff1.BackColor = System.Drawing.Color.White
        Me.RefDiff1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RefDiff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefDiff1.ForeColor = System.Drawing.Color.DarkOrange
        Me.RefDiff1.Location = New System.Drawing.Point(676, 25)
        Me.RefDiff1.Name = "RefDiff1"
        Me.RefDiff1.Size = New System.Drawing.Size(42, 18)
        Me.RefDiff1.TabIndex = 253
        Me.RefDiff1.Text = "0.0"
        Me.RefDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RefDiff1.Visible = False
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel5.Location = New System.Drawing.Point(720, 29)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(32, 13)
        Me.UnitsLabel5.TabIndex = 254
        Me.UnitsLabel5.Text = "PSIG"
        Me.UnitsLabel5.Visible = False
        '
        'frmGraphRefrigerationStage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 271)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.RefDiff1)
        Me.Controls.Add(Me.chkRefDiff1)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.Saturated2)
        Me.Controls.Add(Me.chkSaturated2)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Vapor2)
        Me.Controls.Add(Me.chkVapor2)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.Discharge2)
        Me.Controls.Add(Me.chkDischarge2)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Suction2)
        Me.Controls.Add(Me.chkSuction2)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.MinimumSize = New System.Drawing.Size(766, 280)
        Me.Name = "frmGraphRefrigerationStage2"
        Me.Text = "Refrigeration Pressure and Temperature Graph (STAGE 2)"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents chkSuction2 As System.Windows.Forms.CheckBox
    Friend WithEvents Suction2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents chkDischarge2 As System.Windows.Forms.CheckBox
    Friend WithEvents Discharge2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents chkVapor2 As System.Windows.Forms.CheckBox
    Friend WithEvents Vapor2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents chkSaturated2 As System.Windows.Forms.CheckBox
    Friend WithEvents Saturated2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents chkRefDiff1 As System.Windows.Forms.CheckBox
    Friend WithEvents RefDiff1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
End Class
