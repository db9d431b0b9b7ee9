<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphInputPower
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
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphInputPower))
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.Voltagechkbox = New System.Windows.Forms.CheckBox()
        Me.Voltage = New System.Windows.Forms.Label()
        Me.InputPower = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.MajorTickMark.Size = 1.5!
        ChartArea1.AxisY.MinorTickMark.Enabled = True
        ChartArea1.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Green
        ChartArea1.AxisY.Title = "VOLTAGE (VAC)"
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea1.AxisY2.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY2.IsStartedFromZero = False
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
        ChartArea1.AxisY2.Title = "INPUT POWER (Watts)"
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
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(-10, 30)
        Me.Chart1.Name = "Chart1"
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.Red
        Series6.LabelToolTip = "#VAL{N1}"
        Series6.Legend = "Legend1"
        Series6.Name = "Input Power"
        Series6.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.Green
        Series7.LabelToolTip = "#VAL{N1}"
        Series7.Legend = "Legend1"
        Series7.Name = "Line Voltage"
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Series.Add(Series7)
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
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel1.Location = New System.Drawing.Point(404, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(35, 13)
        Me.UnitsLabel1.TabIndex = 241
        Me.UnitsLabel1.Text = "Watts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(291, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 243
        Me.Label1.Text = "Input Power"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(213, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 255
        Me.Label4.Text = "VAC"
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(70, 13)
        Me.RefreshRate.TabIndex = 258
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
        'Voltagechkbox
        '
        Me.Voltagechkbox.AutoSize = True
        Me.Voltagechkbox.Checked = True
        Me.Voltagechkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Voltagechkbox.ForeColor = System.Drawing.Color.Green
        Me.Voltagechkbox.Location = New System.Drawing.Point(78, 29)
        Me.Voltagechkbox.Name = "Voltagechkbox"
        Me.Voltagechkbox.Size = New System.Drawing.Size(85, 17)
        Me.Voltagechkbox.TabIndex = 268
        Me.Voltagechkbox.Text = "Line Voltage"
        Me.Voltagechkbox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Voltagechkbox.UseVisualStyleBackColor = True
        '
        'Voltage
        '
        Me.Voltage.BackColor = System.Drawing.Color.White
        Me.Voltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage.ForeColor = System.Drawing.Color.Green
        Me.Voltage.Location = New System.Drawing.Point(168, 27)
        Me.Voltage.Name = "Voltage"
        Me.Voltage.Size = New System.Drawing.Size(42, 18)
        Me.Voltage.TabIndex = 403
        Me.Voltage.Text = "0.0"
        Me.Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputPower
        '
        Me.InputPower.BackColor = System.Drawing.Color.White
        Me.InputPower.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputPower.ForeColor = System.Drawing.Color.Red
        Me.InputPower.Location = New System.Drawing.Point(359, 27)
        Me.InputPower.Name = "InputPower"
        Me.InputPower.Size = New System.Drawing.Size(42, 18)
        Me.InputPower.TabIndex = 404
        Me.InputPower.Text = "0"
        Me.InputPower.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphInputPower
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.InputPower)
        Me.Controls.Add(Me.Voltage)
        Me.Controls.Add(Me.Voltagechkbox)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphInputPower"
        Me.Text = "Input Power Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents Voltagechkbox As System.Windows.Forms.CheckBox
    Friend WithEvents Voltage As System.Windows.Forms.Label
    Friend WithEvents InputPower As System.Windows.Forms.Label
End Class
