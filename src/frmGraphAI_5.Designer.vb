<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphAI_5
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
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AI5Label = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.RefreshRate = New System.Windows.Forms.Label()
        Me.StartedTimeDateStamp = New System.Windows.Forms.Label()
        Me.PrintedTimeDateStamp = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.AI5 = New System.Windows.Forms.Label()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(4, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 22)
        Me.ClearButton.TabIndex = 244
        Me.ClearButton.Text = "CLEAR"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AI5Label
        '
        Me.AI5Label.Location = New System.Drawing.Point(172, 9)
        Me.AI5Label.Name = "AI5Label"
        Me.AI5Label.Size = New System.Drawing.Size(130, 13)
        Me.AI5Label.TabIndex = 247
        Me.AI5Label.Text = "AI_5"
        Me.AI5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.Location = New System.Drawing.Point(358, 9)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(60, 13)
        Me.UnitsLabel1.TabIndex = 246
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RefreshRate
        '
        Me.RefreshRate.Location = New System.Drawing.Point(76, 9)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(90, 13)
        Me.RefreshRate.TabIndex = 254
        Me.RefreshRate.Text = "Refresh:"
        Me.RefreshRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartedTimeDateStamp
        '
        Me.StartedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.StartedTimeDateStamp.Location = New System.Drawing.Point(5, 32)
        Me.StartedTimeDateStamp.Name = "StartedTimeDateStamp"
        Me.StartedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.StartedTimeDateStamp.TabIndex = 267
        Me.StartedTimeDateStamp.Text = "Start Time and Date"
        Me.StartedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintedTimeDateStamp
        '
        Me.PrintedTimeDateStamp.BackColor = System.Drawing.SystemColors.Control
        Me.PrintedTimeDateStamp.Location = New System.Drawing.Point(185, 32)
        Me.PrintedTimeDateStamp.Name = "PrintedTimeDateStamp"
        Me.PrintedTimeDateStamp.Size = New System.Drawing.Size(175, 13)
        Me.PrintedTimeDateStamp.TabIndex = 264
        Me.PrintedTimeDateStamp.Text = "Time and Date"
        Me.PrintedTimeDateStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.MajorTickMark.Size = 2.0!
        ChartArea1.AxisX.MinorTickMark.Enabled = True
        ChartArea1.AxisY2.MajorTickMark.Size = 2.0!
        ChartArea1.AxisY2.MinorTickMark.Enabled = True
        ChartArea1.BackColor = System.Drawing.Color.WhiteSmoke
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorX.IsUserSelectionEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.CursorY.IsUserSelectionEnabled = True
        ChartArea1.Name = "ChartArea1"
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(2, 32)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Color = System.Drawing.Color.Blue
        Series1.LabelToolTip = "#VAL{N2}"
        Series1.Legend = "Legend1"
        Series1.Name = "AI_5"
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(405, 280)
        Me.Chart1.SuppressExceptions = True
        Me.Chart1.TabIndex = 268
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'AI5
        '
        Me.AI5.BackColor = System.Drawing.Color.White
        Me.AI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI5.ForeColor = System.Drawing.Color.Black
        Me.AI5.Location = New System.Drawing.Point(304, 6)
        Me.AI5.Name = "AI5"
        Me.AI5.Size = New System.Drawing.Size(50, 18)
        Me.AI5.TabIndex = 405
        Me.AI5.Text = "0.00"
        Me.AI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmGraphAI_5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 271)
        Me.Controls.Add(Me.AI5)
        Me.Controls.Add(Me.StartedTimeDateStamp)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.AI5Label)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.PrintedTimeDateStamp)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.Chart1)
        Me.MinimumSize = New System.Drawing.Size(440, 280)
        Me.Name = "frmGraphAI_5"
        Me.Text = "Analog Input AI_5 Graph"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AI5Label As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents RefreshRate As System.Windows.Forms.Label
    Friend WithEvents StartedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents PrintedTimeDateStamp As System.Windows.Forms.Label
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents AI5 As System.Windows.Forms.Label
End Class
