<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetAirAUX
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
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.AUX1TimedOn = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.AUX1Timer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.AUX2Timer = New System.Windows.Forms.Label
        Me.AUX2TimedOn = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OverrideButton = New System.Windows.Forms.Button
        Me.Override2Button = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.AUX1TimedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AUX2TimedOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-338, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = "Airflow Reduction"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'AUX1TimedOn
        '
        Me.AUX1TimedOn.BackColor = System.Drawing.Color.White
        Me.AUX1TimedOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUX1TimedOn.Location = New System.Drawing.Point(109, 30)
        Me.AUX1TimedOn.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.AUX1TimedOn.Name = "AUX1TimedOn"
        Me.AUX1TimedOn.Size = New System.Drawing.Size(65, 22)
        Me.AUX1TimedOn.TabIndex = 380
        Me.AUX1TimedOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(15, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 21)
        Me.Label19.TabIndex = 381
        Me.Label19.Text = "Delay Value"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AUX1Timer
        '
        Me.AUX1Timer.BackColor = System.Drawing.Color.White
        Me.AUX1Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AUX1Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUX1Timer.ForeColor = System.Drawing.Color.Black
        Me.AUX1Timer.Location = New System.Drawing.Point(109, 60)
        Me.AUX1Timer.Name = "AUX1Timer"
        Me.AUX1Timer.Size = New System.Drawing.Size(65, 22)
        Me.AUX1Timer.TabIndex = 382
        Me.AUX1Timer.Text = "0:00"
        Me.AUX1Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(247, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 21)
        Me.Label1.TabIndex = 383
        Me.Label1.Text = "mins"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AUX2Timer
        '
        Me.AUX2Timer.BackColor = System.Drawing.Color.White
        Me.AUX2Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AUX2Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUX2Timer.ForeColor = System.Drawing.Color.Black
        Me.AUX2Timer.Location = New System.Drawing.Point(180, 61)
        Me.AUX2Timer.Name = "AUX2Timer"
        Me.AUX2Timer.Size = New System.Drawing.Size(65, 22)
        Me.AUX2Timer.TabIndex = 385
        Me.AUX2Timer.Text = "0:00"
        Me.AUX2Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AUX2TimedOn
        '
        Me.AUX2TimedOn.BackColor = System.Drawing.Color.White
        Me.AUX2TimedOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUX2TimedOn.Location = New System.Drawing.Point(180, 31)
        Me.AUX2TimedOn.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.AUX2TimedOn.Name = "AUX2TimedOn"
        Me.AUX2TimedOn.Size = New System.Drawing.Size(65, 22)
        Me.AUX2TimedOn.TabIndex = 384
        Me.AUX2TimedOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(108, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 21)
        Me.Label2.TabIndex = 386
        Me.Label2.Text = "AUX1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(178, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 21)
        Me.Label3.TabIndex = 387
        Me.Label3.Text = "AUX2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'OverrideButton
        '
        Me.OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverrideButton.ForeColor = System.Drawing.Color.Red
        Me.OverrideButton.Location = New System.Drawing.Point(109, 91)
        Me.OverrideButton.Name = "OverrideButton"
        Me.OverrideButton.Size = New System.Drawing.Size(65, 23)
        Me.OverrideButton.TabIndex = 388
        Me.OverrideButton.Text = "AUX1"
        Me.OverrideButton.UseVisualStyleBackColor = True
        '
        'Override2Button
        '
        Me.Override2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override2Button.ForeColor = System.Drawing.Color.Red
        Me.Override2Button.Location = New System.Drawing.Point(180, 91)
        Me.Override2Button.Name = "Override2Button"
        Me.Override2Button.Size = New System.Drawing.Size(65, 23)
        Me.Override2Button.TabIndex = 389
        Me.Override2Button.Text = "AUX2"
        Me.Override2Button.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(4, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 15)
        Me.Label4.TabIndex = 390
        Me.Label4.Text = "Timer Override"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSetAirAUX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 119)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Override2Button)
        Me.Controls.Add(Me.OverrideButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AUX2Timer)
        Me.Controls.Add(Me.AUX2TimedOn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AUX1Timer)
        Me.Controls.Add(Me.AUX1TimedOn)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetAirAUX"
        Me.Text = "Set Air Auxiliary"
        CType(Me.AUX1TimedOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AUX2TimedOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents AUX1TimedOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents AUX1Timer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AUX2Timer As System.Windows.Forms.Label
    Friend WithEvents AUX2TimedOn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents OverrideButton As System.Windows.Forms.Button
    Friend WithEvents Override2Button As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
