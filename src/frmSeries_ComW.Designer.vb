Partial Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_ComW))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.HPS1 = New System.Windows.Forms.TextBox()
        Me.SuctionLabel = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.LPS1 = New System.Windows.Forms.TextBox()
        Me.LPS2 = New System.Windows.Forms.TextBox()
        Me.HPS2 = New System.Windows.Forms.TextBox()
        Me.S1AlarmIgnoreLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Temperatures1_Group = New System.Windows.Forms.GroupBox()
        Me.DT1Label = New System.Windows.Forms.Label()
        Me.APP1Label = New System.Windows.Forms.Label()
        Me.APP1unitLabel = New System.Windows.Forms.Label()
        Me.COND_APP1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.EVAP_DELTA1 = New System.Windows.Forms.Label()
        Me.WhiteOn16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn24 = New System.Windows.Forms.PictureBox()
        Me.PurpleOn24 = New System.Windows.Forms.PictureBox()
        Me.AmberOff16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn24 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel13 = New System.Windows.Forms.Label()
        Me.WhiteOff24 = New System.Windows.Forms.PictureBox()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP = New System.Windows.Forms.CheckBox()
        Me.SH_Setpoint = New System.Windows.Forms.TextBox()
        Me.VaporLineTemp1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CondensingTemp1 = New System.Windows.Forms.Label()
        Me.SH1_Value = New System.Windows.Forms.Label()
        Me.EvaporatingTemp1 = New System.Windows.Forms.Label()
        Me.EEV1_Position_Group = New System.Windows.Forms.GroupBox()
        Me.InServiceMode1LED = New System.Windows.Forms.PictureBox()
        Me.EEV1Led = New System.Windows.Forms.PictureBox()
        Me.Service1Button = New System.Windows.Forms.CheckBox()
        Me.A_EEV1 = New System.Windows.Forms.CheckBox()
        Me.ManualPosition1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ManualPosition1PCTLabel = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CurrentPosition1 = New System.Windows.Forms.Label()
        Me.CurrentSteps1 = New System.Windows.Forms.Label()
        Me.Pressures1_Group = New System.Windows.Forms.GroupBox()
        Me.HPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP1 = New System.Windows.Forms.Label()
        Me.LPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP1Label = New System.Windows.Forms.Label()
        Me.CompressionRatio1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.A_LPS1 = New System.Windows.Forms.CheckBox()
        Me.A_HPS1 = New System.Windows.Forms.CheckBox()
        Me.LPS1_Count = New System.Windows.Forms.Label()
        Me.HPS1_Count = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.S2DemandLabel = New System.Windows.Forms.Label()
        Me.S2_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.Compressor1Group = New System.Windows.Forms.GroupBox()
        Me.SC1_OverrideButton = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SC_Timer1Label = New System.Windows.Forms.Label()
        Me.Current1Label = New System.Windows.Forms.Label()
        Me.Current1UnitsLabel = New System.Windows.Forms.Label()
        Me.T_Y1A = New System.Windows.Forms.CheckBox()
        Me.LEDY1A = New System.Windows.Forms.PictureBox()
        Me.S1_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.LedStage1 = New System.Windows.Forms.PictureBox()
        Me.SC_Timer1 = New System.Windows.Forms.Label()
        Me.AI_0 = New System.Windows.Forms.Label()
        Me.Stage1Timer = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Compressor2Group = New System.Windows.Forms.GroupBox()
        Me.SC2_OverrideButton = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SC_Timer2Label = New System.Windows.Forms.Label()
        Me.Current2Label = New System.Windows.Forms.Label()
        Me.Current2UnitsLabel = New System.Windows.Forms.Label()
        Me.LedStage2 = New System.Windows.Forms.PictureBox()
        Me.LEDY2A = New System.Windows.Forms.PictureBox()
        Me.T_Y2A = New System.Windows.Forms.CheckBox()
        Me.SC_Timer2 = New System.Windows.Forms.Label()
        Me.AI_1 = New System.Windows.Forms.Label()
        Me.Stage2Timer = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DHW1_Group = New System.Windows.Forms.GroupBox()
        Me.LedDHW1_EN = New System.Windows.Forms.PictureBox()
        Me.T_DHW1_EN = New System.Windows.Forms.CheckBox()
        Me.LedDHW1 = New System.Windows.Forms.PictureBox()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve1_Group = New System.Windows.Forms.GroupBox()
        Me.RV1DisabledLED = New System.Windows.Forms.PictureBox()
        Me.LedRV1 = New System.Windows.Forms.PictureBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.T_RV1 = New System.Windows.Forms.CheckBox()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve2_Group = New System.Windows.Forms.GroupBox()
        Me.RV2DisabledLED = New System.Windows.Forms.PictureBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.T_RV2 = New System.Windows.Forms.CheckBox()
        Me.LedRV2 = New System.Windows.Forms.PictureBox()
        Me.DHW2_Group = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LedDHW2_EN = New System.Windows.Forms.PictureBox()
        Me.LedDHW2 = New System.Windows.Forms.PictureBox()
        Me.T_DHW2_EN = New System.Windows.Forms.CheckBox()
        Me.Pressures2_Group = New System.Windows.Forms.GroupBox()
        Me.HPS2_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.LPS2_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.dP2 = New System.Windows.Forms.Label()
        Me.dP2Label = New System.Windows.Forms.Label()
        Me.CompressionRatio2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.A_HPS2 = New System.Windows.Forms.CheckBox()
        Me.S2AlarmIgnoreLabel = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.Suction2Label = New System.Windows.Forms.Label()
        Me.A_LPS2 = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.LPS2_Count = New System.Windows.Forms.Label()
        Me.HPS2_Count = New System.Windows.Forms.Label()
        Me.Temperatures2_Group = New System.Windows.Forms.GroupBox()
        Me.DT2Label = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COND_APP2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EVAP_DELTA2 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP2 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.VaporLineTemp2 = New System.Windows.Forms.TextBox()
        Me.SH_SetpointCopy = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.UnitsLabel12 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.UnitsLabel14 = New System.Windows.Forms.Label()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.UnitsLabel11 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.UnitsLabel10 = New System.Windows.Forms.Label()
        Me.SH2_Value = New System.Windows.Forms.Label()
        Me.CondensingTemp2 = New System.Windows.Forms.Label()
        Me.EvaporatingTemp2 = New System.Windows.Forms.Label()
        Me.EEV2_Position_Group = New System.Windows.Forms.GroupBox()
        Me.InServiceMode2LED = New System.Windows.Forms.PictureBox()
        Me.EEV2Led = New System.Windows.Forms.PictureBox()
        Me.Service2Button = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.A_EEV2 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ManualPosition2PCTLabel = New System.Windows.Forms.Label()
        Me.ManualPosition2 = New System.Windows.Forms.TextBox()
        Me.CurrentPosition2 = New System.Windows.Forms.Label()
        Me.CurrentSteps2 = New System.Windows.Forms.Label()
        Me.SystemModeGroup = New System.Windows.Forms.GroupBox()
        Me.HP_ID = New System.Windows.Forms.TextBox()
        Me.WV_OverrideButton = New System.Windows.Forms.Button()
        Me.SlashLabel = New System.Windows.Forms.Label()
        Me.CoolLabel = New System.Windows.Forms.Label()
        Me.HeatLabel = New System.Windows.Forms.Label()
        Me.T_O = New System.Windows.Forms.CheckBox()
        Me.OperatingModeLED = New System.Windows.Forms.PictureBox()
        Me.OperatingModeLabel = New System.Windows.Forms.Label()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HydAuxGroup = New System.Windows.Forms.GroupBox()
        Me.T_Y3A = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.HydAuxLed = New System.Windows.Forms.PictureBox()
        Me.SC1TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.SC2TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.Temperatures1_Group.SuspendLayout()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurpleOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EEV1_Position_Group.SuspendLayout()
        CType(Me.InServiceMode1LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV1Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pressures1_Group.SuspendLayout()
        CType(Me.HPS1_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS1_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Compressor1Group.SuspendLayout()
        CType(Me.LEDY1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Compressor2Group.SuspendLayout()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDY2A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DHW1_Group.SuspendLayout()
        CType(Me.LedDHW1_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedDHW1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage1Group.SuspendLayout()
        Me.ReversingValve1_Group.SuspendLayout()
        CType(Me.RV1DisabledLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stage2Group.SuspendLayout()
        Me.ReversingValve2_Group.SuspendLayout()
        CType(Me.RV2DisabledLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DHW2_Group.SuspendLayout()
        CType(Me.LedDHW2_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedDHW2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pressures2_Group.SuspendLayout()
        CType(Me.HPS2_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPS2_AlarmLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Temperatures2_Group.SuspendLayout()
        Me.EEV2_Position_Group.SuspendLayout()
        CType(Me.InServiceMode2LED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EEV2Led, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SystemModeGroup.SuspendLayout()
        CType(Me.OperatingModeLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HydAuxGroup.SuspendLayout()
        CType(Me.HydAuxLed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(3, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 16)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Discharge"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.Location = New System.Drawing.Point(199, 61)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel2.TabIndex = 99
        Me.UnitsLabel2.Text = "PSIG"
        '
        'HPS1
        '
        Me.HPS1.BackColor = System.Drawing.Color.White
        Me.HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1.Location = New System.Drawing.Point(141, 58)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(55, 22)
        Me.HPS1.TabIndex = 97
        Me.HPS1.Text = "0.0"
        Me.HPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SuctionLabel
        '
        Me.SuctionLabel.AutoSize = True
        Me.SuctionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuctionLabel.ForeColor = System.Drawing.Color.Blue
        Me.SuctionLabel.Location = New System.Drawing.Point(20, 25)
        Me.SuctionLabel.Name = "SuctionLabel"
        Me.SuctionLabel.Size = New System.Drawing.Size(59, 16)
        Me.SuctionLabel.TabIndex = 104
        Me.SuctionLabel.Text = "Suction"
        Me.SuctionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel1
        '
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel1.Location = New System.Drawing.Point(198, 25)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel1.TabIndex = 103
        Me.UnitsLabel1.Text = "PSIG"
        '
        'LPS1
        '
        Me.LPS1.BackColor = System.Drawing.Color.White
        Me.LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1.Location = New System.Drawing.Point(141, 22)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(55, 22)
        Me.LPS1.TabIndex = 101
        Me.LPS1.Text = "0.0"
        Me.LPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LPS2
        '
        Me.LPS2.BackColor = System.Drawing.Color.White
        Me.LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2.Location = New System.Drawing.Point(141, 22)
        Me.LPS2.Name = "LPS2"
        Me.LPS2.Size = New System.Drawing.Size(55, 22)
        Me.LPS2.TabIndex = 112
        Me.LPS2.Text = "0.0"
        Me.LPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HPS2
        '
        Me.HPS2.BackColor = System.Drawing.Color.White
        Me.HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2.Location = New System.Drawing.Point(141, 59)
        Me.HPS2.Name = "HPS2"
        Me.HPS2.Size = New System.Drawing.Size(55, 22)
        Me.HPS2.TabIndex = 108
        Me.HPS2.Text = "0.0"
        Me.HPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'S1AlarmIgnoreLabel
        '
        Me.S1AlarmIgnoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1AlarmIgnoreLabel.Location = New System.Drawing.Point(180, 8)
        Me.S1AlarmIgnoreLabel.Name = "S1AlarmIgnoreLabel"
        Me.S1AlarmIgnoreLabel.Size = New System.Drawing.Size(100, 15)
        Me.S1AlarmIgnoreLabel.TabIndex = 119
        Me.S1AlarmIgnoreLabel.Text = "Alarm"
        Me.S1AlarmIgnoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(280, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 15)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Count"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(163, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 133
        Me.Label14.Text = "Evaporator"
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.Location = New System.Drawing.Point(298, 20)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel6.TabIndex = 140
        Me.UnitsLabel6.Text = "°F"
        '
        'Temperatures1_Group
        '
        Me.Temperatures1_Group.Controls.Add(Me.DT1Label)
        Me.Temperatures1_Group.Controls.Add(Me.APP1Label)
        Me.Temperatures1_Group.Controls.Add(Me.APP1unitLabel)
        Me.Temperatures1_Group.Controls.Add(Me.COND_APP1)
        Me.Temperatures1_Group.Controls.Add(Me.Label31)
        Me.Temperatures1_Group.Controls.Add(Me.EVAP_DELTA1)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOn16)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOn24)
        Me.Temperatures1_Group.Controls.Add(Me.PurpleOn24)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOff16)
        Me.Temperatures1_Group.Controls.Add(Me.AmberOn16)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOn24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel13)
        Me.Temperatures1_Group.Controls.Add(Me.WhiteOff24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel8)
        Me.Temperatures1_Group.Controls.Add(Me.A_LINE_TEMP)
        Me.Temperatures1_Group.Controls.Add(Me.SH_Setpoint)
        Me.Temperatures1_Group.Controls.Add(Me.VaporLineTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel5)
        Me.Temperatures1_Group.Controls.Add(Me.Label27)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOff16)
        Me.Temperatures1_Group.Controls.Add(Me.Label29)
        Me.Temperatures1_Group.Controls.Add(Me.Label14)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel7)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOn16)
        Me.Temperatures1_Group.Controls.Add(Me.RedOff24)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOn24)
        Me.Temperatures1_Group.Controls.Add(Me.RedOn16)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOff16)
        Me.Temperatures1_Group.Controls.Add(Me.RedOff16)
        Me.Temperatures1_Group.Controls.Add(Me.YelOff24)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOff24)
        Me.Temperatures1_Group.Controls.Add(Me.UnitsLabel6)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOn16)
        Me.Temperatures1_Group.Controls.Add(Me.GrnOff24)
        Me.Temperatures1_Group.Controls.Add(Me.Label17)
        Me.Temperatures1_Group.Controls.Add(Me.RedOn24)
        Me.Temperatures1_Group.Controls.Add(Me.YelOn24)
        Me.Temperatures1_Group.Controls.Add(Me.BlueOn24)
        Me.Temperatures1_Group.Controls.Add(Me.Label5)
        Me.Temperatures1_Group.Controls.Add(Me.CondensingTemp1)
        Me.Temperatures1_Group.Controls.Add(Me.SH1_Value)
        Me.Temperatures1_Group.Controls.Add(Me.EvaporatingTemp1)
        Me.Temperatures1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperatures1_Group.ForeColor = System.Drawing.Color.Black
        Me.Temperatures1_Group.Location = New System.Drawing.Point(8, 327)
        Me.Temperatures1_Group.Name = "Temperatures1_Group"
        Me.Temperatures1_Group.Size = New System.Drawing.Size(324, 132)
        Me.Temperatures1_Group.TabIndex = 141
        Me.Temperatures1_Group.TabStop = False
        Me.Temperatures1_Group.Text = "Refrigeration Temperatures"
        '
        'DT1Label
        '
        Me.DT1Label.AutoSize = True
        Me.DT1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT1Label.ForeColor = System.Drawing.Color.Blue
        Me.DT1Label.Location = New System.Drawing.Point(6, 78)
        Me.DT1Label.Name = "DT1Label"
        Me.DT1Label.Size = New System.Drawing.Size(29, 16)
        Me.DT1Label.TabIndex = 411
        Me.DT1Label.Text = "DT"
        Me.DT1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'APP1Label
        '
        Me.APP1Label.AutoSize = True
        Me.APP1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP1Label.ForeColor = System.Drawing.Color.Red
        Me.APP1Label.Location = New System.Drawing.Point(3, 106)
        Me.APP1Label.Name = "APP1Label"
        Me.APP1Label.Size = New System.Drawing.Size(38, 16)
        Me.APP1Label.TabIndex = 410
        Me.APP1Label.Text = "APP"
        Me.APP1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'APP1unitLabel
        '
        Me.APP1unitLabel.AutoSize = True
        Me.APP1unitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APP1unitLabel.Location = New System.Drawing.Point(94, 106)
        Me.APP1unitLabel.Name = "APP1unitLabel"
        Me.APP1unitLabel.Size = New System.Drawing.Size(22, 16)
        Me.APP1unitLabel.TabIndex = 408
        Me.APP1unitLabel.Text = "°F"
        '
        'COND_APP1
        '
        Me.COND_APP1.BackColor = System.Drawing.Color.White
        Me.COND_APP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.COND_APP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COND_APP1.ForeColor = System.Drawing.Color.Black
        Me.COND_APP1.Location = New System.Drawing.Point(43, 103)
        Me.COND_APP1.Name = "COND_APP1"
        Me.COND_APP1.Size = New System.Drawing.Size(50, 22)
        Me.COND_APP1.TabIndex = 409
        Me.COND_APP1.Text = "0.0"
        Me.COND_APP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(94, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 16)
        Me.Label31.TabIndex = 406
        Me.Label31.Text = "°F"
        '
        'EVAP_DELTA1
        '
        Me.EVAP_DELTA1.BackColor = System.Drawing.Color.White
        Me.EVAP_DELTA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EVAP_DELTA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVAP_DELTA1.ForeColor = System.Drawing.Color.Black
        Me.EVAP_DELTA1.Location = New System.Drawing.Point(43, 75)
        Me.EVAP_DELTA1.Name = "EVAP_DELTA1"
        Me.EVAP_DELTA1.Size = New System.Drawing.Size(50, 22)
        Me.EVAP_DELTA1.TabIndex = 407
        Me.EVAP_DELTA1.Text = "0.0"
        Me.EVAP_DELTA1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WhiteOn16
        '
        Me.WhiteOn16.Image = CType(resources.GetObject("WhiteOn16.Image"), System.Drawing.Image)
        Me.WhiteOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOn16.Location = New System.Drawing.Point(67, 88)
        Me.WhiteOn16.Name = "WhiteOn16"
        Me.WhiteOn16.Size = New System.Drawing.Size(18, 18)
        Me.WhiteOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOn16.TabIndex = 389
        Me.WhiteOn16.TabStop = False
        Me.WhiteOn16.Visible = False
        '
        'AmberOn24
        '
        Me.AmberOn24.Image = CType(resources.GetObject("AmberOn24.Image"), System.Drawing.Image)
        Me.AmberOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn24.Location = New System.Drawing.Point(43, 81)
        Me.AmberOn24.Name = "AmberOn24"
        Me.AmberOn24.Size = New System.Drawing.Size(25, 25)
        Me.AmberOn24.TabIndex = 402
        Me.AmberOn24.TabStop = False
        Me.AmberOn24.Visible = False
        '
        'PurpleOn24
        '
        Me.PurpleOn24.Image = CType(resources.GetObject("PurpleOn24.Image"), System.Drawing.Image)
        Me.PurpleOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PurpleOn24.Location = New System.Drawing.Point(32, 76)
        Me.PurpleOn24.Name = "PurpleOn24"
        Me.PurpleOn24.Size = New System.Drawing.Size(25, 25)
        Me.PurpleOn24.TabIndex = 401
        Me.PurpleOn24.TabStop = False
        Me.PurpleOn24.Visible = False
        '
        'AmberOff16
        '
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOff16.Location = New System.Drawing.Point(39, 107)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOff16.TabIndex = 400
        Me.AmberOff16.TabStop = False
        Me.AmberOff16.Visible = False
        '
        'AmberOn16
        '
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn16.Location = New System.Drawing.Point(36, 104)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOn16.TabIndex = 388
        Me.AmberOn16.TabStop = False
        Me.AmberOn16.Visible = False
        '
        'WhiteOn24
        '
        Me.WhiteOn24.BackColor = System.Drawing.Color.Transparent
        Me.WhiteOn24.Image = CType(resources.GetObject("WhiteOn24.Image"), System.Drawing.Image)
        Me.WhiteOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOn24.Location = New System.Drawing.Point(36, 50)
        Me.WhiteOn24.Name = "WhiteOn24"
        Me.WhiteOn24.Size = New System.Drawing.Size(25, 25)
        Me.WhiteOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOn24.TabIndex = 399
        Me.WhiteOn24.TabStop = False
        Me.WhiteOn24.Visible = False
        '
        'UnitsLabel13
        '
        Me.UnitsLabel13.AutoSize = True
        Me.UnitsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel13.Location = New System.Drawing.Point(142, 21)
        Me.UnitsLabel13.Name = "UnitsLabel13"
        Me.UnitsLabel13.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel13.TabIndex = 178
        Me.UnitsLabel13.Text = "°F"
        '
        'WhiteOff24
        '
        Me.WhiteOff24.Image = CType(resources.GetObject("WhiteOff24.Image"), System.Drawing.Image)
        Me.WhiteOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOff24.Location = New System.Drawing.Point(6, 50)
        Me.WhiteOff24.Name = "WhiteOff24"
        Me.WhiteOff24.Size = New System.Drawing.Size(25, 25)
        Me.WhiteOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOff24.TabIndex = 175
        Me.WhiteOff24.TabStop = False
        Me.WhiteOff24.Visible = False
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel8.Location = New System.Drawing.Point(298, 106)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel8.TabIndex = 160
        Me.UnitsLabel8.Text = "°F"
        '
        'A_LINE_TEMP
        '
        Me.A_LINE_TEMP.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LINE_TEMP.Checked = True
        Me.A_LINE_TEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LINE_TEMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LINE_TEMP.Image = CType(resources.GetObject("A_LINE_TEMP.Image"), System.Drawing.Image)
        Me.A_LINE_TEMP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LINE_TEMP.Location = New System.Drawing.Point(184, 45)
        Me.A_LINE_TEMP.Name = "A_LINE_TEMP"
        Me.A_LINE_TEMP.Size = New System.Drawing.Size(54, 26)
        Me.A_LINE_TEMP.TabIndex = 155
        Me.A_LINE_TEMP.Text = "Auto"
        Me.A_LINE_TEMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LINE_TEMP.UseVisualStyleBackColor = True
        '
        'SH_Setpoint
        '
        Me.SH_Setpoint.BackColor = System.Drawing.Color.White
        Me.SH_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_Setpoint.Location = New System.Drawing.Point(248, 103)
        Me.SH_Setpoint.Name = "SH_Setpoint"
        Me.SH_Setpoint.Size = New System.Drawing.Size(50, 22)
        Me.SH_Setpoint.TabIndex = 141
        Me.SH_Setpoint.Text = "10"
        Me.SH_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VaporLineTemp1
        '
        Me.VaporLineTemp1.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp1.Location = New System.Drawing.Point(248, 47)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(50, 22)
        Me.VaporLineTemp1.TabIndex = 153
        Me.VaporLineTemp1.Text = "0.0"
        Me.VaporLineTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.Location = New System.Drawing.Point(298, 50)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel5.TabIndex = 156
        Me.UnitsLabel5.Text = "°F"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(117, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 16)
        Me.Label27.TabIndex = 159
        Me.Label27.Text = "Superheat Value"
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(43, 105)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 173
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(90, 50)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 16)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "Suction Line"
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel7.Location = New System.Drawing.Point(298, 78)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel7.TabIndex = 158
        Me.UnitsLabel7.Text = "°F"
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(43, 105)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 172
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOff24
        '
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(86, 95)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff24.TabIndex = 168
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        '
        'GrnOn24
        '
        Me.GrnOn24.BackColor = System.Drawing.SystemColors.Control
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOn24.Location = New System.Drawing.Point(43, 81)
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn24.TabIndex = 165
        Me.GrnOn24.TabStop = False
        Me.GrnOn24.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(43, 105)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 129
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(43, 105)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 106
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(43, 105)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 130
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'YelOff24
        '
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOff24.Location = New System.Drawing.Point(9, 76)
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Size = New System.Drawing.Size(25, 25)
        Me.YelOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOff24.TabIndex = 171
        Me.YelOff24.TabStop = False
        Me.YelOff24.Visible = False
        '
        'BlueOff24
        '
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOff24.Location = New System.Drawing.Point(29, 96)
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff24.TabIndex = 168
        Me.BlueOff24.TabStop = False
        Me.BlueOff24.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(43, 105)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 107
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'GrnOff24
        '
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GrnOff24.Location = New System.Drawing.Point(54, 95)
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Size = New System.Drawing.Size(25, 25)
        Me.GrnOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff24.TabIndex = 164
        Me.GrnOff24.TabStop = False
        Me.GrnOff24.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(171, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 16)
        Me.Label17.TabIndex = 142
        Me.Label17.Text = "Setpoint"
        '
        'RedOn24
        '
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(76, 69)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn24.TabIndex = 169
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        '
        'YelOn24
        '
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn24.Location = New System.Drawing.Point(8, 99)
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Size = New System.Drawing.Size(25, 25)
        Me.YelOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn24.TabIndex = 170
        Me.YelOn24.TabStop = False
        Me.YelOn24.Visible = False
        '
        'BlueOn24
        '
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BlueOn24.Location = New System.Drawing.Point(8, 99)
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Size = New System.Drawing.Size(25, 25)
        Me.BlueOn24.TabIndex = 168
        Me.BlueOn24.TabStop = False
        Me.BlueOn24.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 16)
        Me.Label5.TabIndex = 177
        Me.Label5.Text = "Condenser"
        '
        'CondensingTemp1
        '
        Me.CondensingTemp1.BackColor = System.Drawing.Color.White
        Me.CondensingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp1.ForeColor = System.Drawing.Color.Black
        Me.CondensingTemp1.Location = New System.Drawing.Point(89, 17)
        Me.CondensingTemp1.Name = "CondensingTemp1"
        Me.CondensingTemp1.Size = New System.Drawing.Size(50, 22)
        Me.CondensingTemp1.TabIndex = 397
        Me.CondensingTemp1.Text = "0.0"
        Me.CondensingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SH1_Value
        '
        Me.SH1_Value.BackColor = System.Drawing.Color.White
        Me.SH1_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH1_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH1_Value.ForeColor = System.Drawing.Color.Black
        Me.SH1_Value.Location = New System.Drawing.Point(248, 75)
        Me.SH1_Value.Name = "SH1_Value"
        Me.SH1_Value.Size = New System.Drawing.Size(50, 22)
        Me.SH1_Value.TabIndex = 393
        Me.SH1_Value.Text = "0.0"
        Me.SH1_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EvaporatingTemp1
        '
        Me.EvaporatingTemp1.BackColor = System.Drawing.Color.White
        Me.EvaporatingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp1.ForeColor = System.Drawing.Color.Black
        Me.EvaporatingTemp1.Location = New System.Drawing.Point(249, 17)
        Me.EvaporatingTemp1.Name = "EvaporatingTemp1"
        Me.EvaporatingTemp1.Size = New System.Drawing.Size(50, 22)
        Me.EvaporatingTemp1.TabIndex = 398
        Me.EvaporatingTemp1.Text = "0.0"
        Me.EvaporatingTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV1_Position_Group
        '
        Me.EEV1_Position_Group.Controls.Add(Me.InServiceMode1LED)
        Me.EEV1_Position_Group.Controls.Add(Me.EEV1Led)
        Me.EEV1_Position_Group.Controls.Add(Me.Service1Button)
        Me.EEV1_Position_Group.Controls.Add(Me.A_EEV1)
        Me.EEV1_Position_Group.Controls.Add(Me.ManualPosition1)
        Me.EEV1_Position_Group.Controls.Add(Me.Label26)
        Me.EEV1_Position_Group.Controls.Add(Me.Label23)
        Me.EEV1_Position_Group.Controls.Add(Me.ManualPosition1PCTLabel)
        Me.EEV1_Position_Group.Controls.Add(Me.Label25)
        Me.EEV1_Position_Group.Controls.Add(Me.CurrentPosition1)
        Me.EEV1_Position_Group.Controls.Add(Me.CurrentSteps1)
        Me.EEV1_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV1_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.EEV1_Position_Group.Location = New System.Drawing.Point(8, 464)
        Me.EEV1_Position_Group.Name = "EEV1_Position_Group"
        Me.EEV1_Position_Group.Size = New System.Drawing.Size(324, 70)
        Me.EEV1_Position_Group.TabIndex = 160
        Me.EEV1_Position_Group.TabStop = False
        Me.EEV1_Position_Group.Text = "     EEV1 Position"
        '
        'InServiceMode1LED
        '
        Me.InServiceMode1LED.Image = My.Resources.Resources.red_24_on
        Me.InServiceMode1LED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InServiceMode1LED.Location = New System.Drawing.Point(76, 31)
        Me.InServiceMode1LED.Name = "InServiceMode1LED"
        Me.InServiceMode1LED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceMode1LED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InServiceMode1LED.TabIndex = 403
        Me.InServiceMode1LED.TabStop = False
        Me.InServiceMode1LED.Visible = False
        '
        'EEV1Led
        '
        Me.EEV1Led.Image = CType(resources.GetObject("EEV1Led.Image"), System.Drawing.Image)
        Me.EEV1Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EEV1Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV1Led.Name = "EEV1Led"
        Me.EEV1Led.Size = New System.Drawing.Size(18, 18)
        Me.EEV1Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EEV1Led.TabIndex = 397
        Me.EEV1Led.TabStop = False
        '
        'Service1Button
        '
        Me.Service1Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service1Button.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Service1Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service1Button.ForeColor = System.Drawing.Color.Red
        Me.Service1Button.Image = My.Resources.Resources.red_24
        Me.Service1Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Service1Button.Location = New System.Drawing.Point(8, 24)
        Me.Service1Button.Name = "Service1Button"
        Me.Service1Button.Size = New System.Drawing.Size(97, 38)
        Me.Service1Button.TabIndex = 204
        Me.Service1Button.Text = "SERVICE"
        Me.Service1Button.UseVisualStyleBackColor = True
        '
        'A_EEV1
        '
        Me.A_EEV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_EEV1.Checked = True
        Me.A_EEV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_EEV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EEV1.ForeColor = System.Drawing.Color.Black
        Me.A_EEV1.Image = CType(resources.GetObject("A_EEV1.Image"), System.Drawing.Image)
        Me.A_EEV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV1.Location = New System.Drawing.Point(187, 38)
        Me.A_EEV1.Name = "A_EEV1"
        Me.A_EEV1.Size = New System.Drawing.Size(54, 26)
        Me.A_EEV1.TabIndex = 175
        Me.A_EEV1.Text = "Auto"
        Me.A_EEV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV1.UseVisualStyleBackColor = True
        '
        'ManualPosition1
        '
        Me.ManualPosition1.AcceptsReturn = True
        Me.ManualPosition1.BackColor = System.Drawing.Color.White
        Me.ManualPosition1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPosition1.ForeColor = System.Drawing.Color.Black
        Me.ManualPosition1.Location = New System.Drawing.Point(246, 42)
        Me.ManualPosition1.Name = "ManualPosition1"
        Me.ManualPosition1.Size = New System.Drawing.Size(55, 22)
        Me.ManualPosition1.TabIndex = 174
        Me.ManualPosition1.Text = "0"
        Me.ManualPosition1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(119, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 16)
        Me.Label26.TabIndex = 176
        Me.Label26.Text = "Override "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(126, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 16)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "Current"
        '
        'ManualPosition1PCTLabel
        '
        Me.ManualPosition1PCTLabel.AutoSize = True
        Me.ManualPosition1PCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPosition1PCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ManualPosition1PCTLabel.Location = New System.Drawing.Point(300, 45)
        Me.ManualPosition1PCTLabel.Name = "ManualPosition1PCTLabel"
        Me.ManualPosition1PCTLabel.Size = New System.Drawing.Size(21, 16)
        Me.ManualPosition1PCTLabel.TabIndex = 118
        Me.ManualPosition1PCTLabel.Text = "%"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(300, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "%"
        '
        'CurrentPosition1
        '
        Me.CurrentPosition1.BackColor = System.Drawing.Color.White
        Me.CurrentPosition1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition1.ForeColor = System.Drawing.Color.Black
        Me.CurrentPosition1.Location = New System.Drawing.Point(246, 14)
        Me.CurrentPosition1.Name = "CurrentPosition1"
        Me.CurrentPosition1.Size = New System.Drawing.Size(55, 22)
        Me.CurrentPosition1.TabIndex = 394
        Me.CurrentPosition1.Text = "0.0"
        Me.CurrentPosition1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentSteps1
        '
        Me.CurrentSteps1.BackColor = System.Drawing.Color.White
        Me.CurrentSteps1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentSteps1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSteps1.ForeColor = System.Drawing.Color.Black
        Me.CurrentSteps1.Location = New System.Drawing.Point(187, 14)
        Me.CurrentSteps1.Name = "CurrentSteps1"
        Me.CurrentSteps1.Size = New System.Drawing.Size(55, 22)
        Me.CurrentSteps1.TabIndex = 396
        Me.CurrentSteps1.Text = "0"
        Me.CurrentSteps1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pressures1_Group
        '
        Me.Pressures1_Group.Controls.Add(Me.HPS1_AlarmLED)
        Me.Pressures1_Group.Controls.Add(Me.dP1)
        Me.Pressures1_Group.Controls.Add(Me.LPS1_AlarmLED)
        Me.Pressures1_Group.Controls.Add(Me.dP1Label)
        Me.Pressures1_Group.Controls.Add(Me.LPS1)
        Me.Pressures1_Group.Controls.Add(Me.CompressionRatio1)
        Me.Pressures1_Group.Controls.Add(Me.Label24)
        Me.Pressures1_Group.Controls.Add(Me.A_LPS1)
        Me.Pressures1_Group.Controls.Add(Me.A_HPS1)
        Me.Pressures1_Group.Controls.Add(Me.Label7)
        Me.Pressures1_Group.Controls.Add(Me.HPS1)
        Me.Pressures1_Group.Controls.Add(Me.UnitsLabel2)
        Me.Pressures1_Group.Controls.Add(Me.UnitsLabel1)
        Me.Pressures1_Group.Controls.Add(Me.Label13)
        Me.Pressures1_Group.Controls.Add(Me.SuctionLabel)
        Me.Pressures1_Group.Controls.Add(Me.S1AlarmIgnoreLabel)
        Me.Pressures1_Group.Controls.Add(Me.LPS1_Count)
        Me.Pressures1_Group.Controls.Add(Me.HPS1_Count)
        Me.Pressures1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressures1_Group.ForeColor = System.Drawing.Color.Black
        Me.Pressures1_Group.Location = New System.Drawing.Point(8, 234)
        Me.Pressures1_Group.Name = "Pressures1_Group"
        Me.Pressures1_Group.Size = New System.Drawing.Size(325, 85)
        Me.Pressures1_Group.TabIndex = 161
        Me.Pressures1_Group.TabStop = False
        Me.Pressures1_Group.Text = "Refrigeration Pressures"
        '
        'HPS1_AlarmLED
        '
        Me.HPS1_AlarmLED.Image = My.Resources.Resources.red_24
        Me.HPS1_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HPS1_AlarmLED.Location = New System.Drawing.Point(247, 55)
        Me.HPS1_AlarmLED.Name = "HPS1_AlarmLED"
        Me.HPS1_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.HPS1_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HPS1_AlarmLED.TabIndex = 403
        Me.HPS1_AlarmLED.TabStop = False
        '
        'dP1
        '
        Me.dP1.BackColor = System.Drawing.Color.White
        Me.dP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP1.ForeColor = System.Drawing.Color.Black
        Me.dP1.Location = New System.Drawing.Point(36, 41)
        Me.dP1.Name = "dP1"
        Me.dP1.Size = New System.Drawing.Size(40, 20)
        Me.dP1.TabIndex = 397
        Me.dP1.Text = "0.0"
        Me.dP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPS1_AlarmLED
        '
        Me.LPS1_AlarmLED.Image = My.Resources.Resources.blue_24
        Me.LPS1_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LPS1_AlarmLED.Location = New System.Drawing.Point(247, 23)
        Me.LPS1_AlarmLED.Name = "LPS1_AlarmLED"
        Me.LPS1_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.LPS1_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LPS1_AlarmLED.TabIndex = 371
        Me.LPS1_AlarmLED.TabStop = False
        '
        'dP1Label
        '
        Me.dP1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP1Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dP1Label.Location = New System.Drawing.Point(10, 42)
        Me.dP1Label.Name = "dP1Label"
        Me.dP1Label.Size = New System.Drawing.Size(24, 16)
        Me.dP1Label.TabIndex = 396
        Me.dP1Label.Text = "dP"
        Me.dP1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompressionRatio1
        '
        Me.CompressionRatio1.BackColor = System.Drawing.Color.White
        Me.CompressionRatio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompressionRatio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressionRatio1.ForeColor = System.Drawing.Color.Black
        Me.CompressionRatio1.Location = New System.Drawing.Point(201, 41)
        Me.CompressionRatio1.Name = "CompressionRatio1"
        Me.CompressionRatio1.Size = New System.Drawing.Size(35, 20)
        Me.CompressionRatio1.TabIndex = 391
        Me.CompressionRatio1.Text = "0.0"
        Me.CompressionRatio1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(161, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 16)
        Me.Label24.TabIndex = 390
        Me.Label24.Text = "Ratio"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'A_LPS1
        '
        Me.A_LPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LPS1.Checked = True
        Me.A_LPS1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LPS1.Image = CType(resources.GetObject("A_LPS1.Image"), System.Drawing.Image)
        Me.A_LPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS1.Location = New System.Drawing.Point(82, 20)
        Me.A_LPS1.Name = "A_LPS1"
        Me.A_LPS1.Size = New System.Drawing.Size(54, 26)
        Me.A_LPS1.TabIndex = 102
        Me.A_LPS1.Text = "Auto"
        Me.A_LPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LPS1.UseVisualStyleBackColor = True
        '
        'A_HPS1
        '
        Me.A_HPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_HPS1.Checked = True
        Me.A_HPS1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_HPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_HPS1.Image = CType(resources.GetObject("A_HPS1.Image"), System.Drawing.Image)
        Me.A_HPS1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HPS1.Location = New System.Drawing.Point(82, 55)
        Me.A_HPS1.Name = "A_HPS1"
        Me.A_HPS1.Size = New System.Drawing.Size(54, 26)
        Me.A_HPS1.TabIndex = 98
        Me.A_HPS1.Text = "Auto"
        Me.A_HPS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HPS1.UseVisualStyleBackColor = True
        '
        'LPS1_Count
        '
        Me.LPS1_Count.BackColor = System.Drawing.Color.White
        Me.LPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS1_Count.ForeColor = System.Drawing.Color.Black
        Me.LPS1_Count.Location = New System.Drawing.Point(289, 25)
        Me.LPS1_Count.Name = "LPS1_Count"
        Me.LPS1_Count.Size = New System.Drawing.Size(25, 21)
        Me.LPS1_Count.TabIndex = 394
        Me.LPS1_Count.Text = "0"
        Me.LPS1_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HPS1_Count
        '
        Me.HPS1_Count.BackColor = System.Drawing.Color.White
        Me.HPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS1_Count.ForeColor = System.Drawing.Color.Black
        Me.HPS1_Count.Location = New System.Drawing.Point(289, 57)
        Me.HPS1_Count.Name = "HPS1_Count"
        Me.HPS1_Count.Size = New System.Drawing.Size(25, 21)
        Me.HPS1_Count.TabIndex = 395
        Me.HPS1_Count.Text = "0"
        Me.HPS1_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(112, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 32)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "Demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y1A)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2DemandLabel
        '
        Me.S2DemandLabel.AutoSize = True
        Me.S2DemandLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2DemandLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2DemandLabel.Location = New System.Drawing.Point(112, 20)
        Me.S2DemandLabel.Name = "S2DemandLabel"
        Me.S2DemandLabel.Size = New System.Drawing.Size(66, 32)
        Me.S2DemandLabel.TabIndex = 170
        Me.S2DemandLabel.Text = "Demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Y2A)"
        Me.S2DemandLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S2_OnAlarm_Label
        '
        Me.S2_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.S2_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S2_OnAlarm_Label.Location = New System.Drawing.Point(210, 14)
        Me.S2_OnAlarm_Label.Name = "S2_OnAlarm_Label"
        Me.S2_OnAlarm_Label.Size = New System.Drawing.Size(72, 42)
        Me.S2_OnAlarm_Label.TabIndex = 176
        Me.S2_OnAlarm_Label.Text = "ON"
        Me.S2_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Compressor1Group
        '
        Me.Compressor1Group.Controls.Add(Me.SC1_OverrideButton)
        Me.Compressor1Group.Controls.Add(Me.Label10)
        Me.Compressor1Group.Controls.Add(Me.SC_Timer1Label)
        Me.Compressor1Group.Controls.Add(Me.Current1Label)
        Me.Compressor1Group.Controls.Add(Me.Current1UnitsLabel)
        Me.Compressor1Group.Controls.Add(Me.T_Y1A)
        Me.Compressor1Group.Controls.Add(Me.LEDY1A)
        Me.Compressor1Group.Controls.Add(Me.Label9)
        Me.Compressor1Group.Controls.Add(Me.S1_OnAlarm_Label)
        Me.Compressor1Group.Controls.Add(Me.LedStage1)
        Me.Compressor1Group.Controls.Add(Me.SC_Timer1)
        Me.Compressor1Group.Controls.Add(Me.AI_0)
        Me.Compressor1Group.Controls.Add(Me.Stage1Timer)
        Me.Compressor1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor1Group.ForeColor = System.Drawing.Color.Black
        Me.Compressor1Group.Location = New System.Drawing.Point(8, 17)
        Me.Compressor1Group.Name = "Compressor1Group"
        Me.Compressor1Group.Size = New System.Drawing.Size(324, 108)
        Me.Compressor1Group.TabIndex = 177
        Me.Compressor1Group.TabStop = False
        Me.Compressor1Group.Text = "Compressor Control"
        '
        'SC1_OverrideButton
        '
        Me.SC1_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC1_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.SC1_OverrideButton.Location = New System.Drawing.Point(64, 75)
        Me.SC1_OverrideButton.Name = "SC1_OverrideButton"
        Me.SC1_OverrideButton.Size = New System.Drawing.Size(70, 23)
        Me.SC1_OverrideButton.TabIndex = 375
        Me.SC1_OverrideButton.Text = "Override"
        Me.SC1_OverrideButton.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(239, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 15)
        Me.Label10.TabIndex = 226
        Me.Label10.Text = "Run Time"
        '
        'SC_Timer1Label
        '
        Me.SC_Timer1Label.AutoSize = True
        Me.SC_Timer1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer1Label.Location = New System.Drawing.Point(9, 59)
        Me.SC_Timer1Label.Name = "SC_Timer1Label"
        Me.SC_Timer1Label.Size = New System.Drawing.Size(120, 15)
        Me.SC_Timer1Label.TabIndex = 224
        Me.SC_Timer1Label.Text = "Short Cycle Timer"
        '
        'Current1Label
        '
        Me.Current1Label.AutoSize = True
        Me.Current1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current1Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current1Label.Location = New System.Drawing.Point(134, 59)
        Me.Current1Label.Name = "Current1Label"
        Me.Current1Label.Size = New System.Drawing.Size(96, 16)
        Me.Current1Label.TabIndex = 178
        Me.Current1Label.Text = "Current Draw"
        '
        'Current1UnitsLabel
        '
        Me.Current1UnitsLabel.AutoSize = True
        Me.Current1UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current1UnitsLabel.ForeColor = System.Drawing.Color.Green
        Me.Current1UnitsLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current1UnitsLabel.Location = New System.Drawing.Point(205, 80)
        Me.Current1UnitsLabel.Name = "Current1UnitsLabel"
        Me.Current1UnitsLabel.Size = New System.Drawing.Size(18, 16)
        Me.Current1UnitsLabel.TabIndex = 178
        Me.Current1UnitsLabel.Text = "A"
        '
        'T_Y1A
        '
        Me.T_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y1A.Image = My.Resources.Resources.green_24
        Me.T_Y1A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y1A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y1A.Location = New System.Drawing.Point(8, 19)
        Me.T_Y1A.Name = "T_Y1A"
        Me.T_Y1A.Size = New System.Drawing.Size(91, 34)
        Me.T_Y1A.TabIndex = 164
        Me.T_Y1A.Text = "Manual"
        Me.T_Y1A.UseVisualStyleBackColor = True
        '
        'LEDY1A
        '
        Me.LEDY1A.Image = CType(resources.GetObject("LEDY1A.Image"), System.Drawing.Image)
        Me.LEDY1A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDY1A.Location = New System.Drawing.Point(182, 24)
        Me.LEDY1A.Name = "LEDY1A"
        Me.LEDY1A.Size = New System.Drawing.Size(25, 25)
        Me.LEDY1A.TabIndex = 162
        Me.LEDY1A.TabStop = False
        '
        'S1_OnAlarm_Label
        '
        Me.S1_OnAlarm_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S1_OnAlarm_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S1_OnAlarm_Label.Location = New System.Drawing.Point(210, 14)
        Me.S1_OnAlarm_Label.Name = "S1_OnAlarm_Label"
        Me.S1_OnAlarm_Label.Size = New System.Drawing.Size(72, 42)
        Me.S1_OnAlarm_Label.TabIndex = 174
        Me.S1_OnAlarm_Label.Text = "ON"
        Me.S1_OnAlarm_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedStage1
        '
        Me.LedStage1.Image = CType(resources.GetObject("LedStage1.Image"), System.Drawing.Image)
        Me.LedStage1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage1.Location = New System.Drawing.Point(284, 24)
        Me.LedStage1.Name = "LedStage1"
        Me.LedStage1.Size = New System.Drawing.Size(25, 25)
        Me.LedStage1.TabIndex = 173
        Me.LedStage1.TabStop = False
        '
        'SC_Timer1
        '
        Me.SC_Timer1.BackColor = System.Drawing.Color.White
        Me.SC_Timer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer1.ForeColor = System.Drawing.Color.Black
        Me.SC_Timer1.Location = New System.Drawing.Point(7, 76)
        Me.SC_Timer1.Name = "SC_Timer1"
        Me.SC_Timer1.Size = New System.Drawing.Size(55, 22)
        Me.SC_Timer1.TabIndex = 390
        Me.SC_Timer1.Text = "0:00"
        Me.SC_Timer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_0
        '
        Me.AI_0.BackColor = System.Drawing.Color.White
        Me.AI_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_0.ForeColor = System.Drawing.Color.Green
        Me.AI_0.Location = New System.Drawing.Point(148, 76)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(55, 22)
        Me.AI_0.TabIndex = 391
        Me.AI_0.Text = "0.0"
        Me.AI_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage1Timer
        '
        Me.Stage1Timer.BackColor = System.Drawing.Color.White
        Me.Stage1Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage1Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Timer.ForeColor = System.Drawing.Color.Black
        Me.Stage1Timer.Location = New System.Drawing.Point(242, 77)
        Me.Stage1Timer.Name = "Stage1Timer"
        Me.Stage1Timer.Size = New System.Drawing.Size(65, 22)
        Me.Stage1Timer.TabIndex = 392
        Me.Stage1Timer.Text = "0:00:00"
        Me.Stage1Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(250, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 16)
        Me.Label38.TabIndex = 183
        Me.Label38.Text = "ON"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(250, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 16)
        Me.Label36.TabIndex = 181
        Me.Label36.Text = "ON"
        '
        'Compressor2Group
        '
        Me.Compressor2Group.Controls.Add(Me.SC2_OverrideButton)
        Me.Compressor2Group.Controls.Add(Me.Label15)
        Me.Compressor2Group.Controls.Add(Me.SC_Timer2Label)
        Me.Compressor2Group.Controls.Add(Me.Current2Label)
        Me.Compressor2Group.Controls.Add(Me.Current2UnitsLabel)
        Me.Compressor2Group.Controls.Add(Me.LedStage2)
        Me.Compressor2Group.Controls.Add(Me.S2_OnAlarm_Label)
        Me.Compressor2Group.Controls.Add(Me.LEDY2A)
        Me.Compressor2Group.Controls.Add(Me.S2DemandLabel)
        Me.Compressor2Group.Controls.Add(Me.T_Y2A)
        Me.Compressor2Group.Controls.Add(Me.SC_Timer2)
        Me.Compressor2Group.Controls.Add(Me.AI_1)
        Me.Compressor2Group.Controls.Add(Me.Stage2Timer)
        Me.Compressor2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compressor2Group.ForeColor = System.Drawing.Color.Black
        Me.Compressor2Group.Location = New System.Drawing.Point(9, 17)
        Me.Compressor2Group.Name = "Compressor2Group"
        Me.Compressor2Group.Size = New System.Drawing.Size(325, 108)
        Me.Compressor2Group.TabIndex = 178
        Me.Compressor2Group.TabStop = False
        Me.Compressor2Group.Text = "Compressor Control"
        '
        'SC2_OverrideButton
        '
        Me.SC2_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC2_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.SC2_OverrideButton.Location = New System.Drawing.Point(64, 77)
        Me.SC2_OverrideButton.Name = "SC2_OverrideButton"
        Me.SC2_OverrideButton.Size = New System.Drawing.Size(70, 23)
        Me.SC2_OverrideButton.TabIndex = 376
        Me.SC2_OverrideButton.Text = "Override"
        Me.SC2_OverrideButton.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(239, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 15)
        Me.Label15.TabIndex = 228
        Me.Label15.Text = "Run Time"
        '
        'SC_Timer2Label
        '
        Me.SC_Timer2Label.AutoSize = True
        Me.SC_Timer2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer2Label.Location = New System.Drawing.Point(10, 59)
        Me.SC_Timer2Label.Name = "SC_Timer2Label"
        Me.SC_Timer2Label.Size = New System.Drawing.Size(120, 15)
        Me.SC_Timer2Label.TabIndex = 226
        Me.SC_Timer2Label.Text = "Short Cycle Timer"
        '
        'Current2Label
        '
        Me.Current2Label.AutoSize = True
        Me.Current2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Current2Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current2Label.Location = New System.Drawing.Point(134, 59)
        Me.Current2Label.Name = "Current2Label"
        Me.Current2Label.Size = New System.Drawing.Size(96, 16)
        Me.Current2Label.TabIndex = 180
        Me.Current2Label.Text = "Current Draw"
        '
        'Current2UnitsLabel
        '
        Me.Current2UnitsLabel.AutoSize = True
        Me.Current2UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Current2UnitsLabel.ForeColor = System.Drawing.Color.Green
        Me.Current2UnitsLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Current2UnitsLabel.Location = New System.Drawing.Point(205, 80)
        Me.Current2UnitsLabel.Name = "Current2UnitsLabel"
        Me.Current2UnitsLabel.Size = New System.Drawing.Size(18, 16)
        Me.Current2UnitsLabel.TabIndex = 179
        Me.Current2UnitsLabel.Text = "A"
        '
        'LedStage2
        '
        Me.LedStage2.Image = My.Resources.Resources.green_24
        Me.LedStage2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedStage2.Location = New System.Drawing.Point(284, 24)
        Me.LedStage2.Name = "LedStage2"
        Me.LedStage2.Size = New System.Drawing.Size(25, 25)
        Me.LedStage2.TabIndex = 175
        Me.LedStage2.TabStop = False
        '
        'LEDY2A
        '
        Me.LEDY2A.Image = My.Resources.Resources.green_24
        Me.LEDY2A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LEDY2A.Location = New System.Drawing.Point(182, 24)
        Me.LEDY2A.Name = "LEDY2A"
        Me.LEDY2A.Size = New System.Drawing.Size(25, 25)
        Me.LEDY2A.TabIndex = 169
        Me.LEDY2A.TabStop = False
        '
        'T_Y2A
        '
        Me.T_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y2A.Image = My.Resources.Resources.green_24
        Me.T_Y2A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y2A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y2A.Location = New System.Drawing.Point(8, 19)
        Me.T_Y2A.Name = "T_Y2A"
        Me.T_Y2A.Size = New System.Drawing.Size(91, 34)
        Me.T_Y2A.TabIndex = 168
        Me.T_Y2A.Text = "Manual"
        Me.T_Y2A.UseVisualStyleBackColor = True
        '
        'SC_Timer2
        '
        Me.SC_Timer2.BackColor = System.Drawing.Color.White
        Me.SC_Timer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SC_Timer2.ForeColor = System.Drawing.Color.Black
        Me.SC_Timer2.Location = New System.Drawing.Point(7, 77)
        Me.SC_Timer2.Name = "SC_Timer2"
        Me.SC_Timer2.Size = New System.Drawing.Size(55, 22)
        Me.SC_Timer2.TabIndex = 393
        Me.SC_Timer2.Text = "0:00"
        Me.SC_Timer2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI_1
        '
        Me.AI_1.BackColor = System.Drawing.Color.White
        Me.AI_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AI_1.ForeColor = System.Drawing.Color.Green
        Me.AI_1.Location = New System.Drawing.Point(148, 77)
        Me.AI_1.Name = "AI_1"
        Me.AI_1.Size = New System.Drawing.Size(55, 22)
        Me.AI_1.TabIndex = 394
        Me.AI_1.Text = "0.0"
        Me.AI_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stage2Timer
        '
        Me.Stage2Timer.BackColor = System.Drawing.Color.White
        Me.Stage2Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Timer.ForeColor = System.Drawing.Color.Black
        Me.Stage2Timer.Location = New System.Drawing.Point(242, 78)
        Me.Stage2Timer.Name = "Stage2Timer"
        Me.Stage2Timer.Size = New System.Drawing.Size(65, 22)
        Me.Stage2Timer.TabIndex = 395
        Me.Stage2Timer.Text = "0:00:00"
        Me.Stage2Timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(250, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 16)
        Me.Label50.TabIndex = 190
        Me.Label50.Text = "ON"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(113, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(66, 16)
        Me.Label39.TabIndex = 188
        Me.Label39.Text = "Demand"
        '
        'DHW1_Group
        '
        Me.DHW1_Group.Controls.Add(Me.LedDHW1_EN)
        Me.DHW1_Group.Controls.Add(Me.Label39)
        Me.DHW1_Group.Controls.Add(Me.T_DHW1_EN)
        Me.DHW1_Group.Controls.Add(Me.LedDHW1)
        Me.DHW1_Group.Controls.Add(Me.Label36)
        Me.DHW1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHW1_Group.ForeColor = System.Drawing.Color.Black
        Me.DHW1_Group.Location = New System.Drawing.Point(8, 127)
        Me.DHW1_Group.Name = "DHW1_Group"
        Me.DHW1_Group.Size = New System.Drawing.Size(324, 52)
        Me.DHW1_Group.TabIndex = 189
        Me.DHW1_Group.TabStop = False
        Me.DHW1_Group.Text = "DHW Control"
        '
        'LedDHW1_EN
        '
        Me.LedDHW1_EN.Image = CType(resources.GetObject("LedDHW1_EN.Image"), System.Drawing.Image)
        Me.LedDHW1_EN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW1_EN.Location = New System.Drawing.Point(182, 20)
        Me.LedDHW1_EN.Name = "LedDHW1_EN"
        Me.LedDHW1_EN.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW1_EN.TabIndex = 192
        Me.LedDHW1_EN.TabStop = False
        '
        'T_DHW1_EN
        '
        Me.T_DHW1_EN.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DHW1_EN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_DHW1_EN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DHW1_EN.Image = My.Resources.Resources.green_16
        Me.T_DHW1_EN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_DHW1_EN.Location = New System.Drawing.Point(8, 19)
        Me.T_DHW1_EN.Name = "T_DHW1_EN"
        Me.T_DHW1_EN.Size = New System.Drawing.Size(91, 26)
        Me.T_DHW1_EN.TabIndex = 191
        Me.T_DHW1_EN.Text = "Manual"
        Me.T_DHW1_EN.UseVisualStyleBackColor = True
        '
        'LedDHW1
        '
        Me.LedDHW1.Image = CType(resources.GetObject("LedDHW1.Image"), System.Drawing.Image)
        Me.LedDHW1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW1.Location = New System.Drawing.Point(284, 19)
        Me.LedDHW1.Name = "LedDHW1"
        Me.LedDHW1.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW1.TabIndex = 185
        Me.LedDHW1.TabStop = False
        '
        'Stage1Group
        '
        Me.Stage1Group.BackColor = System.Drawing.SystemColors.Control
        Me.Stage1Group.Controls.Add(Me.ReversingValve1_Group)
        Me.Stage1Group.Controls.Add(Me.Compressor1Group)
        Me.Stage1Group.Controls.Add(Me.Temperatures1_Group)
        Me.Stage1Group.Controls.Add(Me.EEV1_Position_Group)
        Me.Stage1Group.Controls.Add(Me.DHW1_Group)
        Me.Stage1Group.Controls.Add(Me.Pressures1_Group)
        Me.Stage1Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage1Group.ForeColor = System.Drawing.Color.Black
        Me.Stage1Group.Location = New System.Drawing.Point(6, 62)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(342, 542)
        Me.Stage1Group.TabIndex = 194
        Me.Stage1Group.TabStop = False
        Me.Stage1Group.Text = "STAGE 1"
        '
        'ReversingValve1_Group
        '
        Me.ReversingValve1_Group.Controls.Add(Me.RV1DisabledLED)
        Me.ReversingValve1_Group.Controls.Add(Me.LedRV1)
        Me.ReversingValve1_Group.Controls.Add(Me.A_RV1)
        Me.ReversingValve1_Group.Controls.Add(Me.T_RV1)
        Me.ReversingValve1_Group.Controls.Add(Me.Label38)
        Me.ReversingValve1_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReversingValve1_Group.ForeColor = System.Drawing.Color.Black
        Me.ReversingValve1_Group.Location = New System.Drawing.Point(8, 184)
        Me.ReversingValve1_Group.Name = "ReversingValve1_Group"
        Me.ReversingValve1_Group.Size = New System.Drawing.Size(324, 48)
        Me.ReversingValve1_Group.TabIndex = 201
        Me.ReversingValve1_Group.TabStop = False
        Me.ReversingValve1_Group.Text = "Reversing Valve"
        '
        'RV1DisabledLED
        '
        Me.RV1DisabledLED.Image = CType(resources.GetObject("RV1DisabledLED.Image"), System.Drawing.Image)
        Me.RV1DisabledLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RV1DisabledLED.Location = New System.Drawing.Point(284, 15)
        Me.RV1DisabledLED.Name = "RV1DisabledLED"
        Me.RV1DisabledLED.Size = New System.Drawing.Size(25, 25)
        Me.RV1DisabledLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RV1DisabledLED.TabIndex = 370
        Me.RV1DisabledLED.TabStop = False
        Me.RV1DisabledLED.Visible = False
        '
        'LedRV1
        '
        Me.LedRV1.Image = CType(resources.GetObject("LedRV1.Image"), System.Drawing.Image)
        Me.LedRV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedRV1.Location = New System.Drawing.Point(284, 15)
        Me.LedRV1.Name = "LedRV1"
        Me.LedRV1.Size = New System.Drawing.Size(25, 25)
        Me.LedRV1.TabIndex = 192
        Me.LedRV1.TabStop = False
        '
        'A_RV1
        '
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV1.Checked = True
        Me.A_RV1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV1.Image = CType(resources.GetObject("A_RV1.Image"), System.Drawing.Image)
        Me.A_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV1.Location = New System.Drawing.Point(175, 15)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(54, 26)
        Me.A_RV1.TabIndex = 192
        Me.A_RV1.Text = "Auto"
        Me.A_RV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV1.UseVisualStyleBackColor = True
        '
        'T_RV1
        '
        Me.T_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_RV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_RV1.Image = CType(resources.GetObject("T_RV1.Image"), System.Drawing.Image)
        Me.T_RV1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV1.Location = New System.Drawing.Point(8, 16)
        Me.T_RV1.Name = "T_RV1"
        Me.T_RV1.Size = New System.Drawing.Size(91, 26)
        Me.T_RV1.TabIndex = 203
        Me.T_RV1.Text = "Manual"
        Me.T_RV1.UseVisualStyleBackColor = True
        '
        'Stage2Group
        '
        Me.Stage2Group.Controls.Add(Me.ReversingValve2_Group)
        Me.Stage2Group.Controls.Add(Me.Compressor2Group)
        Me.Stage2Group.Controls.Add(Me.DHW2_Group)
        Me.Stage2Group.Controls.Add(Me.Pressures2_Group)
        Me.Stage2Group.Controls.Add(Me.Temperatures2_Group)
        Me.Stage2Group.Controls.Add(Me.EEV2_Position_Group)
        Me.Stage2Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stage2Group.ForeColor = System.Drawing.Color.Black
        Me.Stage2Group.Location = New System.Drawing.Point(354, 62)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(342, 542)
        Me.Stage2Group.TabIndex = 195
        Me.Stage2Group.TabStop = False
        Me.Stage2Group.Text = "STAGE 2"
        '
        'ReversingValve2_Group
        '
        Me.ReversingValve2_Group.Controls.Add(Me.RV2DisabledLED)
        Me.ReversingValve2_Group.Controls.Add(Me.A_RV2)
        Me.ReversingValve2_Group.Controls.Add(Me.T_RV2)
        Me.ReversingValve2_Group.Controls.Add(Me.Label50)
        Me.ReversingValve2_Group.Controls.Add(Me.LedRV2)
        Me.ReversingValve2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReversingValve2_Group.ForeColor = System.Drawing.Color.Black
        Me.ReversingValve2_Group.Location = New System.Drawing.Point(9, 184)
        Me.ReversingValve2_Group.Name = "ReversingValve2_Group"
        Me.ReversingValve2_Group.Size = New System.Drawing.Size(325, 48)
        Me.ReversingValve2_Group.TabIndex = 206
        Me.ReversingValve2_Group.TabStop = False
        Me.ReversingValve2_Group.Text = "Reversing Valve"
        '
        'RV2DisabledLED
        '
        Me.RV2DisabledLED.Image = CType(resources.GetObject("RV2DisabledLED.Image"), System.Drawing.Image)
        Me.RV2DisabledLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RV2DisabledLED.Location = New System.Drawing.Point(284, 15)
        Me.RV2DisabledLED.Name = "RV2DisabledLED"
        Me.RV2DisabledLED.Size = New System.Drawing.Size(25, 25)
        Me.RV2DisabledLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RV2DisabledLED.TabIndex = 371
        Me.RV2DisabledLED.TabStop = False
        Me.RV2DisabledLED.Visible = False
        '
        'A_RV2
        '
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RV2.Checked = True
        Me.A_RV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RV2.Image = CType(resources.GetObject("A_RV2.Image"), System.Drawing.Image)
        Me.A_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RV2.Location = New System.Drawing.Point(174, 15)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(54, 26)
        Me.A_RV2.TabIndex = 193
        Me.A_RV2.Text = "Auto"
        Me.A_RV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RV2.UseVisualStyleBackColor = True
        '
        'T_RV2
        '
        Me.T_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_RV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_RV2.Image = CType(resources.GetObject("T_RV2.Image"), System.Drawing.Image)
        Me.T_RV2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_RV2.Location = New System.Drawing.Point(8, 15)
        Me.T_RV2.Name = "T_RV2"
        Me.T_RV2.Size = New System.Drawing.Size(91, 26)
        Me.T_RV2.TabIndex = 202
        Me.T_RV2.Text = "Manual"
        Me.T_RV2.UseVisualStyleBackColor = True
        '
        'LedRV2
        '
        Me.LedRV2.Image = My.Resources.Resources.green_24
        Me.LedRV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedRV2.Location = New System.Drawing.Point(284, 15)
        Me.LedRV2.Name = "LedRV2"
        Me.LedRV2.Size = New System.Drawing.Size(25, 25)
        Me.LedRV2.TabIndex = 186
        Me.LedRV2.TabStop = False
        '
        'DHW2_Group
        '
        Me.DHW2_Group.Controls.Add(Me.Label37)
        Me.DHW2_Group.Controls.Add(Me.Label19)
        Me.DHW2_Group.Controls.Add(Me.LedDHW2_EN)
        Me.DHW2_Group.Controls.Add(Me.LedDHW2)
        Me.DHW2_Group.Controls.Add(Me.T_DHW2_EN)
        Me.DHW2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DHW2_Group.ForeColor = System.Drawing.Color.Black
        Me.DHW2_Group.Location = New System.Drawing.Point(9, 127)
        Me.DHW2_Group.Name = "DHW2_Group"
        Me.DHW2_Group.Size = New System.Drawing.Size(325, 52)
        Me.DHW2_Group.TabIndex = 196
        Me.DHW2_Group.TabStop = False
        Me.DHW2_Group.Text = "DHW Control"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(250, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 16)
        Me.Label37.TabIndex = 186
        Me.Label37.Text = "ON"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(113, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 16)
        Me.Label19.TabIndex = 186
        Me.Label19.Text = "Demand"
        '
        'LedDHW2_EN
        '
        Me.LedDHW2_EN.Image = My.Resources.Resources.green_24
        Me.LedDHW2_EN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW2_EN.Location = New System.Drawing.Point(182, 20)
        Me.LedDHW2_EN.Name = "LedDHW2_EN"
        Me.LedDHW2_EN.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW2_EN.TabIndex = 193
        Me.LedDHW2_EN.TabStop = False
        '
        'LedDHW2
        '
        Me.LedDHW2.Image = My.Resources.Resources.green_24
        Me.LedDHW2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDHW2.Location = New System.Drawing.Point(284, 19)
        Me.LedDHW2.Name = "LedDHW2"
        Me.LedDHW2.Size = New System.Drawing.Size(25, 25)
        Me.LedDHW2.TabIndex = 192
        Me.LedDHW2.TabStop = False
        '
        'T_DHW2_EN
        '
        Me.T_DHW2_EN.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DHW2_EN.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.T_DHW2_EN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_DHW2_EN.Image = CType(resources.GetObject("T_DHW2_EN.Image"), System.Drawing.Image)
        Me.T_DHW2_EN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_DHW2_EN.Location = New System.Drawing.Point(8, 19)
        Me.T_DHW2_EN.Name = "T_DHW2_EN"
        Me.T_DHW2_EN.Size = New System.Drawing.Size(91, 26)
        Me.T_DHW2_EN.TabIndex = 190
        Me.T_DHW2_EN.Text = "Manual"
        Me.T_DHW2_EN.UseVisualStyleBackColor = True
        '
        'Pressures2_Group
        '
        Me.Pressures2_Group.Controls.Add(Me.HPS2_AlarmLED)
        Me.Pressures2_Group.Controls.Add(Me.LPS2_AlarmLED)
        Me.Pressures2_Group.Controls.Add(Me.dP2)
        Me.Pressures2_Group.Controls.Add(Me.dP2Label)
        Me.Pressures2_Group.Controls.Add(Me.LPS2)
        Me.Pressures2_Group.Controls.Add(Me.CompressionRatio2)
        Me.Pressures2_Group.Controls.Add(Me.Label20)
        Me.Pressures2_Group.Controls.Add(Me.Label4)
        Me.Pressures2_Group.Controls.Add(Me.A_HPS2)
        Me.Pressures2_Group.Controls.Add(Me.S2AlarmIgnoreLabel)
        Me.Pressures2_Group.Controls.Add(Me.HPS2)
        Me.Pressures2_Group.Controls.Add(Me.Label34)
        Me.Pressures2_Group.Controls.Add(Me.UnitsLabel4)
        Me.Pressures2_Group.Controls.Add(Me.Suction2Label)
        Me.Pressures2_Group.Controls.Add(Me.A_LPS2)
        Me.Pressures2_Group.Controls.Add(Me.UnitsLabel3)
        Me.Pressures2_Group.Controls.Add(Me.LPS2_Count)
        Me.Pressures2_Group.Controls.Add(Me.HPS2_Count)
        Me.Pressures2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pressures2_Group.ForeColor = System.Drawing.Color.Black
        Me.Pressures2_Group.Location = New System.Drawing.Point(9, 237)
        Me.Pressures2_Group.Name = "Pressures2_Group"
        Me.Pressures2_Group.Size = New System.Drawing.Size(325, 85)
        Me.Pressures2_Group.TabIndex = 197
        Me.Pressures2_Group.TabStop = False
        Me.Pressures2_Group.Text = "Refrigeration Pressures"
        '
        'HPS2_AlarmLED
        '
        Me.HPS2_AlarmLED.Image = My.Resources.Resources.red_24
        Me.HPS2_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HPS2_AlarmLED.Location = New System.Drawing.Point(247, 55)
        Me.HPS2_AlarmLED.Name = "HPS2_AlarmLED"
        Me.HPS2_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.HPS2_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HPS2_AlarmLED.TabIndex = 405
        Me.HPS2_AlarmLED.TabStop = False
        '
        'LPS2_AlarmLED
        '
        Me.LPS2_AlarmLED.Image = My.Resources.Resources.blue_24
        Me.LPS2_AlarmLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LPS2_AlarmLED.Location = New System.Drawing.Point(247, 23)
        Me.LPS2_AlarmLED.Name = "LPS2_AlarmLED"
        Me.LPS2_AlarmLED.Size = New System.Drawing.Size(25, 25)
        Me.LPS2_AlarmLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LPS2_AlarmLED.TabIndex = 404
        Me.LPS2_AlarmLED.TabStop = False
        '
        'dP2
        '
        Me.dP2.BackColor = System.Drawing.Color.White
        Me.dP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP2.ForeColor = System.Drawing.Color.Black
        Me.dP2.Location = New System.Drawing.Point(36, 41)
        Me.dP2.Name = "dP2"
        Me.dP2.Size = New System.Drawing.Size(40, 20)
        Me.dP2.TabIndex = 399
        Me.dP2.Text = "0.0"
        Me.dP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dP2Label
        '
        Me.dP2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dP2Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.dP2Label.Location = New System.Drawing.Point(10, 42)
        Me.dP2Label.Name = "dP2Label"
        Me.dP2Label.Size = New System.Drawing.Size(24, 16)
        Me.dP2Label.TabIndex = 398
        Me.dP2Label.Text = "dP"
        Me.dP2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompressionRatio2
        '
        Me.CompressionRatio2.BackColor = System.Drawing.Color.White
        Me.CompressionRatio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompressionRatio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompressionRatio2.ForeColor = System.Drawing.Color.Black
        Me.CompressionRatio2.Location = New System.Drawing.Point(201, 41)
        Me.CompressionRatio2.Name = "CompressionRatio2"
        Me.CompressionRatio2.Size = New System.Drawing.Size(35, 20)
        Me.CompressionRatio2.TabIndex = 397
        Me.CompressionRatio2.Text = "0.0"
        Me.CompressionRatio2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(159, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 396
        Me.Label20.Text = "Ratio"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(280, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 15)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "Count"
        '
        'A_HPS2
        '
        Me.A_HPS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_HPS2.Checked = True
        Me.A_HPS2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_HPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_HPS2.Image = CType(resources.GetObject("A_HPS2.Image"), System.Drawing.Image)
        Me.A_HPS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_HPS2.Location = New System.Drawing.Point(82, 55)
        Me.A_HPS2.Name = "A_HPS2"
        Me.A_HPS2.Size = New System.Drawing.Size(54, 26)
        Me.A_HPS2.TabIndex = 109
        Me.A_HPS2.Text = "Auto"
        Me.A_HPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_HPS2.UseVisualStyleBackColor = True
        '
        'S2AlarmIgnoreLabel
        '
        Me.S2AlarmIgnoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.S2AlarmIgnoreLabel.Location = New System.Drawing.Point(180, 8)
        Me.S2AlarmIgnoreLabel.Name = "S2AlarmIgnoreLabel"
        Me.S2AlarmIgnoreLabel.Size = New System.Drawing.Size(100, 15)
        Me.S2AlarmIgnoreLabel.TabIndex = 129
        Me.S2AlarmIgnoreLabel.Text = "Alarm"
        Me.S2AlarmIgnoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(3, 60)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 16)
        Me.Label34.TabIndex = 130
        Me.Label34.Text = "Discharge"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.Location = New System.Drawing.Point(199, 62)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel4.TabIndex = 129
        Me.UnitsLabel4.Text = "PSIG"
        '
        'Suction2Label
        '
        Me.Suction2Label.AutoSize = True
        Me.Suction2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suction2Label.ForeColor = System.Drawing.Color.Blue
        Me.Suction2Label.Location = New System.Drawing.Point(20, 25)
        Me.Suction2Label.Name = "Suction2Label"
        Me.Suction2Label.Size = New System.Drawing.Size(59, 16)
        Me.Suction2Label.TabIndex = 132
        Me.Suction2Label.Text = "Suction"
        Me.Suction2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'A_LPS2
        '
        Me.A_LPS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LPS2.Checked = True
        Me.A_LPS2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LPS2.Image = CType(resources.GetObject("A_LPS2.Image"), System.Drawing.Image)
        Me.A_LPS2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LPS2.Location = New System.Drawing.Point(82, 22)
        Me.A_LPS2.Name = "A_LPS2"
        Me.A_LPS2.Size = New System.Drawing.Size(54, 26)
        Me.A_LPS2.TabIndex = 113
        Me.A_LPS2.Text = "Auto"
        Me.A_LPS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LPS2.UseVisualStyleBackColor = True
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.Location = New System.Drawing.Point(198, 25)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(43, 16)
        Me.UnitsLabel3.TabIndex = 131
        Me.UnitsLabel3.Text = "PSIG"
        '
        'LPS2_Count
        '
        Me.LPS2_Count.BackColor = System.Drawing.Color.White
        Me.LPS2_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS2_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPS2_Count.ForeColor = System.Drawing.Color.Black
        Me.LPS2_Count.Location = New System.Drawing.Point(288, 28)
        Me.LPS2_Count.Name = "LPS2_Count"
        Me.LPS2_Count.Size = New System.Drawing.Size(25, 21)
        Me.LPS2_Count.TabIndex = 396
        Me.LPS2_Count.Text = "0"
        Me.LPS2_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HPS2_Count
        '
        Me.HPS2_Count.BackColor = System.Drawing.Color.White
        Me.HPS2_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS2_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HPS2_Count.ForeColor = System.Drawing.Color.Black
        Me.HPS2_Count.Location = New System.Drawing.Point(288, 56)
        Me.HPS2_Count.Name = "HPS2_Count"
        Me.HPS2_Count.Size = New System.Drawing.Size(25, 21)
        Me.HPS2_Count.TabIndex = 397
        Me.HPS2_Count.Text = "0"
        Me.HPS2_Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Temperatures2_Group
        '
        Me.Temperatures2_Group.Controls.Add(Me.DT2Label)
        Me.Temperatures2_Group.Controls.Add(Me.Label21)
        Me.Temperatures2_Group.Controls.Add(Me.Label3)
        Me.Temperatures2_Group.Controls.Add(Me.COND_APP2)
        Me.Temperatures2_Group.Controls.Add(Me.Label1)
        Me.Temperatures2_Group.Controls.Add(Me.EVAP_DELTA2)
        Me.Temperatures2_Group.Controls.Add(Me.A_LINE_TEMP2)
        Me.Temperatures2_Group.Controls.Add(Me.Label11)
        Me.Temperatures2_Group.Controls.Add(Me.VaporLineTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.SH_SetpointCopy)
        Me.Temperatures2_Group.Controls.Add(Me.Label42)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel12)
        Me.Temperatures2_Group.Controls.Add(Me.Label45)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel14)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel9)
        Me.Temperatures2_Group.Controls.Add(Me.Label43)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel11)
        Me.Temperatures2_Group.Controls.Add(Me.Label48)
        Me.Temperatures2_Group.Controls.Add(Me.UnitsLabel10)
        Me.Temperatures2_Group.Controls.Add(Me.SH2_Value)
        Me.Temperatures2_Group.Controls.Add(Me.CondensingTemp2)
        Me.Temperatures2_Group.Controls.Add(Me.EvaporatingTemp2)
        Me.Temperatures2_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperatures2_Group.ForeColor = System.Drawing.Color.Black
        Me.Temperatures2_Group.Location = New System.Drawing.Point(9, 327)
        Me.Temperatures2_Group.Name = "Temperatures2_Group"
        Me.Temperatures2_Group.Size = New System.Drawing.Size(325, 132)
        Me.Temperatures2_Group.TabIndex = 198
        Me.Temperatures2_Group.TabStop = False
        Me.Temperatures2_Group.Text = "Refrigeration Temperatures"
        '
        'DT2Label
        '
        Me.DT2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT2Label.AutoSize = True
        Me.DT2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT2Label.ForeColor = System.Drawing.Color.Blue
        Me.DT2Label.Location = New System.Drawing.Point(6, 78)
        Me.DT2Label.Name = "DT2Label"
        Me.DT2Label.Size = New System.Drawing.Size(29, 16)
        Me.DT2Label.TabIndex = 405
        Me.DT2Label.Text = "DT"
        Me.DT2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(3, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 16)
        Me.Label21.TabIndex = 404
        Me.Label21.Text = "APP"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 16)
        Me.Label3.TabIndex = 402
        Me.Label3.Text = "°F"
        '
        'COND_APP2
        '
        Me.COND_APP2.BackColor = System.Drawing.Color.White
        Me.COND_APP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.COND_APP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COND_APP2.ForeColor = System.Drawing.Color.Black
        Me.COND_APP2.Location = New System.Drawing.Point(43, 103)
        Me.COND_APP2.Name = "COND_APP2"
        Me.COND_APP2.Size = New System.Drawing.Size(50, 22)
        Me.COND_APP2.TabIndex = 403
        Me.COND_APP2.Text = "0.0"
        Me.COND_APP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(94, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 16)
        Me.Label1.TabIndex = 400
        Me.Label1.Text = "°F"
        '
        'EVAP_DELTA2
        '
        Me.EVAP_DELTA2.BackColor = System.Drawing.Color.White
        Me.EVAP_DELTA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EVAP_DELTA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EVAP_DELTA2.ForeColor = System.Drawing.Color.Black
        Me.EVAP_DELTA2.Location = New System.Drawing.Point(43, 75)
        Me.EVAP_DELTA2.Name = "EVAP_DELTA2"
        Me.EVAP_DELTA2.Size = New System.Drawing.Size(50, 22)
        Me.EVAP_DELTA2.TabIndex = 401
        Me.EVAP_DELTA2.Text = "0.0"
        Me.EVAP_DELTA2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'A_LINE_TEMP2
        '
        Me.A_LINE_TEMP2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_LINE_TEMP2.Checked = True
        Me.A_LINE_TEMP2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_LINE_TEMP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LINE_TEMP2.Image = CType(resources.GetObject("A_LINE_TEMP2.Image"), System.Drawing.Image)
        Me.A_LINE_TEMP2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_LINE_TEMP2.Location = New System.Drawing.Point(182, 45)
        Me.A_LINE_TEMP2.Name = "A_LINE_TEMP2"
        Me.A_LINE_TEMP2.Size = New System.Drawing.Size(54, 26)
        Me.A_LINE_TEMP2.TabIndex = 169
        Me.A_LINE_TEMP2.Text = "Auto"
        Me.A_LINE_TEMP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_LINE_TEMP2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(3, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 16)
        Me.Label11.TabIndex = 180
        Me.Label11.Text = "Condenser"
        '
        'VaporLineTemp2
        '
        Me.VaporLineTemp2.BackColor = System.Drawing.Color.White
        Me.VaporLineTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VaporLineTemp2.Location = New System.Drawing.Point(248, 47)
        Me.VaporLineTemp2.Name = "VaporLineTemp2"
        Me.VaporLineTemp2.Size = New System.Drawing.Size(50, 22)
        Me.VaporLineTemp2.TabIndex = 167
        Me.VaporLineTemp2.Text = "0.0"
        Me.VaporLineTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SH_SetpointCopy
        '
        Me.SH_SetpointCopy.BackColor = System.Drawing.Color.White
        Me.SH_SetpointCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH_SetpointCopy.Location = New System.Drawing.Point(248, 103)
        Me.SH_SetpointCopy.Name = "SH_SetpointCopy"
        Me.SH_SetpointCopy.Size = New System.Drawing.Size(50, 22)
        Me.SH_SetpointCopy.TabIndex = 164
        Me.SH_SetpointCopy.Text = "10"
        Me.SH_SetpointCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(116, 79)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(123, 16)
        Me.Label42.TabIndex = 173
        Me.Label42.Text = "Superheat Value"
        '
        'UnitsLabel12
        '
        Me.UnitsLabel12.AutoSize = True
        Me.UnitsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel12.Location = New System.Drawing.Point(299, 106)
        Me.UnitsLabel12.Name = "UnitsLabel12"
        Me.UnitsLabel12.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel12.TabIndex = 166
        Me.UnitsLabel12.Text = "°F"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(92, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 16)
        Me.Label45.TabIndex = 171
        Me.Label45.Text = "Suction Line"
        '
        'UnitsLabel14
        '
        Me.UnitsLabel14.AutoSize = True
        Me.UnitsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel14.Location = New System.Drawing.Point(140, 20)
        Me.UnitsLabel14.Name = "UnitsLabel14"
        Me.UnitsLabel14.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel14.TabIndex = 181
        Me.UnitsLabel14.Text = "°F"
        '
        'UnitsLabel9
        '
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel9.Location = New System.Drawing.Point(298, 50)
        Me.UnitsLabel9.Name = "UnitsLabel9"
        Me.UnitsLabel9.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel9.TabIndex = 170
        Me.UnitsLabel9.Text = "°F"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(163, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 162
        Me.Label43.Text = "Evaporator"
        '
        'UnitsLabel11
        '
        Me.UnitsLabel11.AutoSize = True
        Me.UnitsLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel11.Location = New System.Drawing.Point(298, 78)
        Me.UnitsLabel11.Name = "UnitsLabel11"
        Me.UnitsLabel11.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel11.TabIndex = 172
        Me.UnitsLabel11.Text = "°F"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(170, 105)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 16)
        Me.Label48.TabIndex = 165
        Me.Label48.Text = "Setpoint"
        '
        'UnitsLabel10
        '
        Me.UnitsLabel10.AutoSize = True
        Me.UnitsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel10.Location = New System.Drawing.Point(298, 20)
        Me.UnitsLabel10.Name = "UnitsLabel10"
        Me.UnitsLabel10.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel10.TabIndex = 163
        Me.UnitsLabel10.Text = "°F"
        '
        'SH2_Value
        '
        Me.SH2_Value.BackColor = System.Drawing.Color.White
        Me.SH2_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH2_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SH2_Value.ForeColor = System.Drawing.Color.Black
        Me.SH2_Value.Location = New System.Drawing.Point(249, 75)
        Me.SH2_Value.Name = "SH2_Value"
        Me.SH2_Value.Size = New System.Drawing.Size(50, 22)
        Me.SH2_Value.TabIndex = 398
        Me.SH2_Value.Text = "0.0"
        Me.SH2_Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CondensingTemp2
        '
        Me.CondensingTemp2.BackColor = System.Drawing.Color.White
        Me.CondensingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CondensingTemp2.ForeColor = System.Drawing.Color.Black
        Me.CondensingTemp2.Location = New System.Drawing.Point(86, 17)
        Me.CondensingTemp2.Name = "CondensingTemp2"
        Me.CondensingTemp2.Size = New System.Drawing.Size(50, 22)
        Me.CondensingTemp2.TabIndex = 399
        Me.CondensingTemp2.Text = "0.0"
        Me.CondensingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EvaporatingTemp2
        '
        Me.EvaporatingTemp2.BackColor = System.Drawing.Color.White
        Me.EvaporatingTemp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvaporatingTemp2.ForeColor = System.Drawing.Color.Black
        Me.EvaporatingTemp2.Location = New System.Drawing.Point(249, 17)
        Me.EvaporatingTemp2.Name = "EvaporatingTemp2"
        Me.EvaporatingTemp2.Size = New System.Drawing.Size(50, 22)
        Me.EvaporatingTemp2.TabIndex = 399
        Me.EvaporatingTemp2.Text = "0.0"
        Me.EvaporatingTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EEV2_Position_Group
        '
        Me.EEV2_Position_Group.Controls.Add(Me.InServiceMode2LED)
        Me.EEV2_Position_Group.Controls.Add(Me.EEV2Led)
        Me.EEV2_Position_Group.Controls.Add(Me.Service2Button)
        Me.EEV2_Position_Group.Controls.Add(Me.Label6)
        Me.EEV2_Position_Group.Controls.Add(Me.A_EEV2)
        Me.EEV2_Position_Group.Controls.Add(Me.Label12)
        Me.EEV2_Position_Group.Controls.Add(Me.Label8)
        Me.EEV2_Position_Group.Controls.Add(Me.ManualPosition2PCTLabel)
        Me.EEV2_Position_Group.Controls.Add(Me.ManualPosition2)
        Me.EEV2_Position_Group.Controls.Add(Me.CurrentPosition2)
        Me.EEV2_Position_Group.Controls.Add(Me.CurrentSteps2)
        Me.EEV2_Position_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEV2_Position_Group.ForeColor = System.Drawing.Color.Black
        Me.EEV2_Position_Group.Location = New System.Drawing.Point(6, 465)
        Me.EEV2_Position_Group.Name = "EEV2_Position_Group"
        Me.EEV2_Position_Group.Size = New System.Drawing.Size(328, 70)
        Me.EEV2_Position_Group.TabIndex = 199
        Me.EEV2_Position_Group.TabStop = False
        Me.EEV2_Position_Group.Text = "     EEV2 Position"
        '
        'InServiceMode2LED
        '
        Me.InServiceMode2LED.Image = My.Resources.Resources.red_24_on
        Me.InServiceMode2LED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InServiceMode2LED.Location = New System.Drawing.Point(77, 30)
        Me.InServiceMode2LED.Name = "InServiceMode2LED"
        Me.InServiceMode2LED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceMode2LED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InServiceMode2LED.TabIndex = 404
        Me.InServiceMode2LED.TabStop = False
        Me.InServiceMode2LED.Visible = False
        '
        'EEV2Led
        '
        Me.EEV2Led.Image = CType(resources.GetObject("EEV2Led.Image"), System.Drawing.Image)
        Me.EEV2Led.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EEV2Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV2Led.Name = "EEV2Led"
        Me.EEV2Led.Size = New System.Drawing.Size(18, 18)
        Me.EEV2Led.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EEV2Led.TabIndex = 398
        Me.EEV2Led.TabStop = False
        '
        'Service2Button
        '
        Me.Service2Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service2Button.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Service2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Service2Button.ForeColor = System.Drawing.Color.Red
        Me.Service2Button.Image = My.Resources.Resources.red_24
        Me.Service2Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Service2Button.Location = New System.Drawing.Point(8, 24)
        Me.Service2Button.Name = "Service2Button"
        Me.Service2Button.Size = New System.Drawing.Size(97, 38)
        Me.Service2Button.TabIndex = 205
        Me.Service2Button.Text = "SERVICE"
        Me.Service2Button.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(126, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 16)
        Me.Label6.TabIndex = 176
        Me.Label6.Text = "Current"
        '
        'A_EEV2
        '
        Me.A_EEV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_EEV2.Checked = True
        Me.A_EEV2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_EEV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EEV2.ForeColor = System.Drawing.Color.Black
        Me.A_EEV2.Image = CType(resources.GetObject("A_EEV2.Image"), System.Drawing.Image)
        Me.A_EEV2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_EEV2.Location = New System.Drawing.Point(189, 38)
        Me.A_EEV2.Name = "A_EEV2"
        Me.A_EEV2.Size = New System.Drawing.Size(54, 26)
        Me.A_EEV2.TabIndex = 172
        Me.A_EEV2.Text = "Auto"
        Me.A_EEV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_EEV2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(121, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Override "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(303, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 16)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "%"
        '
        'ManualPosition2PCTLabel
        '
        Me.ManualPosition2PCTLabel.AutoSize = True
        Me.ManualPosition2PCTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPosition2PCTLabel.ForeColor = System.Drawing.Color.Black
        Me.ManualPosition2PCTLabel.Location = New System.Drawing.Point(303, 44)
        Me.ManualPosition2PCTLabel.Name = "ManualPosition2PCTLabel"
        Me.ManualPosition2PCTLabel.Size = New System.Drawing.Size(21, 16)
        Me.ManualPosition2PCTLabel.TabIndex = 173
        Me.ManualPosition2PCTLabel.Text = "%"
        '
        'ManualPosition2
        '
        Me.ManualPosition2.AcceptsReturn = True
        Me.ManualPosition2.BackColor = System.Drawing.Color.White
        Me.ManualPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualPosition2.ForeColor = System.Drawing.Color.Black
        Me.ManualPosition2.Location = New System.Drawing.Point(246, 41)
        Me.ManualPosition2.Name = "ManualPosition2"
        Me.ManualPosition2.Size = New System.Drawing.Size(55, 22)
        Me.ManualPosition2.TabIndex = 170
        Me.ManualPosition2.Text = "0"
        Me.ManualPosition2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CurrentPosition2
        '
        Me.CurrentPosition2.BackColor = System.Drawing.Color.White
        Me.CurrentPosition2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPosition2.ForeColor = System.Drawing.Color.Black
        Me.CurrentPosition2.Location = New System.Drawing.Point(246, 13)
        Me.CurrentPosition2.Name = "CurrentPosition2"
        Me.CurrentPosition2.Size = New System.Drawing.Size(55, 22)
        Me.CurrentPosition2.TabIndex = 395
        Me.CurrentPosition2.Text = "0.0"
        Me.CurrentPosition2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentSteps2
        '
        Me.CurrentSteps2.BackColor = System.Drawing.Color.White
        Me.CurrentSteps2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentSteps2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSteps2.ForeColor = System.Drawing.Color.Black
        Me.CurrentSteps2.Location = New System.Drawing.Point(188, 13)
        Me.CurrentSteps2.Name = "CurrentSteps2"
        Me.CurrentSteps2.Size = New System.Drawing.Size(55, 22)
        Me.CurrentSteps2.TabIndex = 394
        Me.CurrentSteps2.Text = "0"
        Me.CurrentSteps2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SystemModeGroup
        '
        Me.SystemModeGroup.Controls.Add(Me.HP_ID)
        Me.SystemModeGroup.Controls.Add(Me.WV_OverrideButton)
        Me.SystemModeGroup.Controls.Add(Me.SlashLabel)
        Me.SystemModeGroup.Controls.Add(Me.CoolLabel)
        Me.SystemModeGroup.Controls.Add(Me.HeatLabel)
        Me.SystemModeGroup.Controls.Add(Me.T_O)
        Me.SystemModeGroup.Controls.Add(Me.OperatingModeLED)
        Me.SystemModeGroup.Controls.Add(Me.OperatingModeLabel)
        Me.SystemModeGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemModeGroup.ForeColor = System.Drawing.Color.Black
        Me.SystemModeGroup.Location = New System.Drawing.Point(7, 4)
        Me.SystemModeGroup.Name = "SystemModeGroup"
        Me.SystemModeGroup.Size = New System.Drawing.Size(341, 54)
        Me.SystemModeGroup.TabIndex = 209
        Me.SystemModeGroup.TabStop = False
        Me.SystemModeGroup.Text = "SYSTEM MODE"
        '
        'HP_ID
        '
        Me.HP_ID.BackColor = System.Drawing.SystemColors.Control
        Me.HP_ID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HP_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HP_ID.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.HP_ID.Location = New System.Drawing.Point(192, 12)
        Me.HP_ID.Multiline = True
        Me.HP_ID.Name = "HP_ID"
        Me.HP_ID.Size = New System.Drawing.Size(54, 36)
        Me.HP_ID.TabIndex = 417
        Me.HP_ID.TabStop = False
        Me.HP_ID.Text = "HP#"
        Me.HP_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WV_OverrideButton
        '
        Me.WV_OverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WV_OverrideButton.ForeColor = System.Drawing.Color.Black
        Me.WV_OverrideButton.Location = New System.Drawing.Point(37, 16)
        Me.WV_OverrideButton.Name = "WV_OverrideButton"
        Me.WV_OverrideButton.Size = New System.Drawing.Size(84, 30)
        Me.WV_OverrideButton.TabIndex = 380
        Me.WV_OverrideButton.Text = "WV OVR"
        Me.WV_OverrideButton.UseVisualStyleBackColor = True
        Me.WV_OverrideButton.Visible = False
        '
        'SlashLabel
        '
        Me.SlashLabel.AutoSize = True
        Me.SlashLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlashLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SlashLabel.Location = New System.Drawing.Point(287, 0)
        Me.SlashLabel.Name = "SlashLabel"
        Me.SlashLabel.Size = New System.Drawing.Size(11, 15)
        Me.SlashLabel.TabIndex = 379
        Me.SlashLabel.Text = "/"
        '
        'CoolLabel
        '
        Me.CoolLabel.AutoSize = True
        Me.CoolLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolLabel.ForeColor = System.Drawing.Color.Blue
        Me.CoolLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CoolLabel.Location = New System.Drawing.Point(296, 0)
        Me.CoolLabel.Name = "CoolLabel"
        Me.CoolLabel.Size = New System.Drawing.Size(44, 15)
        Me.CoolLabel.TabIndex = 378
        Me.CoolLabel.Text = "COOL"
        '
        'HeatLabel
        '
        Me.HeatLabel.AutoSize = True
        Me.HeatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeatLabel.ForeColor = System.Drawing.Color.Red
        Me.HeatLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HeatLabel.Location = New System.Drawing.Point(245, 0)
        Me.HeatLabel.Name = "HeatLabel"
        Me.HeatLabel.Size = New System.Drawing.Size(42, 15)
        Me.HeatLabel.TabIndex = 194
        Me.HeatLabel.Text = "HEAT"
        '
        'T_O
        '
        Me.T_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_O.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_O.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_O.Location = New System.Drawing.Point(246, 16)
        Me.T_O.Margin = New System.Windows.Forms.Padding(1)
        Me.T_O.Name = "T_O"
        Me.T_O.Size = New System.Drawing.Size(91, 30)
        Me.T_O.TabIndex = 377
        Me.T_O.Text = "HEAT"
        Me.T_O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_O.UseVisualStyleBackColor = True
        '
        'OperatingModeLED
        '
        Me.OperatingModeLED.Image = CType(resources.GetObject("OperatingModeLED.Image"), System.Drawing.Image)
        Me.OperatingModeLED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OperatingModeLED.Location = New System.Drawing.Point(6, 20)
        Me.OperatingModeLED.Name = "OperatingModeLED"
        Me.OperatingModeLED.Size = New System.Drawing.Size(25, 25)
        Me.OperatingModeLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.OperatingModeLED.TabIndex = 369
        Me.OperatingModeLED.TabStop = False
        '
        'OperatingModeLabel
        '
        Me.OperatingModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatingModeLabel.Location = New System.Drawing.Point(33, 24)
        Me.OperatingModeLabel.Name = "OperatingModeLabel"
        Me.OperatingModeLabel.Size = New System.Drawing.Size(210, 19)
        Me.OperatingModeLabel.TabIndex = 368
        Me.OperatingModeLabel.Text = "Heating"
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'DelayObjectUpdateTimer
        '
        Me.DelayObjectUpdateTimer.Interval = 5000
        '
        'HydAuxGroup
        '
        Me.HydAuxGroup.Controls.Add(Me.T_Y3A)
        Me.HydAuxGroup.Controls.Add(Me.Label49)
        Me.HydAuxGroup.Controls.Add(Me.Label52)
        Me.HydAuxGroup.Controls.Add(Me.HydAuxLed)
        Me.HydAuxGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HydAuxGroup.ForeColor = System.Drawing.Color.Black
        Me.HydAuxGroup.Location = New System.Drawing.Point(403, 9)
        Me.HydAuxGroup.Name = "HydAuxGroup"
        Me.HydAuxGroup.Size = New System.Drawing.Size(258, 43)
        Me.HydAuxGroup.TabIndex = 372
        Me.HydAuxGroup.TabStop = False
        Me.HydAuxGroup.Text = "Auxiliary (Hydronic)"
        Me.HydAuxGroup.Visible = False
        '
        'T_Y3A
        '
        Me.T_Y3A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y3A.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.T_Y3A.ForeColor = System.Drawing.Color.Black
        Me.T_Y3A.Image = CType(resources.GetObject("T_Y3A.Image"), System.Drawing.Image)
        Me.T_Y3A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_Y3A.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.T_Y3A.Location = New System.Drawing.Point(7, 14)
        Me.T_Y3A.Name = "T_Y3A"
        Me.T_Y3A.Size = New System.Drawing.Size(104, 24)
        Me.T_Y3A.TabIndex = 371
        Me.T_Y3A.Text = "Auxiliary "
        Me.T_Y3A.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(114, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 16)
        Me.Label49.TabIndex = 370
        Me.Label49.Text = "Stage 1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(176, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 16)
        Me.Label52.TabIndex = 254
        Me.Label52.Text = "ON"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HydAuxLed
        '
        Me.HydAuxLed.Image = CType(resources.GetObject("HydAuxLed.Image"), System.Drawing.Image)
        Me.HydAuxLed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HydAuxLed.Location = New System.Drawing.Point(206, 16)
        Me.HydAuxLed.Name = "HydAuxLed"
        Me.HydAuxLed.Size = New System.Drawing.Size(18, 18)
        Me.HydAuxLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.HydAuxLed.TabIndex = 367
        Me.HydAuxLed.TabStop = False
        '
        'SC1TimerFlash
        '
        Me.SC1TimerFlash.Interval = 2000
        '
        'SC2TimerFlash
        '
        Me.SC2TimerFlash.Interval = 2000
        '
        'frmSeries_ComW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 610)
        Me.Controls.Add(Me.HydAuxGroup)
        Me.Controls.Add(Me.SystemModeGroup)
        Me.Controls.Add(Me.Stage2Group)
        Me.Controls.Add(Me.Stage1Group)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSeries_ComW"
        Me.Text = "Commercial W-Series"
        Me.Temperatures1_Group.ResumeLayout(False)
        Me.Temperatures1_Group.PerformLayout()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurpleOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EEV1_Position_Group.ResumeLayout(False)
        Me.EEV1_Position_Group.PerformLayout()
        CType(Me.InServiceMode1LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV1Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pressures1_Group.ResumeLayout(False)
        Me.Pressures1_Group.PerformLayout()
        CType(Me.HPS1_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS1_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Compressor1Group.ResumeLayout(False)
        Me.Compressor1Group.PerformLayout()
        CType(Me.LEDY1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedStage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Compressor2Group.ResumeLayout(False)
        Me.Compressor2Group.PerformLayout()
        CType(Me.LedStage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDY2A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DHW1_Group.ResumeLayout(False)
        Me.DHW1_Group.PerformLayout()
        CType(Me.LedDHW1_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedDHW1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage1Group.ResumeLayout(False)
        Me.ReversingValve1_Group.ResumeLayout(False)
        Me.ReversingValve1_Group.PerformLayout()
        CType(Me.RV1DisabledLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stage2Group.ResumeLayout(False)
        Me.ReversingValve2_Group.ResumeLayout(False)
        Me.ReversingValve2_Group.PerformLayout()
        CType(Me.RV2DisabledLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedRV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DHW2_Group.ResumeLayout(False)
        Me.DHW2_Group.PerformLayout()
        CType(Me.LedDHW2_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedDHW2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pressures2_Group.ResumeLayout(False)
        Me.Pressures2_Group.PerformLayout()
        CType(Me.HPS2_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPS2_AlarmLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Temperatures2_Group.ResumeLayout(False)
        Me.Temperatures2_Group.PerformLayout()
        Me.EEV2_Position_Group.ResumeLayout(False)
        Me.EEV2_Position_Group.PerformLayout()
        CType(Me.InServiceMode2LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EEV2Led, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemModeGroup.ResumeLayout(False)
        Me.SystemModeGroup.PerformLayout()
        CType(Me.OperatingModeLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HydAuxGroup.ResumeLayout(False)
        Me.HydAuxGroup.PerformLayout()
        CType(Me.HydAuxLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
