<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDefrostHistory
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.EraseButton = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DefrostTable = New System.Windows.Forms.DataGridView()
        Me.LogNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefrostDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefrostTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutdoorTempF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutdoorTempC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.DefrostListBox1 = New System.Windows.Forms.ListBox()
        Me.DefrostTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DefrostTimer = New System.Windows.Forms.Label()
        Me.HoldValvesTimer = New System.Windows.Forms.Label()
        Me.WaitToDefrostTimer = New System.Windows.Forms.Label()
        Me.NumberOfRecords = New System.Windows.Forms.Label()
        Me.DefrostState = New System.Windows.Forms.Label()
        CType(Me.DefrostTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Label12.Size = New System.Drawing.Size(88, 16)
        Me.Label12.TabIndex = 379
        Me.Label12.Text = "Defrost Count"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DefrostTable
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DefrostTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DefrostTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DefrostTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogNumber, Me.DefrostDate, Me.DefrostTime, Me.OutdoorTempF, Me.OutdoorTempC})
        Me.DefrostTable.Location = New System.Drawing.Point(8, 67)
        Me.DefrostTable.Name = "DefrostTable"
        Me.DefrostTable.ReadOnly = True
        Me.DefrostTable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DefrostTable.Size = New System.Drawing.Size(404, 232)
        Me.DefrostTable.TabIndex = 399
        '
        'LogNumber
        '
        Me.LogNumber.DividerWidth = 1
        Me.LogNumber.HeaderText = "Log#"
        Me.LogNumber.MinimumWidth = 60
        Me.LogNumber.Name = "LogNumber"
        Me.LogNumber.ReadOnly = True
        Me.LogNumber.Width = 60
        '
        'DefrostDate
        '
        Me.DefrostDate.DividerWidth = 1
        Me.DefrostDate.HeaderText = "Date dd/mm/yyyy"
        Me.DefrostDate.MinimumWidth = 80
        Me.DefrostDate.Name = "DefrostDate"
        Me.DefrostDate.ReadOnly = True
        Me.DefrostDate.Width = 80
        '
        'DefrostTime
        '
        Me.DefrostTime.DividerWidth = 1
        Me.DefrostTime.HeaderText = "Time"
        Me.DefrostTime.MinimumWidth = 70
        Me.DefrostTime.Name = "DefrostTime"
        Me.DefrostTime.ReadOnly = True
        Me.DefrostTime.Width = 70
        '
        'OutdoorTempF
        '
        Me.OutdoorTempF.HeaderText = "Outdoor (°F)"
        Me.OutdoorTempF.MinimumWidth = 70
        Me.OutdoorTempF.Name = "OutdoorTempF"
        Me.OutdoorTempF.ReadOnly = True
        Me.OutdoorTempF.Width = 70
        '
        'OutdoorTempC
        '
        Me.OutdoorTempC.DividerWidth = 1
        Me.OutdoorTempC.HeaderText = "Outdoor (°C)"
        Me.OutdoorTempC.MinimumWidth = 70
        Me.OutdoorTempC.Name = "OutdoorTempC"
        Me.OutdoorTempC.ReadOnly = True
        Me.OutdoorTempC.Width = 70
        '
        'RefreshButton
        '
        Me.RefreshButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Location = New System.Drawing.Point(8, 37)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(111, 24)
        Me.RefreshButton.TabIndex = 400
        Me.RefreshButton.Text = "LOAD"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'DefrostListBox1
        '
        Me.DefrostListBox1.FormattingEnabled = True
        Me.DefrostListBox1.Location = New System.Drawing.Point(8, 305)
        Me.DefrostListBox1.Name = "DefrostListBox1"
        Me.DefrostListBox1.ScrollAlwaysVisible = True
        Me.DefrostListBox1.Size = New System.Drawing.Size(390, 30)
        Me.DefrostListBox1.TabIndex = 401
        Me.DefrostListBox1.Visible = False
        '
        'DefrostTimer1
        '
        Me.DefrostTimer1.Enabled = True
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.Green
        Me.ExportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.ForeColor = System.Drawing.Color.GreenYellow
        Me.ExportButton.Location = New System.Drawing.Point(151, 37)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(111, 24)
        Me.ExportButton.TabIndex = 445
        Me.ExportButton.Text = "EXPORT"
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.FileName = "Defrost History"
        '
        'DefrostTimer
        '
        Me.DefrostTimer.BackColor = System.Drawing.Color.White
        Me.DefrostTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefrostTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostTimer.ForeColor = System.Drawing.Color.Black
        Me.DefrostTimer.Location = New System.Drawing.Point(88, 215)
        Me.DefrostTimer.Name = "DefrostTimer"
        Me.DefrostTimer.Size = New System.Drawing.Size(46, 22)
        Me.DefrostTimer.TabIndex = 446
        Me.DefrostTimer.Text = "0:00"
        Me.DefrostTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DefrostTimer.Visible = False
        '
        'HoldValvesTimer
        '
        Me.HoldValvesTimer.BackColor = System.Drawing.Color.White
        Me.HoldValvesTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoldValvesTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldValvesTimer.ForeColor = System.Drawing.Color.Black
        Me.HoldValvesTimer.Location = New System.Drawing.Point(156, 215)
        Me.HoldValvesTimer.Name = "HoldValvesTimer"
        Me.HoldValvesTimer.Size = New System.Drawing.Size(46, 22)
        Me.HoldValvesTimer.TabIndex = 447
        Me.HoldValvesTimer.Text = "0:00"
        Me.HoldValvesTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HoldValvesTimer.Visible = False
        '
        'WaitToDefrostTimer
        '
        Me.WaitToDefrostTimer.BackColor = System.Drawing.Color.White
        Me.WaitToDefrostTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WaitToDefrostTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitToDefrostTimer.ForeColor = System.Drawing.Color.Black
        Me.WaitToDefrostTimer.Location = New System.Drawing.Point(221, 215)
        Me.WaitToDefrostTimer.Name = "WaitToDefrostTimer"
        Me.WaitToDefrostTimer.Size = New System.Drawing.Size(46, 22)
        Me.WaitToDefrostTimer.TabIndex = 448
        Me.WaitToDefrostTimer.Text = "0:00"
        Me.WaitToDefrostTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WaitToDefrostTimer.Visible = False
        '
        'NumberOfRecords
        '
        Me.NumberOfRecords.BackColor = System.Drawing.Color.White
        Me.NumberOfRecords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberOfRecords.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberOfRecords.ForeColor = System.Drawing.Color.Black
        Me.NumberOfRecords.Location = New System.Drawing.Point(359, 9)
        Me.NumberOfRecords.Name = "NumberOfRecords"
        Me.NumberOfRecords.Size = New System.Drawing.Size(49, 22)
        Me.NumberOfRecords.TabIndex = 449
        Me.NumberOfRecords.Text = "0"
        Me.NumberOfRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DefrostState
        '
        Me.DefrostState.BackColor = System.Drawing.Color.White
        Me.DefrostState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefrostState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefrostState.ForeColor = System.Drawing.Color.Red
        Me.DefrostState.Location = New System.Drawing.Point(8, 9)
        Me.DefrostState.Name = "DefrostState"
        Me.DefrostState.Size = New System.Drawing.Size(244, 22)
        Me.DefrostState.TabIndex = 450
        Me.DefrostState.Text = "Defrost State"
        Me.DefrostState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmDefrostHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 344)
        Me.Controls.Add(Me.DefrostState)
        Me.Controls.Add(Me.NumberOfRecords)
        Me.Controls.Add(Me.WaitToDefrostTimer)
        Me.Controls.Add(Me.HoldValvesTimer)
        Me.Controls.Add(Me.DefrostTimer)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.DefrostListBox1)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.DefrostTable)
        Me.Controls.Add(Me.EraseButton)
        Me.Controls.Add(Me.Label12)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(434, 2000)
        Me.MinimumSize = New System.Drawing.Size(434, 39)
        Me.Name = "frmDefrostHistory"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Defrost History"
        CType(Me.DefrostTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EraseButton As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DefrostTable As System.Windows.Forms.DataGridView
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents DefrostListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DefrostTimer1 As System.Windows.Forms.Timer
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DefrostTimer As System.Windows.Forms.Label
    Friend WithEvents HoldValvesTimer As System.Windows.Forms.Label
    Friend WithEvents WaitToDefrostTimer As System.Windows.Forms.Label
    Friend WithEvents NumberOfRecords As System.Windows.Forms.Label
    Friend WithEvents DefrostState As System.Windows.Forms.Label
    Friend WithEvents LogNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefrostDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DefrostTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutdoorTempF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutdoorTempC As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
