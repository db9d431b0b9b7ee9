<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphHTS_CTS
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
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.HotTankLabel = New System.Windows.Forms.Label()
        Me.ColdTankLabel = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.HotTank = New System.Windows.Forms.Label()
        Me.ColdTank = New System.Windows.Forms.Label()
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
        ChartArea1.AxisY.Title = "TANK TEMPERATURE °F (°C)"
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
        Series1.Color = System.Drawing.Color.Red
        Series1.LabelToolTip = "#VAL{N1}"
        Series1.Legend = "Legend1"
        Series1.Name = "Hot Tank"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Color = System.Drawing.Color.Blue
        Series2.LabelToolTip = "#VAL{N1}"
        Series2.Legend = "Legend1"
        Series2.Name = "Cold Tank"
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
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel1.Location = New System.Drawing.Point(161, 31)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel1.TabIndex = 241
        Me.UnitsLabel1.Text = "°F"
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel2.Location = New System.Drawing.Point(326, 31)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(17, 13)
        Me.UnitsLabel2.TabIndex = 237
        Me.UnitsLabel2.Text = "°F"
        Me.UnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HotTankLabel
        '
        Me.HotTankLabel.ForeColor = System.Drawing.Color.Red
        Me.HotTankLabel.Location = New System.Drawing.Point(51, 31)
        Me.HotTankLabel.Name = "HotTankLabel"
        Me.HotTankLabel.Size = New System.Drawing.Size(60, 13)
        Me.HotTankLabel.TabIndex = 243
        Me.HotTankLabel.Text = "Hot Tank"
        Me.HotTankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ColdTankLabel
        '
        Me.ColdTankLabel.ForeColor = System.Drawing.Color.Blue
        Me.ColdTankLabel.Location = New System.Drawing.Point(216, 31)
        Me.ColdTankLabel.Name = "ColdTankLabel"
        Me.ColdTankLabel.Size = New System.Drawing.Size(60, 13)
        Me.ColdTankLabel.TabIndex = 254
        Me.ColdTankLabel.Text = "Cold Tank"
        Me.ColdTankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'HotTank
        '
        Me.HotTank.BackColor = System.Drawing.Color.White
        Me.HotTank.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HotTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HotTank.ForeColor = System.Drawing.Color.Red
        Me.HotTank.Location = New System.Drawing.Point(114, 29)
        Me.HotTank.Name = "HotTank"
        Me.HotTank.Size = New System.Drawing.Size(42, 18)
        Me.HotTank.TabIndex = 403
        Me.HotTank.Text = "0.0"
        Me.HotTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ColdTank
        '
        Me.ColdTank.BackColor = System.Drawing.Color.White
        Me.ColdTank.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColdTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColdTank.ForeColor = System.Drawing.Color.Blue
        Me.ColdTank.Location = New System.Drawing.Point(281, 29)
        Me.ColdTank.Name = "ColdTank"
        Me.ColdTank.Size = New System.Drawing.Size(42, 18)
        Me.ColdTank.TabIndex = 404
        Me.ColdTank.Text = "0.0"
        Me.ColdTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphHTS_CTS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 271)
        Me.Controls.Add(Me.ColdTank)
        Me.Controls.Add(Me.HotTank)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.ColdTankLabel)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.HotTankLabel)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.RefreshRate)
        Me.MinimumSize = New System.Drawing.Size(530, 280)
        Me.Name = "frmGraphHTS_CTS"
        Me.Text = "Hot and Cold Tank Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents HotTankLabel As System.Windows.Forms.Label
    Friend WithEvents ColdTankLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents HotTank As System.Windows.Forms.Label
    Friend WithEvents ColdTank As System.Windows.Forms.Label
End Class
