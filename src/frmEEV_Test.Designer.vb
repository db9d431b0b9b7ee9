<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEEV_Test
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EEV1Test = New System.Windows.Forms.CheckBox()
        Me.EEV2Test = New System.Windows.Forms.CheckBox()
        Me.EEV1Position = New System.Windows.Forms.NumericUpDown()
        Me.EEV2Position = New System.Windows.Forms.NumericUpDown()
        Me.EEV1Actual = New System.Windows.Forms.Label()
        Me.EEV2Actual = New System.Windows.Forms.Label()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.EEV1Position, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2Position, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(108, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "EEV1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(180, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "EEV2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Set Position %"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 21)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Position %"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EEV1Test
        '
        Me.EEV1Test.Appearance = System.Windows.Forms.Appearance.Button
        Me.EEV1Test.Location = New System.Drawing.Point(109, 29)
        Me.EEV1Test.Name = "EEV1Test"
        Me.EEV1Test.Size = New System.Drawing.Size(65, 23)
        Me.EEV1Test.TabIndex = 5
        Me.EEV1Test.Text = "TEST"
        Me.EEV1Test.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EEV1Test.UseVisualStyleBackColor = True
        '
        'EEV2Test
        '
        Me.EEV2Test.Appearance = System.Windows.Forms.Appearance.Button
        Me.EEV2Test.Location = New System.Drawing.Point(180, 29)
        Me.EEV2Test.Name = "EEV2Test"
        Me.EEV2Test.Size = New System.Drawing.Size(65, 23)
        Me.EEV2Test.TabIndex = 6
        Me.EEV2Test.Text = "TEST"
        Me.EEV2Test.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EEV2Test.UseVisualStyleBackColor = True
        '
        'EEV1Position
        '
        Me.EEV1Position.Location = New System.Drawing.Point(109, 58)
        Me.EEV1Position.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.EEV1Position.Name = "EEV1Position"
        Me.EEV1Position.Size = New System.Drawing.Size(65, 22)
        Me.EEV1Position.TabIndex = 7
        Me.EEV1Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EEV2Position
        '
        Me.EEV2Position.Location = New System.Drawing.Point(180, 58)
        Me.EEV2Position.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.EEV2Position.Name = "EEV2Position"
        Me.EEV2Position.Size = New System.Drawing.Size(65, 22)
        Me.EEV2Position.TabIndex = 8
        Me.EEV2Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EEV1Actual
        '
        Me.EEV1Actual.BackColor = System.Drawing.Color.White
        Me.EEV1Actual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV1Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1Actual.Location = New System.Drawing.Point(109, 88)
        Me.EEV1Actual.Name = "EEV1Actual"
        Me.EEV1Actual.Size = New System.Drawing.Size(65, 22)
        Me.EEV1Actual.TabIndex = 9
        Me.EEV1Actual.Text = "0"
        Me.EEV1Actual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2Actual
        '
        Me.EEV2Actual.BackColor = System.Drawing.Color.White
        Me.EEV2Actual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EEV2Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2Actual.Location = New System.Drawing.Point(180, 88)
        Me.EEV2Actual.Name = "EEV2Actual"
        Me.EEV2Actual.Size = New System.Drawing.Size(65, 22)
        Me.EEV2Actual.TabIndex = 10
        Me.EEV2Actual.Text = "0"
        Me.EEV2Actual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Interval = 1000
        '
        'frmEEV_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 118)
        Me.Controls.Add(Me.EEV2Actual)
        Me.Controls.Add(Me.EEV1Actual)
        Me.Controls.Add(Me.EEV2Position)
        Me.Controls.Add(Me.EEV1Position)
        Me.Controls.Add(Me.EEV2Test)
        Me.Controls.Add(Me.EEV1Test)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEEV_Test"
        Me.Text = "EEV Operation Test"
        CType(Me.EEV1Position, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2Position, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EEV1Test As System.Windows.Forms.CheckBox
    Friend WithEvents EEV2Test As System.Windows.Forms.CheckBox
    Friend WithEvents EEV1Position As System.Windows.Forms.NumericUpDown
    Friend WithEvents EEV2Position As System.Windows.Forms.NumericUpDown
    Friend WithEvents EEV1Actual As System.Windows.Forms.Label
    Friend WithEvents EEV2Actual As System.Windows.Forms.Label
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
End Class
