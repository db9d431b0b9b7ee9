<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class frmSelfTest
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
        Me.ObjectsTable = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PassFailLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.Batch = New System.Windows.Forms.TextBox()
        Me.TestedBy = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SerialLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumberCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutputCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CriteriaCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PassCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YelOrgGrnCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ObjectsTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ObjectsTable
        '
        Me.ObjectsTable.AllowUserToAddRows = False
        Me.ObjectsTable.AllowUserToDeleteRows = False
        Me.ObjectsTable.AllowUserToResizeColumns = False
        Me.ObjectsTable.AllowUserToResizeRows = False
        Me.ObjectsTable.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ObjectsTable.CausesValidation = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ObjectsTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ObjectsTable.ColumnHeadersHeight = 25
        Me.ObjectsTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberCol, Me.OutputCol, Me.InputCol, Me.ValueCol, Me.CriteriaCol, Me.PassCol, Me.YelOrgGrnCol})
        Me.ObjectsTable.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ObjectsTable.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.ObjectsTable.Location = New System.Drawing.Point(2, 56)
        Me.ObjectsTable.Name = "ObjectsTable"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ObjectsTable.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.ObjectsTable.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ObjectsTable.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObjectsTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ObjectsTable.Size = New System.Drawing.Size(658, 730)
        Me.ObjectsTable.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToClipboardToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(173, 26)
        '
        'CopyToClipboardToolStripMenuItem
        '
        Me.CopyToClipboardToolStripMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        Me.CopyToClipboardToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CopyToClipboardToolStripMenuItem.Text = "Copy To Clipboard"
        '
        'BatchLabel
        '
        Me.BatchLabel.AutoSize = True
        Me.BatchLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatchLabel.Location = New System.Drawing.Point(6, 8)
        Me.BatchLabel.Name = "BatchLabel"
        Me.BatchLabel.Size = New System.Drawing.Size(59, 15)
        Me.BatchLabel.TabIndex = 391
        Me.BatchLabel.Text = "Batch #:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(222, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 15)
        Me.Label1.TabIndex = 393
        Me.Label1.Text = "Tested By:"
        '
        'PassFailLabel
        '
        Me.PassFailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PassFailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassFailLabel.Location = New System.Drawing.Point(552, 5)
        Me.PassFailLabel.Name = "PassFailLabel"
        Me.PassFailLabel.Size = New System.Drawing.Size(100, 44)
        Me.PassFailLabel.TabIndex = 395
        Me.PassFailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(225, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 15)
        Me.Label3.TabIndex = 396
        Me.Label3.Text = "Test Date:"
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(302, 32)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(160, 15)
        Me.DateLabel.TabIndex = 397
        '
        'Batch
        '
        Me.Batch.BackColor = System.Drawing.Color.White
        Me.Batch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Batch.Location = New System.Drawing.Point(66, 5)
        Me.Batch.Name = "Batch"
        Me.Batch.Size = New System.Drawing.Size(100, 21)
        Me.Batch.TabIndex = 398
        '
        'TestedBy
        '
        Me.TestedBy.BackColor = System.Drawing.Color.White
        Me.TestedBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TestedBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestedBy.Location = New System.Drawing.Point(299, 5)
        Me.TestedBy.Name = "TestedBy"
        Me.TestedBy.Size = New System.Drawing.Size(180, 21)
        Me.TestedBy.TabIndex = 399
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(66, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox1.TabIndex = 401
        '
        'SerialLabel
        '
        Me.SerialLabel.AutoSize = True
        Me.SerialLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialLabel.Location = New System.Drawing.Point(6, 33)
        Me.SerialLabel.Name = "SerialLabel"
        Me.SerialLabel.Size = New System.Drawing.Size(61, 15)
        Me.SerialLabel.TabIndex = 400
        Me.SerialLabel.Text = "Serial #:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(488, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 30)
        Me.Label2.TabIndex = 402
        Me.Label2.Text = "  FINAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RESULT"
        '
        'NumberCol
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = Nothing
        Me.NumberCol.DefaultCellStyle = DataGridViewCellStyle4
        Me.NumberCol.HeaderText = "TEST #"
        Me.NumberCol.Name = "NumberCol"
        Me.NumberCol.Width = 60
        '
        'OutputCol
        '
        Me.OutputCol.HeaderText = "OUTPUT"
        Me.OutputCol.Name = "OutputCol"
        '
        'InputCol
        '
        Me.InputCol.HeaderText = "INPUT"
        Me.InputCol.Name = "InputCol"
        '
        'ValueCol
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ValueCol.DefaultCellStyle = DataGridViewCellStyle5
        Me.ValueCol.HeaderText = "VALUE"
        Me.ValueCol.Name = "ValueCol"
        '
        'CriteriaCol
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CriteriaCol.DefaultCellStyle = DataGridViewCellStyle6
        Me.CriteriaCol.HeaderText = "TARGET / CRITERIA"
        Me.CriteriaCol.Name = "CriteriaCol"
        Me.CriteriaCol.Width = 150
        '
        'PassCol
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PassCol.DefaultCellStyle = DataGridViewCellStyle7
        Me.PassCol.HeaderText = "PASS/FAIL"
        Me.PassCol.Name = "PassCol"
        '
        'YelOrgGrnCol
        '
        Me.YelOrgGrnCol.HeaderText = "Yel Org Gren"
        Me.YelOrgGrnCol.Name = "YelOrgGrnCol"
        Me.YelOrgGrnCol.ReadOnly = True
        Me.YelOrgGrnCol.Visible = False
        '
        'frmSelfTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 746)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.SerialLabel)
        Me.Controls.Add(Me.TestedBy)
        Me.Controls.Add(Me.Batch)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PassFailLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BatchLabel)
        Me.Controls.Add(Me.ObjectsTable)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmSelfTest"
        Me.Text = "SELF TEST"
        CType(Me.ObjectsTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ObjectsTable As System.Windows.Forms.DataGridView
    Friend WithEvents BatchLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PassFailLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents Batch As System.Windows.Forms.TextBox
    Friend WithEvents TestedBy As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SerialLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutputCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InputCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CriteriaCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PassCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YelOrgGrnCol As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
