Partial Class frmSetpointControl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetpointControl))
        Me.UnitsLabel14 = New System.Windows.Forms.Label()
        Me.ColdTank = New System.Windows.Forms.TextBox()
        Me.S3H_DelayLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.HotTank = New System.Windows.Forms.TextBox()
        Me.S1H_ActivationLabel = New System.Windows.Forms.Label()
        Me.S1H_DeltaLabel = New System.Windows.Forms.Label()
        Me.S1H_SetpointLabel = New System.Windows.Forms.Label()
        Me.S1H_Setpoint = New System.Windows.Forms.NumericUpDown()
        Me.S1H_Delta = New System.Windows.Forms.NumericUpDown()
        Me.S3H_Delta = New System.Windows.Forms.NumericUpDown()
        Me.S3H_Setpoint = New System.Windows.Forms.NumericUpDown()
        Me.S3H_SetpointLabel = New System.Windows.Forms.Label()
        Me.S3H_DeltaLabel = New System.Windows.Forms.Label()
        Me.S3H_ActivationLabel = New System.Windows.Forms.Label()
        Me.S3H_Delay = New System.Windows.Forms.NumericUpDown()
        Me.S2C_Delta = New System.Windows.Forms.NumericUpDown()
        Me.S2C_Setpoint = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.S2C_Activation = New System.Windows.Forms.TextBox()
        Me.S1C_Delta = New System.Windows.Forms.NumericUpDown()
        Me.S1C_Setpoint = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.S1C_Activation = New System.Windows.Forms.TextBox()
        Me.Hot_Setpoints_Group = New System.Windows.Forms.GroupBox()
        Me.Stage3H_Group = New System.Windows.Forms.GroupBox()
        Me.S3H_Activation = New System.Windows.Forms.Label()
        Me.S3H_Actual = New System.Windows.Forms.Label()
        Me.S3H_ActualDelta = New System.Windows.Forms.Label()
        Me.S1TopUpButton = New System.Windows.Forms.CheckBox()
        Me.S1TopUpLabel = New System.Windows.Forms.Label()
        Me.S3H_ActivationUnits = New System.Windows.Forms.Label()
        Me.S3H_ActualLabel = New System.Windows.Forms.Label()
        Me.S3H_DeltaUnits = New System.Windows.Forms.Label()
        Me.S3H_ActualUnits = New System.Windows.Forms.Label()
        Me.S3H_SetpointUnits = New System.Windows.Forms.Label()
        Me.S3H_TimerLabel = New System.Windows.Forms.Label()
        Me.S3H_Timer = New System.Windows.Forms.Label()
        Me.Stage3HLed = New System.Windows.Forms.PictureBox()
        Me.Stage1H_Group = New System.Windows.Forms.GroupBox()
        Me.S1H_Activation = New System.Windows.Forms.Label()
        Me.S1H_Actual = New System.Windows.Forms.Label()
        Me.S1H_ActivationUnits = New System.Windows.Forms.Label()
        Me.S1H_DeltaUnits = New System.Windows.Forms.Label()
        Me.S1H_ActualUnits = New System.Windows.Forms.Label()
        Me.S1H_SetpointUnits = New System.Windows.Forms.Label()
        Me.S1H_ActualLabel = New System.Windows.Forms.Label()
        Me.Stage1HLed = New System.Windows.Forms.PictureBox()
        Me.Stage2H_Group = New System.Windows.Forms.GroupBox()
        Me.S2H_Activation = New System.Windows.Forms.Label()
        Me.S2H_Actual = New System.Windows.Forms.Label()
        Me.S2H_Delta = New System.Windows.Forms.NumericUpDown()
        Me.S2H_Setpoint = New System.Windows.Forms.NumericUpDown()
        Me.S2H_ActivationUnits = New System.Windows.Forms.Label()
        Me.S2H_ActualLabel = New System.Windows.Forms.Label()
        Me.S2H_DeltaUnits = New System.Windows.Forms.Label()
        Me.S2H_ActualUnits = New System.Windows.Forms.Label()
        Me.S2H_SetpointUnits = New System.Windows.Forms.Label()
        Me.S2H_SetpointLabel = New System.Windows.Forms.Label()
        Me.Stage2HLed = New System.Windows.Forms.PictureBox()
        Me.S2H_DeltaLabel = New System.Windows.Forms.Label()
        Me.S2H_ActivationLabel = New System.Windows.Forms.Label()
        Me.Stage1C_Group = New System.Windows.Forms.GroupBox()
        Me.UnitsLabel17 = New System.Windows.Forms.Label()
        Me.UnitsLabel16 = New System.Windows.Forms.Label()
        Me.UnitsLabel15 = New System.Windows.Forms.Label()
        Me.Stage1CLed = New System.Windows.Forms.PictureBox()
        Me.Stage2C_Group = New System.Windows.Forms.GroupBox()
        Me.UnitsLabel20 = New System.Windows.Forms.Label()
        Me.UnitsLabel19 = New System.Windows.Forms.Label()
        Me.UnitsLabel18 = New System.Windows.Forms.Label()
        Me.Stage2CLed = New System.Windows.Forms.PictureBox()
        Me.Cold_Setpoints_Group = New System.Windows.Forms.GroupBox()
        Me.Note = New System.Windows.Forms.Label()
        Me.ICROnOffLabel = New System.Windows.Forms.Label()
        Me.ICRGroup = New System.Windows.Forms.GroupBox()
        Me.ICRTimer = New System.Windows.Forms.Label()
        Me.SetICRButton = New System.Windows.Forms.Button()
        Me.ICRLed = New System.Windows.Forms.PictureBox()
        Me.ICRLabel = New System.Windows.Forms.Label()
        Me.OFFTimer = New System.Windows.Forms.Label()
        Me.Cold_Temp_Group = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A_ColdTank = New System.Windows.Forms.CheckBox()
        Me.Hot_Temp_Group = New System.Windows.Forms.GroupBox()
        Me.FocusBox = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.A_HotTank = New System.Windows.Forms.CheckBox()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OutdoorResetButton = New System.Windows.Forms.CheckBox()
        Me.OutdoorResetButtonLabel = New System.Windows.Forms.Label()
        Me.WhtOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.Y3ATableLabel = New System.Windows.Forms.Label()
        Me.Y2ATableLabel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OutdoorResetFactorHeat = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.OutdoorResetTableGroup = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LineGroup = New System.Windows.Forms.GroupBox()
        Me.UnitsLabel21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.OutdoorTemp = New System.Windows.Forms.Label()
        Me.Y2A_1 = New System.Windows.Forms.Label()
        Me.Level1Label = New System.Windows.Forms.Label()
        Me.Y1A_1 = New System.Windows.Forms.Label()
        Me.Level4Label = New System.Windows.Forms.Label()
        Me.Y3A_1 = New System.Windows.Forms.Label()
        Me.Level5Label = New System.Windows.Forms.Label()
        Me.Y1A_4 = New System.Windows.Forms.Label()
        Me.Y2A_4 = New System.Windows.Forms.Label()
        Me.Y1A_3 = New System.Windows.Forms.Label()
        Me.Y1A_5 = New System.Windows.Forms.Label()
        Me.Level3Label = New System.Windows.Forms.Label()
        Me.Y1A_2 = New System.Windows.Forms.Label()
        Me.Y3A_4 = New System.Windows.Forms.Label()
        Me.Y2A_3 = New System.Windows.Forms.Label()
        Me.Y2A_5 = New System.Windows.Forms.Label()
        Me.Y2A_2 = New System.Windows.Forms.Label()
        Me.Level2Label = New System.Windows.Forms.Label()
        Me.Y3A_3 = New System.Windows.Forms.Label()
        Me.Y3A_2 = New System.Windows.Forms.Label()
        Me.Y3A_5 = New System.Windows.Forms.Label()
        Me.Level0Label = New System.Windows.Forms.Label()
        Me.Y1A_0 = New System.Windows.Forms.Label()
        Me.Y2A_0 = New System.Windows.Forms.Label()
        Me.Y3A_0 = New System.Windows.Forms.Label()
        Me.UnitsLabel22 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SetpointsUnitsButton = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AmberOn16 = New System.Windows.Forms.PictureBox()
        Me.AmberOff16 = New System.Windows.Forms.PictureBox()
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TwoTankGroup = New System.Windows.Forms.GroupBox()
        Me.JumperTwoTankAuto = New System.Windows.Forms.CheckBox()
        Me.JumperColdTankEnable = New System.Windows.Forms.CheckBox()
        Me.JumperHotTankEnable = New System.Windows.Forms.CheckBox()
        Me.JumperHotColdPriority = New System.Windows.Forms.CheckBox()
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        CType(Me.S1H_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1H_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3H_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3H_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S3H_Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2C_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2C_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1C_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S1C_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Hot_Setpoints_Group.SuspendLayout()
        Me.Stage3H_Group.SuspendLayout()
        CType(Me.Stage3HLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1H_Group.SuspendLayout()
        CType(Me.Stage1HLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2H_Group.SuspendLayout()
        CType(Me.S2H_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S2H_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage2HLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1C_Group.SuspendLayout()
        CType(Me.Stage1CLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2C_Group.SuspendLayout()
        CType(Me.Stage2CLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cold_Setpoints_Group.SuspendLayout()
        Me.ICRGroup.SuspendLayout()
        CType(Me.ICRLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cold_Temp_Group.SuspendLayout()
        Me.Hot_Temp_Group.SuspendLayout()
        CType(Me.WhtOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutdoorResetFactorHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutdoorResetTableGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TwoTankGroup.SuspendLayout()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnitsLabel14
        '
        Me.UnitsLabel14.AutoSize = True
        Me.UnitsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel14.Location = New System.Drawing.Point(146, 23)
        Me.UnitsLabel14.Name = "UnitsLabel14"
        Me.UnitsLabel14.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel14.TabIndex = 144
        Me.UnitsLabel14.Text = "°F"
        '
        'ColdTank
        '
        Me.ColdTank.BackColor = System.Drawing.Color.White
        Me.ColdTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColdTank.ForeColor = System.Drawing.Color.Blue
        Me.ColdTank.Location = New System.Drawing.Point(87, 19)
        Me.ColdTank.Name = "ColdTank"
        Me.ColdTank.Size = New System.Drawing.Size(55, 22)
        Me.ColdTank.TabIndex = 112
        Me.ColdTank.TabStop = False
        Me.ColdTank.Text = "50"
        Me.ColdTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S3H_DelayLabel
        '
        Me.S3H_DelayLabel.AutoSize = True
        Me.S3H_DelayLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_DelayLabel.ForeColor = System.Drawing.Color.Black
        Me.S3H_DelayLabel.Location = New System.Drawing.Point(4, 133)
        Me.S3H_DelayLabel.Name = "S3H_DelayLabel"
        Me.S3H_DelayLabel.Size = New System.Drawing.Size(88, 15)
        Me.S3H_DelayLabel.TabIndex = 141
        Me.S3H_DelayLabel.Text = "Delay (mins)"
        Me.S3H_DelayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.Location = New System.Drawing.Point(146, 22)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel1.TabIndex = 140
        Me.UnitsLabel1.Text = "°F"
        '
        'HotTank
        '
        Me.HotTank.BackColor = System.Drawing.Color.White
        Me.HotTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HotTank.ForeColor = System.Drawing.Color.Red
        Me.HotTank.Location = New System.Drawing.Point(87, 19)
        Me.HotTank.Name = "HotTank"
        Me.HotTank.Size = New System.Drawing.Size(55, 22)
        Me.HotTank.TabIndex = 500
        Me.HotTank.TabStop = False
        Me.HotTank.Text = "100"
        Me.HotTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S1H_ActivationLabel
        '
        Me.S1H_ActivationLabel.AutoSize = True
        Me.S1H_ActivationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_ActivationLabel.ForeColor = System.Drawing.Color.LightCoral
        Me.S1H_ActivationLabel.Location = New System.Drawing.Point(23, 108)
        Me.S1H_ActivationLabel.Name = "S1H_ActivationLabel"
        Me.S1H_ActivationLabel.Size = New System.Drawing.Size(68, 15)
        Me.S1H_ActivationLabel.TabIndex = 147
        Me.S1H_ActivationLabel.Text = "Activation"
        '
        'S1H_DeltaLabel
        '
        Me.S1H_DeltaLabel.AutoSize = True
        Me.S1H_DeltaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_DeltaLabel.ForeColor = System.Drawing.Color.Black
        Me.S1H_DeltaLabel.Location = New System.Drawing.Point(49, 78)
        Me.S1H_DeltaLabel.Name = "S1H_DeltaLabel"
        Me.S1H_DeltaLabel.Size = New System.Drawing.Size(41, 15)
        Me.S1H_DeltaLabel.TabIndex = 148
        Me.S1H_DeltaLabel.Text = "Delta"
        '
        'S1H_SetpointLabel
        '
        Me.S1H_SetpointLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_SetpointLabel.ForeColor = System.Drawing.Color.Red
        Me.S1H_SetpointLabel.Location = New System.Drawing.Point(2, 18)
        Me.S1H_SetpointLabel.Name = "S1H_SetpointLabel"
        Me.S1H_SetpointLabel.Size = New System.Drawing.Size(91, 15)
        Me.S1H_SetpointLabel.TabIndex = 149
        Me.S1H_SetpointLabel.Text = "Max Setpoint"
        Me.S1H_SetpointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S1H_Setpoint
        '
        Me.S1H_Setpoint.BackColor = System.Drawing.Color.White
        Me.S1H_Setpoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.S1H_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_Setpoint.ForeColor = System.Drawing.Color.Red
        Me.S1H_Setpoint.Location = New System.Drawing.Point(94, 15)
        Me.S1H_Setpoint.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.S1H_Setpoint.Minimum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.S1H_Setpoint.Name = "S1H_Setpoint"
        Me.S1H_Setpoint.ReadOnly = True
        Me.S1H_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.S1H_Setpoint.TabIndex = 1
        Me.S1H_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S1H_Setpoint.Value = New Decimal(New Integer() {108, 0, 0, 0})
        '
        'S1H_Delta
        '
        Me.S1H_Delta.BackColor = System.Drawing.Color.White
        Me.S1H_Delta.Cursor = System.Windows.Forms.Cursors.Default
        Me.S1H_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_Delta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S1H_Delta.Location = New System.Drawing.Point(94, 75)
        Me.S1H_Delta.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.S1H_Delta.Name = "S1H_Delta"
        Me.S1H_Delta.ReadOnly = True
        Me.S1H_Delta.Size = New System.Drawing.Size(58, 22)
        Me.S1H_Delta.TabIndex = 2
        Me.S1H_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S1H_Delta.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'S3H_Delta
        '
        Me.S3H_Delta.BackColor = System.Drawing.Color.White
        Me.S3H_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Delta.ForeColor = System.Drawing.Color.Black
        Me.S3H_Delta.Location = New System.Drawing.Point(94, 74)
        Me.S3H_Delta.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.S3H_Delta.Name = "S3H_Delta"
        Me.S3H_Delta.Size = New System.Drawing.Size(58, 22)
        Me.S3H_Delta.TabIndex = 6
        Me.S3H_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S3H_Delta.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'S3H_Setpoint
        '
        Me.S3H_Setpoint.BackColor = System.Drawing.Color.White
        Me.S3H_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Setpoint.ForeColor = System.Drawing.Color.Red
        Me.S3H_Setpoint.Location = New System.Drawing.Point(94, 17)
        Me.S3H_Setpoint.Maximum = New Decimal(New Integer() {118, 0, 0, 0})
        Me.S3H_Setpoint.Minimum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.S3H_Setpoint.Name = "S3H_Setpoint"
        Me.S3H_Setpoint.ReadOnly = True
        Me.S3H_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.S3H_Setpoint.TabIndex = 5
        Me.S3H_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S3H_Setpoint.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'S3H_SetpointLabel
        '
        Me.S3H_SetpointLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_SetpointLabel.ForeColor = System.Drawing.Color.Red
        Me.S3H_SetpointLabel.Location = New System.Drawing.Point(2, 18)
        Me.S3H_SetpointLabel.Name = "S3H_SetpointLabel"
        Me.S3H_SetpointLabel.Size = New System.Drawing.Size(91, 15)
        Me.S3H_SetpointLabel.TabIndex = 161
        Me.S3H_SetpointLabel.Text = "Max Setpoint"
        Me.S3H_SetpointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_DeltaLabel
        '
        Me.S3H_DeltaLabel.AutoSize = True
        Me.S3H_DeltaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_DeltaLabel.ForeColor = System.Drawing.Color.Black
        Me.S3H_DeltaLabel.Location = New System.Drawing.Point(19, 77)
        Me.S3H_DeltaLabel.Name = "S3H_DeltaLabel"
        Me.S3H_DeltaLabel.Size = New System.Drawing.Size(41, 15)
        Me.S3H_DeltaLabel.TabIndex = 160
        Me.S3H_DeltaLabel.Text = "Delta"
        Me.S3H_DeltaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_ActivationLabel
        '
        Me.S3H_ActivationLabel.AutoSize = True
        Me.S3H_ActivationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_ActivationLabel.ForeColor = System.Drawing.Color.LightCoral
        Me.S3H_ActivationLabel.Location = New System.Drawing.Point(23, 104)
        Me.S3H_ActivationLabel.Name = "S3H_ActivationLabel"
        Me.S3H_ActivationLabel.Size = New System.Drawing.Size(68, 15)
        Me.S3H_ActivationLabel.TabIndex = 159
        Me.S3H_ActivationLabel.Text = "Activation"
        Me.S3H_ActivationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_Delay
        '
        Me.S3H_Delay.BackColor = System.Drawing.Color.White
        Me.S3H_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Delay.ForeColor = System.Drawing.Color.Black
        Me.S3H_Delay.Location = New System.Drawing.Point(94, 130)
        Me.S3H_Delay.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.S3H_Delay.Name = "S3H_Delay"
        Me.S3H_Delay.ReadOnly = True
        Me.S3H_Delay.Size = New System.Drawing.Size(58, 22)
        Me.S3H_Delay.TabIndex = 7
        Me.S3H_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S3H_Delay.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'S2C_Delta
        '
        Me.S2C_Delta.BackColor = System.Drawing.Color.White
        Me.S2C_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2C_Delta.ForeColor = System.Drawing.Color.Black
        Me.S2C_Delta.Location = New System.Drawing.Point(88, 42)
        Me.S2C_Delta.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.S2C_Delta.Name = "S2C_Delta"
        Me.S2C_Delta.ReadOnly = True
        Me.S2C_Delta.Size = New System.Drawing.Size(59, 22)
        Me.S2C_Delta.TabIndex = 14
        Me.S2C_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S2C_Delta.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'S2C_Setpoint
        '
        Me.S2C_Setpoint.BackColor = System.Drawing.Color.White
        Me.S2C_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2C_Setpoint.ForeColor = System.Drawing.Color.Blue
        Me.S2C_Setpoint.Location = New System.Drawing.Point(88, 15)
        Me.S2C_Setpoint.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.S2C_Setpoint.Minimum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.S2C_Setpoint.Name = "S2C_Setpoint"
        Me.S2C_Setpoint.ReadOnly = True
        Me.S2C_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.S2C_Setpoint.TabIndex = 13
        Me.S2C_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S2C_Setpoint.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(26, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 15)
        Me.Label17.TabIndex = 207
        Me.Label17.Text = "Setpoint"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(45, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 15)
        Me.Label18.TabIndex = 206
        Me.Label18.Text = "Delta"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label19.Location = New System.Drawing.Point(18, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 15)
        Me.Label19.TabIndex = 205
        Me.Label19.Text = "Activation"
        '
        'S2C_Activation
        '
        Me.S2C_Activation.BackColor = System.Drawing.Color.White
        Me.S2C_Activation.Cursor = System.Windows.Forms.Cursors.No
        Me.S2C_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2C_Activation.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.S2C_Activation.Location = New System.Drawing.Point(88, 70)
        Me.S2C_Activation.Name = "S2C_Activation"
        Me.S2C_Activation.ReadOnly = True
        Me.S2C_Activation.Size = New System.Drawing.Size(36, 22)
        Me.S2C_Activation.TabIndex = 118
        Me.S2C_Activation.TabStop = False
        Me.S2C_Activation.Text = "58"
        Me.S2C_Activation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S1C_Delta
        '
        Me.S1C_Delta.BackColor = System.Drawing.Color.White
        Me.S1C_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1C_Delta.ForeColor = System.Drawing.Color.Black
        Me.S1C_Delta.Location = New System.Drawing.Point(88, 42)
        Me.S1C_Delta.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.S1C_Delta.Name = "S1C_Delta"
        Me.S1C_Delta.ReadOnly = True
        Me.S1C_Delta.Size = New System.Drawing.Size(58, 22)
        Me.S1C_Delta.TabIndex = 12
        Me.S1C_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S1C_Delta.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'S1C_Setpoint
        '
        Me.S1C_Setpoint.BackColor = System.Drawing.Color.White
        Me.S1C_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1C_Setpoint.ForeColor = System.Drawing.Color.Blue
        Me.S1C_Setpoint.Location = New System.Drawing.Point(88, 15)
        Me.S1C_Setpoint.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.S1C_Setpoint.Minimum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.S1C_Setpoint.Name = "S1C_Setpoint"
        Me.S1C_Setpoint.ReadOnly = True
        Me.S1C_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.S1C_Setpoint.TabIndex = 11
        Me.S1C_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S1C_Setpoint.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(26, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 15)
        Me.Label20.TabIndex = 201
        Me.Label20.Text = "Setpoint"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(45, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 15)
        Me.Label21.TabIndex = 200
        Me.Label21.Text = "Delta"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label22.Location = New System.Drawing.Point(18, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 15)
        Me.Label22.TabIndex = 199
        Me.Label22.Text = "Activation"
        '
        'S1C_Activation
        '
        Me.S1C_Activation.BackColor = System.Drawing.Color.White
        Me.S1C_Activation.Cursor = System.Windows.Forms.Cursors.No
        Me.S1C_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1C_Activation.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.S1C_Activation.Location = New System.Drawing.Point(88, 70)
        Me.S1C_Activation.Name = "S1C_Activation"
        Me.S1C_Activation.ReadOnly = True
        Me.S1C_Activation.Size = New System.Drawing.Size(36, 22)
        Me.S1C_Activation.TabIndex = 115
        Me.S1C_Activation.TabStop = False
        Me.S1C_Activation.Text = "53"
        Me.S1C_Activation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hot_Setpoints_Group
        '
        Me.Hot_Setpoints_Group.Controls.Add(Me.Stage3H_Group)
        Me.Hot_Setpoints_Group.Controls.Add(Me.Stage1H_Group)
        Me.Hot_Setpoints_Group.Controls.Add(Me.Stage2H_Group)
        Me.Hot_Setpoints_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hot_Setpoints_Group.ForeColor = System.Drawing.Color.Red
        Me.Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 111)
        Me.Hot_Setpoints_Group.Name = "Hot_Setpoints_Group"
        Me.Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 518)
        Me.Hot_Setpoints_Group.TabIndex = 219
        Me.Hot_Setpoints_Group.TabStop = False
        Me.Hot_Setpoints_Group.Text = "Hot Setpoints"
        '
        'Stage3H_Group
        '
        Me.Stage3H_Group.Controls.Add(Me.S3H_Activation)
        Me.Stage3H_Group.Controls.Add(Me.S3H_Actual)
        Me.Stage3H_Group.Controls.Add(Me.S3H_Delta)
        Me.Stage3H_Group.Controls.Add(Me.S3H_ActualDelta)
        Me.Stage3H_Group.Controls.Add(Me.S1TopUpButton)
        Me.Stage3H_Group.Controls.Add(Me.S1TopUpLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_ActivationUnits)
        Me.Stage3H_Group.Controls.Add(Me.S3H_ActualLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_DeltaUnits)
        Me.Stage3H_Group.Controls.Add(Me.S3H_ActualUnits)
        Me.Stage3H_Group.Controls.Add(Me.S3H_SetpointUnits)
        Me.Stage3H_Group.Controls.Add(Me.S3H_Setpoint)
        Me.Stage3H_Group.Controls.Add(Me.S3H_TimerLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_DelayLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_Timer)
        Me.Stage3H_Group.Controls.Add(Me.Stage3HLed)
        Me.Stage3H_Group.Controls.Add(Me.S3H_Delay)
        Me.Stage3H_Group.Controls.Add(Me.S3H_ActivationLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_SetpointLabel)
        Me.Stage3H_Group.Controls.Add(Me.S3H_DeltaLabel)
        Me.Stage3H_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage3H_Group.ForeColor = System.Drawing.Color.Black
        Me.Stage3H_Group.Location = New System.Drawing.Point(8, 298)
        Me.Stage3H_Group.Name = "Stage3H_Group"
        Me.Stage3H_Group.Size = New System.Drawing.Size(180, 212)
        Me.Stage3H_Group.TabIndex = 221
        Me.Stage3H_Group.TabStop = False
        Me.Stage3H_Group.Text = "Stage 3 (Auxiliary)"
        '
        'S3H_Activation
        '
        Me.S3H_Activation.BackColor = System.Drawing.Color.White
        Me.S3H_Activation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3H_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Activation.ForeColor = System.Drawing.Color.LightCoral
        Me.S3H_Activation.Location = New System.Drawing.Point(94, 101)
        Me.S3H_Activation.Name = "S3H_Activation"
        Me.S3H_Activation.Size = New System.Drawing.Size(36, 22)
        Me.S3H_Activation.TabIndex = 470
        Me.S3H_Activation.Text = "0"
        Me.S3H_Activation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S3H_Actual
        '
        Me.S3H_Actual.BackColor = System.Drawing.Color.White
        Me.S3H_Actual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3H_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Actual.ForeColor = System.Drawing.Color.Red
        Me.S3H_Actual.Location = New System.Drawing.Point(94, 45)
        Me.S3H_Actual.Name = "S3H_Actual"
        Me.S3H_Actual.Size = New System.Drawing.Size(40, 22)
        Me.S3H_Actual.TabIndex = 475
        Me.S3H_Actual.Text = "0"
        Me.S3H_Actual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S3H_ActualDelta
        '
        Me.S3H_ActualDelta.BackColor = System.Drawing.Color.White
        Me.S3H_ActualDelta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3H_ActualDelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_ActualDelta.ForeColor = System.Drawing.Color.SaddleBrown
        Me.S3H_ActualDelta.Location = New System.Drawing.Point(59, 74)
        Me.S3H_ActualDelta.Name = "S3H_ActualDelta"
        Me.S3H_ActualDelta.Size = New System.Drawing.Size(30, 22)
        Me.S3H_ActualDelta.TabIndex = 485
        Me.S3H_ActualDelta.Text = "0"
        Me.S3H_ActualDelta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1TopUpButton
        '
        Me.S1TopUpButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.S1TopUpButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.S1TopUpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1TopUpButton.Image = CType(resources.GetObject("S1TopUpButton.Image"), System.Drawing.Image)
        Me.S1TopUpButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.S1TopUpButton.Location = New System.Drawing.Point(78, 183)
        Me.S1TopUpButton.Name = "S1TopUpButton"
        Me.S1TopUpButton.Size = New System.Drawing.Size(91, 24)
        Me.S1TopUpButton.TabIndex = 8
        Me.S1TopUpButton.Text = "Disabled"
        Me.S1TopUpButton.UseVisualStyleBackColor = True
        '
        'S1TopUpLabel
        '
        Me.S1TopUpLabel.AutoSize = True
        Me.S1TopUpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1TopUpLabel.ForeColor = System.Drawing.Color.Black
        Me.S1TopUpLabel.Location = New System.Drawing.Point(3, 187)
        Me.S1TopUpLabel.Name = "S1TopUpLabel"
        Me.S1TopUpLabel.Size = New System.Drawing.Size(74, 15)
        Me.S1TopUpLabel.TabIndex = 487
        Me.S1TopUpLabel.Text = "Top Up S1"
        Me.S1TopUpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_ActivationUnits
        '
        Me.S3H_ActivationUnits.AutoSize = True
        Me.S3H_ActivationUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_ActivationUnits.ForeColor = System.Drawing.Color.LightCoral
        Me.S3H_ActivationUnits.Location = New System.Drawing.Point(156, 104)
        Me.S3H_ActivationUnits.Name = "S3H_ActivationUnits"
        Me.S3H_ActivationUnits.Size = New System.Drawing.Size(22, 16)
        Me.S3H_ActivationUnits.TabIndex = 484
        Me.S3H_ActivationUnits.Text = "°F"
        '
        'S3H_ActualLabel
        '
        Me.S3H_ActualLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_ActualLabel.ForeColor = System.Drawing.Color.Red
        Me.S3H_ActualLabel.Location = New System.Drawing.Point(2, 39)
        Me.S3H_ActualLabel.Name = "S3H_ActualLabel"
        Me.S3H_ActualLabel.Size = New System.Drawing.Size(90, 35)
        Me.S3H_ActualLabel.TabIndex = 474
        Me.S3H_ActualLabel.Text = "Actual SP"
        Me.S3H_ActualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_DeltaUnits
        '
        Me.S3H_DeltaUnits.AutoSize = True
        Me.S3H_DeltaUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_DeltaUnits.ForeColor = System.Drawing.Color.Black
        Me.S3H_DeltaUnits.Location = New System.Drawing.Point(156, 77)
        Me.S3H_DeltaUnits.Name = "S3H_DeltaUnits"
        Me.S3H_DeltaUnits.Size = New System.Drawing.Size(22, 16)
        Me.S3H_DeltaUnits.TabIndex = 483
        Me.S3H_DeltaUnits.Text = "°F"
        '
        'S3H_ActualUnits
        '
        Me.S3H_ActualUnits.AutoSize = True
        Me.S3H_ActualUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_ActualUnits.ForeColor = System.Drawing.Color.Red
        Me.S3H_ActualUnits.Location = New System.Drawing.Point(156, 49)
        Me.S3H_ActualUnits.Name = "S3H_ActualUnits"
        Me.S3H_ActualUnits.Size = New System.Drawing.Size(22, 16)
        Me.S3H_ActualUnits.TabIndex = 482
        Me.S3H_ActualUnits.Text = "°F"
        '
        'S3H_SetpointUnits
        '
        Me.S3H_SetpointUnits.AutoSize = True
        Me.S3H_SetpointUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_SetpointUnits.ForeColor = System.Drawing.Color.Red
        Me.S3H_SetpointUnits.Location = New System.Drawing.Point(156, 21)
        Me.S3H_SetpointUnits.Name = "S3H_SetpointUnits"
        Me.S3H_SetpointUnits.Size = New System.Drawing.Size(22, 16)
        Me.S3H_SetpointUnits.TabIndex = 481
        Me.S3H_SetpointUnits.Text = "°F"
        '
        'S3H_TimerLabel
        '
        Me.S3H_TimerLabel.AutoSize = True
        Me.S3H_TimerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_TimerLabel.ForeColor = System.Drawing.Color.Black
        Me.S3H_TimerLabel.Location = New System.Drawing.Point(15, 159)
        Me.S3H_TimerLabel.Name = "S3H_TimerLabel"
        Me.S3H_TimerLabel.Size = New System.Drawing.Size(77, 15)
        Me.S3H_TimerLabel.TabIndex = 198
        Me.S3H_TimerLabel.Text = "Remaining"
        Me.S3H_TimerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S3H_Timer
        '
        Me.S3H_Timer.BackColor = System.Drawing.Color.White
        Me.S3H_Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S3H_Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S3H_Timer.ForeColor = System.Drawing.Color.Black
        Me.S3H_Timer.Location = New System.Drawing.Point(94, 157)
        Me.S3H_Timer.Name = "S3H_Timer"
        Me.S3H_Timer.Size = New System.Drawing.Size(58, 22)
        Me.S3H_Timer.TabIndex = 467
        Me.S3H_Timer.Text = "0:00"
        Me.S3H_Timer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stage3HLed
        '
        Me.Stage3HLed.Image = CType(resources.GetObject("Stage3HLed.Image"), System.Drawing.Image)
        Me.Stage3HLed.Location = New System.Drawing.Point(135, 103)
        Me.Stage3HLed.Name = "Stage3HLed"
        Me.Stage3HLed.Size = New System.Drawing.Size(18, 18)
        Me.Stage3HLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage3HLed.TabIndex = 196
        Me.Stage3HLed.TabStop = False
        '
        'Stage1H_Group
        '
        Me.Stage1H_Group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Stage1H_Group.Controls.Add(Me.S1H_Delta)
        Me.Stage1H_Group.Controls.Add(Me.S1H_Activation)
        Me.Stage1H_Group.Controls.Add(Me.S1H_Actual)
        Me.Stage1H_Group.Controls.Add(Me.S1H_Setpoint)
        Me.Stage1H_Group.Controls.Add(Me.S1H_ActivationUnits)
        Me.Stage1H_Group.Controls.Add(Me.S1H_DeltaUnits)
        Me.Stage1H_Group.Controls.Add(Me.S1H_ActualUnits)
        Me.Stage1H_Group.Controls.Add(Me.S1H_SetpointUnits)
        Me.Stage1H_Group.Controls.Add(Me.S1H_ActualLabel)
        Me.Stage1H_Group.Controls.Add(Me.Stage1HLed)
        Me.Stage1H_Group.Controls.Add(Me.S1H_SetpointLabel)
        Me.Stage1H_Group.Controls.Add(Me.S1H_DeltaLabel)
        Me.Stage1H_Group.Controls.Add(Me.S1H_ActivationLabel)
        Me.Stage1H_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1H_Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1H_Group.Location = New System.Drawing.Point(8, 18)
        Me.Stage1H_Group.Name = "Stage1H_Group"
        Me.Stage1H_Group.Size = New System.Drawing.Size(180, 134)
        Me.Stage1H_Group.TabIndex = 221
        Me.Stage1H_Group.TabStop = False
        Me.Stage1H_Group.Text = "Stage 1"
        '
        'S1H_Activation
        '
        Me.S1H_Activation.BackColor = System.Drawing.Color.White
        Me.S1H_Activation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1H_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_Activation.ForeColor = System.Drawing.Color.LightCoral
        Me.S1H_Activation.Location = New System.Drawing.Point(94, 105)
        Me.S1H_Activation.Name = "S1H_Activation"
        Me.S1H_Activation.Size = New System.Drawing.Size(36, 22)
        Me.S1H_Activation.TabIndex = 468
        Me.S1H_Activation.Text = "97"
        Me.S1H_Activation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1H_Actual
        '
        Me.S1H_Actual.BackColor = System.Drawing.Color.White
        Me.S1H_Actual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S1H_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_Actual.ForeColor = System.Drawing.Color.Red
        Me.S1H_Actual.Location = New System.Drawing.Point(94, 45)
        Me.S1H_Actual.Name = "S1H_Actual"
        Me.S1H_Actual.Size = New System.Drawing.Size(40, 22)
        Me.S1H_Actual.TabIndex = 473
        Me.S1H_Actual.Text = "105"
        Me.S1H_Actual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S1H_ActivationUnits
        '
        Me.S1H_ActivationUnits.AutoSize = True
        Me.S1H_ActivationUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_ActivationUnits.ForeColor = System.Drawing.Color.LightCoral
        Me.S1H_ActivationUnits.Location = New System.Drawing.Point(156, 108)
        Me.S1H_ActivationUnits.Name = "S1H_ActivationUnits"
        Me.S1H_ActivationUnits.Size = New System.Drawing.Size(22, 16)
        Me.S1H_ActivationUnits.TabIndex = 476
        Me.S1H_ActivationUnits.Text = "°F"
        '
        'S1H_DeltaUnits
        '
        Me.S1H_DeltaUnits.AutoSize = True
        Me.S1H_DeltaUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_DeltaUnits.Location = New System.Drawing.Point(156, 78)
        Me.S1H_DeltaUnits.Name = "S1H_DeltaUnits"
        Me.S1H_DeltaUnits.Size = New System.Drawing.Size(22, 16)
        Me.S1H_DeltaUnits.TabIndex = 475
        Me.S1H_DeltaUnits.Text = "°F"
        '
        'S1H_ActualUnits
        '
        Me.S1H_ActualUnits.AutoSize = True
        Me.S1H_ActualUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_ActualUnits.ForeColor = System.Drawing.Color.Red
        Me.S1H_ActualUnits.Location = New System.Drawing.Point(156, 48)
        Me.S1H_ActualUnits.Name = "S1H_ActualUnits"
        Me.S1H_ActualUnits.Size = New System.Drawing.Size(22, 16)
        Me.S1H_ActualUnits.TabIndex = 474
        Me.S1H_ActualUnits.Text = "°F"
        '
        'S1H_SetpointUnits
        '
        Me.S1H_SetpointUnits.AutoSize = True
        Me.S1H_SetpointUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_SetpointUnits.ForeColor = System.Drawing.Color.Red
        Me.S1H_SetpointUnits.Location = New System.Drawing.Point(156, 18)
        Me.S1H_SetpointUnits.Name = "S1H_SetpointUnits"
        Me.S1H_SetpointUnits.Size = New System.Drawing.Size(22, 16)
        Me.S1H_SetpointUnits.TabIndex = 226
        Me.S1H_SetpointUnits.Text = "°F"
        '
        'S1H_ActualLabel
        '
        Me.S1H_ActualLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1H_ActualLabel.ForeColor = System.Drawing.Color.Red
        Me.S1H_ActualLabel.Location = New System.Drawing.Point(2, 38)
        Me.S1H_ActualLabel.Name = "S1H_ActualLabel"
        Me.S1H_ActualLabel.Size = New System.Drawing.Size(90, 35)
        Me.S1H_ActualLabel.TabIndex = 472
        Me.S1H_ActualLabel.Text = "Actual SP"
        Me.S1H_ActualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage1HLed
        '
        Me.Stage1HLed.Image = My.Resources.Resources.green_16
        Me.Stage1HLed.Location = New System.Drawing.Point(135, 107)
        Me.Stage1HLed.Name = "Stage1HLed"
        Me.Stage1HLed.Size = New System.Drawing.Size(18, 18)
        Me.Stage1HLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1HLed.TabIndex = 194
        Me.Stage1HLed.TabStop = False
        '
        'Stage2H_Group
        '
        Me.Stage2H_Group.Controls.Add(Me.S2H_Activation)
        Me.Stage2H_Group.Controls.Add(Me.S2H_Actual)
        Me.Stage2H_Group.Controls.Add(Me.S2H_Delta)
        Me.Stage2H_Group.Controls.Add(Me.S2H_Setpoint)
        Me.Stage2H_Group.Controls.Add(Me.S2H_ActivationUnits)
        Me.Stage2H_Group.Controls.Add(Me.S2H_ActualLabel)
        Me.Stage2H_Group.Controls.Add(Me.S2H_DeltaUnits)
        Me.Stage2H_Group.Controls.Add(Me.S2H_ActualUnits)
        Me.Stage2H_Group.Controls.Add(Me.S2H_SetpointUnits)
        Me.Stage2H_Group.Controls.Add(Me.S2H_SetpointLabel)
        Me.Stage2H_Group.Controls.Add(Me.Stage2HLed)
        Me.Stage2H_Group.Controls.Add(Me.S2H_DeltaLabel)
        Me.Stage2H_Group.Controls.Add(Me.S2H_ActivationLabel)
        Me.Stage2H_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2H_Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2H_Group.Location = New System.Drawing.Point(8, 158)
        Me.Stage2H_Group.Name = "Stage2H_Group"
        Me.Stage2H_Group.Size = New System.Drawing.Size(180, 134)
        Me.Stage2H_Group.TabIndex = 0
        Me.Stage2H_Group.TabStop = False
        Me.Stage2H_Group.Text = "Stage 2"
        '
        'S2H_Activation
        '
        Me.S2H_Activation.BackColor = System.Drawing.Color.White
        Me.S2H_Activation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2H_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_Activation.ForeColor = System.Drawing.Color.LightCoral
        Me.S2H_Activation.Location = New System.Drawing.Point(94, 105)
        Me.S2H_Activation.Name = "S2H_Activation"
        Me.S2H_Activation.Size = New System.Drawing.Size(36, 22)
        Me.S2H_Activation.TabIndex = 469
        Me.S2H_Activation.Text = "0"
        Me.S2H_Activation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2H_Actual
        '
        Me.S2H_Actual.BackColor = System.Drawing.Color.White
        Me.S2H_Actual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S2H_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_Actual.ForeColor = System.Drawing.Color.Red
        Me.S2H_Actual.Location = New System.Drawing.Point(94, 45)
        Me.S2H_Actual.Name = "S2H_Actual"
        Me.S2H_Actual.Size = New System.Drawing.Size(40, 22)
        Me.S2H_Actual.TabIndex = 474
        Me.S2H_Actual.Text = "0"
        Me.S2H_Actual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2H_Delta
        '
        Me.S2H_Delta.BackColor = System.Drawing.Color.White
        Me.S2H_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_Delta.ForeColor = System.Drawing.Color.Black
        Me.S2H_Delta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2H_Delta.Location = New System.Drawing.Point(94, 75)
        Me.S2H_Delta.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.S2H_Delta.Name = "S2H_Delta"
        Me.S2H_Delta.ReadOnly = True
        Me.S2H_Delta.Size = New System.Drawing.Size(58, 22)
        Me.S2H_Delta.TabIndex = 4
        Me.S2H_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S2H_Delta.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'S2H_Setpoint
        '
        Me.S2H_Setpoint.BackColor = System.Drawing.Color.White
        Me.S2H_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_Setpoint.ForeColor = System.Drawing.Color.Red
        Me.S2H_Setpoint.Location = New System.Drawing.Point(94, 15)
        Me.S2H_Setpoint.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.S2H_Setpoint.Minimum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.S2H_Setpoint.Name = "S2H_Setpoint"
        Me.S2H_Setpoint.ReadOnly = True
        Me.S2H_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.S2H_Setpoint.TabIndex = 3
        Me.S2H_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S2H_Setpoint.Value = New Decimal(New Integer() {106, 0, 0, 0})
        '
        'S2H_ActivationUnits
        '
        Me.S2H_ActivationUnits.AutoSize = True
        Me.S2H_ActivationUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_ActivationUnits.ForeColor = System.Drawing.Color.LightCoral
        Me.S2H_ActivationUnits.Location = New System.Drawing.Point(156, 109)
        Me.S2H_ActivationUnits.Name = "S2H_ActivationUnits"
        Me.S2H_ActivationUnits.Size = New System.Drawing.Size(22, 16)
        Me.S2H_ActivationUnits.TabIndex = 480
        Me.S2H_ActivationUnits.Text = "°F"
        '
        'S2H_ActualLabel
        '
        Me.S2H_ActualLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_ActualLabel.ForeColor = System.Drawing.Color.Red
        Me.S2H_ActualLabel.Location = New System.Drawing.Point(2, 38)
        Me.S2H_ActualLabel.Name = "S2H_ActualLabel"
        Me.S2H_ActualLabel.Size = New System.Drawing.Size(90, 35)
        Me.S2H_ActualLabel.TabIndex = 474
        Me.S2H_ActualLabel.Text = "Actual SP"
        Me.S2H_ActualLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'S2H_DeltaUnits
        '
        Me.S2H_DeltaUnits.AutoSize = True
        Me.S2H_DeltaUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_DeltaUnits.ForeColor = System.Drawing.Color.Black
        Me.S2H_DeltaUnits.Location = New System.Drawing.Point(156, 78)
        Me.S2H_DeltaUnits.Name = "S2H_DeltaUnits"
        Me.S2H_DeltaUnits.Size = New System.Drawing.Size(22, 16)
        Me.S2H_DeltaUnits.TabIndex = 479
        Me.S2H_DeltaUnits.Text = "°F"
        '
        'S2H_ActualUnits
        '
        Me.S2H_ActualUnits.AutoSize = True
        Me.S2H_ActualUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_ActualUnits.ForeColor = System.Drawing.Color.Red
        Me.S2H_ActualUnits.Location = New System.Drawing.Point(156, 48)
        Me.S2H_ActualUnits.Name = "S2H_ActualUnits"
        Me.S2H_ActualUnits.Size = New System.Drawing.Size(22, 16)
        Me.S2H_ActualUnits.TabIndex = 478
        Me.S2H_ActualUnits.Text = "°F"
        '
        'S2H_SetpointUnits
        '
        Me.S2H_SetpointUnits.AutoSize = True
        Me.S2H_SetpointUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_SetpointUnits.ForeColor = System.Drawing.Color.Red
        Me.S2H_SetpointUnits.Location = New System.Drawing.Point(156, 19)
        Me.S2H_SetpointUnits.Name = "S2H_SetpointUnits"
        Me.S2H_SetpointUnits.Size = New System.Drawing.Size(22, 16)
        Me.S2H_SetpointUnits.TabIndex = 477
        Me.S2H_SetpointUnits.Text = "°F"
        '
        'S2H_SetpointLabel
        '
        Me.S2H_SetpointLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_SetpointLabel.ForeColor = System.Drawing.Color.Red
        Me.S2H_SetpointLabel.Location = New System.Drawing.Point(2, 18)
        Me.S2H_SetpointLabel.Name = "S2H_SetpointLabel"
        Me.S2H_SetpointLabel.Size = New System.Drawing.Size(91, 15)
        Me.S2H_SetpointLabel.TabIndex = 3
        Me.S2H_SetpointLabel.Text = "Max Setpoint"
        Me.S2H_SetpointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage2HLed
        '
        Me.Stage2HLed.Image = My.Resources.Resources.green_16
        Me.Stage2HLed.Location = New System.Drawing.Point(135, 108)
        Me.Stage2HLed.Name = "Stage2HLed"
        Me.Stage2HLed.Size = New System.Drawing.Size(18, 18)
        Me.Stage2HLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage2HLed.TabIndex = 195
        Me.Stage2HLed.TabStop = False
        '
        'S2H_DeltaLabel
        '
        Me.S2H_DeltaLabel.AutoSize = True
        Me.S2H_DeltaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_DeltaLabel.Location = New System.Drawing.Point(49, 78)
        Me.S2H_DeltaLabel.Name = "S2H_DeltaLabel"
        Me.S2H_DeltaLabel.Size = New System.Drawing.Size(41, 15)
        Me.S2H_DeltaLabel.TabIndex = 4
        Me.S2H_DeltaLabel.Text = "Delta"
        '
        'S2H_ActivationLabel
        '
        Me.S2H_ActivationLabel.AutoSize = True
        Me.S2H_ActivationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2H_ActivationLabel.ForeColor = System.Drawing.Color.LightCoral
        Me.S2H_ActivationLabel.Location = New System.Drawing.Point(23, 108)
        Me.S2H_ActivationLabel.Name = "S2H_ActivationLabel"
        Me.S2H_ActivationLabel.Size = New System.Drawing.Size(68, 15)
        Me.S2H_ActivationLabel.TabIndex = 0
        Me.S2H_ActivationLabel.Text = "Activation"
        '
        'Stage1C_Group
        '
        Me.Stage1C_Group.Controls.Add(Me.UnitsLabel17)
        Me.Stage1C_Group.Controls.Add(Me.S1C_Setpoint)
        Me.Stage1C_Group.Controls.Add(Me.UnitsLabel16)
        Me.Stage1C_Group.Controls.Add(Me.UnitsLabel15)
        Me.Stage1C_Group.Controls.Add(Me.S1C_Delta)
        Me.Stage1C_Group.Controls.Add(Me.S1C_Activation)
        Me.Stage1C_Group.Controls.Add(Me.Stage1CLed)
        Me.Stage1C_Group.Controls.Add(Me.Label20)
        Me.Stage1C_Group.Controls.Add(Me.Label21)
        Me.Stage1C_Group.Controls.Add(Me.Label22)
        Me.Stage1C_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1C_Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1C_Group.Location = New System.Drawing.Point(8, 18)
        Me.Stage1C_Group.Name = "Stage1C_Group"
        Me.Stage1C_Group.Size = New System.Drawing.Size(180, 100)
        Me.Stage1C_Group.TabIndex = 222
        Me.Stage1C_Group.TabStop = False
        Me.Stage1C_Group.Text = "Stage 1"
        '
        'UnitsLabel17
        '
        Me.UnitsLabel17.AutoSize = True
        Me.UnitsLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel17.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.UnitsLabel17.Location = New System.Drawing.Point(152, 74)
        Me.UnitsLabel17.Name = "UnitsLabel17"
        Me.UnitsLabel17.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel17.TabIndex = 487
        Me.UnitsLabel17.Text = "°F"
        '
        'UnitsLabel16
        '
        Me.UnitsLabel16.AutoSize = True
        Me.UnitsLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel16.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel16.Location = New System.Drawing.Point(152, 45)
        Me.UnitsLabel16.Name = "UnitsLabel16"
        Me.UnitsLabel16.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel16.TabIndex = 486
        Me.UnitsLabel16.Text = "°F"
        '
        'UnitsLabel15
        '
        Me.UnitsLabel15.AutoSize = True
        Me.UnitsLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel15.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel15.Location = New System.Drawing.Point(152, 17)
        Me.UnitsLabel15.Name = "UnitsLabel15"
        Me.UnitsLabel15.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel15.TabIndex = 485
        Me.UnitsLabel15.Text = "°F"
        '
        'Stage1CLed
        '
        Me.Stage1CLed.Image = My.Resources.Resources.green_16
        Me.Stage1CLed.Location = New System.Drawing.Point(129, 72)
        Me.Stage1CLed.Name = "Stage1CLed"
        Me.Stage1CLed.Size = New System.Drawing.Size(18, 18)
        Me.Stage1CLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1CLed.TabIndex = 216
        Me.Stage1CLed.TabStop = False
        '
        'Stage2C_Group
        '
        Me.Stage2C_Group.Controls.Add(Me.UnitsLabel20)
        Me.Stage2C_Group.Controls.Add(Me.UnitsLabel19)
        Me.Stage2C_Group.Controls.Add(Me.S2C_Setpoint)
        Me.Stage2C_Group.Controls.Add(Me.UnitsLabel18)
        Me.Stage2C_Group.Controls.Add(Me.S2C_Delta)
        Me.Stage2C_Group.Controls.Add(Me.S2C_Activation)
        Me.Stage2C_Group.Controls.Add(Me.Stage2CLed)
        Me.Stage2C_Group.Controls.Add(Me.Label17)
        Me.Stage2C_Group.Controls.Add(Me.Label19)
        Me.Stage2C_Group.Controls.Add(Me.Label18)
        Me.Stage2C_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2C_Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2C_Group.Location = New System.Drawing.Point(8, 120)
        Me.Stage2C_Group.Name = "Stage2C_Group"
        Me.Stage2C_Group.Size = New System.Drawing.Size(180, 100)
        Me.Stage2C_Group.TabIndex = 223
        Me.Stage2C_Group.TabStop = False
        Me.Stage2C_Group.Text = "Stage 2"
        '
        'UnitsLabel20
        '
        Me.UnitsLabel20.AutoSize = True
        Me.UnitsLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel20.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.UnitsLabel20.Location = New System.Drawing.Point(153, 75)
        Me.UnitsLabel20.Name = "UnitsLabel20"
        Me.UnitsLabel20.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel20.TabIndex = 490
        Me.UnitsLabel20.Text = "°F"
        '
        'UnitsLabel19
        '
        Me.UnitsLabel19.AutoSize = True
        Me.UnitsLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel19.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel19.Location = New System.Drawing.Point(153, 46)
        Me.UnitsLabel19.Name = "UnitsLabel19"
        Me.UnitsLabel19.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel19.TabIndex = 489
        Me.UnitsLabel19.Text = "°F"
        '
        'UnitsLabel18
        '
        Me.UnitsLabel18.AutoSize = True
        Me.UnitsLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel18.ForeColor = System.Drawing.Color.Blue
        Me.UnitsLabel18.Location = New System.Drawing.Point(153, 18)
        Me.UnitsLabel18.Name = "UnitsLabel18"
        Me.UnitsLabel18.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel18.TabIndex = 488
        Me.UnitsLabel18.Text = "°F"
        '
        'Stage2CLed
        '
        Me.Stage2CLed.Image = My.Resources.Resources.green_16
        Me.Stage2CLed.Location = New System.Drawing.Point(129, 72)
        Me.Stage2CLed.Name = "Stage2CLed"
        Me.Stage2CLed.Size = New System.Drawing.Size(18, 18)
        Me.Stage2CLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage2CLed.TabIndex = 217
        Me.Stage2CLed.TabStop = False
        '
        'Cold_Setpoints_Group
        '
        Me.Cold_Setpoints_Group.Controls.Add(Me.Note)
        Me.Cold_Setpoints_Group.Controls.Add(Me.Stage2C_Group)
        Me.Cold_Setpoints_Group.Controls.Add(Me.Stage1C_Group)
        Me.Cold_Setpoints_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cold_Setpoints_Group.ForeColor = System.Drawing.Color.Blue
        Me.Cold_Setpoints_Group.Location = New System.Drawing.Point(468, 111)
        Me.Cold_Setpoints_Group.Name = "Cold_Setpoints_Group"
        Me.Cold_Setpoints_Group.Size = New System.Drawing.Size(196, 228)
        Me.Cold_Setpoints_Group.TabIndex = 224
        Me.Cold_Setpoints_Group.TabStop = False
        Me.Cold_Setpoints_Group.Text = "Cold Setpoints"
        '
        'Note
        '
        Me.Note.AutoSize = True
        Me.Note.Location = New System.Drawing.Point(44, 376)
        Me.Note.Name = "Note"
        Me.Note.Size = New System.Drawing.Size(0, 15)
        Me.Note.TabIndex = 224
        '
        'ICROnOffLabel
        '
        Me.ICROnOffLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICROnOffLabel.Location = New System.Drawing.Point(3, 18)
        Me.ICROnOffLabel.Name = "ICROnOffLabel"
        Me.ICROnOffLabel.Size = New System.Drawing.Size(78, 22)
        Me.ICROnOffLabel.TabIndex = 195
        Me.ICROnOffLabel.Text = "Off"
        Me.ICROnOffLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ICRGroup
        '
        Me.ICRGroup.Controls.Add(Me.ICRTimer)
        Me.ICRGroup.Controls.Add(Me.SetICRButton)
        Me.ICRGroup.Controls.Add(Me.ICRLed)
        Me.ICRGroup.Controls.Add(Me.ICROnOffLabel)
        Me.ICRGroup.Controls.Add(Me.ICRLabel)
        Me.ICRGroup.Controls.Add(Me.OFFTimer)
        Me.ICRGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICRGroup.ForeColor = System.Drawing.Color.Black
        Me.ICRGroup.Location = New System.Drawing.Point(468, 2)
        Me.ICRGroup.Name = "ICRGroup"
        Me.ICRGroup.Size = New System.Drawing.Size(196, 48)
        Me.ICRGroup.TabIndex = 227
        Me.ICRGroup.TabStop = False
        Me.ICRGroup.Text = "Indoor Circulator"
        '
        'ICRTimer
        '
        Me.ICRTimer.BackColor = System.Drawing.Color.White
        Me.ICRTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ICRTimer.CausesValidation = False
        Me.ICRTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICRTimer.ForeColor = System.Drawing.Color.Black
        Me.ICRTimer.Location = New System.Drawing.Point(81, 18)
        Me.ICRTimer.Name = "ICRTimer"
        Me.ICRTimer.Size = New System.Drawing.Size(48, 22)
        Me.ICRTimer.TabIndex = 474
        Me.ICRTimer.Text = "00:00"
        Me.ICRTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SetICRButton
        '
        Me.SetICRButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetICRButton.ForeColor = System.Drawing.Color.Black
        Me.SetICRButton.Location = New System.Drawing.Point(151, 17)
        Me.SetICRButton.Name = "SetICRButton"
        Me.SetICRButton.Size = New System.Drawing.Size(41, 23)
        Me.SetICRButton.TabIndex = 9
        Me.SetICRButton.Text = "SET"
        Me.SetICRButton.UseVisualStyleBackColor = True
        '
        'ICRLed
        '
        Me.ICRLed.Image = My.Resources.Resources.green_16
        Me.ICRLed.Location = New System.Drawing.Point(132, 20)
        Me.ICRLed.Name = "ICRLed"
        Me.ICRLed.Size = New System.Drawing.Size(18, 18)
        Me.ICRLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ICRLed.TabIndex = 196
        Me.ICRLed.TabStop = False
        '
        'ICRLabel
        '
        Me.ICRLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICRLabel.Location = New System.Drawing.Point(12, 20)
        Me.ICRLabel.Name = "ICRLabel"
        Me.ICRLabel.Size = New System.Drawing.Size(115, 18)
        Me.ICRLabel.TabIndex = 383
        Me.ICRLabel.Text = "Indoor Circulator"
        Me.ICRLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OFFTimer
        '
        Me.OFFTimer.BackColor = System.Drawing.Color.White
        Me.OFFTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OFFTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OFFTimer.ForeColor = System.Drawing.Color.Black
        Me.OFFTimer.Location = New System.Drawing.Point(6, 18)
        Me.OFFTimer.Name = "OFFTimer"
        Me.OFFTimer.Size = New System.Drawing.Size(124, 22)
        Me.OFFTimer.TabIndex = 470
        Me.OFFTimer.Text = "00:00:00"
        Me.OFFTimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cold_Temp_Group
        '
        Me.Cold_Temp_Group.Controls.Add(Me.Label1)
        Me.Cold_Temp_Group.Controls.Add(Me.A_ColdTank)
        Me.Cold_Temp_Group.Controls.Add(Me.ColdTank)
        Me.Cold_Temp_Group.Controls.Add(Me.UnitsLabel14)
        Me.Cold_Temp_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cold_Temp_Group.ForeColor = System.Drawing.Color.Blue
        Me.Cold_Temp_Group.Location = New System.Drawing.Point(468, 60)
        Me.Cold_Temp_Group.Name = "Cold_Temp_Group"
        Me.Cold_Temp_Group.Size = New System.Drawing.Size(196, 48)
        Me.Cold_Temp_Group.TabIndex = 225
        Me.Cold_Temp_Group.TabStop = False
        Me.Cold_Temp_Group.Text = "Cold Tank"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 224
        '
        'A_ColdTank
        '
        Me.A_ColdTank.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_ColdTank.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_ColdTank.Checked = True
        Me.A_ColdTank.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_ColdTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ColdTank.ForeColor = System.Drawing.Color.Black
        Me.A_ColdTank.Image = CType(resources.GetObject("A_ColdTank.Image"), System.Drawing.Image)
        Me.A_ColdTank.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_ColdTank.Location = New System.Drawing.Point(16, 16)
        Me.A_ColdTank.Name = "A_ColdTank"
        Me.A_ColdTank.Size = New System.Drawing.Size(54, 26)
        Me.A_ColdTank.TabIndex = 10
        Me.A_ColdTank.Text = "Auto"
        Me.A_ColdTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_ColdTank.UseVisualStyleBackColor = True
        '
        'Hot_Temp_Group
        '
        Me.Hot_Temp_Group.Controls.Add(Me.FocusBox)
        Me.Hot_Temp_Group.Controls.Add(Me.Label3)
        Me.Hot_Temp_Group.Controls.Add(Me.A_HotTank)
        Me.Hot_Temp_Group.Controls.Add(Me.HotTank)
        Me.Hot_Temp_Group.Controls.Add(Me.UnitsLabel1)
        Me.Hot_Temp_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hot_Temp_Group.ForeColor = System.Drawing.Color.Red
        Me.Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
        Me.Hot_Temp_Group.Name = "Hot_Temp_Group"
        Me.Hot_Temp_Group.Size = New System.Drawing.Size(196, 48)
        Me.Hot_Temp_Group.TabIndex = 226
        Me.Hot_Temp_Group.TabStop = False
        Me.Hot_Temp_Group.Text = "Hot Tank"
        '
        'FocusBox
        '
        Me.FocusBox.AutoSize = True
        Me.FocusBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocusBox.ForeColor = System.Drawing.Color.Black
        Me.FocusBox.Location = New System.Drawing.Point(83, -3)
        Me.FocusBox.Name = "FocusBox"
        Me.FocusBox.Size = New System.Drawing.Size(80, 16)
        Me.FocusBox.TabIndex = 225
        Me.FocusBox.Text = "Focus Box"
        Me.FocusBox.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 224
        '
        'A_HotTank
        '
        Me.A_HotTank.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HotTank.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_HotTank.Checked = True
        Me.A_HotTank.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_HotTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_HotTank.ForeColor = System.Drawing.Color.Black
        Me.A_HotTank.Image = CType(resources.GetObject("A_HotTank.Image"), System.Drawing.Image)
        Me.A_HotTank.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HotTank.Location = New System.Drawing.Point(16, 16)
        Me.A_HotTank.Name = "A_HotTank"
        Me.A_HotTank.Size = New System.Drawing.Size(54, 26)
        Me.A_HotTank.TabIndex = 0
        Me.A_HotTank.Text = "Auto"
        Me.A_HotTank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HotTank.UseVisualStyleBackColor = True
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'OutdoorResetButton
        '
        Me.OutdoorResetButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.OutdoorResetButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OutdoorResetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorResetButton.Image = CType(resources.GetObject("OutdoorResetButton.Image"), System.Drawing.Image)
        Me.OutdoorResetButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutdoorResetButton.Location = New System.Drawing.Point(99, 15)
        Me.OutdoorResetButton.Name = "OutdoorResetButton"
        Me.OutdoorResetButton.Size = New System.Drawing.Size(91, 26)
        Me.OutdoorResetButton.TabIndex = 17
        Me.OutdoorResetButton.Text = "Disabled"
        Me.OutdoorResetButton.UseVisualStyleBackColor = True
        '
        'OutdoorResetButtonLabel
        '
        Me.OutdoorResetButtonLabel.AutoSize = True
        Me.OutdoorResetButtonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorResetButtonLabel.ForeColor = System.Drawing.Color.Black
        Me.OutdoorResetButtonLabel.Location = New System.Drawing.Point(103, 2)
        Me.OutdoorResetButtonLabel.Name = "OutdoorResetButtonLabel"
        Me.OutdoorResetButtonLabel.Size = New System.Drawing.Size(99, 15)
        Me.OutdoorResetButtonLabel.TabIndex = 200
        Me.OutdoorResetButtonLabel.Text = "Outdoor Reset"
        '
        'WhtOff16
        '
        Me.WhtOff16.Image = CType(resources.GetObject("WhtOff16.Image"), System.Drawing.Image)
        Me.WhtOff16.Location = New System.Drawing.Point(245, 502)
        Me.WhtOff16.Name = "WhtOff16"
        Me.WhtOff16.Size = New System.Drawing.Size(18, 18)
        Me.WhtOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhtOff16.TabIndex = 225
        Me.WhtOff16.TabStop = False
        Me.WhtOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(282, 502)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 192
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(289, 502)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 191
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(254, 502)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 193
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(293, 513)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 189
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(302, 502)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 188
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(289, 502)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 190
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'Y3ATableLabel
        '
        Me.Y3ATableLabel.AutoSize = True
        Me.Y3ATableLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3ATableLabel.ForeColor = System.Drawing.Color.Black
        Me.Y3ATableLabel.Location = New System.Drawing.Point(184, 96)
        Me.Y3ATableLabel.Name = "Y3ATableLabel"
        Me.Y3ATableLabel.Size = New System.Drawing.Size(59, 15)
        Me.Y3ATableLabel.TabIndex = 439
        Me.Y3ATableLabel.Text = "STAGE3"
        Me.Y3ATableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y2ATableLabel
        '
        Me.Y2ATableLabel.AutoSize = True
        Me.Y2ATableLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2ATableLabel.ForeColor = System.Drawing.Color.Black
        Me.Y2ATableLabel.Location = New System.Drawing.Point(121, 96)
        Me.Y2ATableLabel.Name = "Y2ATableLabel"
        Me.Y2ATableLabel.Size = New System.Drawing.Size(59, 15)
        Me.Y2ATableLabel.TabIndex = 438
        Me.Y2ATableLabel.Text = "STAGE2"
        Me.Y2ATableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(58, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 15)
        Me.Label15.TabIndex = 437
        Me.Label15.Text = "STAGE1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorResetFactorHeat
        '
        Me.OutdoorResetFactorHeat.BackColor = System.Drawing.Color.White
        Me.OutdoorResetFactorHeat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OutdoorResetFactorHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorResetFactorHeat.ForeColor = System.Drawing.Color.Purple
        Me.OutdoorResetFactorHeat.Location = New System.Drawing.Point(151, 50)
        Me.OutdoorResetFactorHeat.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.OutdoorResetFactorHeat.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.OutdoorResetFactorHeat.Name = "OutdoorResetFactorHeat"
        Me.OutdoorResetFactorHeat.ReadOnly = True
        Me.OutdoorResetFactorHeat.Size = New System.Drawing.Size(59, 22)
        Me.OutdoorResetFactorHeat.TabIndex = 15
        Me.OutdoorResetFactorHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OutdoorResetFactorHeat.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Purple
        Me.Label31.Location = New System.Drawing.Point(5, 53)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(143, 15)
        Me.Label31.TabIndex = 407
        Me.Label31.Text = "Outdoor Reset Factor"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorResetTableGroup
        '
        Me.OutdoorResetTableGroup.Controls.Add(Me.Label4)
        Me.OutdoorResetTableGroup.Controls.Add(Me.LineGroup)
        Me.OutdoorResetTableGroup.Controls.Add(Me.UnitsLabel21)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Label23)
        Me.OutdoorResetTableGroup.Controls.Add(Me.OutdoorTemp)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_1)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level1Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_1)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level4Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_1)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level5Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_4)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_4)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_3)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_5)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level3Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_2)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_4)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_3)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_5)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_2)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level2Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_3)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_2)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_5)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Level0Label)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y1A_0)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2A_0)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3A_0)
        Me.OutdoorResetTableGroup.Controls.Add(Me.UnitsLabel22)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Label34)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y3ATableLabel)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Y2ATableLabel)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Label15)
        Me.OutdoorResetTableGroup.Controls.Add(Me.OutdoorResetFactorHeat)
        Me.OutdoorResetTableGroup.Controls.Add(Me.Label31)
        Me.OutdoorResetTableGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorResetTableGroup.ForeColor = System.Drawing.Color.Red
        Me.OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 111)
        Me.OutdoorResetTableGroup.Name = "OutdoorResetTableGroup"
        Me.OutdoorResetTableGroup.Size = New System.Drawing.Size(250, 304)
        Me.OutdoorResetTableGroup.TabIndex = 375
        Me.OutdoorResetTableGroup.TabStop = False
        Me.OutdoorResetTableGroup.Text = "Outdoor Reset Table (Heating)"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(2, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 48)
        Me.Label4.TabIndex = 474
        Me.Label4.Text = "MAX"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineGroup
        '
        Me.LineGroup.BackColor = System.Drawing.Color.Red
        Me.LineGroup.Location = New System.Drawing.Point(24, 145)
        Me.LineGroup.Name = "LineGroup"
        Me.LineGroup.Size = New System.Drawing.Size(220, 4)
        Me.LineGroup.TabIndex = 473
        Me.LineGroup.TabStop = False
        '
        'UnitsLabel21
        '
        Me.UnitsLabel21.AutoSize = True
        Me.UnitsLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel21.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel21.Location = New System.Drawing.Point(214, 24)
        Me.UnitsLabel21.Name = "UnitsLabel21"
        Me.UnitsLabel21.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel21.TabIndex = 469
        Me.UnitsLabel21.Text = "°F"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(33, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(114, 15)
        Me.Label23.TabIndex = 468
        Me.Label23.Text = "Outdoor Ambient"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutdoorTemp
        '
        Me.OutdoorTemp.BackColor = System.Drawing.Color.White
        Me.OutdoorTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutdoorTemp.ForeColor = System.Drawing.Color.Green
        Me.OutdoorTemp.Location = New System.Drawing.Point(151, 20)
        Me.OutdoorTemp.Name = "OutdoorTemp"
        Me.OutdoorTemp.Size = New System.Drawing.Size(58, 22)
        Me.OutdoorTemp.TabIndex = 467
        Me.OutdoorTemp.Text = "0"
        Me.OutdoorTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_1
        '
        Me.Y2A_1.BackColor = System.Drawing.Color.White
        Me.Y2A_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_1.ForeColor = System.Drawing.Color.Black
        Me.Y2A_1.Location = New System.Drawing.Point(121, 152)
        Me.Y2A_1.Name = "Y2A_1"
        Me.Y2A_1.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_1.TabIndex = 458
        Me.Y2A_1.Text = "0"
        Me.Y2A_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level1Label
        '
        Me.Level1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level1Label.ForeColor = System.Drawing.Color.Black
        Me.Level1Label.Location = New System.Drawing.Point(3, 154)
        Me.Level1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level1Label.Name = "Level1Label"
        Me.Level1Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Level1Label.Size = New System.Drawing.Size(54, 16)
        Me.Level1Label.TabIndex = 447
        Me.Level1Label.Text = ">5°F"
        Me.Level1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1A_1
        '
        Me.Y1A_1.BackColor = System.Drawing.Color.White
        Me.Y1A_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_1.ForeColor = System.Drawing.Color.Black
        Me.Y1A_1.Location = New System.Drawing.Point(57, 152)
        Me.Y1A_1.Name = "Y1A_1"
        Me.Y1A_1.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_1.TabIndex = 463
        Me.Y1A_1.Text = "0"
        Me.Y1A_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level4Label
        '
        Me.Level4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level4Label.ForeColor = System.Drawing.Color.Black
        Me.Level4Label.Location = New System.Drawing.Point(3, 244)
        Me.Level4Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level4Label.Name = "Level4Label"
        Me.Level4Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Level4Label.Size = New System.Drawing.Size(54, 16)
        Me.Level4Label.TabIndex = 450
        Me.Level4Label.Text = ">35°F"
        Me.Level4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y3A_1
        '
        Me.Y3A_1.BackColor = System.Drawing.Color.White
        Me.Y3A_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_1.ForeColor = System.Drawing.Color.Black
        Me.Y3A_1.Location = New System.Drawing.Point(185, 152)
        Me.Y3A_1.Name = "Y3A_1"
        Me.Y3A_1.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_1.TabIndex = 459
        Me.Y3A_1.Text = "0"
        Me.Y3A_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level5Label
        '
        Me.Level5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level5Label.ForeColor = System.Drawing.Color.Black
        Me.Level5Label.Location = New System.Drawing.Point(3, 274)
        Me.Level5Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level5Label.Name = "Level5Label"
        Me.Level5Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Level5Label.Size = New System.Drawing.Size(54, 16)
        Me.Level5Label.TabIndex = 451
        Me.Level5Label.Text = ">45°F"
        Me.Level5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1A_4
        '
        Me.Y1A_4.BackColor = System.Drawing.Color.White
        Me.Y1A_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_4.ForeColor = System.Drawing.Color.Black
        Me.Y1A_4.Location = New System.Drawing.Point(57, 242)
        Me.Y1A_4.Name = "Y1A_4"
        Me.Y1A_4.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_4.TabIndex = 466
        Me.Y1A_4.Text = "0"
        Me.Y1A_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_4
        '
        Me.Y2A_4.BackColor = System.Drawing.Color.White
        Me.Y2A_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_4.ForeColor = System.Drawing.Color.Black
        Me.Y2A_4.Location = New System.Drawing.Point(121, 242)
        Me.Y2A_4.Name = "Y2A_4"
        Me.Y2A_4.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_4.TabIndex = 460
        Me.Y2A_4.Text = "0"
        Me.Y2A_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y1A_3
        '
        Me.Y1A_3.BackColor = System.Drawing.Color.White
        Me.Y1A_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_3.ForeColor = System.Drawing.Color.Black
        Me.Y1A_3.Location = New System.Drawing.Point(57, 212)
        Me.Y1A_3.Name = "Y1A_3"
        Me.Y1A_3.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_3.TabIndex = 465
        Me.Y1A_3.Text = "0"
        Me.Y1A_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y1A_5
        '
        Me.Y1A_5.BackColor = System.Drawing.Color.White
        Me.Y1A_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_5.ForeColor = System.Drawing.Color.Black
        Me.Y1A_5.Location = New System.Drawing.Point(57, 272)
        Me.Y1A_5.Name = "Y1A_5"
        Me.Y1A_5.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_5.TabIndex = 462
        Me.Y1A_5.Text = "0"
        Me.Y1A_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level3Label
        '
        Me.Level3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level3Label.ForeColor = System.Drawing.Color.Black
        Me.Level3Label.Location = New System.Drawing.Point(3, 214)
        Me.Level3Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level3Label.Name = "Level3Label"
        Me.Level3Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Level3Label.Size = New System.Drawing.Size(54, 16)
        Me.Level3Label.TabIndex = 449
        Me.Level3Label.Text = ">25°F"
        Me.Level3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1A_2
        '
        Me.Y1A_2.BackColor = System.Drawing.Color.White
        Me.Y1A_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_2.ForeColor = System.Drawing.Color.Black
        Me.Y1A_2.Location = New System.Drawing.Point(57, 182)
        Me.Y1A_2.Name = "Y1A_2"
        Me.Y1A_2.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_2.TabIndex = 464
        Me.Y1A_2.Text = "0"
        Me.Y1A_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y3A_4
        '
        Me.Y3A_4.BackColor = System.Drawing.Color.White
        Me.Y3A_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_4.ForeColor = System.Drawing.Color.Black
        Me.Y3A_4.Location = New System.Drawing.Point(185, 242)
        Me.Y3A_4.Name = "Y3A_4"
        Me.Y3A_4.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_4.TabIndex = 453
        Me.Y3A_4.Text = "0"
        Me.Y3A_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_3
        '
        Me.Y2A_3.BackColor = System.Drawing.Color.White
        Me.Y2A_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_3.ForeColor = System.Drawing.Color.Black
        Me.Y2A_3.Location = New System.Drawing.Point(121, 212)
        Me.Y2A_3.Name = "Y2A_3"
        Me.Y2A_3.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_3.TabIndex = 456
        Me.Y2A_3.Text = "0"
        Me.Y2A_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_5
        '
        Me.Y2A_5.BackColor = System.Drawing.Color.White
        Me.Y2A_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_5.ForeColor = System.Drawing.Color.Black
        Me.Y2A_5.Location = New System.Drawing.Point(121, 272)
        Me.Y2A_5.Name = "Y2A_5"
        Me.Y2A_5.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_5.TabIndex = 452
        Me.Y2A_5.Text = "0"
        Me.Y2A_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_2
        '
        Me.Y2A_2.BackColor = System.Drawing.Color.White
        Me.Y2A_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_2.ForeColor = System.Drawing.Color.Black
        Me.Y2A_2.Location = New System.Drawing.Point(121, 182)
        Me.Y2A_2.Name = "Y2A_2"
        Me.Y2A_2.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_2.TabIndex = 454
        Me.Y2A_2.Text = "0"
        Me.Y2A_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level2Label
        '
        Me.Level2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level2Label.ForeColor = System.Drawing.Color.Black
        Me.Level2Label.Location = New System.Drawing.Point(3, 184)
        Me.Level2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level2Label.Name = "Level2Label"
        Me.Level2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Level2Label.Size = New System.Drawing.Size(54, 16)
        Me.Level2Label.TabIndex = 448
        Me.Level2Label.Text = ">15°F"
        Me.Level2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y3A_3
        '
        Me.Y3A_3.BackColor = System.Drawing.Color.White
        Me.Y3A_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_3.ForeColor = System.Drawing.Color.Black
        Me.Y3A_3.Location = New System.Drawing.Point(185, 212)
        Me.Y3A_3.Name = "Y3A_3"
        Me.Y3A_3.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_3.TabIndex = 461
        Me.Y3A_3.Text = "0"
        Me.Y3A_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y3A_2
        '
        Me.Y3A_2.BackColor = System.Drawing.Color.White
        Me.Y3A_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_2.ForeColor = System.Drawing.Color.Black
        Me.Y3A_2.Location = New System.Drawing.Point(185, 182)
        Me.Y3A_2.Name = "Y3A_2"
        Me.Y3A_2.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_2.TabIndex = 455
        Me.Y3A_2.Text = "0"
        Me.Y3A_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y3A_5
        '
        Me.Y3A_5.BackColor = System.Drawing.Color.White
        Me.Y3A_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_5.ForeColor = System.Drawing.Color.Black
        Me.Y3A_5.Location = New System.Drawing.Point(185, 272)
        Me.Y3A_5.Name = "Y3A_5"
        Me.Y3A_5.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_5.TabIndex = 457
        Me.Y3A_5.Text = "0"
        Me.Y3A_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Level0Label
        '
        Me.Level0Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Level0Label.ForeColor = System.Drawing.Color.Red
        Me.Level0Label.Location = New System.Drawing.Point(3, 110)
        Me.Level0Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Level0Label.Name = "Level0Label"
        Me.Level0Label.Size = New System.Drawing.Size(54, 32)
        Me.Level0Label.TabIndex = 445
        Me.Level0Label.Text = "<5°F"
        Me.Level0Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Y1A_0
        '
        Me.Y1A_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y1A_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y1A_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y1A_0.ForeColor = System.Drawing.Color.Red
        Me.Y1A_0.Location = New System.Drawing.Point(57, 116)
        Me.Y1A_0.Name = "Y1A_0"
        Me.Y1A_0.Size = New System.Drawing.Size(58, 22)
        Me.Y1A_0.TabIndex = 446
        Me.Y1A_0.Text = "0"
        Me.Y1A_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y2A_0
        '
        Me.Y2A_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y2A_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y2A_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y2A_0.ForeColor = System.Drawing.Color.Red
        Me.Y2A_0.Location = New System.Drawing.Point(121, 116)
        Me.Y2A_0.Name = "Y2A_0"
        Me.Y2A_0.Size = New System.Drawing.Size(58, 22)
        Me.Y2A_0.TabIndex = 443
        Me.Y2A_0.Text = "0"
        Me.Y2A_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y3A_0
        '
        Me.Y3A_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Y3A_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y3A_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Y3A_0.ForeColor = System.Drawing.Color.Red
        Me.Y3A_0.Location = New System.Drawing.Point(185, 116)
        Me.Y3A_0.Name = "Y3A_0"
        Me.Y3A_0.Size = New System.Drawing.Size(58, 22)
        Me.Y3A_0.TabIndex = 444
        Me.Y3A_0.Text = "0"
        Me.Y3A_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsLabel22
        '
        Me.UnitsLabel22.AutoSize = True
        Me.UnitsLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel22.ForeColor = System.Drawing.Color.Purple
        Me.UnitsLabel22.Location = New System.Drawing.Point(214, 53)
        Me.UnitsLabel22.Name = "UnitsLabel22"
        Me.UnitsLabel22.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel22.TabIndex = 226
        Me.UnitsLabel22.Text = "°F"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(82, 79)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 15)
        Me.Label34.TabIndex = 441
        Me.Label34.Text = "SETPOINTS TABLE"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SetpointsUnitsButton)
        Me.GroupBox1.Controls.Add(Me.OutdoorResetButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(196, 48)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        '
        'SetpointsUnitsButton
        '
        Me.SetpointsUnitsButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.SetpointsUnitsButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SetpointsUnitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetpointsUnitsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SetpointsUnitsButton.Location = New System.Drawing.Point(5, 15)
        Me.SetpointsUnitsButton.Name = "SetpointsUnitsButton"
        Me.SetpointsUnitsButton.Size = New System.Drawing.Size(91, 26)
        Me.SetpointsUnitsButton.TabIndex = 16
        Me.SetpointsUnitsButton.Text = "STANDARD"
        Me.SetpointsUnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SetpointsUnitsButton.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(7, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 15)
        Me.Label26.TabIndex = 377
        Me.Label26.Text = "Setpoint Units"
        '
        'DelayObjectUpdateTimer
        '
        Me.DelayObjectUpdateTimer.Interval = 5000
        '
        'AmberOn16
        '
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn16.Location = New System.Drawing.Point(254, 526)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOn16.TabIndex = 469
        Me.AmberOn16.TabStop = False
        Me.AmberOn16.Visible = False
        '
        'AmberOff16
        '
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOff16.Location = New System.Drawing.Point(278, 526)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOff16.TabIndex = 470
        Me.AmberOff16.TabStop = False
        Me.AmberOff16.Visible = False
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'TwoTankGroup
        '
        Me.TwoTankGroup.Controls.Add(Me.JumperTwoTankAuto)
        Me.TwoTankGroup.Controls.Add(Me.JumperColdTankEnable)
        Me.TwoTankGroup.Controls.Add(Me.JumperHotTankEnable)
        Me.TwoTankGroup.Controls.Add(Me.JumperHotColdPriority)
        Me.TwoTankGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoTankGroup.ForeColor = System.Drawing.Color.Black
        Me.TwoTankGroup.Location = New System.Drawing.Point(468, 487)
        Me.TwoTankGroup.Name = "TwoTankGroup"
        Me.TwoTankGroup.Size = New System.Drawing.Size(196, 142)
        Me.TwoTankGroup.TabIndex = 471
        Me.TwoTankGroup.TabStop = False
        Me.TwoTankGroup.Text = "Two Tank System Settings"
        '
        'JumperTwoTankAuto
        '
        Me.JumperTwoTankAuto.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperTwoTankAuto.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JumperTwoTankAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumperTwoTankAuto.ForeColor = System.Drawing.Color.Black
        Me.JumperTwoTankAuto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JumperTwoTankAuto.Location = New System.Drawing.Point(7, 19)
        Me.JumperTwoTankAuto.Name = "JumperTwoTankAuto"
        Me.JumperTwoTankAuto.Size = New System.Drawing.Size(182, 26)
        Me.JumperTwoTankAuto.TabIndex = 195
        Me.JumperTwoTankAuto.Text = "Auto-Maintain Tanks"
        Me.JumperTwoTankAuto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JumperTwoTankAuto.UseVisualStyleBackColor = True
        '
        'JumperColdTankEnable
        '
        Me.JumperColdTankEnable.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperColdTankEnable.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JumperColdTankEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumperColdTankEnable.ForeColor = System.Drawing.Color.Blue
        Me.JumperColdTankEnable.Image = CType(resources.GetObject("JumperColdTankEnable.Image"), System.Drawing.Image)
        Me.JumperColdTankEnable.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JumperColdTankEnable.Location = New System.Drawing.Point(6, 109)
        Me.JumperColdTankEnable.Name = "JumperColdTankEnable"
        Me.JumperColdTankEnable.Size = New System.Drawing.Size(182, 26)
        Me.JumperColdTankEnable.TabIndex = 194
        Me.JumperColdTankEnable.Text = "Cold Tank Disabled"
        Me.JumperColdTankEnable.UseVisualStyleBackColor = True
        '
        'JumperHotTankEnable
        '
        Me.JumperHotTankEnable.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperHotTankEnable.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JumperHotTankEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumperHotTankEnable.ForeColor = System.Drawing.Color.Red
        Me.JumperHotTankEnable.Image = CType(resources.GetObject("JumperHotTankEnable.Image"), System.Drawing.Image)
        Me.JumperHotTankEnable.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JumperHotTankEnable.Location = New System.Drawing.Point(6, 79)
        Me.JumperHotTankEnable.Name = "JumperHotTankEnable"
        Me.JumperHotTankEnable.Size = New System.Drawing.Size(182, 26)
        Me.JumperHotTankEnable.TabIndex = 193
        Me.JumperHotTankEnable.Text = "Hot Tank Disabled"
        Me.JumperHotTankEnable.UseVisualStyleBackColor = True
        '
        'JumperHotColdPriority
        '
        Me.JumperHotColdPriority.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperHotColdPriority.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JumperHotColdPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumperHotColdPriority.Image = My.Resources.Resources.red_16_on
        Me.JumperHotColdPriority.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JumperHotColdPriority.Location = New System.Drawing.Point(6, 49)
        Me.JumperHotColdPriority.Name = "JumperHotColdPriority"
        Me.JumperHotColdPriority.Size = New System.Drawing.Size(182, 26)
        Me.JumperHotColdPriority.TabIndex = 191
        Me.JumperHotColdPriority.Text = "Hot Tank Priority"
        Me.JumperHotColdPriority.UseVisualStyleBackColor = True
        '
        'YelOn16
        '
        Me.YelOn16.Image = My.Resources.Resources.yellow_16_on
        Me.YelOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn16.Location = New System.Drawing.Point(302, 529)
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Size = New System.Drawing.Size(18, 18)
        Me.YelOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn16.TabIndex = 472
        Me.YelOn16.TabStop = False
        Me.YelOn16.Visible = False
        '
        'frmSetpointControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(672, 635)
        Me.Controls.Add(Me.YelOn16)
        Me.Controls.Add(Me.TwoTankGroup)
        Me.Controls.Add(Me.AmberOff16)
        Me.Controls.Add(Me.AmberOn16)
        Me.Controls.Add(Me.OutdoorResetButtonLabel)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OutdoorResetTableGroup)
        Me.Controls.Add(Me.Hot_Temp_Group)
        Me.Controls.Add(Me.Cold_Temp_Group)
        Me.Controls.Add(Me.WhtOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.ICRGroup)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.Cold_Setpoints_Group)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.Hot_Setpoints_Group)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSetpointControl"
        Me.Text = "Setpoint Control"
        CType(Me.S1H_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1H_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3H_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3H_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S3H_Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2C_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2C_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1C_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S1C_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Hot_Setpoints_Group.ResumeLayout(False)
        Me.Stage3H_Group.ResumeLayout(False)
        Me.Stage3H_Group.PerformLayout()
        CType(Me.Stage3HLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1H_Group.ResumeLayout(False)
        Me.Stage1H_Group.PerformLayout()
        CType(Me.Stage1HLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2H_Group.ResumeLayout(False)
        Me.Stage2H_Group.PerformLayout()
        CType(Me.S2H_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S2H_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage2HLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1C_Group.ResumeLayout(False)
        Me.Stage1C_Group.PerformLayout()
        CType(Me.Stage1CLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2C_Group.ResumeLayout(False)
        Me.Stage2C_Group.PerformLayout()
        CType(Me.Stage2CLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cold_Setpoints_Group.ResumeLayout(False)
        Me.Cold_Setpoints_Group.PerformLayout()
        Me.ICRGroup.ResumeLayout(False)
        CType(Me.ICRLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cold_Temp_Group.ResumeLayout(False)
        Me.Cold_Temp_Group.PerformLayout()
        Me.Hot_Temp_Group.ResumeLayout(False)
        Me.Hot_Temp_Group.PerformLayout()
        CType(Me.WhtOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutdoorResetFactorHeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutdoorResetTableGroup.ResumeLayout(False)
        Me.OutdoorResetTableGroup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TwoTankGroup.ResumeLayout(False)
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
