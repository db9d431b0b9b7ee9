<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetStage2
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
        Me.components = New System.ComponentModel.Container
        Me.Label50 = New System.Windows.Forms.Label
        Me.Stage2TimedOn = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Stage2Timer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Stage2TimedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(9, 63)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(95, 15)
        Me.Label50.TabIndex = 282
        Me.Label50.Text = "Forced ON in:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stage2TimedOn
        '
        Me.Stage2TimedOn.BackColor = System.Drawing.Color.White
        Me.Stage2TimedOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2TimedOn.Location = New System.Drawing.Point(109, 30)
        Me.Stage2TimedOn.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.Stage2TimedOn.Name = "Stage2TimedOn"
        Me.Stage2TimedOn.Size = New System.Drawing.Size(65, 22)
        Me.Stage2TimedOn.TabIndex = 380
        Me.Stage2TimedOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 21)
        Me.Label19.TabIndex = 381
        Me.Label19.Text = "Delay Value"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Stage2Timer
        '
        Me.Stage2Timer.BackColor = System.Drawing.Color.White
        Me.Stage2Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Timer.ForeColor = System.Drawing.Color.Black
        Me.Stage2Timer.Location = New System.Drawing.Point(109, 60)
        Me.Stage2Timer.Name = "Stage2Timer"
        Me.Stage2Timer.Size = New System.Drawing.Size(65, 22)
        Me.Stage2Timer.TabIndex = 382
        Me.Stage2Timer.Text = "0:00"
        Me.Stage2Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(177, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 21)
        Me.Label1.TabIndex = 383
        Me.Label1.Text = "mins"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(108, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 21)
        Me.Label2.TabIndex = 386
        Me.Label2.Text = "Stage 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'frmSetStage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 90)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Stage2Timer)
        Me.Controls.Add(Me.Stage2TimedOn)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label50)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetStage2"
        Me.Text = "Set Stage 2 Delay"
        CType(Me.Stage2TimedOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Stage2TimedOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Stage2Timer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
End Class
