<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStageStats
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.ResetStage1Button = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Compressor1Starts = New System.Windows.Forms.Label()
        Me.Compressor1RunHours = New System.Windows.Forms.Label()
        Me.Compressor1StartsHR = New System.Windows.Forms.Label()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.ResetStage2Button = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Compressor2Starts = New System.Windows.Forms.Label()
        Me.Compressor2RunHours = New System.Windows.Forms.Label()
        Me.Compressor2StartsHR = New System.Windows.Forms.Label()
        Me.Stage1Group.SuspendLayout()
        Me.Stage2Group.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-408, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = "Airflow Reduction"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage1Group
        '
        Me.Stage1Group.Controls.Add(Me.ResetStage1Button)
        Me.Stage1Group.Controls.Add(Me.Label47)
        Me.Stage1Group.Controls.Add(Me.Label50)
        Me.Stage1Group.Controls.Add(Me.Label46)
        Me.Stage1Group.Controls.Add(Me.Compressor1Starts)
        Me.Stage1Group.Controls.Add(Me.Compressor1RunHours)
        Me.Stage1Group.Controls.Add(Me.Compressor1StartsHR)
        Me.Stage1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1Group.Location = New System.Drawing.Point(6, 6)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(208, 92)
        Me.Stage1Group.TabIndex = 291
        Me.Stage1Group.TabStop = False
        Me.Stage1Group.Text = "Stage 1"
        '
        'ResetStage1Button
        '
        Me.ResetStage1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetStage1Button.ForeColor = System.Drawing.Color.Red
        Me.ResetStage1Button.Location = New System.Drawing.Point(10, 63)
        Me.ResetStage1Button.Name = "ResetStage1Button"
        Me.ResetStage1Button.Size = New System.Drawing.Size(186, 21)
        Me.ResetStage1Button.TabIndex = 388
        Me.ResetStage1Button.Text = "RESET STAGE 1 STATS"
        Me.ResetStage1Button.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(16, 11)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 26)
        Me.Label47.TabIndex = 279
        Me.Label47.Text = "Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Starts"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(75, 11)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 26)
        Me.Label50.TabIndex = 282
        Me.Label50.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run Hours"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(142, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 26)
        Me.Label46.TabIndex = 283
        Me.Label46.Text = "Average " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Starts/Hr"
        '
        'Compressor1Starts
        '
        Me.Compressor1Starts.BackColor = System.Drawing.Color.White
        Me.Compressor1Starts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor1Starts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor1Starts.ForeColor = System.Drawing.Color.Black
        Me.Compressor1Starts.Location = New System.Drawing.Point(10, 37)
        Me.Compressor1Starts.Name = "Compressor1Starts"
        Me.Compressor1Starts.Size = New System.Drawing.Size(55, 20)
        Me.Compressor1Starts.TabIndex = 385
        Me.Compressor1Starts.Text = "0"
        Me.Compressor1Starts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Compressor1RunHours
        '
        Me.Compressor1RunHours.BackColor = System.Drawing.Color.White
        Me.Compressor1RunHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor1RunHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor1RunHours.ForeColor = System.Drawing.Color.Black
        Me.Compressor1RunHours.Location = New System.Drawing.Point(76, 37)
        Me.Compressor1RunHours.Name = "Compressor1RunHours"
        Me.Compressor1RunHours.Size = New System.Drawing.Size(55, 20)
        Me.Compressor1RunHours.TabIndex = 386
        Me.Compressor1RunHours.Text = "0"
        Me.Compressor1RunHours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Compressor1StartsHR
        '
        Me.Compressor1StartsHR.BackColor = System.Drawing.Color.White
        Me.Compressor1StartsHR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor1StartsHR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor1StartsHR.ForeColor = System.Drawing.Color.Black
        Me.Compressor1StartsHR.Location = New System.Drawing.Point(141, 37)
        Me.Compressor1StartsHR.Name = "Compressor1StartsHR"
        Me.Compressor1StartsHR.Size = New System.Drawing.Size(55, 20)
        Me.Compressor1StartsHR.TabIndex = 387
        Me.Compressor1StartsHR.Text = "0"
        Me.Compressor1StartsHR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage2Group
        '
        Me.Stage2Group.Controls.Add(Me.ResetStage2Button)
        Me.Stage2Group.Controls.Add(Me.Label15)
        Me.Stage2Group.Controls.Add(Me.Label22)
        Me.Stage2Group.Controls.Add(Me.Label45)
        Me.Stage2Group.Controls.Add(Me.Compressor2Starts)
        Me.Stage2Group.Controls.Add(Me.Compressor2RunHours)
        Me.Stage2Group.Controls.Add(Me.Compressor2StartsHR)
        Me.Stage2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2Group.Location = New System.Drawing.Point(6, 106)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(208, 92)
        Me.Stage2Group.TabIndex = 293
        Me.Stage2Group.TabStop = False
        Me.Stage2Group.Text = "Stage 2"
        '
        'ResetStage2Button
        '
        Me.ResetStage2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetStage2Button.ForeColor = System.Drawing.Color.Red
        Me.ResetStage2Button.Location = New System.Drawing.Point(10, 63)
        Me.ResetStage2Button.Name = "ResetStage2Button"
        Me.ResetStage2Button.Size = New System.Drawing.Size(186, 21)
        Me.ResetStage2Button.TabIndex = 392
        Me.ResetStage2Button.Text = "RESET STAGE 2 STATS"
        Me.ResetStage2Button.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 26)
        Me.Label15.TabIndex = 279
        Me.Label15.Text = "Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Starts"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(75, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 26)
        Me.Label22.TabIndex = 282
        Me.Label22.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Run Hours"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(142, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 26)
        Me.Label45.TabIndex = 283
        Me.Label45.Text = "Average " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Starts/Hr"
        '
        'Compressor2Starts
        '
        Me.Compressor2Starts.BackColor = System.Drawing.Color.White
        Me.Compressor2Starts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor2Starts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor2Starts.ForeColor = System.Drawing.Color.Black
        Me.Compressor2Starts.Location = New System.Drawing.Point(10, 38)
        Me.Compressor2Starts.Name = "Compressor2Starts"
        Me.Compressor2Starts.Size = New System.Drawing.Size(55, 20)
        Me.Compressor2Starts.TabIndex = 389
        Me.Compressor2Starts.Text = "0"
        Me.Compressor2Starts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Compressor2RunHours
        '
        Me.Compressor2RunHours.BackColor = System.Drawing.Color.White
        Me.Compressor2RunHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor2RunHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor2RunHours.ForeColor = System.Drawing.Color.Black
        Me.Compressor2RunHours.Location = New System.Drawing.Point(76, 38)
        Me.Compressor2RunHours.Name = "Compressor2RunHours"
        Me.Compressor2RunHours.Size = New System.Drawing.Size(55, 20)
        Me.Compressor2RunHours.TabIndex = 390
        Me.Compressor2RunHours.Text = "0"
        Me.Compressor2RunHours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Compressor2StartsHR
        '
        Me.Compressor2StartsHR.BackColor = System.Drawing.Color.White
        Me.Compressor2StartsHR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Compressor2StartsHR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor2StartsHR.ForeColor = System.Drawing.Color.Black
        Me.Compressor2StartsHR.Location = New System.Drawing.Point(141, 38)
        Me.Compressor2StartsHR.Name = "Compressor2StartsHR"
        Me.Compressor2StartsHR.Size = New System.Drawing.Size(55, 20)
        Me.Compressor2StartsHR.TabIndex = 391
        Me.Compressor2StartsHR.Text = "0"
        Me.Compressor2StartsHR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmStageStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(220, 203)
        Me.Controls.Add(Me.Stage2Group)
        Me.Controls.Add(Me.Stage1Group)
        Me.Controls.Add(Me.Label12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmStageStats"
        Me.Text = "Stage Statistics"
        Me.Stage1Group.ResumeLayout(False)
        Me.Stage1Group.PerformLayout()
        Me.Stage2Group.ResumeLayout(False)
        Me.Stage2Group.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label

    Friend WithEvents Stage1Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Compressor1Starts As System.Windows.Forms.Label
    Friend WithEvents Compressor1RunHours As System.Windows.Forms.Label
    Friend WithEvents Compressor1StartsHR As System.Windows.Forms.Label
    Friend WithEvents Stage2Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Compressor2Starts As System.Windows.Forms.Label
    Friend WithEvents Compressor2RunHours As System.Windows.Forms.Label
    Friend WithEvents Compressor2StartsHR As System.Windows.Forms.Label
    Friend WithEvents ResetStage1Button As System.Windows.Forms.Button
    Friend WithEvents ResetStage2Button As System.Windows.Forms.Button
End Class
