<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatalog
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
        Me.components = New System.ComponentModel.Container()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.EraseButton = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumberOfLogsLoaded = New System.Windows.Forms.Label()
        Me.DatalogListBox1 = New System.Windows.Forms.ListBox()
        Me.DatalogTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Timer1TicksCountStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LoadButton
        '
        Me.LoadButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(8, 37)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(111, 24)
        Me.LoadButton.TabIndex = 1
        Me.LoadButton.Text = "LOAD"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.Green
        Me.ExportButton.Enabled = False
        Me.ExportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.ForeColor = System.Drawing.Color.GreenYellow
        Me.ExportButton.Location = New System.Drawing.Point(151, 37)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(111, 24)
        Me.ExportButton.TabIndex = 2
        Me.ExportButton.Text = "EXPORT"
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'EraseButton
        '
        Me.EraseButton.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.EraseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EraseButton.ForeColor = System.Drawing.Color.Red
        Me.EraseButton.Location = New System.Drawing.Point(299, 37)
        Me.EraseButton.Name = "EraseButton"
        Me.EraseButton.Size = New System.Drawing.Size(111, 24)
        Me.EraseButton.TabIndex = 3
        Me.EraseButton.Text = "ERASE LOG"
        Me.EraseButton.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(268, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 16)
        Me.Label12.TabIndex = 379
        Me.Label12.Text = "Logs Loaded"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumberOfLogsLoaded
        '
        Me.NumberOfLogsLoaded.BackColor = System.Drawing.Color.White
        Me.NumberOfLogsLoaded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberOfLogsLoaded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberOfLogsLoaded.ForeColor = System.Drawing.Color.Black
        Me.NumberOfLogsLoaded.Location = New System.Drawing.Point(359, 9)
        Me.NumberOfLogsLoaded.Name = "NumberOfLogsLoaded"
        Me.NumberOfLogsLoaded.Size = New System.Drawing.Size(49, 22)
        Me.NumberOfLogsLoaded.TabIndex = 449
        Me.NumberOfLogsLoaded.Text = "0"
        Me.NumberOfLogsLoaded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DatalogListBox1
        '
        Me.DatalogListBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatalogListBox1.FormattingEnabled = True
        Me.DatalogListBox1.HorizontalScrollbar = True
        Me.DatalogListBox1.Location = New System.Drawing.Point(8, 67)
        Me.DatalogListBox1.Name = "DatalogListBox1"
        Me.DatalogListBox1.ScrollAlwaysVisible = True
        Me.DatalogListBox1.Size = New System.Drawing.Size(402, 225)
        Me.DatalogListBox1.TabIndex = 401
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.FileName = "Datalog"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Timer1TicksCountStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 300)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(418, 22)
        Me.StatusStrip1.TabIndex = 450
        '
        'Timer1TicksCountStatusLabel
        '
        Me.Timer1TicksCountStatusLabel.Name = "Timer1TicksCountStatusLabel"
        Me.Timer1TicksCountStatusLabel.Size = New System.Drawing.Size(87, 17)
        Me.Timer1TicksCountStatusLabel.Text = "Timer Ticks: 0"
        '
        'frmDatalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 322)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.NumberOfLogsLoaded)
        Me.Controls.Add(Me.DatalogListBox1)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.EraseButton)
        Me.Controls.Add(Me.Label12)
        Me.MinimumSize = New System.Drawing.Size(434, 200)
        Me.Name = "frmDatalog"
        Me.Text = "Datalog"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents EraseButton As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NumberOfLogsLoaded As System.Windows.Forms.Label
    Friend WithEvents DatalogListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DatalogTimer1 As System.Windows.Forms.Timer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Timer1TicksCountStatusLabel As System.Windows.Forms.ToolStripStatusLabel
End Class
