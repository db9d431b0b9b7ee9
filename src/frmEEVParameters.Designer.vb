Partial Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BlueOn = New System.Windows.Forms.PictureBox()
        Me.BlueOff = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EEV1_Reference = New System.Windows.Forms.TextBox()
        Me.EEV1_PositionPCT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EEV1PositionGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1_Difference = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.EEV1_DifferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV1_Position = New System.Windows.Forms.TextBox()
        Me.EEV1_ReferencePCT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EEV1_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EEV1_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EEV1_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EEV1_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EEV1_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EEV1_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EEV1_P = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EEV1_I = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EEV1_D = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EEV1TimingGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1MovementGroup = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.EEV2TimingGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_D = New System.Windows.Forms.NumericUpDown()
        Me.EEV2_P = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.EEV2_I = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.EEV2_PositionPCT = New System.Windows.Forms.TextBox()
        Me.EEV2_Reference = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.EEV2_ReferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV2PositionGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_Difference = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.EEV2_DifferencePCT = New System.Windows.Forms.TextBox()
        Me.EEV2_Position = New System.Windows.Forms.TextBox()
        Me.EEV1Group = New System.Windows.Forms.GroupBox()
        Me.EEV1TempGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1_SH_Derror = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EEV1_SHerror = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SH1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VaporLine1Temp = New System.Windows.Forms.TextBox()
        Me.EEV2Group = New System.Windows.Forms.GroupBox()
        Me.EEV2TempGroup = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.EEV2_SH_Derror = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.EEV2_SHerror = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.SH2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VaporLine2Temp = New System.Windows.Forms.TextBox()
        Me.EEV2MovementGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2_Pexp_pos = New System.Windows.Forms.NumericUpDown()
        Me.EEV2_D_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.EEV2_P_pos = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.EEV2_P_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.EEV2_Pexp_neg = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.EEV2_D_neg = New System.Windows.Forms.NumericUpDown()
        Me.StartDelaysGroup = New System.Windows.Forms.GroupBox()
        Me.SH_Setpoint_Cool = New System.Windows.Forms.NumericUpDown()
        Me.SH_Setpoint_Heat = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.EEVShutdownPosition = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.EEVMinPosition = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CoolingLabel = New System.Windows.Forms.Label()
        Me.HeatingLabel = New System.Windows.Forms.Label()
        Me.EEVS2BoostCool = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.EEVS2BoostHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.EEVStartPosCool = New System.Windows.Forms.NumericUpDown()
        Me.CompDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.EEVStartDelayCool = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.EEVStartPosHeat = New System.Windows.Forms.NumericUpDown()
        Me.CompDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.EEVStartDelayHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.chkShowHide = New System.Windows.Forms.CheckBox()
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1PositionGroup.SuspendLayout()
        CType(Me.EEV1_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1TimingGroup.SuspendLayout()
        Me.EEV1MovementGroup.SuspendLayout()
        Me.EEV2TimingGroup.SuspendLayout()
        CType(Me.EEV2_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_I, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV2PositionGroup.SuspendLayout()
        Me.EEV1Group.SuspendLayout()
        Me.EEV1TempGroup.SuspendLayout()
        Me.EEV2Group.SuspendLayout()
        Me.EEV2TempGroup.SuspendLayout()
        Me.EEV2MovementGroup.SuspendLayout()
        CType(Me.EEV2_Pexp_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_D_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_P_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_Pexp_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2_D_neg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartDelaysGroup.SuspendLayout()
        CType(Me.SH_Setpoint_Cool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SH_Setpoint_Heat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVShutdownPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVMinPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVS2BoostCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVS2BoostHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartPosCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartDelayCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartPosHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEVStartDelayHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BlueOn
        '
        Me.BlueOn.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn.Location = New System.Drawing.Point(11, 33)
        Me.BlueOn.Name = "BlueOn"
        Me.BlueOn.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn.TabIndex = 104
        Me.BlueOn.TabStop = False
        Me.BlueOn.Visible = False
        '
        'BlueOff
        '
        Me.BlueOff.Image = My.Resources.Resources.blue_16
        Me.BlueOff.Location = New System.Drawing.Point(11, 33)
        Me.BlueOff.Name = "BlueOff"
        Me.BlueOff.Size = New System.Drawing.Size(20, 22)
        Me.BlueOff.TabIndex = 103
        Me.BlueOff.TabStop = False
        Me.BlueOff.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "Reference"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(202, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 15)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "%"
        '
        'EEV1_Reference
        '
        Me.EEV1_Reference.AcceptsReturn = True
        Me.EEV1_Reference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Reference.Location = New System.Drawing.Point(100, 15)
        Me.EEV1_Reference.Name = "EEV1_Reference"
        Me.EEV1_Reference.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Reference.TabIndex = 3
        Me.EEV1_Reference.Text = "99.9"
        Me.EEV1_Reference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_PositionPCT
        '
        Me.EEV1_PositionPCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_PositionPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_PositionPCT.Location = New System.Drawing.Point(152, 40)
        Me.EEV1_PositionPCT.Name = "EEV1_PositionPCT"
        Me.EEV1_PositionPCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_PositionPCT.TabIndex = 4
        Me.EEV1_PositionPCT.Text = "99.9"
        Me.EEV1_PositionPCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(202, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 15)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "%"
        '
        'EEV1PositionGroup
        '
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Difference)
        Me.EEV1PositionGroup.Controls.Add(Me.Label51)
        Me.EEV1PositionGroup.Controls.Add(Me.Label52)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_DifferencePCT)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Position)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_ReferencePCT)
        Me.EEV1PositionGroup.Controls.Add(Me.Label7)
        Me.EEV1PositionGroup.Controls.Add(Me.Label6)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_Reference)
        Me.EEV1PositionGroup.Controls.Add(Me.EEV1_PositionPCT)
        Me.EEV1PositionGroup.Controls.Add(Me.Label5)
        Me.EEV1PositionGroup.Controls.Add(Me.Label4)
        Me.EEV1PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1PositionGroup.Location = New System.Drawing.Point(10, 153)
        Me.EEV1PositionGroup.Name = "EEV1PositionGroup"
        Me.EEV1PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.EEV1PositionGroup.TabIndex = 119
        Me.EEV1PositionGroup.TabStop = False
        Me.EEV1PositionGroup.Text = "Valve Position"
        '
        'EEV1_Difference
        '
        Me.EEV1_Difference.AcceptsReturn = True
        Me.EEV1_Difference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Difference.Location = New System.Drawing.Point(100, 65)
        Me.EEV1_Difference.Name = "EEV1_Difference"
        Me.EEV1_Difference.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Difference.TabIndex = 125
        Me.EEV1_Difference.Text = "99.9"
        Me.EEV1_Difference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(33, 68)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 15)
        Me.Label51.TabIndex = 124
        Me.Label51.Text = "Difference"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(202, 69)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(18, 15)
        Me.Label52.TabIndex = 123
        Me.Label52.Text = "%"
        '
        'EEV1_DifferencePCT
        '
        Me.EEV1_DifferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_DifferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_DifferencePCT.Location = New System.Drawing.Point(152, 65)
        Me.EEV1_DifferencePCT.Name = "EEV1_DifferencePCT"
        Me.EEV1_DifferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_DifferencePCT.TabIndex = 122
        Me.EEV1_DifferencePCT.Text = "99.9"
        Me.EEV1_DifferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_Position
        '
        Me.EEV1_Position.AcceptsReturn = True
        Me.EEV1_Position.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Position.Location = New System.Drawing.Point(100, 40)
        Me.EEV1_Position.Name = "EEV1_Position"
        Me.EEV1_Position.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_Position.TabIndex = 121
        Me.EEV1_Position.Text = "99.9"
        Me.EEV1_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1_ReferencePCT
        '
        Me.EEV1_ReferencePCT.AcceptsReturn = True
        Me.EEV1_ReferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_ReferencePCT.Location = New System.Drawing.Point(152, 15)
        Me.EEV1_ReferencePCT.Name = "EEV1_ReferencePCT"
        Me.EEV1_ReferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_ReferencePCT.TabIndex = 120
        Me.EEV1_ReferencePCT.Text = "99.9"
        Me.EEV1_ReferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(49, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 15)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Current"
        '
        'EEV1_D_pos
        '
        Me.EEV1_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.EEV1_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.EEV1_D_pos.Name = "EEV1_D_pos"
        Me.EEV1_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D_pos.TabIndex = 124
        Me.EEV1_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 15)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "Pexp_pos"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Pexp_pos
        '
        Me.EEV1_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV1_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.EEV1_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV1_Pexp_pos.Name = "EEV1_Pexp_pos"
        Me.EEV1_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_Pexp_pos.TabIndex = 126
        Me.EEV1_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(24, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "P_pos"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P_pos
        '
        Me.EEV1_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV1_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.EEV1_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV1_P_pos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EEV1_P_pos.Name = "EEV1_P_pos"
        Me.EEV1_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P_pos.TabIndex = 128
        Me.EEV1_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(22, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 15)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "D_neg"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_D_neg
        '
        Me.EEV1_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.EEV1_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.EEV1_D_neg.Name = "EEV1_D_neg"
        Me.EEV1_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D_neg.TabIndex = 134
        Me.EEV1_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 15)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "Pexp_neg"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Pexp_neg
        '
        Me.EEV1_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV1_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.EEV1_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV1_Pexp_neg.Name = "EEV1_Pexp_neg"
        Me.EEV1_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_Pexp_neg.TabIndex = 132
        Me.EEV1_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(23, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 15)
        Me.Label16.TabIndex = 131
        Me.Label16.Text = "P_neg"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P_neg
        '
        Me.EEV1_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV1_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.EEV1_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV1_P_neg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EEV1_P_neg.Name = "EEV1_P_neg"
        Me.EEV1_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P_neg.TabIndex = 130
        Me.EEV1_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(23, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 15)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "D_pos"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(129, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 15)
        Me.Label17.TabIndex = 136
        Me.Label17.Text = "Steps per 0.2F"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(129, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 15)
        Me.Label18.TabIndex = 137
        Me.Label18.Text = "Steps per -0.2F"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(128, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 15)
        Me.Label19.TabIndex = 140
        Me.Label19.Text = "Secs "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(51, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 15)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "P"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_P
        '
        Me.EEV1_P.Location = New System.Drawing.Point(70, 21)
        Me.EEV1_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEV1_P.Name = "EEV1_P"
        Me.EEV1_P.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_P.TabIndex = 138
        Me.EEV1_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(128, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 143
        Me.Label21.Text = "Secs"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(54, 47)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 15)
        Me.Label22.TabIndex = 142
        Me.Label22.Text = "I"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_I
        '
        Me.EEV1_I.Location = New System.Drawing.Point(70, 45)
        Me.EEV1_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.EEV1_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.EEV1_I.Name = "EEV1_I"
        Me.EEV1_I.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_I.TabIndex = 141
        Me.EEV1_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(128, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(108, 15)
        Me.Label23.TabIndex = 146
        Me.Label23.Text = "Secs (0 to disable)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(50, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 15)
        Me.Label24.TabIndex = 145
        Me.Label24.Text = "D"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_D
        '
        Me.EEV1_D.Location = New System.Drawing.Point(70, 71)
        Me.EEV1_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV1_D.Name = "EEV1_D"
        Me.EEV1_D.Size = New System.Drawing.Size(55, 21)
        Me.EEV1_D.TabIndex = 144
        Me.EEV1_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV1_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(129, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(86, 15)
        Me.Label25.TabIndex = 147
        Me.Label25.Text = "Steps per 0.2F"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(129, 103)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 15)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "Steps per -0.2F"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(129, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 15)
        Me.Label27.TabIndex = 149
        Me.Label27.Text = "Exponential *100"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(129, 129)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 15)
        Me.Label28.TabIndex = 150
        Me.Label28.Text = "Exponential *100"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1TimingGroup
        '
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_D)
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_P)
        Me.EEV1TimingGroup.Controls.Add(Me.Label20)
        Me.EEV1TimingGroup.Controls.Add(Me.BlueOn)
        Me.EEV1TimingGroup.Controls.Add(Me.BlueOff)
        Me.EEV1TimingGroup.Controls.Add(Me.Label19)
        Me.EEV1TimingGroup.Controls.Add(Me.EEV1_I)
        Me.EEV1TimingGroup.Controls.Add(Me.Label22)
        Me.EEV1TimingGroup.Controls.Add(Me.Label21)
        Me.EEV1TimingGroup.Controls.Add(Me.Label24)
        Me.EEV1TimingGroup.Controls.Add(Me.Label23)
        Me.EEV1TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1TimingGroup.Location = New System.Drawing.Point(10, 250)
        Me.EEV1TimingGroup.Name = "EEV1TimingGroup"
        Me.EEV1TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.EEV1TimingGroup.TabIndex = 120
        Me.EEV1TimingGroup.TabStop = False
        Me.EEV1TimingGroup.Text = "Timing Parameters"
        '
        'EEV1MovementGroup
        '
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_Pexp_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_D_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.Label10)
        Me.EEV1MovementGroup.Controls.Add(Me.Label28)
        Me.EEV1MovementGroup.Controls.Add(Me.Label12)
        Me.EEV1MovementGroup.Controls.Add(Me.Label27)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_P_pos)
        Me.EEV1MovementGroup.Controls.Add(Me.Label26)
        Me.EEV1MovementGroup.Controls.Add(Me.Label13)
        Me.EEV1MovementGroup.Controls.Add(Me.Label25)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_P_neg)
        Me.EEV1MovementGroup.Controls.Add(Me.Label18)
        Me.EEV1MovementGroup.Controls.Add(Me.Label16)
        Me.EEV1MovementGroup.Controls.Add(Me.Label17)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_Pexp_neg)
        Me.EEV1MovementGroup.Controls.Add(Me.Label14)
        Me.EEV1MovementGroup.Controls.Add(Me.Label15)
        Me.EEV1MovementGroup.Controls.Add(Me.EEV1_D_neg)
        Me.EEV1MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.EEV1MovementGroup.Name = "EEV1MovementGroup"
        Me.EEV1MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.EEV1MovementGroup.TabIndex = 121
        Me.EEV1MovementGroup.TabStop = False
        Me.EEV1MovementGroup.Text = "Movement Parameters"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(293, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 15)
        Me.Label29.TabIndex = 147
        Me.Label29.Text = "P steps"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(452, 140)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 15)
        Me.Label30.TabIndex = 148
        Me.Label30.Text = "EXP steps"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(404, 140)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 15)
        Me.Label31.TabIndex = 149
        Me.Label31.Text = "D steps"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(352, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 15)
        Me.Label32.TabIndex = 150
        Me.Label32.Text = "I timer"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Visible = False
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'EEV2TimingGroup
        '
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_D)
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_P)
        Me.EEV2TimingGroup.Controls.Add(Me.Label34)
        Me.EEV2TimingGroup.Controls.Add(Me.Label35)
        Me.EEV2TimingGroup.Controls.Add(Me.EEV2_I)
        Me.EEV2TimingGroup.Controls.Add(Me.Label36)
        Me.EEV2TimingGroup.Controls.Add(Me.Label37)
        Me.EEV2TimingGroup.Controls.Add(Me.Label38)
        Me.EEV2TimingGroup.Controls.Add(Me.Label39)
        Me.EEV2TimingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2TimingGroup.Location = New System.Drawing.Point(10, 246)
        Me.EEV2TimingGroup.Name = "EEV2TimingGroup"
        Me.EEV2TimingGroup.Size = New System.Drawing.Size(240, 102)
        Me.EEV2TimingGroup.TabIndex = 152
        Me.EEV2TimingGroup.TabStop = False
        Me.EEV2TimingGroup.Text = "Timing Parameters"
        '
        'EEV2_D
        '
        Me.EEV2_D.Location = New System.Drawing.Point(70, 71)
        Me.EEV2_D.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV2_D.Name = "EEV2_D"
        Me.EEV2_D.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_D.TabIndex = 144
        Me.EEV2_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_D.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'EEV2_P
        '
        Me.EEV2_P.Location = New System.Drawing.Point(70, 21)
        Me.EEV2_P.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEV2_P.Name = "EEV2_P"
        Me.EEV2_P.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_P.TabIndex = 138
        Me.EEV2_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_P.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(51, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 15)
        Me.Label34.TabIndex = 139
        Me.Label34.Text = "P"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(128, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 15)
        Me.Label35.TabIndex = 140
        Me.Label35.Text = "Secs "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_I
        '
        Me.EEV2_I.Location = New System.Drawing.Point(70, 45)
        Me.EEV2_I.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.EEV2_I.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.EEV2_I.Name = "EEV2_I"
        Me.EEV2_I.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_I.TabIndex = 141
        Me.EEV2_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_I.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(53, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 15)
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "I"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(128, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 15)
        Me.Label37.TabIndex = 143
        Me.Label37.Text = "Secs"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(50, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 15)
        Me.Label38.TabIndex = 145
        Me.Label38.Text = "D"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(128, 74)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(108, 15)
        Me.Label39.TabIndex = 146
        Me.Label39.Text = "Secs (0 to disable)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(32, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 15)
        Me.Label43.TabIndex = 116
        Me.Label43.Text = "Reference"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(202, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 15)
        Me.Label42.TabIndex = 115
        Me.Label42.Text = "%"
        '
        'EEV2_PositionPCT
        '
        Me.EEV2_PositionPCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_PositionPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_PositionPCT.Location = New System.Drawing.Point(152, 40)
        Me.EEV2_PositionPCT.Name = "EEV2_PositionPCT"
        Me.EEV2_PositionPCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_PositionPCT.TabIndex = 4
        Me.EEV2_PositionPCT.Text = "99.9"
        Me.EEV2_PositionPCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2_Reference
        '
        Me.EEV2_Reference.AcceptsReturn = True
        Me.EEV2_Reference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Reference.Location = New System.Drawing.Point(100, 15)
        Me.EEV2_Reference.Name = "EEV2_Reference"
        Me.EEV2_Reference.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_Reference.TabIndex = 3
        Me.EEV2_Reference.Text = "99.9"
        Me.EEV2_Reference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(202, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 15)
        Me.Label41.TabIndex = 118
        Me.Label41.Text = "%"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(49, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(47, 15)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Current"
        '
        'EEV2_ReferencePCT
        '
        Me.EEV2_ReferencePCT.AcceptsReturn = True
        Me.EEV2_ReferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_ReferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_ReferencePCT.Location = New System.Drawing.Point(152, 15)
        Me.EEV2_ReferencePCT.Name = "EEV2_ReferencePCT"
        Me.EEV2_ReferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_ReferencePCT.TabIndex = 120
        Me.EEV2_ReferencePCT.Text = "99.9"
        Me.EEV2_ReferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2PositionGroup
        '
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_Difference)
        Me.EEV2PositionGroup.Controls.Add(Me.Label53)
        Me.EEV2PositionGroup.Controls.Add(Me.Label54)
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_DifferencePCT)
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_Position)
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_ReferencePCT)
        Me.EEV2PositionGroup.Controls.Add(Me.Label40)
        Me.EEV2PositionGroup.Controls.Add(Me.Label41)
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_Reference)
        Me.EEV2PositionGroup.Controls.Add(Me.EEV2_PositionPCT)
        Me.EEV2PositionGroup.Controls.Add(Me.Label42)
        Me.EEV2PositionGroup.Controls.Add(Me.Label43)
        Me.EEV2PositionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2PositionGroup.Location = New System.Drawing.Point(10, 149)
        Me.EEV2PositionGroup.Name = "EEV2PositionGroup"
        Me.EEV2PositionGroup.Size = New System.Drawing.Size(240, 92)
        Me.EEV2PositionGroup.TabIndex = 153
        Me.EEV2PositionGroup.TabStop = False
        Me.EEV2PositionGroup.Text = "Valve Position"
        '
        'EEV2_Difference
        '
        Me.EEV2_Difference.AcceptsReturn = True
        Me.EEV2_Difference.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_Difference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Difference.Location = New System.Drawing.Point(100, 65)
        Me.EEV2_Difference.Name = "EEV2_Difference"
        Me.EEV2_Difference.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_Difference.TabIndex = 129
        Me.EEV2_Difference.Text = "99.9"
        Me.EEV2_Difference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(33, 68)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 15)
        Me.Label53.TabIndex = 128
        Me.Label53.Text = "Difference"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(202, 68)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(18, 15)
        Me.Label54.TabIndex = 127
        Me.Label54.Text = "%"
        '
        'EEV2_DifferencePCT
        '
        Me.EEV2_DifferencePCT.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_DifferencePCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_DifferencePCT.Location = New System.Drawing.Point(152, 65)
        Me.EEV2_DifferencePCT.Name = "EEV2_DifferencePCT"
        Me.EEV2_DifferencePCT.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_DifferencePCT.TabIndex = 126
        Me.EEV2_DifferencePCT.Text = "99.9"
        Me.EEV2_DifferencePCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2_Position
        '
        Me.EEV2_Position.AcceptsReturn = True
        Me.EEV2_Position.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_Position.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Position.Location = New System.Drawing.Point(100, 40)
        Me.EEV2_Position.Name = "EEV2_Position"
        Me.EEV2_Position.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_Position.TabIndex = 121
        Me.EEV2_Position.Text = "99.9"
        Me.EEV2_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV1Group
        '
        Me.EEV1Group.Controls.Add(Me.EEV1TempGroup)
        Me.EEV1Group.Controls.Add(Me.EEV1PositionGroup)
        Me.EEV1Group.Controls.Add(Me.EEV1TimingGroup)
        Me.EEV1Group.Controls.Add(Me.EEV1MovementGroup)
        Me.EEV1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1Group.Location = New System.Drawing.Point(6, 20)
        Me.EEV1Group.Name = "EEV1Group"
        Me.EEV1Group.Size = New System.Drawing.Size(260, 548)
        Me.EEV1Group.TabIndex = 154
        Me.EEV1Group.TabStop = False
        Me.EEV1Group.Text = "EEV1"
        '
        'EEV1TempGroup
        '
        Me.EEV1TempGroup.Controls.Add(Me.EEV1_SH_Derror)
        Me.EEV1TempGroup.Controls.Add(Me.Label81)
        Me.EEV1TempGroup.Controls.Add(Me.Label33)
        Me.EEV1TempGroup.Controls.Add(Me.Label9)
        Me.EEV1TempGroup.Controls.Add(Me.Label8)
        Me.EEV1TempGroup.Controls.Add(Me.EEV1_SHerror)
        Me.EEV1TempGroup.Controls.Add(Me.Label1)
        Me.EEV1TempGroup.Controls.Add(Me.Label2)
        Me.EEV1TempGroup.Controls.Add(Me.SH1)
        Me.EEV1TempGroup.Controls.Add(Me.Label11)
        Me.EEV1TempGroup.Controls.Add(Me.Label3)
        Me.EEV1TempGroup.Controls.Add(Me.VaporLine1Temp)
        Me.EEV1TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1TempGroup.Location = New System.Drawing.Point(10, 15)
        Me.EEV1TempGroup.Name = "EEV1TempGroup"
        Me.EEV1TempGroup.Size = New System.Drawing.Size(240, 134)
        Me.EEV1TempGroup.TabIndex = 155
        Me.EEV1TempGroup.TabStop = False
        Me.EEV1TempGroup.Text = "Temperatures"
        '
        'EEV1_SH_Derror
        '
        Me.EEV1_SH_Derror.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_SH_Derror.Location = New System.Drawing.Point(100, 90)
        Me.EEV1_SH_Derror.Name = "EEV1_SH_Derror"
        Me.EEV1_SH_Derror.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_SH_Derror.TabIndex = 160
        Me.EEV1_SH_Derror.Text = "99.9"
        Me.EEV1_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(150, 93)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(19, 15)
        Me.Label81.TabIndex = 163
        Me.Label81.Text = "°F"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(150, 69)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 15)
        Me.Label33.TabIndex = 162
        Me.Label33.Text = "°F"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 15)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "Derivative Error"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(42, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 15)
        Me.Label8.TabIndex = 159
        Me.Label8.Text = "SH Error"
        '
        'EEV1_SHerror
        '
        Me.EEV1_SHerror.BackColor = System.Drawing.SystemColors.Window
        Me.EEV1_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_SHerror.Location = New System.Drawing.Point(100, 65)
        Me.EEV1_SHerror.Name = "EEV1_SHerror"
        Me.EEV1_SHerror.Size = New System.Drawing.Size(46, 21)
        Me.EEV1_SHerror.TabIndex = 158
        Me.EEV1_SHerror.Text = "99.9"
        Me.EEV1_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "Superheat"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(150, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 15)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "°F"
        '
        'SH1
        '
        Me.SH1.BackColor = System.Drawing.SystemColors.Window
        Me.SH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH1.Location = New System.Drawing.Point(100, 40)
        Me.SH1.Name = "SH1"
        Me.SH1.Size = New System.Drawing.Size(46, 21)
        Me.SH1.TabIndex = 153
        Me.SH1.Text = "99.9"
        Me.SH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(30, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 15)
        Me.Label11.TabIndex = 155
        Me.Label11.Text = "Vapor Line"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(150, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 15)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "°F"
        '
        'VaporLine1Temp
        '
        Me.VaporLine1Temp.BackColor = System.Drawing.SystemColors.Window
        Me.VaporLine1Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLine1Temp.Location = New System.Drawing.Point(100, 15)
        Me.VaporLine1Temp.Name = "VaporLine1Temp"
        Me.VaporLine1Temp.Size = New System.Drawing.Size(46, 21)
        Me.VaporLine1Temp.TabIndex = 152
        Me.VaporLine1Temp.Text = "99.9"
        Me.VaporLine1Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2Group
        '
        Me.EEV2Group.Controls.Add(Me.EEV2TempGroup)
        Me.EEV2Group.Controls.Add(Me.EEV2PositionGroup)
        Me.EEV2Group.Controls.Add(Me.EEV2TimingGroup)
        Me.EEV2Group.Controls.Add(Me.EEV2MovementGroup)
        Me.EEV2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2Group.Location = New System.Drawing.Point(286, 20)
        Me.EEV2Group.Name = "EEV2Group"
        Me.EEV2Group.Size = New System.Drawing.Size(260, 548)
        Me.EEV2Group.TabIndex = 156
        Me.EEV2Group.TabStop = False
        Me.EEV2Group.Text = "EEV2"
        '
        'EEV2TempGroup
        '
        Me.EEV2TempGroup.Controls.Add(Me.Label84)
        Me.EEV2TempGroup.Controls.Add(Me.EEV2_SH_Derror)
        Me.EEV2TempGroup.Controls.Add(Me.Label44)
        Me.EEV2TempGroup.Controls.Add(Me.Label45)
        Me.EEV2TempGroup.Controls.Add(Me.Label46)
        Me.EEV2TempGroup.Controls.Add(Me.EEV2_SHerror)
        Me.EEV2TempGroup.Controls.Add(Me.Label47)
        Me.EEV2TempGroup.Controls.Add(Me.Label48)
        Me.EEV2TempGroup.Controls.Add(Me.SH2)
        Me.EEV2TempGroup.Controls.Add(Me.Label49)
        Me.EEV2TempGroup.Controls.Add(Me.Label50)
        Me.EEV2TempGroup.Controls.Add(Me.VaporLine2Temp)
        Me.EEV2TempGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2TempGroup.Location = New System.Drawing.Point(10, 15)
        Me.EEV2TempGroup.Name = "EEV2TempGroup"
        Me.EEV2TempGroup.Size = New System.Drawing.Size(240, 134)
        Me.EEV2TempGroup.TabIndex = 155
        Me.EEV2TempGroup.TabStop = False
        Me.EEV2TempGroup.Text = "Temperatures"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(150, 93)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(19, 15)
        Me.Label84.TabIndex = 163
        Me.Label84.Text = "°F"
        '
        'EEV2_SH_Derror
        '
        Me.EEV2_SH_Derror.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_SH_Derror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SH_Derror.Location = New System.Drawing.Point(100, 90)
        Me.EEV2_SH_Derror.Name = "EEV2_SH_Derror"
        Me.EEV2_SH_Derror.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_SH_Derror.TabIndex = 160
        Me.EEV2_SH_Derror.Text = "99.9"
        Me.EEV2_SH_Derror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(150, 68)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 15)
        Me.Label44.TabIndex = 162
        Me.Label44.Text = "°F"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(6, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(90, 15)
        Me.Label45.TabIndex = 161
        Me.Label45.Text = "Derivative Error"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(42, 68)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 15)
        Me.Label46.TabIndex = 159
        Me.Label46.Text = "SH Error"
        '
        'EEV2_SHerror
        '
        Me.EEV2_SHerror.BackColor = System.Drawing.SystemColors.Window
        Me.EEV2_SHerror.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_SHerror.Location = New System.Drawing.Point(100, 65)
        Me.EEV2_SHerror.Name = "EEV2_SHerror"
        Me.EEV2_SHerror.Size = New System.Drawing.Size(46, 21)
        Me.EEV2_SHerror.TabIndex = 158
        Me.EEV2_SHerror.Text = "99.9"
        Me.EEV2_SHerror.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(32, 43)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 15)
        Me.Label47.TabIndex = 157
        Me.Label47.Text = "Superheat"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(150, 44)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 15)
        Me.Label48.TabIndex = 156
        Me.Label48.Text = "°F"
        '
        'SH2
        '
        Me.SH2.BackColor = System.Drawing.SystemColors.Window
        Me.SH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH2.Location = New System.Drawing.Point(100, 40)
        Me.SH2.Name = "SH2"
        Me.SH2.Size = New System.Drawing.Size(46, 21)
        Me.SH2.TabIndex = 153
        Me.SH2.Text = "99.9"
        Me.SH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(30, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(66, 15)
        Me.Label49.TabIndex = 155
        Me.Label49.Text = "Vapor Line"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(150, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 15)
        Me.Label50.TabIndex = 154
        Me.Label50.Text = "°F"
        '
        'VaporLine2Temp
        '
        Me.VaporLine2Temp.BackColor = System.Drawing.SystemColors.Window
        Me.VaporLine2Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLine2Temp.Location = New System.Drawing.Point(100, 15)
        Me.VaporLine2Temp.Name = "VaporLine2Temp"
        Me.VaporLine2Temp.Size = New System.Drawing.Size(46, 21)
        Me.VaporLine2Temp.TabIndex = 152
        Me.VaporLine2Temp.Text = "99.9"
        Me.VaporLine2Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EEV2MovementGroup
        '
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_Pexp_pos)
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_D_pos)
        Me.EEV2MovementGroup.Controls.Add(Me.Label61)
        Me.EEV2MovementGroup.Controls.Add(Me.Label62)
        Me.EEV2MovementGroup.Controls.Add(Me.Label63)
        Me.EEV2MovementGroup.Controls.Add(Me.Label64)
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_P_pos)
        Me.EEV2MovementGroup.Controls.Add(Me.Label65)
        Me.EEV2MovementGroup.Controls.Add(Me.Label66)
        Me.EEV2MovementGroup.Controls.Add(Me.Label67)
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_P_neg)
        Me.EEV2MovementGroup.Controls.Add(Me.Label68)
        Me.EEV2MovementGroup.Controls.Add(Me.Label69)
        Me.EEV2MovementGroup.Controls.Add(Me.Label70)
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_Pexp_neg)
        Me.EEV2MovementGroup.Controls.Add(Me.Label71)
        Me.EEV2MovementGroup.Controls.Add(Me.Label72)
        Me.EEV2MovementGroup.Controls.Add(Me.EEV2_D_neg)
        Me.EEV2MovementGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2MovementGroup.Location = New System.Drawing.Point(10, 356)
        Me.EEV2MovementGroup.Name = "EEV2MovementGroup"
        Me.EEV2MovementGroup.Size = New System.Drawing.Size(240, 184)
        Me.EEV2MovementGroup.TabIndex = 121
        Me.EEV2MovementGroup.TabStop = False
        Me.EEV2MovementGroup.Text = "Movement Parameters"
        '
        'EEV2_Pexp_pos
        '
        Me.EEV2_Pexp_pos.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV2_Pexp_pos.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV2_Pexp_pos.Location = New System.Drawing.Point(70, 48)
        Me.EEV2_Pexp_pos.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV2_Pexp_pos.Name = "EEV2_Pexp_pos"
        Me.EEV2_Pexp_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_Pexp_pos.TabIndex = 126
        Me.EEV2_Pexp_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_Pexp_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'EEV2_D_pos
        '
        Me.EEV2_D_pos.BackColor = System.Drawing.Color.Thistle
        Me.EEV2_D_pos.Location = New System.Drawing.Point(70, 74)
        Me.EEV2_D_pos.Name = "EEV2_D_pos"
        Me.EEV2_D_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_D_pos.TabIndex = 124
        Me.EEV2_D_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_D_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(23, 76)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(43, 15)
        Me.Label61.TabIndex = 125
        Me.Label61.Text = "D_pos"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(129, 129)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(101, 15)
        Me.Label62.TabIndex = 150
        Me.Label62.Text = "Exponential *100"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(4, 50)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(62, 15)
        Me.Label63.TabIndex = 127
        Me.Label63.Text = "Pexp_pos"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(129, 50)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(101, 15)
        Me.Label64.TabIndex = 149
        Me.Label64.Text = "Exponential *100"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_P_pos
        '
        Me.EEV2_P_pos.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV2_P_pos.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEV2_P_pos.Location = New System.Drawing.Point(70, 22)
        Me.EEV2_P_pos.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV2_P_pos.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEV2_P_pos.Name = "EEV2_P_pos"
        Me.EEV2_P_pos.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_P_pos.TabIndex = 128
        Me.EEV2_P_pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_P_pos.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(129, 103)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(90, 15)
        Me.Label65.TabIndex = 148
        Me.Label65.Text = "Steps per -0.2F"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(24, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(42, 15)
        Me.Label66.TabIndex = 129
        Me.Label66.Text = "P_pos"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(129, 76)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(86, 15)
        Me.Label67.TabIndex = 147
        Me.Label67.Text = "Steps per 0.2F"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_P_neg
        '
        Me.EEV2_P_neg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EEV2_P_neg.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEV2_P_neg.Location = New System.Drawing.Point(70, 101)
        Me.EEV2_P_neg.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.EEV2_P_neg.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEV2_P_neg.Name = "EEV2_P_neg"
        Me.EEV2_P_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_P_neg.TabIndex = 130
        Me.EEV2_P_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_P_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(129, 156)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(90, 15)
        Me.Label68.TabIndex = 137
        Me.Label68.Text = "Steps per -0.2F"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(23, 103)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(43, 15)
        Me.Label69.TabIndex = 131
        Me.Label69.Text = "P_neg"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(129, 25)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(86, 15)
        Me.Label70.TabIndex = 136
        Me.Label70.Text = "Steps per 0.2F"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_Pexp_neg
        '
        Me.EEV2_Pexp_neg.BackColor = System.Drawing.Color.YellowGreen
        Me.EEV2_Pexp_neg.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.EEV2_Pexp_neg.Location = New System.Drawing.Point(70, 127)
        Me.EEV2_Pexp_neg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.EEV2_Pexp_neg.Name = "EEV2_Pexp_neg"
        Me.EEV2_Pexp_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_Pexp_neg.TabIndex = 132
        Me.EEV2_Pexp_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_Pexp_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(22, 155)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(44, 15)
        Me.Label71.TabIndex = 135
        Me.Label71.Text = "D_neg"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(3, 128)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 15)
        Me.Label72.TabIndex = 133
        Me.Label72.Text = "Pexp_neg"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_D_neg
        '
        Me.EEV2_D_neg.BackColor = System.Drawing.Color.Thistle
        Me.EEV2_D_neg.Location = New System.Drawing.Point(70, 153)
        Me.EEV2_D_neg.Name = "EEV2_D_neg"
        Me.EEV2_D_neg.Size = New System.Drawing.Size(55, 21)
        Me.EEV2_D_neg.TabIndex = 134
        Me.EEV2_D_neg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEV2_D_neg.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'StartDelaysGroup
        '
        Me.StartDelaysGroup.Controls.Add(Me.SH_Setpoint_Cool)
        Me.StartDelaysGroup.Controls.Add(Me.SH_Setpoint_Heat)
        Me.StartDelaysGroup.Controls.Add(Me.Label73)
        Me.StartDelaysGroup.Controls.Add(Me.Label74)
        Me.StartDelaysGroup.Controls.Add(Me.Label79)
        Me.StartDelaysGroup.Controls.Add(Me.Label60)
        Me.StartDelaysGroup.Controls.Add(Me.EEVShutdownPosition)
        Me.StartDelaysGroup.Controls.Add(Me.Label32)
        Me.StartDelaysGroup.Controls.Add(Me.Label77)
        Me.StartDelaysGroup.Controls.Add(Me.Label29)
        Me.StartDelaysGroup.Controls.Add(Me.Label31)
        Me.StartDelaysGroup.Controls.Add(Me.Label58)
        Me.StartDelaysGroup.Controls.Add(Me.Label30)
        Me.StartDelaysGroup.Controls.Add(Me.EEVMinPosition)
        Me.StartDelaysGroup.Controls.Add(Me.Label56)
        Me.StartDelaysGroup.Controls.Add(Me.CoolingLabel)
        Me.StartDelaysGroup.Controls.Add(Me.HeatingLabel)
        Me.StartDelaysGroup.Controls.Add(Me.EEVS2BoostCool)
        Me.StartDelaysGroup.Controls.Add(Me.Label86)
        Me.StartDelaysGroup.Controls.Add(Me.EEVS2BoostHeat)
        Me.StartDelaysGroup.Controls.Add(Me.Label83)
        Me.StartDelaysGroup.Controls.Add(Me.EEVStartPosCool)
        Me.StartDelaysGroup.Controls.Add(Me.CompDelayCool)
        Me.StartDelaysGroup.Controls.Add(Me.EEVStartDelayCool)
        Me.StartDelaysGroup.Controls.Add(Me.Label82)
        Me.StartDelaysGroup.Controls.Add(Me.EEVStartPosHeat)
        Me.StartDelaysGroup.Controls.Add(Me.CompDelayHeat)
        Me.StartDelaysGroup.Controls.Add(Me.Label55)
        Me.StartDelaysGroup.Controls.Add(Me.EEVStartDelayHeat)
        Me.StartDelaysGroup.Controls.Add(Me.Label57)
        Me.StartDelaysGroup.Controls.Add(Me.Label59)
        Me.StartDelaysGroup.Controls.Add(Me.Label78)
        Me.StartDelaysGroup.Controls.Add(Me.Label80)
        Me.StartDelaysGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDelaysGroup.Location = New System.Drawing.Point(6, 570)
        Me.StartDelaysGroup.Name = "StartDelaysGroup"
        Me.StartDelaysGroup.Size = New System.Drawing.Size(541, 209)
        Me.StartDelaysGroup.TabIndex = 157
        Me.StartDelaysGroup.TabStop = False
        Me.StartDelaysGroup.Text = "Start Parameters"
        '
        'SH_Setpoint_Cool
        '
        Me.SH_Setpoint_Cool.Location = New System.Drawing.Point(170, 30)
        Me.SH_Setpoint_Cool.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.SH_Setpoint_Cool.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SH_Setpoint_Cool.Name = "SH_Setpoint_Cool"
        Me.SH_Setpoint_Cool.Size = New System.Drawing.Size(55, 21)
        Me.SH_Setpoint_Cool.TabIndex = 173
        Me.SH_Setpoint_Cool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SH_Setpoint_Cool.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'SH_Setpoint_Heat
        '
        Me.SH_Setpoint_Heat.Location = New System.Drawing.Point(110, 30)
        Me.SH_Setpoint_Heat.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.SH_Setpoint_Heat.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SH_Setpoint_Heat.Name = "SH_Setpoint_Heat"
        Me.SH_Setpoint_Heat.Size = New System.Drawing.Size(55, 21)
        Me.SH_Setpoint_Heat.TabIndex = 171
        Me.SH_Setpoint_Heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SH_Setpoint_Heat.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(34, 33)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(72, 15)
        Me.Label73.TabIndex = 172
        Me.Label73.Text = "SH Setpoint"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(228, 33)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(14, 15)
        Me.Label74.TabIndex = 174
        Me.Label74.Text = "F"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(311, 36)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(207, 30)
        Me.Label79.TabIndex = 170
        Me.Label79.Text = vbCrLf & "Parameters for heat/cool EEV1/EEV2"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(227, 183)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 15)
        Me.Label60.TabIndex = 169
        Me.Label60.Text = "%"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVShutdownPosition
        '
        Me.EEVShutdownPosition.Location = New System.Drawing.Point(170, 180)
        Me.EEVShutdownPosition.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEVShutdownPosition.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.EEVShutdownPosition.Name = "EEVShutdownPosition"
        Me.EEVShutdownPosition.Size = New System.Drawing.Size(55, 21)
        Me.EEVShutdownPosition.TabIndex = 167
        Me.EEVShutdownPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVShutdownPosition.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(33, 183)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(135, 15)
        Me.Label77.TabIndex = 168
        Me.Label77.Text = "EEV Shutdown Position"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(227, 158)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(18, 15)
        Me.Label58.TabIndex = 166
        Me.Label58.Text = "%"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVMinPosition
        '
        Me.EEVMinPosition.Location = New System.Drawing.Point(170, 155)
        Me.EEVMinPosition.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEVMinPosition.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.EEVMinPosition.Name = "EEVMinPosition"
        Me.EEVMinPosition.Size = New System.Drawing.Size(55, 21)
        Me.EEVMinPosition.TabIndex = 164
        Me.EEVMinPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVMinPosition.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(35, 158)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(133, 15)
        Me.Label56.TabIndex = 165
        Me.Label56.Text = "EEV Minimum Position"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CoolingLabel
        '
        Me.CoolingLabel.AutoSize = True
        Me.CoolingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolingLabel.ForeColor = System.Drawing.Color.Blue
        Me.CoolingLabel.Location = New System.Drawing.Point(170, 12)
        Me.CoolingLabel.Name = "CoolingLabel"
        Me.CoolingLabel.Size = New System.Drawing.Size(56, 15)
        Me.CoolingLabel.TabIndex = 163
        Me.CoolingLabel.Text = "Cooling"
        '
        'HeatingLabel
        '
        Me.HeatingLabel.AutoSize = True
        Me.HeatingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatingLabel.ForeColor = System.Drawing.Color.Red
        Me.HeatingLabel.Location = New System.Drawing.Point(109, 12)
        Me.HeatingLabel.Name = "HeatingLabel"
        Me.HeatingLabel.Size = New System.Drawing.Size(57, 15)
        Me.HeatingLabel.TabIndex = 162
        Me.HeatingLabel.Text = "Heating"
        '
        'EEVS2BoostCool
        '
        Me.EEVS2BoostCool.Location = New System.Drawing.Point(170, 130)
        Me.EEVS2BoostCool.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.EEVS2BoostCool.Name = "EEVS2BoostCool"
        Me.EEVS2BoostCool.Size = New System.Drawing.Size(55, 21)
        Me.EEVS2BoostCool.TabIndex = 159
        Me.EEVS2BoostCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVS2BoostCool.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(228, 133)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(18, 15)
        Me.Label86.TabIndex = 161
        Me.Label86.Text = "%"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVS2BoostHeat
        '
        Me.EEVS2BoostHeat.Location = New System.Drawing.Point(110, 130)
        Me.EEVS2BoostHeat.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.EEVS2BoostHeat.Name = "EEVS2BoostHeat"
        Me.EEVS2BoostHeat.Size = New System.Drawing.Size(55, 21)
        Me.EEVS2BoostHeat.TabIndex = 156
        Me.EEVS2BoostHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVS2BoostHeat.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(25, 133)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(82, 15)
        Me.Label83.TabIndex = 157
        Me.Label83.Text = "S2 EEV Boost"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartPosCool
        '
        Me.EEVStartPosCool.Location = New System.Drawing.Point(170, 105)
        Me.EEVStartPosCool.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.EEVStartPosCool.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.EEVStartPosCool.Name = "EEVStartPosCool"
        Me.EEVStartPosCool.Size = New System.Drawing.Size(55, 21)
        Me.EEVStartPosCool.TabIndex = 153
        Me.EEVStartPosCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVStartPosCool.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'CompDelayCool
        '
        Me.CompDelayCool.Location = New System.Drawing.Point(170, 55)
        Me.CompDelayCool.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.CompDelayCool.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CompDelayCool.Name = "CompDelayCool"
        Me.CompDelayCool.Size = New System.Drawing.Size(55, 21)
        Me.CompDelayCool.TabIndex = 147
        Me.CompDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CompDelayCool.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'EEVStartDelayCool
        '
        Me.EEVStartDelayCool.Location = New System.Drawing.Point(170, 80)
        Me.EEVStartDelayCool.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEVStartDelayCool.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEVStartDelayCool.Name = "EEVStartDelayCool"
        Me.EEVStartDelayCool.Size = New System.Drawing.Size(55, 21)
        Me.EEVStartDelayCool.TabIndex = 150
        Me.EEVStartDelayCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVStartDelayCool.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(228, 109)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(18, 15)
        Me.Label82.TabIndex = 155
        Me.Label82.Text = "%"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartPosHeat
        '
        Me.EEVStartPosHeat.Location = New System.Drawing.Point(110, 105)
        Me.EEVStartPosHeat.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.EEVStartPosHeat.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.EEVStartPosHeat.Name = "EEVStartPosHeat"
        Me.EEVStartPosHeat.Size = New System.Drawing.Size(55, 21)
        Me.EEVStartPosHeat.TabIndex = 144
        Me.EEVStartPosHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVStartPosHeat.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'CompDelayHeat
        '
        Me.CompDelayHeat.Location = New System.Drawing.Point(110, 55)
        Me.CompDelayHeat.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.CompDelayHeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CompDelayHeat.Name = "CompDelayHeat"
        Me.CompDelayHeat.Size = New System.Drawing.Size(55, 21)
        Me.CompDelayHeat.TabIndex = 138
        Me.CompDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CompDelayHeat.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(5, 58)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(102, 15)
        Me.Label55.TabIndex = 139
        Me.Label55.Text = "Comp Start Delay"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEVStartDelayHeat
        '
        Me.EEVStartDelayHeat.Location = New System.Drawing.Point(110, 80)
        Me.EEVStartDelayHeat.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.EEVStartDelayHeat.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.EEVStartDelayHeat.Name = "EEVStartDelayHeat"
        Me.EEVStartDelayHeat.Size = New System.Drawing.Size(55, 21)
        Me.EEVStartDelayHeat.TabIndex = 141
        Me.EEVStartDelayHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EEVStartDelayHeat.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(15, 83)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(92, 15)
        Me.Label57.TabIndex = 142
        Me.Label57.Text = "EEV Start Delay"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(2, 108)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(105, 15)
        Me.Label59.TabIndex = 145
        Me.Label59.Text = "EEV Start Position"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(227, 59)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(34, 15)
        Me.Label78.TabIndex = 149
        Me.Label78.Text = "Secs"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(227, 83)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(34, 15)
        Me.Label80.TabIndex = 152
        Me.Label80.Text = "Secs"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkShowHide
        '
        Me.chkShowHide.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowHide.AutoSize = True
        Me.chkShowHide.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Control
        Me.chkShowHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkShowHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowHide.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.chkShowHide.Location = New System.Drawing.Point(8, -5)
        Me.chkShowHide.Name = "chkShowHide"
        Me.chkShowHide.Size = New System.Drawing.Size(111, 25)
        Me.chkShowHide.TabIndex = 158
        Me.chkShowHide.Text = "Hide EEV Data"
        Me.chkShowHide.UseVisualStyleBackColor = True
        '
        'frmEEVParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 786)
        Me.Controls.Add(Me.chkShowHide)
        Me.Controls.Add(Me.StartDelaysGroup)
        Me.Controls.Add(Me.EEV2Group)
        Me.Controls.Add(Me.EEV1Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmEEVParameters"
        Me.Text = "EEV Parameters"
        CType(Me.BlueOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1PositionGroup.ResumeLayout(False)
        Me.EEV1PositionGroup.PerformLayout()
        CType(Me.EEV1_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1TimingGroup.ResumeLayout(False)
        Me.EEV1TimingGroup.PerformLayout()
        Me.EEV1MovementGroup.ResumeLayout(False)
        Me.EEV1MovementGroup.PerformLayout()
        Me.EEV2TimingGroup.ResumeLayout(False)
        Me.EEV2TimingGroup.PerformLayout()
        CType(Me.EEV2_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_I, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV2PositionGroup.ResumeLayout(False)
        Me.EEV2PositionGroup.PerformLayout()
        Me.EEV1Group.ResumeLayout(False)
        Me.EEV1TempGroup.ResumeLayout(False)
        Me.EEV1TempGroup.PerformLayout()
        Me.EEV2Group.ResumeLayout(False)
        Me.EEV2TempGroup.ResumeLayout(False)
        Me.EEV2TempGroup.PerformLayout()
        Me.EEV2MovementGroup.ResumeLayout(False)
        Me.EEV2MovementGroup.PerformLayout()
        CType(Me.EEV2_Pexp_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_D_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_P_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_Pexp_neg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2_D_neg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartDelaysGroup.ResumeLayout(False)
        Me.StartDelaysGroup.PerformLayout()
        CType(Me.SH_Setpoint_Cool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SH_Setpoint_Heat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVShutdownPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVMinPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVS2BoostCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVS2BoostHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartPosCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartDelayCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartPosHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEVStartDelayHeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
