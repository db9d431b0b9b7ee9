<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetICRSampling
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetICRSampling))
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.SamplingONTime = New System.Windows.Forms.ComboBox
        Me.SamplingOffTime = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ICROverrideButton = New System.Windows.Forms.Button
        Me.A_ICR = New System.Windows.Forms.CheckBox
        Me.ICR = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GrnOff16 = New System.Windows.Forms.PictureBox
        Me.GrnOn16 = New System.Windows.Forms.PictureBox
        Me.RedOff16 = New System.Windows.Forms.PictureBox
        Me.BlueOff16 = New System.Windows.Forms.PictureBox
        Me.BlueOn16 = New System.Windows.Forms.PictureBox
        Me.RedOn16 = New System.Windows.Forms.PictureBox
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-366, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = "Airflow Reduction"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(8, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 15)
        Me.Label47.TabIndex = 279
        Me.Label47.Text = "Sampling ON Time"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(4, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(134, 15)
        Me.Label50.TabIndex = 282
        Me.Label50.Text = "Sampling OFF Time"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SamplingONTime
        '
        Me.SamplingONTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SamplingONTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingONTime.FormattingEnabled = True
        Me.SamplingONTime.Items.AddRange(New Object() {"1", "1.5", "2", "2.5", "3", "3.5", "4"})
        Me.SamplingONTime.Location = New System.Drawing.Point(143, 8)
        Me.SamplingONTime.MaxDropDownItems = 25
        Me.SamplingONTime.Name = "SamplingONTime"
        Me.SamplingONTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SamplingONTime.Size = New System.Drawing.Size(70, 21)
        Me.SamplingONTime.TabIndex = 388
        '
        'SamplingOffTime
        '
        Me.SamplingOffTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SamplingOffTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SamplingOffTime.FormattingEnabled = True
        Me.SamplingOffTime.Items.AddRange(New Object() {"  5 Mins.", "  6 Mins.", "  7 Mins.", "  8 Mins.", "  9 Mins.", "10 Mins.", "12 Mins.", "15 Mins.", "20 Mins.", "30 Mins.", "45 Mins.", "60 Mins.", "3 Hours", "6 Hours", "1 Day", "2 Days", "1 Week"})
        Me.SamplingOffTime.Location = New System.Drawing.Point(143, 35)
        Me.SamplingOffTime.MaxDropDownItems = 25
        Me.SamplingOffTime.Name = "SamplingOffTime"
        Me.SamplingOffTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SamplingOffTime.Size = New System.Drawing.Size(70, 21)
        Me.SamplingOffTime.TabIndex = 389
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(217, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 15)
        Me.Label1.TabIndex = 390
        Me.Label1.Text = "Mins."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ICROverrideButton
        '
        Me.ICROverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICROverrideButton.ForeColor = System.Drawing.Color.Red
        Me.ICROverrideButton.Location = New System.Drawing.Point(9, 62)
        Me.ICROverrideButton.Name = "ICROverrideButton"
        Me.ICROverrideButton.Size = New System.Drawing.Size(246, 23)
        Me.ICROverrideButton.TabIndex = 392
        Me.ICROverrideButton.Text = "TIMER OVERRIDE"
        Me.ICROverrideButton.UseVisualStyleBackColor = True
        '
        'A_ICR
        '
        Me.A_ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ICR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ICR.Checked = True
        Me.A_ICR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ICR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ICR.Image = CType(resources.GetObject("A_ICR.Image"), System.Drawing.Image)
        Me.A_ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ICR.Location = New System.Drawing.Point(110, 93)
        Me.A_ICR.Name = "A_ICR"
        Me.A_ICR.Size = New System.Drawing.Size(54, 26)
        Me.A_ICR.TabIndex = 394
        Me.A_ICR.Text = "Auto"
        Me.A_ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ICR.UseVisualStyleBackColor = True
        '
        'ICR
        '
        Me.ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.ICR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ICR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICR.ForeColor = System.Drawing.Color.Green
        Me.ICR.Image = CType(resources.GetObject("ICR.Image"), System.Drawing.Image)
        Me.ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ICR.Location = New System.Drawing.Point(170, 93)
        Me.ICR.Name = "ICR"
        Me.ICR.Size = New System.Drawing.Size(80, 26)
        Me.ICR.TabIndex = 393
        Me.ICR.Text = "ICR"
        Me.ICR.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 15)
        Me.Label3.TabIndex = 395
        Me.Label3.Text = "Manual Mode"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(24, 91)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(16, 16)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 402
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(22, 91)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(16, 16)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 401
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(24, 91)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(16, 16)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 400
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(22, 91)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 397
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(24, 91)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 398
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = Global.ALLETO.My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(24, 91)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(16, 16)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 399
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'frmSetICRSampling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 126)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.A_ICR)
        Me.Controls.Add(Me.ICR)
        Me.Controls.Add(Me.ICROverrideButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SamplingOffTime)
        Me.Controls.Add(Me.SamplingONTime)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetICRSampling"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Set ICR Sampling"
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents SamplingONTime As System.Windows.Forms.ComboBox
    Friend WithEvents SamplingOffTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ICROverrideButton As System.Windows.Forms.Button
    Friend WithEvents A_ICR As System.Windows.Forms.CheckBox
    Friend WithEvents ICR As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
End Class
