<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObjects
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ObjectsTable = New System.Windows.Forms.DataGridView()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshRate = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PropName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObjType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PresentValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetPoint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LowLimit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HighLimit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimitEnable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutOfService = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Override = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fault = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InAlarm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ObjectsTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ObjectsTable
        '
        Me.ObjectsTable.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ObjectsTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ObjectsTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ObjectsTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PropName, Me.NameCol, Me.ObjType, Me.PresentValue, Me.SetPoint, Me.LowLimit, Me.HighLimit, Me.LimitEnable, Me.Status, Me.OutOfService, Me.Override, Me.Fault, Me.InAlarm})
        Me.ObjectsTable.Location = New System.Drawing.Point(5, 32)
        Me.ObjectsTable.Name = "ObjectsTable"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.ObjectsTable.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ObjectsTable.Size = New System.Drawing.Size(795, 552)
        Me.ObjectsTable.TabIndex = 0
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.SystemColors.Control
        Me.LoadButton.Location = New System.Drawing.Point(258, 4)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(157, 21)
        Me.LoadButton.TabIndex = 1
        Me.LoadButton.Text = "Load"
        Me.LoadButton.UseVisualStyleBackColor = False
        Me.LoadButton.Visible = False
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 5000
        '
        'RefreshRate
        '
        Me.RefreshRate.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.RefreshRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RefreshRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshRate.FormattingEnabled = True
        Me.RefreshRate.Items.AddRange(New Object() {"5 secs", "10 secs", "15 secs", "30 secs"})
        Me.RefreshRate.Location = New System.Drawing.Point(653, 4)
        Me.RefreshRate.Name = "RefreshRate"
        Me.RefreshRate.Size = New System.Drawing.Size(87, 21)
        Me.RefreshRate.TabIndex = 268
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(563, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 269
        Me.Label7.Text = "Refresh Rate:"
        '
        'PropName
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PropName.DefaultCellStyle = DataGridViewCellStyle3
        Me.PropName.HeaderText = "Number"
        Me.PropName.Name = "PropName"
        Me.PropName.Width = 60
        '
        'NameCol
        '
        Me.NameCol.HeaderText = "Name"
        Me.NameCol.Name = "NameCol"
        Me.NameCol.Width = 150
        '
        'ObjType
        '
        Me.ObjType.HeaderText = "Type"
        Me.ObjType.Name = "ObjType"
        Me.ObjType.Width = 80
        '
        'PresentValue
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PresentValue.DefaultCellStyle = DataGridViewCellStyle4
        Me.PresentValue.HeaderText = "Present Value"
        Me.PresentValue.Name = "PresentValue"
        Me.PresentValue.Width = 70
        '
        'SetPoint
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SetPoint.DefaultCellStyle = DataGridViewCellStyle5
        Me.SetPoint.HeaderText = "Setpoint"
        Me.SetPoint.Name = "SetPoint"
        Me.SetPoint.Width = 70
        '
        'LowLimit
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LowLimit.DefaultCellStyle = DataGridViewCellStyle6
        Me.LowLimit.HeaderText = "LOW LIMIT"
        Me.LowLimit.Name = "LowLimit"
        Me.LowLimit.Visible = False
        Me.LowLimit.Width = 60
        '
        'HighLimit
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.HighLimit.DefaultCellStyle = DataGridViewCellStyle7
        Me.HighLimit.HeaderText = "HIGH LIMIT"
        Me.HighLimit.Name = "HighLimit"
        Me.HighLimit.Visible = False
        Me.HighLimit.Width = 60
        '
        'LimitEnable
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LimitEnable.DefaultCellStyle = DataGridViewCellStyle8
        Me.LimitEnable.HeaderText = "   LIMIT ENABLE"
        Me.LimitEnable.Name = "LimitEnable"
        Me.LimitEnable.Visible = False
        Me.LimitEnable.Width = 60
        '
        'Status
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Status.DefaultCellStyle = DataGridViewCellStyle9
        Me.Status.HeaderText = "Status Bits"
        Me.Status.Name = "Status"
        Me.Status.Width = 60
        '
        'OutOfService
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OutOfService.DefaultCellStyle = DataGridViewCellStyle10
        Me.OutOfService.HeaderText = "Out of Service"
        Me.OutOfService.Name = "OutOfService"
        Me.OutOfService.Width = 60
        '
        'Override
        '
        Me.Override.HeaderText = "Override"
        Me.Override.Name = "Override"
        Me.Override.Width = 60
        '
        'Fault
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Fault.DefaultCellStyle = DataGridViewCellStyle11
        Me.Fault.HeaderText = "FAULT"
        Me.Fault.Name = "Fault"
        Me.Fault.Width = 60
        '
        'InAlarm
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.InAlarm.DefaultCellStyle = DataGridViewCellStyle12
        Me.InAlarm.HeaderText = "ALARM"
        Me.InAlarm.Name = "InAlarm"
        Me.InAlarm.Width = 60
        '
        'frmObjects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 596)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RefreshRate)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.ObjectsTable)
        Me.Name = "frmObjects"
        Me.ShowInTaskbar = False
        Me.Text = "Object Properties"
        CType(Me.ObjectsTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ObjectsTable As System.Windows.Forms.DataGridView
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents RefreshRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PropName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObjType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PresentValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetPoint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LowLimit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HighLimit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimitEnable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutOfService As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Override As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fault As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InAlarm As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
