<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphBACnetTimeout
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphBACnetTimeout))
        Me.Timeout = New System.Windows.Forms.Label
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label
        Me.RefreshRate = New System.Windows.Forms.Label
        Me.InstanceLabel = New System.Windows.Forms.Label
        Me.ClearButton = New System.Windows.Forms.Button
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.MACLAbel = New System.Windows.Forms.Label
        Me.SourceLabel = New System.Windows.Forms.Label
        Me.DestinationLabel = New System.Windows.Forms.Label
        Me.CommandLabel = New System.Windows.Forms.Label
        Me.SignalLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timeout
        '
        Me.Timeout.BackColor = System.Drawing.Color.White
        Me.Timeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Timeout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timeout.ForeColor = System.Drawing.Color.Blue
        Me.Timeout.Location = New System.Drawing.Point(12, 91)
        Me.Timeout.Name = "Timeout"
        Me.Timeout.Size = New System.Drawing.Size(42, 18)
        Me.Timeout.TabIndex = 414
        Me.Timeout.Text = "0:00"
        Me.Timeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(160, 9)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 412
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(464, 9)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 411
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(75, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(70, 13)
        Me.RefreshRate.TabIndex = 410
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InstanceLabel
        '
        Me.InstanceLabel.ForeColor = System.Drawing.Color.Black
        Me.InstanceLabel.Location = New System.Drawing.Point(214, 27)
        Me.InstanceLabel.Name = "InstanceLabel"
        Me.InstanceLabel.Size = New System.Drawing.Size(100, 13)
        Me.InstanceLabel.TabIndex = 407
        Me.InstanceLabel.Text = "Instance:"
        Me.InstanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 406
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea3.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea3.AxisX.MajorTickMark.Size = 2.0!
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisY.InterlacedColor = System.Drawing.Color.Black
        ChartArea3.AxisY.Interval = 30.0R
        ChartArea3.AxisY.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea3.AxisY.LabelStyle.Interval = 30.0R
        ChartArea3.AxisY.LineColor = System.Drawing.Color.Green
        ChartArea3.AxisY.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorGrid.Interval = 30.0R
        ChartArea3.AxisY.MajorGrid.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.MajorTickMark.Interval = 30.0R
        ChartArea3.AxisY.MajorTickMark.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY.MajorTickMark.Size = 1.5!
        ChartArea3.AxisY.Maximum = 120.0R
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY.MinorTickMark.Enabled = True
        ChartArea3.AxisY.MinorTickMark.Interval = 10.0R
        ChartArea3.AxisY.MinorTickMark.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY.Title = "TIMEOUT (SECS)"
        ChartArea3.AxisY.TitleForeColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.Interval = 30.0R
        ChartArea3.AxisY2.IntervalOffsetType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea3.AxisY2.IsStartedFromZero = False
        ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea3.AxisY2.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.MajorGrid.Interval = 30.0R
        ChartArea3.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.MajorTickMark.Interval = 30.0R
        ChartArea3.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.MajorTickMark.Size = 1.5!
        ChartArea3.AxisY2.MinorTickMark.Enabled = True
        ChartArea3.AxisY2.MinorTickMark.Interval = 10.0R
        ChartArea3.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Blue
        ChartArea3.AxisY2.Title = "ITIMEOUT (SECS)"
        ChartArea3.AxisY2.TitleForeColor = System.Drawing.Color.Blue
        ChartArea3.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea3.CursorX.IsUserEnabled = True
        ChartArea3.CursorX.IsUserSelectionEnabled = True
        ChartArea3.CursorY.IsUserEnabled = True
        ChartArea3.CursorY.IsUserSelectionEnabled = True
        ChartArea3.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea3)
        Legend3.BackColor = System.Drawing.SystemColors.Control
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend3.Enabled = False
        Legend3.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend3)
        Me.Chart1.Location = New System.Drawing.Point(40, 30)
        Me.Chart1.Name = "Chart1"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "BACnet Timeout"
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(630, 160)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 405
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'MACLAbel
        '
        Me.MACLAbel.ForeColor = System.Drawing.Color.Black
        Me.MACLAbel.Location = New System.Drawing.Point(129, 27)
        Me.MACLAbel.Name = "MACLAbel"
        Me.MACLAbel.Size = New System.Drawing.Size(80, 13)
        Me.MACLAbel.TabIndex = 408
        Me.MACLAbel.Text = "MAC: "
        Me.MACLAbel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SourceLabel
        '
        Me.SourceLabel.ForeColor = System.Drawing.Color.Black
        Me.SourceLabel.Location = New System.Drawing.Point(359, 27)
        Me.SourceLabel.Name = "SourceLabel"
        Me.SourceLabel.Size = New System.Drawing.Size(90, 13)
        Me.SourceLabel.TabIndex = 415
        Me.SourceLabel.Text = "Source:"
        Me.SourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SourceLabel.Visible = False
        '
        'DestinationLabel
        '
        Me.DestinationLabel.ForeColor = System.Drawing.Color.Black
        Me.DestinationLabel.Location = New System.Drawing.Point(340, 9)
        Me.DestinationLabel.Name = "DestinationLabel"
        Me.DestinationLabel.Size = New System.Drawing.Size(90, 13)
        Me.DestinationLabel.TabIndex = 416
        Me.DestinationLabel.Text = "Destination:"
        Me.DestinationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CommandLabel
        '
        Me.CommandLabel.ForeColor = System.Drawing.Color.Black
        Me.CommandLabel.Location = New System.Drawing.Point(451, 27)
        Me.CommandLabel.Name = "CommandLabel"
        Me.CommandLabel.Size = New System.Drawing.Size(80, 13)
        Me.CommandLabel.TabIndex = 417
        Me.CommandLabel.Text = "Command:"
        Me.CommandLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CommandLabel.Visible = False
        '
        'SignalLabel
        '
        Me.SignalLabel.ForeColor = System.Drawing.Color.Black
        Me.SignalLabel.Location = New System.Drawing.Point(538, 27)
        Me.SignalLabel.Name = "SignalLabel"
        Me.SignalLabel.Size = New System.Drawing.Size(80, 13)
        Me.SignalLabel.TabIndex = 418
        Me.SignalLabel.Text = "Signal:"
        Me.SignalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SignalLabel.Visible = False
        '
        'ValueLabel
        '
        Me.ValueLabel.ForeColor = System.Drawing.Color.Black
        Me.ValueLabel.Location = New System.Drawing.Point(622, 27)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(80, 13)
        Me.ValueLabel.TabIndex = 419
        Me.ValueLabel.Text = "Value:"
        Me.ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValueLabel.Visible = False
        '
        'frmGraphBACnetTimeout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 186)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.SignalLabel)
        Me.Controls.Add(Me.CommandLabel)
        Me.Controls.Add(Me.DestinationLabel)
        Me.Controls.Add(Me.SourceLabel)
        Me.Controls.Add(Me.Timeout)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.MACLAbel)
        Me.Controls.Add(Me.InstanceLabel)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.Chart1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(685, 225)
        Me.Name = "frmGraphBACnetTimeout"
        Me.Text = "BACnet Timeout Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timeout As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents InstanceLabel As System.Windows.Forms.Label
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents MACLAbel As System.Windows.Forms.Label
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents DestinationLabel As System.Windows.Forms.Label
    Friend WithEvents CommandLabel As System.Windows.Forms.Label
    Friend WithEvents SignalLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
#End Region
End Class
