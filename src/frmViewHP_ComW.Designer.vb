<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewHP_ComW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewHP_ComW))
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.O_OUTLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.O_INLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.I_INLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.I_OUTLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.UnitsLabel100 = New System.Windows.Forms.Label()
        Me.WhiteOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.S1_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.S2_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.UnitsLabel10 = New System.Windows.Forms.Label()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.SystemModeHeatLabel = New System.Windows.Forms.Label()
        Me.LEDSystemMode = New System.Windows.Forms.PictureBox()
        Me.SystemModeCoolLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LedStage2 = New System.Windows.Forms.PictureBox()
        Me.Stage2CompressorImage = New System.Windows.Forms.PictureBox()
        Me.LedStage1 = New System.Windows.Forms.PictureBox()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SH1_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel13 = New System.Windows.Forms.Label()
        Me.CurrentPosition1 = New System.Windows.Forms.Label()
        Me.HPS1 = New System.Windows.Forms.Label()
        Me.AI_0 = New System.Windows.Forms.Label()
        Me.LPS1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel101 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SH2_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel12 = New System.Windows.Forms.Label()
        Me.CurrentPosition2 = New System.Windows.Forms.Label()
        Me.HPS2 = New System.Windows.Forms.Label()
        Me.AI_1 = New System.Windows.Forms.Label()
        Me.LPS2 = New System.Windows.Forms.Label()
        Me.I_IN = New System.Windows.Forms.Label()
        Me.COMW_H_Picture = New System.Windows.Forms.PictureBox()
        Me.O_IN = New System.Windows.Forms.Label()
        Me.O_OUT = New System.Windows.Forms.Label()
        Me.O_DELTA = New System.Windows.Forms.Label()
        Me.I_OUT = New System.Windows.Forms.Label()
        Me.I_DELTA = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.COMW_HAC_Picture = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDSystemMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage2CompressorImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1Group.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2Group.SuspendLayout()
        CType(Me.COMW_H_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMW_HAC_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.Location = New System.Drawing.Point(75, 521)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel6.TabIndex = 275
        Me.UnitsLabel6.Text = "°F"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(35, 500)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 16)
        Me.Label15.TabIndex = 274
        Me.Label15.Text = "Delta"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel3.Location = New System.Drawing.Point(73, 151)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel3.TabIndex = 272
        Me.UnitsLabel3.Text = "°F"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(37, 134)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 16)
        Me.Label11.TabIndex = 271
        Me.Label11.Text = "Delta"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'O_OUTLabel
        '
        Me.O_OUTLabel.AutoSize = True
        Me.O_OUTLabel.BackColor = System.Drawing.Color.Transparent
        Me.O_OUTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUTLabel.ForeColor = System.Drawing.Color.Blue
        Me.O_OUTLabel.Location = New System.Drawing.Point(11, 207)
        Me.O_OUTLabel.Name = "O_OUTLabel"
        Me.O_OUTLabel.Size = New System.Drawing.Size(99, 16)
        Me.O_OUTLabel.TabIndex = 269
        Me.O_OUTLabel.Text = "Outdoor OUT"
        Me.O_OUTLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel2.Location = New System.Drawing.Point(75, 224)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel2.TabIndex = 268
        Me.UnitsLabel2.Text = "°F"
        Me.UnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'O_INLabel
        '
        Me.O_INLabel.AutoSize = True
        Me.O_INLabel.BackColor = System.Drawing.Color.Transparent
        Me.O_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_INLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.O_INLabel.Location = New System.Drawing.Point(18, 68)
        Me.O_INLabel.Name = "O_INLabel"
        Me.O_INLabel.Size = New System.Drawing.Size(82, 16)
        Me.O_INLabel.TabIndex = 266
        Me.O_INLabel.Text = "Outdoor IN"
        Me.O_INLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.UnitsLabel1.Location = New System.Drawing.Point(75, 85)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel1.TabIndex = 265
        Me.UnitsLabel1.Text = "°F"
        Me.UnitsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'I_INLabel
        '
        Me.I_INLabel.AutoSize = True
        Me.I_INLabel.BackColor = System.Drawing.Color.Transparent
        Me.I_INLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_INLabel.ForeColor = System.Drawing.Color.LightCoral
        Me.I_INLabel.Location = New System.Drawing.Point(25, 570)
        Me.I_INLabel.Name = "I_INLabel"
        Me.I_INLabel.Size = New System.Drawing.Size(71, 16)
        Me.I_INLabel.TabIndex = 263
        Me.I_INLabel.Text = "Indoor IN"
        Me.I_INLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel5.Location = New System.Drawing.Point(75, 458)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel5.TabIndex = 262
        Me.UnitsLabel5.Text = "°F"
        Me.UnitsLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'I_OUTLabel
        '
        Me.I_OUTLabel.AutoSize = True
        Me.I_OUTLabel.BackColor = System.Drawing.Color.Transparent
        Me.I_OUTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUTLabel.ForeColor = System.Drawing.Color.Red
        Me.I_OUTLabel.Location = New System.Drawing.Point(14, 441)
        Me.I_OUTLabel.Name = "I_OUTLabel"
        Me.I_OUTLabel.Size = New System.Drawing.Size(88, 16)
        Me.I_OUTLabel.TabIndex = 260
        Me.I_OUTLabel.Text = "Indoor OUT"
        Me.I_OUTLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.LightCoral
        Me.UnitsLabel4.Location = New System.Drawing.Point(75, 589)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel4.TabIndex = 259
        Me.UnitsLabel4.Text = "°F"
        Me.UnitsLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(101, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 16)
        Me.Label22.TabIndex = 277
        Me.Label22.Text = "A"
        '
        'UnitsLabel100
        '
        Me.UnitsLabel100.AutoSize = True
        Me.UnitsLabel100.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.UnitsLabel100.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UnitsLabel100.Location = New System.Drawing.Point(101, 46)
        Me.UnitsLabel100.Name = "UnitsLabel100"
        Me.UnitsLabel100.Size = New System.Drawing.Size(18, 16)
        Me.UnitsLabel100.TabIndex = 278
        Me.UnitsLabel100.Text = "A"
        '
        'WhiteOff16
        '
        Me.WhiteOff16.Image = CType(resources.GetObject("WhiteOff16.Image"), System.Drawing.Image)
        Me.WhiteOff16.Location = New System.Drawing.Point(33, 12)
        Me.WhiteOff16.Name = "WhiteOff16"
        Me.WhiteOff16.Size = New System.Drawing.Size(18, 18)
        Me.WhiteOff16.TabIndex = 297
        Me.WhiteOff16.TabStop = False
        Me.WhiteOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(36, 26)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.TabIndex = 285
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(33, 19)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(20, 22)
        Me.BlueOff16.TabIndex = 283
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(33, 19)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.TabIndex = 295
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(35, 19)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.TabIndex = 296
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(33, 19)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.TabIndex = 286
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'GrnOn24
        '
        Me.GrnOn24.BackColor = System.Drawing.SystemColors.Control
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOn24.Location = New System.Drawing.Point(19, 12)
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOn24.TabIndex = 288
        Me.GrnOn24.TabStop = False
        Me.GrnOn24.Visible = False
        '
        'YelOff24
        '
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff24.Location = New System.Drawing.Point(19, 10)
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Size = New System.Drawing.Size(25, 25)
        Me.YelOff24.TabIndex = 294
        Me.YelOff24.TabStop = False
        Me.YelOff24.Visible = False
        '
        'BlueOff24
        '
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOff24.Location = New System.Drawing.Point(19, 12)
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOff24.TabIndex = 291
        Me.BlueOff24.TabStop = False
        Me.BlueOff24.Visible = False
        '
        'RedOff24
        '
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(20, 12)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.TabIndex = 290
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        '
        'GrnOff24
        '
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOff24.Location = New System.Drawing.Point(20, 9)
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOff24.TabIndex = 287
        Me.GrnOff24.TabStop = False
        Me.GrnOff24.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(33, 19)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.TabIndex = 284
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'YelOn24
        '
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn24.Location = New System.Drawing.Point(19, 10)
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Size = New System.Drawing.Size(25, 25)
        Me.YelOn24.TabIndex = 293
        Me.YelOn24.TabStop = False
        Me.YelOn24.Visible = False
        '
        'BlueOn24
        '
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOn24.Location = New System.Drawing.Point(20, 12)
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOn24.TabIndex = 289
        Me.BlueOn24.TabStop = False
        Me.BlueOn24.Visible = False
        '
        'RedOn24
        '
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(19, 9)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.TabIndex = 292
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        '
        'S1_OnAlarm_Label
        '
        Me.S1_OnAlarm_Label.BackColor = System.Drawing.Color.Transparent
        Me.S1_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S1_OnAlarm_Label.Location = New System.Drawing.Point(48, 23)
        Me.S1_OnAlarm_Label.Name = "S1_OnAlarm_Label"
        Me.S1_OnAlarm_Label.Size = New System.Drawing.Size(64, 16)
        Me.S1_OnAlarm_Label.TabIndex = 299
        Me.S1_OnAlarm_Label.Text = "ON"
        Me.S1_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'S2_OnAlarm_Label
        '
        Me.S2_OnAlarm_Label.BackColor = System.Drawing.Color.Transparent
        Me.S2_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2_OnAlarm_Label.Location = New System.Drawing.Point(48, 23)
        Me.S2_OnAlarm_Label.Name = "S2_OnAlarm_Label"
        Me.S2_OnAlarm_Label.Size = New System.Drawing.Size(64, 16)
        Me.S2_OnAlarm_Label.TabIndex = 301
        Me.S2_OnAlarm_Label.Text = "ON"
        Me.S2_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitsLabel9
        '
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel9.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel9.Location = New System.Drawing.Point(101, 66)
        Me.UnitsLabel9.Name = "UnitsLabel9"
        Me.UnitsLabel9.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel9.TabIndex = 303
        Me.UnitsLabel9.Text = "PSIG"
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel7.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel7.Location = New System.Drawing.Point(101, 66)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel7.TabIndex = 305
        Me.UnitsLabel7.Text = "PSIG"
        '
        'UnitsLabel10
        '
        Me.UnitsLabel10.AutoSize = True
        Me.UnitsLabel10.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel10.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel10.Location = New System.Drawing.Point(101, 86)
        Me.UnitsLabel10.Name = "UnitsLabel10"
        Me.UnitsLabel10.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel10.TabIndex = 307
        Me.UnitsLabel10.Text = "PSIG"
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel8.ForeColor = System.Drawing.Color.Red
        Me.UnitsLabel8.Location = New System.Drawing.Point(101, 86)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel8.TabIndex = 309
        Me.UnitsLabel8.Text = "PSIG"
        '
        'SystemModeHeatLabel
        '
        Me.SystemModeHeatLabel.AutoSize = True
        Me.SystemModeHeatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeHeatLabel.ForeColor = System.Drawing.Color.Red
        Me.SystemModeHeatLabel.Location = New System.Drawing.Point(194, 26)
        Me.SystemModeHeatLabel.Name = "SystemModeHeatLabel"
        Me.SystemModeHeatLabel.Size = New System.Drawing.Size(158, 16)
        Me.SystemModeHeatLabel.TabIndex = 311
        Me.SystemModeHeatLabel.Text = "HYDRONIC HEATING"
        '
        'LEDSystemMode
        '
        Me.LEDSystemMode.Image = My.Resources.Resources.red_24_on
        Me.LEDSystemMode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDSystemMode.Location = New System.Drawing.Point(405, 57)
        Me.LEDSystemMode.Name = "LEDSystemMode"
        Me.LEDSystemMode.Size = New System.Drawing.Size(25, 25)
        Me.LEDSystemMode.TabIndex = 312
        Me.LEDSystemMode.TabStop = False
        Me.LEDSystemMode.Visible = False
        '
        'SystemModeCoolLabel
        '
        Me.SystemModeCoolLabel.AutoSize = True
        Me.SystemModeCoolLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeCoolLabel.ForeColor = System.Drawing.Color.Blue
        Me.SystemModeCoolLabel.Location = New System.Drawing.Point(194, 26)
        Me.SystemModeCoolLabel.Name = "SystemModeCoolLabel"
        Me.SystemModeCoolLabel.Size = New System.Drawing.Size(157, 16)
        Me.SystemModeCoolLabel.TabIndex = 313
        Me.SystemModeCoolLabel.Text = "HYDRONIC COOLING"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(215, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 16)
        Me.Label1.TabIndex = 314
        Me.Label1.Text = "SYSTEM MODE"
        '
        'LedStage2
        '
        Me.LedStage2.Image = CType(resources.GetObject("LedStage2.Image"), System.Drawing.Image)
        Me.LedStage2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage2.Location = New System.Drawing.Point(17, 17)
        Me.LedStage2.Name = "LedStage2"
        Me.LedStage2.Size = New System.Drawing.Size(25, 25)
        Me.LedStage2.TabIndex = 316
        Me.LedStage2.TabStop = False
        '
        'Stage2CompressorImage
        '
        Me.Stage2CompressorImage.Image = CType(resources.GetObject("Stage2CompressorImage.Image"), System.Drawing.Image)
        Me.Stage2CompressorImage.Location = New System.Drawing.Point(608, 251)
        Me.Stage2CompressorImage.Name = "Stage2CompressorImage"
        Me.Stage2CompressorImage.Size = New System.Drawing.Size(75, 94)
        Me.Stage2CompressorImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Stage2CompressorImage.TabIndex = 319
        Me.Stage2CompressorImage.TabStop = False
        '
        'LedStage1
        '
        Me.LedStage1.BackColor = System.Drawing.Color.Transparent
        Me.LedStage1.Image = CType(resources.GetObject("LedStage1.Image"), System.Drawing.Image)
        Me.LedStage1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage1.Location = New System.Drawing.Point(17, 17)
        Me.LedStage1.Name = "LedStage1"
        Me.LedStage1.Size = New System.Drawing.Size(25, 25)
        Me.LedStage1.TabIndex = 324
        Me.LedStage1.TabStop = False
        '
        'Stage1Group
        '
        Me.Stage1Group.BackColor = System.Drawing.Color.Transparent
        Me.Stage1Group.Controls.Add(Me.Label16)
        Me.Stage1Group.Controls.Add(Me.Label17)
        Me.Stage1Group.Controls.Add(Me.Label18)
        Me.Stage1Group.Controls.Add(Me.Label19)
        Me.Stage1Group.Controls.Add(Me.Label20)
        Me.Stage1Group.Controls.Add(Me.SH1_Value)
        Me.Stage1Group.Controls.Add(Me.UnitsLabel13)
        Me.Stage1Group.Controls.Add(Me.LedStage1)
        Me.Stage1Group.Controls.Add(Me.Label22)
        Me.Stage1Group.Controls.Add(Me.CurrentPosition1)
        Me.Stage1Group.Controls.Add(Me.UnitsLabel8)
        Me.Stage1Group.Controls.Add(Me.HPS1)
        Me.Stage1Group.Controls.Add(Me.AI_0)
        Me.Stage1Group.Controls.Add(Me.LPS1)
        Me.Stage1Group.Controls.Add(Me.S1_OnAlarm_Label)
        Me.Stage1Group.Controls.Add(Me.Label3)
        Me.Stage1Group.Controls.Add(Me.UnitsLabel7)
        Me.Stage1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1Group.Location = New System.Drawing.Point(417, 429)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(150, 152)
        Me.Stage1Group.TabIndex = 326
        Me.Stage1Group.TabStop = False
        Me.Stage1Group.Text = "STAGE1"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(4, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.TabIndex = 357
        Me.Label16.Text = "CD"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Purple
        Me.Label17.Location = New System.Drawing.Point(4, 126)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 356
        Me.Label17.Text = "EEV"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(4, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 355
        Me.Label18.Text = "LP"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(4, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 354
        Me.Label19.Text = "HP"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label20.Location = New System.Drawing.Point(4, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 353
        Me.Label20.Text = "SH"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH1_Value
        '
        Me.SH1_Value.BackColor = System.Drawing.Color.Transparent
        Me.SH1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH1_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH1_Value.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SH1_Value.Location = New System.Drawing.Point(46, 106)
        Me.SH1_Value.Name = "SH1_Value"
        ' The ten stage value labels are 20 high (were 16): Mono draws no text in a 3D-bordered label lower than one line.
        Me.SH1_Value.Size = New System.Drawing.Size(50, 20)
        Me.SH1_Value.TabIndex = 351
        Me.SH1_Value.Text = "0.0"
        Me.SH1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel13
        '
        Me.UnitsLabel13.AutoSize = True
        Me.UnitsLabel13.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UnitsLabel13.Location = New System.Drawing.Point(101, 106)
        Me.UnitsLabel13.Name = "UnitsLabel13"
        Me.UnitsLabel13.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel13.TabIndex = 350
        Me.UnitsLabel13.Text = "°F"
        '
        'CurrentPosition1
        '
        Me.CurrentPosition1.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition1.ForeColor = System.Drawing.Color.Purple
        Me.CurrentPosition1.Location = New System.Drawing.Point(46, 126)
        Me.CurrentPosition1.Name = "CurrentPosition1"
        Me.CurrentPosition1.Size = New System.Drawing.Size(50, 20)
        Me.CurrentPosition1.TabIndex = 346
        Me.CurrentPosition1.Text = "0.0"
        Me.CurrentPosition1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.Transparent
        Me.HPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1.ForeColor = System.Drawing.Color.Red
        Me.HPS1.Location = New System.Drawing.Point(46, 86)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(50, 20)
        Me.HPS1.TabIndex = 347
        Me.HPS1.Text = "0.0"
        Me.HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_0
        '
        Me.AI_0.BackColor = System.Drawing.Color.Transparent
        Me.AI_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_0.ForeColor = System.Drawing.Color.Green
        Me.AI_0.Location = New System.Drawing.Point(46, 46)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(50, 20)
        Me.AI_0.TabIndex = 349
        Me.AI_0.Text = "0.0"
        Me.AI_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.Transparent
        Me.LPS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1.ForeColor = System.Drawing.Color.Blue
        Me.LPS1.Location = New System.Drawing.Point(46, 66)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(50, 20)
        Me.LPS1.TabIndex = 348
        Me.LPS1.Text = "0.0"
        Me.LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Purple
        Me.Label3.Location = New System.Drawing.Point(101, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 16)
        Me.Label3.TabIndex = 328
        Me.Label3.Text = "%"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(608, 373)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(75, 94)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 331
        Me.PictureBox2.TabStop = False
        '
        'UnitsLabel101
        '
        Me.UnitsLabel101.AutoSize = True
        Me.UnitsLabel101.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel101.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel101.Location = New System.Drawing.Point(101, 126)
        Me.UnitsLabel101.Name = "UnitsLabel101"
        Me.UnitsLabel101.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel101.TabIndex = 330
        Me.UnitsLabel101.Text = "%"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(592, 173)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(383, 364)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 320
        Me.PictureBox1.TabStop = False
        '
        'Stage2Group
        '
        Me.Stage2Group.BackColor = System.Drawing.Color.Transparent
        Me.Stage2Group.Controls.Add(Me.Label14)
        Me.Stage2Group.Controls.Add(Me.Label13)
        Me.Stage2Group.Controls.Add(Me.Label12)
        Me.Stage2Group.Controls.Add(Me.Label9)
        Me.Stage2Group.Controls.Add(Me.Label7)
        Me.Stage2Group.Controls.Add(Me.SH2_Value)
        Me.Stage2Group.Controls.Add(Me.UnitsLabel12)
        Me.Stage2Group.Controls.Add(Me.LedStage2)
        Me.Stage2Group.Controls.Add(Me.UnitsLabel10)
        Me.Stage2Group.Controls.Add(Me.UnitsLabel9)
        Me.Stage2Group.Controls.Add(Me.S2_OnAlarm_Label)
        Me.Stage2Group.Controls.Add(Me.UnitsLabel100)
        Me.Stage2Group.Controls.Add(Me.CurrentPosition2)
        Me.Stage2Group.Controls.Add(Me.UnitsLabel101)
        Me.Stage2Group.Controls.Add(Me.HPS2)
        Me.Stage2Group.Controls.Add(Me.AI_1)
        Me.Stage2Group.Controls.Add(Me.LPS2)
        Me.Stage2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2Group.Location = New System.Drawing.Point(417, 85)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(150, 152)
        Me.Stage2Group.TabIndex = 332
        Me.Stage2Group.TabStop = False
        Me.Stage2Group.Text = "STAGE 2"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(4, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 352
        Me.Label14.Text = "CD"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Purple
        Me.Label13.Location = New System.Drawing.Point(4, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 351
        Me.Label13.Text = "EEV"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(4, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 350
        Me.Label12.Text = "LP"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(4, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 349
        Me.Label9.Text = "HP"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label7.Location = New System.Drawing.Point(4, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 348
        Me.Label7.Text = "SH"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH2_Value
        '
        Me.SH2_Value.BackColor = System.Drawing.Color.Transparent
        Me.SH2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH2_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH2_Value.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SH2_Value.Location = New System.Drawing.Point(46, 106)
        Me.SH2_Value.Name = "SH2_Value"
        Me.SH2_Value.Size = New System.Drawing.Size(50, 20)
        Me.SH2_Value.TabIndex = 347
        Me.SH2_Value.Text = "0.0"
        Me.SH2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel12
        '
        Me.UnitsLabel12.AutoSize = True
        Me.UnitsLabel12.BackColor = System.Drawing.Color.Transparent
        Me.UnitsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UnitsLabel12.Location = New System.Drawing.Point(101, 106)
        Me.UnitsLabel12.Name = "UnitsLabel12"
        Me.UnitsLabel12.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel12.TabIndex = 346
        Me.UnitsLabel12.Text = "°F"
        '
        'CurrentPosition2
        '
        Me.CurrentPosition2.BackColor = System.Drawing.Color.Transparent
        Me.CurrentPosition2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition2.ForeColor = System.Drawing.Color.Purple
        Me.CurrentPosition2.Location = New System.Drawing.Point(46, 126)
        Me.CurrentPosition2.Name = "CurrentPosition2"
        Me.CurrentPosition2.Size = New System.Drawing.Size(50, 20)
        Me.CurrentPosition2.TabIndex = 345
        Me.CurrentPosition2.Text = "0.0"
        Me.CurrentPosition2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.Transparent
        Me.HPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2.ForeColor = System.Drawing.Color.Red
        Me.HPS2.Location = New System.Drawing.Point(46, 86)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(50, 20)
        Me.HPS2.TabIndex = 344
        Me.HPS2.Text = "0.0"
        Me.HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_1
        '
        Me.AI_1.BackColor = System.Drawing.Color.Transparent
        Me.AI_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_1.ForeColor = System.Drawing.Color.Green
        Me.AI_1.Location = New System.Drawing.Point(46, 46)
        Me.AI_1.Name = "AI_1"
        Me.AI_1.Size = New System.Drawing.Size(50, 20)
        Me.AI_1.TabIndex = 342
        Me.AI_1.Text = "0.0"
        Me.AI_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.Transparent
        Me.LPS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2.ForeColor = System.Drawing.Color.Blue
        Me.LPS2.Location = New System.Drawing.Point(46, 66)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(50, 20)
        Me.LPS2.TabIndex = 343
        Me.LPS2.Text = "0.0"
        Me.LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_IN
        '
        Me.I_IN.BackColor = System.Drawing.Color.Transparent
        Me.I_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_IN.ForeColor = System.Drawing.Color.LightCoral
        Me.I_IN.Location = New System.Drawing.Point(25, 589)
        Me.I_IN.Name = "I_IN"
        Me.I_IN.Size = New System.Drawing.Size(44, 16)
        Me.I_IN.TabIndex = 335
        Me.I_IN.Text = "104.5"
        Me.I_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'COMW_H_Picture
        '
        Me.COMW_H_Picture.BackgroundImage = CType(resources.GetObject("COMW_H_Picture.BackgroundImage"), System.Drawing.Image)
        Me.COMW_H_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.COMW_H_Picture.Location = New System.Drawing.Point(75, 50)
        Me.COMW_H_Picture.Name = "COMW_H_Picture"
        Me.COMW_H_Picture.Size = New System.Drawing.Size(396, 634)
        Me.COMW_H_Picture.TabIndex = 336
        Me.COMW_H_Picture.TabStop = False
        '
        'O_IN
        '
        Me.O_IN.BackColor = System.Drawing.Color.Transparent
        Me.O_IN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_IN.ForeColor = System.Drawing.Color.RoyalBlue
        Me.O_IN.Location = New System.Drawing.Point(25, 85)
        Me.O_IN.Name = "O_IN"
        Me.O_IN.Size = New System.Drawing.Size(44, 16)
        Me.O_IN.TabIndex = 337
        Me.O_IN.Text = "104.5"
        Me.O_IN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_OUT
        '
        Me.O_OUT.BackColor = System.Drawing.Color.Transparent
        Me.O_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_OUT.ForeColor = System.Drawing.Color.Blue
        Me.O_OUT.Location = New System.Drawing.Point(25, 224)
        Me.O_OUT.Name = "O_OUT"
        Me.O_OUT.Size = New System.Drawing.Size(44, 16)
        Me.O_OUT.TabIndex = 338
        Me.O_OUT.Text = "104.5"
        Me.O_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'O_DELTA
        '
        Me.O_DELTA.BackColor = System.Drawing.Color.Transparent
        Me.O_DELTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.O_DELTA.ForeColor = System.Drawing.Color.Black
        Me.O_DELTA.Location = New System.Drawing.Point(25, 151)
        Me.O_DELTA.Name = "O_DELTA"
        Me.O_DELTA.Size = New System.Drawing.Size(44, 16)
        Me.O_DELTA.TabIndex = 339
        Me.O_DELTA.Text = "104.5"
        Me.O_DELTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_OUT
        '
        Me.I_OUT.BackColor = System.Drawing.Color.Transparent
        Me.I_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_OUT.ForeColor = System.Drawing.Color.Red
        Me.I_OUT.Location = New System.Drawing.Point(25, 458)
        Me.I_OUT.Name = "I_OUT"
        Me.I_OUT.Size = New System.Drawing.Size(44, 16)
        Me.I_OUT.TabIndex = 340
        Me.I_OUT.Text = "104.5"
        Me.I_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I_DELTA
        '
        Me.I_DELTA.BackColor = System.Drawing.Color.Transparent
        Me.I_DELTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I_DELTA.Location = New System.Drawing.Point(25, 521)
        Me.I_DELTA.Name = "I_DELTA"
        Me.I_DELTA.Size = New System.Drawing.Size(44, 16)
        Me.I_DELTA.TabIndex = 341
        Me.I_DELTA.Text = "104.5"
        Me.I_DELTA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(612, 354)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 16)
        Me.Label5.TabIndex = 351
        Me.Label5.Text = "STAGE 1"
        '
        'COMW_HAC_Picture
        '
        Me.COMW_HAC_Picture.BackgroundImage = CType(resources.GetObject("COMW_HAC_Picture.BackgroundImage"), System.Drawing.Image)
        Me.COMW_HAC_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.COMW_HAC_Picture.Location = New System.Drawing.Point(75, 50)
        Me.COMW_HAC_Picture.Name = "COMW_HAC_Picture"
        Me.COMW_HAC_Picture.Size = New System.Drawing.Size(396, 634)
        Me.COMW_HAC_Picture.TabIndex = 354
        Me.COMW_HAC_Picture.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(73, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(121, 47)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 355
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(352, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(121, 47)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 356
        Me.PictureBox4.TabStop = False
        '
        'frmViewHP_ComW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 690)
        Me.Controls.Add(Me.Stage2CompressorImage)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.I_DELTA)
        Me.Controls.Add(Me.I_OUT)
        Me.Controls.Add(Me.O_DELTA)
        Me.Controls.Add(Me.O_OUT)
        Me.Controls.Add(Me.O_IN)
        Me.Controls.Add(Me.I_IN)
        Me.Controls.Add(Me.Stage2Group)
        Me.Controls.Add(Me.Stage1Group)
        Me.Controls.Add(Me.LEDSystemMode)
        Me.Controls.Add(Me.WhiteOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.GrnOn24)
        Me.Controls.Add(Me.YelOff24)
        Me.Controls.Add(Me.BlueOff24)
        Me.Controls.Add(Me.RedOff24)
        Me.Controls.Add(Me.GrnOff24)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.YelOn24)
        Me.Controls.Add(Me.BlueOn24)
        Me.Controls.Add(Me.RedOn24)
        Me.Controls.Add(Me.UnitsLabel6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.UnitsLabel3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.O_OUTLabel)
        Me.Controls.Add(Me.UnitsLabel2)
        Me.Controls.Add(Me.O_INLabel)
        Me.Controls.Add(Me.UnitsLabel1)
        Me.Controls.Add(Me.I_INLabel)
        Me.Controls.Add(Me.UnitsLabel5)
        Me.Controls.Add(Me.I_OUTLabel)
        Me.Controls.Add(Me.UnitsLabel4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SystemModeHeatLabel)
        Me.Controls.Add(Me.SystemModeCoolLabel)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.COMW_H_Picture)
        Me.Controls.Add(Me.COMW_HAC_Picture)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewHP_ComW"
        Me.Text = "Commercial W Operation"
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDSystemMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage2CompressorImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1Group.ResumeLayout(False)
        Me.Stage1Group.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2Group.ResumeLayout(False)
        Me.Stage2Group.PerformLayout()
        CType(Me.COMW_H_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMW_HAC_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UnitsLabel6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents O_OUTLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents O_INLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents I_INLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
    Friend WithEvents I_OUTLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel100 As System.Windows.Forms.Label
    Friend WithEvents WhiteOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents S1_OnAlarm_Label As System.Windows.Forms.Label
    Friend WithEvents S2_OnAlarm_Label As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel9 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel7 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel10 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel8 As System.Windows.Forms.Label
    Friend WithEvents SystemModeHeatLabel As System.Windows.Forms.Label
    Friend WithEvents LEDSystemMode As System.Windows.Forms.PictureBox
    Friend WithEvents SystemModeCoolLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LedStage2 As System.Windows.Forms.PictureBox
    Friend WithEvents Stage2CompressorImage As System.Windows.Forms.PictureBox
    Friend WithEvents LedStage1 As System.Windows.Forms.PictureBox
    Friend WithEvents Stage1Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel101 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Stage2Group As System.Windows.Forms.GroupBox
    Friend WithEvents I_IN As System.Windows.Forms.Label
    Friend WithEvents COMW_H_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents O_IN As System.Windows.Forms.Label
    Friend WithEvents O_OUT As System.Windows.Forms.Label
    Friend WithEvents O_DELTA As System.Windows.Forms.Label
    Friend WithEvents I_OUT As System.Windows.Forms.Label
    Friend WithEvents I_DELTA As System.Windows.Forms.Label
    Friend WithEvents AI_1 As System.Windows.Forms.Label
    Friend WithEvents LPS2 As System.Windows.Forms.Label
    Friend WithEvents HPS2 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition2 As System.Windows.Forms.Label
    Friend WithEvents CurrentPosition1 As System.Windows.Forms.Label
    Friend WithEvents HPS1 As System.Windows.Forms.Label
    Friend WithEvents LPS1 As System.Windows.Forms.Label
    Friend WithEvents AI_0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents COMW_HAC_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents SH2_Value As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SH1_Value As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
