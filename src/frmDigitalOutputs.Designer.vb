<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigitalOutputs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigitalOutputs))
        Me.SOL1 = New System.Windows.Forms.CheckBox()
        Me.A_SOL1 = New System.Windows.Forms.CheckBox()
        Me.SOL2 = New System.Windows.Forms.CheckBox()
        Me.A_Stage2 = New System.Windows.Forms.CheckBox()
        Me.A_PHS2 = New System.Windows.Forms.CheckBox()
        Me.RV2 = New System.Windows.Forms.CheckBox()
        Me.RV1 = New System.Windows.Forms.CheckBox()
        Me.A_L2 = New System.Windows.Forms.CheckBox()
        Me.PHS2 = New System.Windows.Forms.CheckBox()
        Me.A_PHS1 = New System.Windows.Forms.CheckBox()
        Me.PHS1 = New System.Windows.Forms.CheckBox()
        Me.SH = New System.Windows.Forms.CheckBox()
        Me.A_SH = New System.Windows.Forms.CheckBox()
        Me.L5 = New System.Windows.Forms.CheckBox()
        Me.A_L5 = New System.Windows.Forms.CheckBox()
        Me.L4 = New System.Windows.Forms.CheckBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.L2 = New System.Windows.Forms.CheckBox()
        Me.A_L6 = New System.Windows.Forms.CheckBox()
        Me.L6 = New System.Windows.Forms.CheckBox()
        Me.A_L1 = New System.Windows.Forms.CheckBox()
        Me.L3 = New System.Windows.Forms.CheckBox()
        Me.L1 = New System.Windows.Forms.CheckBox()
        Me.A_SYSTEM_L = New System.Windows.Forms.CheckBox()
        Me.A_L4 = New System.Windows.Forms.CheckBox()
        Me.A_L3 = New System.Windows.Forms.CheckBox()
        Me.A_SOL2 = New System.Windows.Forms.CheckBox()
        Me.RightGroup = New System.Windows.Forms.GroupBox()
        Me.SYSTEM_L = New System.Windows.Forms.CheckBox()
        Me.BottomGroup = New System.Windows.Forms.GroupBox()
        Me.Stage1 = New System.Windows.Forms.CheckBox()
        Me.A_Stage1 = New System.Windows.Forms.CheckBox()
        Me.Stage2 = New System.Windows.Forms.CheckBox()
        Me.LeftUpperGroup = New System.Windows.Forms.GroupBox()
        Me.ICR = New System.Windows.Forms.CheckBox()
        Me.A_ICR = New System.Windows.Forms.CheckBox()
        Me.DO3 = New System.Windows.Forms.CheckBox()
        Me.A_DO3 = New System.Windows.Forms.CheckBox()
        Me.DO2 = New System.Windows.Forms.CheckBox()
        Me.A_DO2 = New System.Windows.Forms.CheckBox()
        Me.DO1 = New System.Windows.Forms.CheckBox()
        Me.A_DO1 = New System.Windows.Forms.CheckBox()
        Me.DO0 = New System.Windows.Forms.CheckBox()
        Me.A_DO0 = New System.Windows.Forms.CheckBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.L4_Tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.RightGroup.SuspendLayout()
        Me.BottomGroup.SuspendLayout()
        Me.LeftUpperGroup.SuspendLayout()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SOL1
        '
        Me.SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.SOL1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SOL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL1.Image = CType(resources.GetObject("SOL1.Image"), System.Drawing.Image)
        Me.SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SOL1.Location = New System.Drawing.Point(64, 138)
        Me.SOL1.Name = "SOL1"
        Me.SOL1.Size = New System.Drawing.Size(126, 26)
        Me.SOL1.TabIndex = 59
        Me.SOL1.Text = "SOL1"
        Me.SOL1.UseVisualStyleBackColor = True
        '
        'A_SOL1
        '
        Me.A_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SOL1.Checked = True
        Me.A_SOL1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SOL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_SOL1.Image = CType(resources.GetObject("A_SOL1.Image"), System.Drawing.Image)
        Me.A_SOL1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL1.Location = New System.Drawing.Point(6, 138)
        Me.A_SOL1.Name = "A_SOL1"
        Me.A_SOL1.Size = New System.Drawing.Size(54, 26)
        Me.A_SOL1.TabIndex = 60
        Me.A_SOL1.Text = "Auto"
        Me.A_SOL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL1.UseVisualStyleBackColor = True
        '
        'SOL2
        '
        Me.SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.SOL2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SOL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOL2.Image = CType(resources.GetObject("SOL2.Image"), System.Drawing.Image)
        Me.SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SOL2.Location = New System.Drawing.Point(64, 168)
        Me.SOL2.Name = "SOL2"
        Me.SOL2.Size = New System.Drawing.Size(126, 26)
        Me.SOL2.TabIndex = 61
        Me.SOL2.Text = "SOL2"
        Me.SOL2.UseVisualStyleBackColor = True
        '
        'A_Stage2
        '
        Me.A_Stage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Stage2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Stage2.Checked = True
        Me.A_Stage2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Stage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Stage2.Image = CType(resources.GetObject("A_Stage2.Image"), System.Drawing.Image)
        Me.A_Stage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Stage2.Location = New System.Drawing.Point(6, 48)
        Me.A_Stage2.Name = "A_Stage2"
        Me.A_Stage2.Size = New System.Drawing.Size(54, 26)
        Me.A_Stage2.TabIndex = 183
        Me.A_Stage2.Text = "Auto"
        Me.A_Stage2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Stage2.UseVisualStyleBackColor = True
        '
        'A_PHS2
        '
        Me.A_PHS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PHS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PHS2.Checked = True
        Me.A_PHS2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PHS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_PHS2.Image = CType(resources.GetObject("A_PHS2.Image"), System.Drawing.Image)
        Me.A_PHS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PHS2.Location = New System.Drawing.Point(6, 48)
        Me.A_PHS2.Name = "A_PHS2"
        Me.A_PHS2.Size = New System.Drawing.Size(54, 26)
        Me.A_PHS2.TabIndex = 187
        Me.A_PHS2.Text = "Auto"
        Me.A_PHS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PHS2.UseVisualStyleBackColor = True
        '
        'RV2
        '
        Me.RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV2.Image = CType(resources.GetObject("RV2.Image"), System.Drawing.Image)
        Me.RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RV2.Location = New System.Drawing.Point(64, 108)
        Me.RV2.Name = "RV2"
        Me.RV2.Size = New System.Drawing.Size(126, 26)
        Me.RV2.TabIndex = 45
        Me.RV2.Text = "RV2"
        Me.RV2.UseVisualStyleBackColor = True
        '
        'RV1
        '
        Me.RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RV1.Image = CType(resources.GetObject("RV1.Image"), System.Drawing.Image)
        Me.RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RV1.Location = New System.Drawing.Point(64, 78)
        Me.RV1.Name = "RV1"
        Me.RV1.Size = New System.Drawing.Size(126, 26)
        Me.RV1.TabIndex = 46
        Me.RV1.Text = "RV1"
        Me.RV1.UseVisualStyleBackColor = True
        '
        'A_L2
        '
        Me.A_L2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L2.Checked = True
        Me.A_L2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L2.Image = CType(resources.GetObject("A_L2.Image"), System.Drawing.Image)
        Me.A_L2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L2.Location = New System.Drawing.Point(6, 198)
        Me.A_L2.Name = "A_L2"
        Me.A_L2.Size = New System.Drawing.Size(54, 26)
        Me.A_L2.TabIndex = 195
        Me.A_L2.Text = "Auto"
        Me.A_L2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L2.UseVisualStyleBackColor = True
        '
        'PHS2
        '
        Me.PHS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.PHS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PHS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS2.ForeColor = System.Drawing.Color.Red
        Me.PHS2.Image = My.Resources.Resources.red_16
        Me.PHS2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PHS2.Location = New System.Drawing.Point(64, 48)
        Me.PHS2.Name = "PHS2"
        Me.PHS2.Size = New System.Drawing.Size(126, 26)
        Me.PHS2.TabIndex = 184
        Me.PHS2.Text = "PHS2"
        Me.PHS2.UseVisualStyleBackColor = True
        '
        'A_PHS1
        '
        Me.A_PHS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PHS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_PHS1.Checked = True
        Me.A_PHS1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_PHS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_PHS1.Image = CType(resources.GetObject("A_PHS1.Image"), System.Drawing.Image)
        Me.A_PHS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_PHS1.Location = New System.Drawing.Point(6, 18)
        Me.A_PHS1.Name = "A_PHS1"
        Me.A_PHS1.Size = New System.Drawing.Size(54, 26)
        Me.A_PHS1.TabIndex = 186
        Me.A_PHS1.Text = "Auto"
        Me.A_PHS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_PHS1.UseVisualStyleBackColor = True
        '
        'PHS1
        '
        Me.PHS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PHS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PHS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHS1.ForeColor = System.Drawing.Color.Red
        Me.PHS1.Image = My.Resources.Resources.red_16
        Me.PHS1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PHS1.Location = New System.Drawing.Point(64, 18)
        Me.PHS1.Name = "PHS1"
        Me.PHS1.Size = New System.Drawing.Size(126, 26)
        Me.PHS1.TabIndex = 185
        Me.PHS1.Text = "PHS1"
        Me.PHS1.UseVisualStyleBackColor = True
        '
        'SH
        '
        Me.SH.Appearance = System.Windows.Forms.Appearance.Button
        Me.SH.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH.Image = My.Resources.Resources.red_16
        Me.SH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SH.Location = New System.Drawing.Point(64, 348)
        Me.SH.Name = "SH"
        Me.SH.Size = New System.Drawing.Size(136, 26)
        Me.SH.TabIndex = 202
        Me.SH.Text = "SH"
        Me.SH.UseVisualStyleBackColor = True
        '
        'A_SH
        '
        Me.A_SH.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SH.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SH.Checked = True
        Me.A_SH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_SH.Image = CType(resources.GetObject("A_SH.Image"), System.Drawing.Image)
        Me.A_SH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SH.Location = New System.Drawing.Point(6, 348)
        Me.A_SH.Name = "A_SH"
        Me.A_SH.Size = New System.Drawing.Size(54, 26)
        Me.A_SH.TabIndex = 64
        Me.A_SH.Text = "Auto"
        Me.A_SH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SH.UseVisualStyleBackColor = True
        '
        'L5
        '
        Me.L5.Appearance = System.Windows.Forms.Appearance.Button
        Me.L5.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Image = CType(resources.GetObject("L5.Image"), System.Drawing.Image)
        Me.L5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L5.Location = New System.Drawing.Point(64, 288)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(136, 26)
        Me.L5.TabIndex = 188
        Me.L5.Text = "L5"
        Me.L5.UseVisualStyleBackColor = True
        '
        'A_L5
        '
        Me.A_L5.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L5.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L5.Checked = True
        Me.A_L5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L5.Image = CType(resources.GetObject("A_L5.Image"), System.Drawing.Image)
        Me.A_L5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L5.Location = New System.Drawing.Point(6, 288)
        Me.A_L5.Name = "A_L5"
        Me.A_L5.Size = New System.Drawing.Size(54, 26)
        Me.A_L5.TabIndex = 189
        Me.A_L5.Text = "Auto"
        Me.A_L5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L5.UseVisualStyleBackColor = True
        '
        'L4
        '
        Me.L4.Appearance = System.Windows.Forms.Appearance.Button
        Me.L4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Image = CType(resources.GetObject("L4.Image"), System.Drawing.Image)
        Me.L4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L4.Location = New System.Drawing.Point(64, 258)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(136, 26)
        Me.L4.TabIndex = 190
        Me.L4.Text = "L4"
        Me.L4_Tip.SetToolTip(Me.L4, "Pin OFF = Auxiliary ON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pin  ON = Auxiliary OFF")
        Me.L4.UseVisualStyleBackColor = True
        '
        'A_RV2
        '
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV2.Checked = True
        Me.A_RV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV2.Image = CType(resources.GetObject("A_RV2.Image"), System.Drawing.Image)
        Me.A_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV2.Location = New System.Drawing.Point(6, 108)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(54, 26)
        Me.A_RV2.TabIndex = 57
        Me.A_RV2.Text = "Auto"
        Me.A_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV2.UseVisualStyleBackColor = True
        '
        'A_RV1
        '
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV1.Checked = True
        Me.A_RV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV1.Image = CType(resources.GetObject("A_RV1.Image"), System.Drawing.Image)
        Me.A_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV1.Location = New System.Drawing.Point(6, 78)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(54, 26)
        Me.A_RV1.TabIndex = 56
        Me.A_RV1.Text = "Auto"
        Me.A_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV1.UseVisualStyleBackColor = True
        '
        'L2
        '
        Me.L2.Appearance = System.Windows.Forms.Appearance.Button
        Me.L2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Image = CType(resources.GetObject("L2.Image"), System.Drawing.Image)
        Me.L2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L2.Location = New System.Drawing.Point(64, 198)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(136, 26)
        Me.L2.TabIndex = 194
        Me.L2.Text = "L2"
        Me.L2.UseVisualStyleBackColor = True
        '
        'A_L6
        '
        Me.A_L6.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L6.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L6.Checked = True
        Me.A_L6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L6.Image = CType(resources.GetObject("A_L6.Image"), System.Drawing.Image)
        Me.A_L6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L6.Location = New System.Drawing.Point(6, 318)
        Me.A_L6.Name = "A_L6"
        Me.A_L6.Size = New System.Drawing.Size(54, 26)
        Me.A_L6.TabIndex = 199
        Me.A_L6.Text = "Auto"
        Me.A_L6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L6.UseVisualStyleBackColor = True
        '
        'L6
        '
        Me.L6.Appearance = System.Windows.Forms.Appearance.Button
        Me.L6.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Image = CType(resources.GetObject("L6.Image"), System.Drawing.Image)
        Me.L6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L6.Location = New System.Drawing.Point(64, 318)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(136, 26)
        Me.L6.TabIndex = 198
        Me.L6.Text = "L6"
        Me.L6.UseVisualStyleBackColor = True
        '
        'A_L1
        '
        Me.A_L1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L1.Checked = True
        Me.A_L1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L1.Image = CType(resources.GetObject("A_L1.Image"), System.Drawing.Image)
        Me.A_L1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L1.Location = New System.Drawing.Point(6, 168)
        Me.A_L1.Name = "A_L1"
        Me.A_L1.Size = New System.Drawing.Size(54, 26)
        Me.A_L1.TabIndex = 197
        Me.A_L1.Text = "Auto"
        Me.A_L1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L1.UseVisualStyleBackColor = True
        '
        'L3
        '
        Me.L3.Appearance = System.Windows.Forms.Appearance.Button
        Me.L3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Image = CType(resources.GetObject("L3.Image"), System.Drawing.Image)
        Me.L3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L3.Location = New System.Drawing.Point(64, 228)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(136, 26)
        Me.L3.TabIndex = 192
        Me.L3.Text = "L3"
        Me.L3.UseVisualStyleBackColor = True
        '
        'L1
        '
        Me.L1.Appearance = System.Windows.Forms.Appearance.Button
        Me.L1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Image = CType(resources.GetObject("L1.Image"), System.Drawing.Image)
        Me.L1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.L1.Location = New System.Drawing.Point(64, 168)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(136, 26)
        Me.L1.TabIndex = 196
        Me.L1.Text = "L1"
        Me.L1.UseVisualStyleBackColor = True
        '
        'A_SYSTEM_L
        '
        Me.A_SYSTEM_L.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SYSTEM_L.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SYSTEM_L.Checked = True
        Me.A_SYSTEM_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SYSTEM_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_SYSTEM_L.Image = CType(resources.GetObject("A_SYSTEM_L.Image"), System.Drawing.Image)
        Me.A_SYSTEM_L.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SYSTEM_L.Location = New System.Drawing.Point(6, 78)
        Me.A_SYSTEM_L.Name = "A_SYSTEM_L"
        Me.A_SYSTEM_L.Size = New System.Drawing.Size(54, 26)
        Me.A_SYSTEM_L.TabIndex = 201
        Me.A_SYSTEM_L.Text = "Auto"
        Me.A_SYSTEM_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SYSTEM_L.UseVisualStyleBackColor = True
        '
        'A_L4
        '
        Me.A_L4.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L4.Checked = True
        Me.A_L4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L4.Image = CType(resources.GetObject("A_L4.Image"), System.Drawing.Image)
        Me.A_L4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L4.Location = New System.Drawing.Point(6, 258)
        Me.A_L4.Name = "A_L4"
        Me.A_L4.Size = New System.Drawing.Size(54, 26)
        Me.A_L4.TabIndex = 191
        Me.A_L4.Text = "Auto"
        Me.A_L4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L4.UseVisualStyleBackColor = True
        '
        'A_L3
        '
        Me.A_L3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_L3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_L3.Checked = True
        Me.A_L3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_L3.Image = CType(resources.GetObject("A_L3.Image"), System.Drawing.Image)
        Me.A_L3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_L3.Location = New System.Drawing.Point(6, 228)
        Me.A_L3.Name = "A_L3"
        Me.A_L3.Size = New System.Drawing.Size(54, 26)
        Me.A_L3.TabIndex = 193
        Me.A_L3.Text = "Auto"
        Me.A_L3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_L3.UseVisualStyleBackColor = True
        '
        'A_SOL2
        '
        Me.A_SOL2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_SOL2.Checked = True
        Me.A_SOL2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_SOL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_SOL2.Image = CType(resources.GetObject("A_SOL2.Image"), System.Drawing.Image)
        Me.A_SOL2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_SOL2.Location = New System.Drawing.Point(6, 168)
        Me.A_SOL2.Name = "A_SOL2"
        Me.A_SOL2.Size = New System.Drawing.Size(54, 26)
        Me.A_SOL2.TabIndex = 62
        Me.A_SOL2.Text = "Auto"
        Me.A_SOL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_SOL2.UseVisualStyleBackColor = True
        '
        'RightGroup
        '
        Me.RightGroup.Controls.Add(Me.PHS2)
        Me.RightGroup.Controls.Add(Me.A_PHS1)
        Me.RightGroup.Controls.Add(Me.PHS1)
        Me.RightGroup.Controls.Add(Me.A_PHS2)
        Me.RightGroup.Controls.Add(Me.A_SYSTEM_L)
        Me.RightGroup.Controls.Add(Me.SYSTEM_L)
        Me.RightGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightGroup.Location = New System.Drawing.Point(218, 2)
        Me.RightGroup.Name = "RightGroup"
        Me.RightGroup.Size = New System.Drawing.Size(196, 113)
        Me.RightGroup.TabIndex = 213
        Me.RightGroup.TabStop = False
        Me.RightGroup.Text = "Right Side"
        '
        'SYSTEM_L
        '
        Me.SYSTEM_L.Appearance = System.Windows.Forms.Appearance.Button
        Me.SYSTEM_L.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SYSTEM_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SYSTEM_L.ForeColor = System.Drawing.Color.Red
        Me.SYSTEM_L.Image = My.Resources.Resources.red_16
        Me.SYSTEM_L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SYSTEM_L.Location = New System.Drawing.Point(64, 78)
        Me.SYSTEM_L.Name = "SYSTEM_L"
        Me.SYSTEM_L.Size = New System.Drawing.Size(126, 26)
        Me.SYSTEM_L.TabIndex = 200
        Me.SYSTEM_L.Text = "L (Lockout)"
        Me.SYSTEM_L.UseVisualStyleBackColor = True
        '
        'BottomGroup
        '
        Me.BottomGroup.Controls.Add(Me.A_RV2)
        Me.BottomGroup.Controls.Add(Me.A_RV1)
        Me.BottomGroup.Controls.Add(Me.RV2)
        Me.BottomGroup.Controls.Add(Me.RV1)
        Me.BottomGroup.Controls.Add(Me.SOL1)
        Me.BottomGroup.Controls.Add(Me.A_SOL1)
        Me.BottomGroup.Controls.Add(Me.SOL2)
        Me.BottomGroup.Controls.Add(Me.A_Stage2)
        Me.BottomGroup.Controls.Add(Me.A_SOL2)
        Me.BottomGroup.Controls.Add(Me.Stage1)
        Me.BottomGroup.Controls.Add(Me.A_Stage1)
        Me.BottomGroup.Controls.Add(Me.Stage2)
        Me.BottomGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomGroup.Location = New System.Drawing.Point(218, 180)
        Me.BottomGroup.Name = "BottomGroup"
        Me.BottomGroup.Size = New System.Drawing.Size(196, 203)
        Me.BottomGroup.TabIndex = 214
        Me.BottomGroup.TabStop = False
        Me.BottomGroup.Text = "Bottom"
        '
        'Stage1
        '
        Me.Stage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Stage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1.Image = CType(resources.GetObject("Stage1.Image"), System.Drawing.Image)
        Me.Stage1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage1.Location = New System.Drawing.Point(64, 18)
        Me.Stage1.Name = "Stage1"
        Me.Stage1.Size = New System.Drawing.Size(126, 26)
        Me.Stage1.TabIndex = 181
        Me.Stage1.Text = "STAGE1"
        Me.Stage1.UseVisualStyleBackColor = True
        '
        'A_Stage1
        '
        Me.A_Stage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_Stage1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_Stage1.Checked = True
        Me.A_Stage1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_Stage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Stage1.Image = CType(resources.GetObject("A_Stage1.Image"), System.Drawing.Image)
        Me.A_Stage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_Stage1.Location = New System.Drawing.Point(6, 18)
        Me.A_Stage1.Name = "A_Stage1"
        Me.A_Stage1.Size = New System.Drawing.Size(54, 26)
        Me.A_Stage1.TabIndex = 182
        Me.A_Stage1.Text = "Auto"
        Me.A_Stage1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_Stage1.UseVisualStyleBackColor = True
        '
        'Stage2
        '
        Me.Stage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Stage2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Stage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2.Image = CType(resources.GetObject("Stage2.Image"), System.Drawing.Image)
        Me.Stage2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stage2.Location = New System.Drawing.Point(64, 48)
        Me.Stage2.Name = "Stage2"
        Me.Stage2.Size = New System.Drawing.Size(126, 26)
        Me.Stage2.TabIndex = 180
        Me.Stage2.Text = "STAGE2"
        Me.Stage2.UseVisualStyleBackColor = True
        '
        'LeftUpperGroup
        '
        Me.LeftUpperGroup.Controls.Add(Me.A_L2)
        Me.LeftUpperGroup.Controls.Add(Me.ICR)
        Me.LeftUpperGroup.Controls.Add(Me.SH)
        Me.LeftUpperGroup.Controls.Add(Me.A_ICR)
        Me.LeftUpperGroup.Controls.Add(Me.A_SH)
        Me.LeftUpperGroup.Controls.Add(Me.L2)
        Me.LeftUpperGroup.Controls.Add(Me.DO3)
        Me.LeftUpperGroup.Controls.Add(Me.L5)
        Me.LeftUpperGroup.Controls.Add(Me.A_DO3)
        Me.LeftUpperGroup.Controls.Add(Me.A_L5)
        Me.LeftUpperGroup.Controls.Add(Me.DO2)
        Me.LeftUpperGroup.Controls.Add(Me.A_L6)
        Me.LeftUpperGroup.Controls.Add(Me.A_DO2)
        Me.LeftUpperGroup.Controls.Add(Me.L4)
        Me.LeftUpperGroup.Controls.Add(Me.DO1)
        Me.LeftUpperGroup.Controls.Add(Me.L6)
        Me.LeftUpperGroup.Controls.Add(Me.A_DO1)
        Me.LeftUpperGroup.Controls.Add(Me.A_L4)
        Me.LeftUpperGroup.Controls.Add(Me.DO0)
        Me.LeftUpperGroup.Controls.Add(Me.A_L1)
        Me.LeftUpperGroup.Controls.Add(Me.A_DO0)
        Me.LeftUpperGroup.Controls.Add(Me.L3)
        Me.LeftUpperGroup.Controls.Add(Me.L1)
        Me.LeftUpperGroup.Controls.Add(Me.A_L3)
        Me.LeftUpperGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftUpperGroup.Location = New System.Drawing.Point(6, 2)
        Me.LeftUpperGroup.Name = "LeftUpperGroup"
        Me.LeftUpperGroup.Size = New System.Drawing.Size(204, 381)
        Me.LeftUpperGroup.TabIndex = 212
        Me.LeftUpperGroup.TabStop = False
        Me.LeftUpperGroup.Text = "Left Side"
        '
        'ICR
        '
        Me.ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.ICR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ICR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICR.ForeColor = System.Drawing.Color.Green
        Me.ICR.Image = CType(resources.GetObject("ICR.Image"), System.Drawing.Image)
        Me.ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ICR.Location = New System.Drawing.Point(64, 18)
        Me.ICR.Name = "ICR"
        Me.ICR.Size = New System.Drawing.Size(136, 26)
        Me.ICR.TabIndex = 44
        Me.ICR.Text = "ICR"
        Me.ICR.UseVisualStyleBackColor = True
        '
        'A_ICR
        '
        Me.A_ICR.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ICR.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ICR.Checked = True
        Me.A_ICR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ICR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ICR.Image = CType(resources.GetObject("A_ICR.Image"), System.Drawing.Image)
        Me.A_ICR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ICR.Location = New System.Drawing.Point(6, 18)
        Me.A_ICR.Name = "A_ICR"
        Me.A_ICR.Size = New System.Drawing.Size(54, 26)
        Me.A_ICR.TabIndex = 55
        Me.A_ICR.Text = "Auto"
        Me.A_ICR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ICR.UseVisualStyleBackColor = True
        '
        'DO3
        '
        Me.DO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO3.Image = CType(resources.GetObject("DO3.Image"), System.Drawing.Image)
        Me.DO3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO3.Location = New System.Drawing.Point(64, 47)
        Me.DO3.Name = "DO3"
        Me.DO3.Size = New System.Drawing.Size(136, 26)
        Me.DO3.TabIndex = 43
        Me.DO3.Text = "DO_3"
        Me.DO3.UseVisualStyleBackColor = True
        '
        'A_DO3
        '
        Me.A_DO3.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DO3.Checked = True
        Me.A_DO3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DO3.Image = CType(resources.GetObject("A_DO3.Image"), System.Drawing.Image)
        Me.A_DO3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO3.Location = New System.Drawing.Point(6, 47)
        Me.A_DO3.Name = "A_DO3"
        Me.A_DO3.Size = New System.Drawing.Size(54, 26)
        Me.A_DO3.TabIndex = 54
        Me.A_DO3.Text = "Auto"
        Me.A_DO3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO3.UseVisualStyleBackColor = True
        '
        'DO2
        '
        Me.DO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO2.Image = CType(resources.GetObject("DO2.Image"), System.Drawing.Image)
        Me.DO2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO2.Location = New System.Drawing.Point(64, 78)
        Me.DO2.Name = "DO2"
        Me.DO2.Size = New System.Drawing.Size(136, 26)
        Me.DO2.TabIndex = 47
        Me.DO2.Text = "DO_2"
        Me.DO2.UseVisualStyleBackColor = True
        '
        'A_DO2
        '
        Me.A_DO2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DO2.Checked = True
        Me.A_DO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DO2.Image = CType(resources.GetObject("A_DO2.Image"), System.Drawing.Image)
        Me.A_DO2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO2.Location = New System.Drawing.Point(6, 78)
        Me.A_DO2.Name = "A_DO2"
        Me.A_DO2.Size = New System.Drawing.Size(54, 26)
        Me.A_DO2.TabIndex = 53
        Me.A_DO2.Text = "Auto"
        Me.A_DO2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO2.UseVisualStyleBackColor = True
        '
        'DO1
        '
        Me.DO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.DO1.Image = CType(resources.GetObject("DO1.Image"), System.Drawing.Image)
        Me.DO1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO1.Location = New System.Drawing.Point(64, 108)
        Me.DO1.Name = "DO1"
        Me.DO1.Size = New System.Drawing.Size(136, 26)
        Me.DO1.TabIndex = 48
        Me.DO1.Text = "DO_1"
        Me.DO1.UseVisualStyleBackColor = True
        '
        'A_DO1
        '
        Me.A_DO1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DO1.Checked = True
        Me.A_DO1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DO1.Image = CType(resources.GetObject("A_DO1.Image"), System.Drawing.Image)
        Me.A_DO1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO1.Location = New System.Drawing.Point(6, 108)
        Me.A_DO1.Name = "A_DO1"
        Me.A_DO1.Size = New System.Drawing.Size(54, 26)
        Me.A_DO1.TabIndex = 52
        Me.A_DO1.Text = "Auto"
        Me.A_DO1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO1.UseVisualStyleBackColor = True
        '
        'DO0
        '
        Me.DO0.Appearance = System.Windows.Forms.Appearance.Button
        Me.DO0.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DO0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO0.ForeColor = System.Drawing.Color.Goldenrod
        Me.DO0.Image = CType(resources.GetObject("DO0.Image"), System.Drawing.Image)
        Me.DO0.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DO0.Location = New System.Drawing.Point(64, 138)
        Me.DO0.Name = "DO0"
        Me.DO0.Size = New System.Drawing.Size(136, 26)
        Me.DO0.TabIndex = 49
        Me.DO0.Text = "DO_0"
        Me.DO0.UseVisualStyleBackColor = True
        '
        'A_DO0
        '
        Me.A_DO0.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_DO0.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_DO0.Checked = True
        Me.A_DO0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_DO0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_DO0.Image = CType(resources.GetObject("A_DO0.Image"), System.Drawing.Image)
        Me.A_DO0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_DO0.Location = New System.Drawing.Point(6, 138)
        Me.A_DO0.Name = "A_DO0"
        Me.A_DO0.Size = New System.Drawing.Size(54, 26)
        Me.A_DO0.TabIndex = 51
        Me.A_DO0.Text = "Auto"
        Me.A_DO0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_DO0.UseVisualStyleBackColor = True
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(216, 130)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(16, 16)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 211
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(226, 130)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(16, 16)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 210
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(226, 130)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(16, 16)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 208
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(238, 130)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(16, 16)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 209
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(248, 130)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 207
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(260, 130)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(16, 16)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 206
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'L4_Tip
        '
        Me.L4_Tip.AutomaticDelay = 1000
        Me.L4_Tip.IsBalloon = True
        '
        'frmDigitalOutputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 389)
        Me.Controls.Add(Me.RightGroup)
        Me.Controls.Add(Me.BottomGroup)
        Me.Controls.Add(Me.LeftUpperGroup)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmDigitalOutputs"
        Me.Text = "Digital Outputs"
        Me.RightGroup.ResumeLayout(False)
        Me.BottomGroup.ResumeLayout(False)
        Me.LeftUpperGroup.ResumeLayout(False)
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SOL1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_SOL1 As System.Windows.Forms.CheckBox
    Friend WithEvents SOL2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_Stage2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_PHS2 As System.Windows.Forms.CheckBox
    Friend WithEvents RV2 As System.Windows.Forms.CheckBox
    Friend WithEvents RV1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_L2 As System.Windows.Forms.CheckBox
    Friend WithEvents PHS2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_PHS1 As System.Windows.Forms.CheckBox
    Friend WithEvents PHS1 As System.Windows.Forms.CheckBox
    Friend WithEvents SH As System.Windows.Forms.CheckBox
    Friend WithEvents A_SH As System.Windows.Forms.CheckBox
    Friend WithEvents L5 As System.Windows.Forms.CheckBox
    Friend WithEvents A_L5 As System.Windows.Forms.CheckBox
    Friend WithEvents L4 As System.Windows.Forms.CheckBox
    Friend WithEvents A_RV2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_RV1 As System.Windows.Forms.CheckBox
    Friend WithEvents L2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_L6 As System.Windows.Forms.CheckBox
    Friend WithEvents L6 As System.Windows.Forms.CheckBox
    Friend WithEvents A_L1 As System.Windows.Forms.CheckBox
    Friend WithEvents L3 As System.Windows.Forms.CheckBox
    Friend WithEvents L1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_SYSTEM_L As System.Windows.Forms.CheckBox
    Friend WithEvents A_L4 As System.Windows.Forms.CheckBox
    Friend WithEvents A_L3 As System.Windows.Forms.CheckBox
    Friend WithEvents A_SOL2 As System.Windows.Forms.CheckBox
    Friend WithEvents RightGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SYSTEM_L As System.Windows.Forms.CheckBox
    Friend WithEvents BottomGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Stage1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_Stage1 As System.Windows.Forms.CheckBox
    Friend WithEvents Stage2 As System.Windows.Forms.CheckBox
    Friend WithEvents LeftUpperGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ICR As System.Windows.Forms.CheckBox
    Friend WithEvents A_ICR As System.Windows.Forms.CheckBox
    Friend WithEvents DO3 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DO3 As System.Windows.Forms.CheckBox
    Friend WithEvents DO2 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DO2 As System.Windows.Forms.CheckBox
    Friend WithEvents DO1 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DO1 As System.Windows.Forms.CheckBox
    Friend WithEvents DO0 As System.Windows.Forms.CheckBox
    Friend WithEvents A_DO0 As System.Windows.Forms.CheckBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents L4_Tip As System.Windows.Forms.ToolTip
End Class
