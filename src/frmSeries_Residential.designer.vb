Partial Class frmSeries_Residential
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeries_Residential))
        Me.ZoneCircGroup = New System.Windows.Forms.GroupBox()
        Me.SystemModeGroup = New System.Windows.Forms.GroupBox()
        Me.PCRejectionModeGroup = New System.Windows.Forms.GroupBox()
        Me.PriorityGroup = New System.Windows.Forms.GroupBox()
        Me.Y2DisableCoolGroup = New System.Windows.Forms.GroupBox()
        Me.AirControlsGroup = New System.Windows.Forms.GroupBox()
        Me.HydronicControlsGroup = New System.Windows.Forms.GroupBox()
        Me.IndoorFanGroup = New System.Windows.Forms.GroupBox()
        Me.InfoGroup = New System.Windows.Forms.GroupBox()
        Me.WV_OverrideButton = New System.Windows.Forms.Button()
        Me.InServiceModeLED = New System.Windows.Forms.PictureBox()
        Me.Service1Button = New System.Windows.Forms.CheckBox()
        Me.OperatingModeLED = New System.Windows.Forms.PictureBox()
        Me.OperatingModeLabel = New System.Windows.Forms.Label()
        Me.JumperPC_REJECTION_MODE = New System.Windows.Forms.CheckBox()
        Me.RejectingToLabel = New System.Windows.Forms.Label()
        Me.JumperAirHydPriority = New System.Windows.Forms.CheckBox()
        Me.JumperY2CoolDisabled = New System.Windows.Forms.CheckBox()
        Me.Stage2DisableCool = New System.Windows.Forms.CheckBox()
        Me.ACLimitsLabel = New System.Windows.Forms.Label()
        Me.AirControlLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_G = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GLed = New System.Windows.Forms.PictureBox()
        Me.T_Y1 = New System.Windows.Forms.CheckBox()
        Me.Y1Label = New System.Windows.Forms.Label()
        Me.Y1Led = New System.Windows.Forms.PictureBox()
        Me.T_DH = New System.Windows.Forms.CheckBox()
        Me.DHLed = New System.Windows.Forms.PictureBox()
        Me.DisableY2Led = New System.Windows.Forms.PictureBox()
        Me.T_Y2 = New System.Windows.Forms.CheckBox()
        Me.Y2Label = New System.Windows.Forms.Label()
        Me.Y2Led = New System.Windows.Forms.PictureBox()
        Me.T_W2 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.W2Led = New System.Windows.Forms.PictureBox()
        Me.ELabel = New System.Windows.Forms.Label()
        Me.ELed = New System.Windows.Forms.PictureBox()
        Me.T_O = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.OLed = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Stage2TimedOn = New System.Windows.Forms.NumericUpDown()
        Me.SetStage2Button = New System.Windows.Forms.Button()
        Me.SetAirAUXButton = New System.Windows.Forms.Button()
        Me.HydLimitsLabel = New System.Windows.Forms.Label()
        Me.HydControlLabel = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Y1A = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Y1ALed = New System.Windows.Forms.PictureBox()
        Me.DisableY2ALed = New System.Windows.Forms.PictureBox()
        Me.T_Y2A = New System.Windows.Forms.CheckBox()
        Me.Y2ALabel = New System.Windows.Forms.Label()
        Me.Y2ALed = New System.Windows.Forms.PictureBox()
        Me.T_O_HYD = New System.Windows.Forms.CheckBox()
        Me.O_HYDLabel = New System.Windows.Forms.Label()
        Me.O_HYDLed = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.HotZoneLabel = New System.Windows.Forms.Label()
        Me.HotZoneLed = New System.Windows.Forms.PictureBox()
        Me.ColdZoneLabel = New System.Windows.Forms.Label()
        Me.ColdZoneLed = New System.Windows.Forms.PictureBox()
        Me.SetIndoorFanButton = New System.Windows.Forms.Button()
        Me.CFM = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.AirflowLPS = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.A_FAN = New System.Windows.Forms.CheckBox()
        Me.IndoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.IndoorFanProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.IndoorFanTac = New System.Windows.Forms.Label()
        Me.IndoorRPMProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.AuxAirGroup = New System.Windows.Forms.GroupBox()
        Me.HydAuxGroup = New System.Windows.Forms.GroupBox()
        Me.Pressures1_Group = New System.Windows.Forms.GroupBox()
        Me.SCTimer1Group = New System.Windows.Forms.GroupBox()
        Me.CS1Group = New System.Windows.Forms.GroupBox()
        Me.TemperaturesGroup = New System.Windows.Forms.GroupBox()
        Me.EEV1PositionGroup = New System.Windows.Forms.GroupBox()
        Me.EEV2PositionGroup = New System.Windows.Forms.GroupBox()
        Me.SolenoidValve1Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve1Group = New System.Windows.Forms.GroupBox()
        Me.ReversingValve2Group = New System.Windows.Forms.GroupBox()
        Me.OutdoorTempGroup = New System.Windows.Forms.GroupBox()
        Me.DefrostGroup = New System.Windows.Forms.GroupBox()
        Me.OutdoorFanGroup = New System.Windows.Forms.GroupBox()
        Me.AuxOnlyLabel = New System.Windows.Forms.Label()
        Me.AuxOnlyTempDropBox = New System.Windows.Forms.ComboBox()
        Me.AuxOnlyDoneLabel = New System.Windows.Forms.Label()
        Me.StartingLabel = New System.Windows.Forms.Label()
        Me.Stage1LED = New System.Windows.Forms.PictureBox()
        Me.S1_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Stage1Timer = New System.Windows.Forms.Label()
        Me.Stage2LED = New System.Windows.Forms.PictureBox()
        Me.S2_OnAlarm_Label = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.S2Label1 = New System.Windows.Forms.Label()
        Me.S2Label2 = New System.Windows.Forms.Label()
        Me.Stage2Timer = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PHS1Led = New System.Windows.Forms.PictureBox()
        Me.AuxStage1Delay = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PHS2Led = New System.Windows.Forms.PictureBox()
        Me.AuxStage2Delay = New System.Windows.Forms.NumericUpDown()
        Me.T_Y3A = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.HydAuxLed = New System.Windows.Forms.PictureBox()
        Me.HydAuxDisableLed = New System.Windows.Forms.PictureBox()
        Me.S1AlarmIgnoreLabel = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SuctionLabel = New System.Windows.Forms.Label()
        Me.A_LPS1 = New System.Windows.Forms.CheckBox()
        Me.LPS1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.LPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.LPS1_Count = New System.Windows.Forms.Label()
        Me.dPLabel = New System.Windows.Forms.Label()
        Me.dP = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CompressionRatio1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.A_HPS1 = New System.Windows.Forms.CheckBox()
        Me.HPS1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.HPS1_AlarmLED = New System.Windows.Forms.PictureBox()
        Me.HPS1_Count = New System.Windows.Forms.Label()
        Me.SC_Timer1 = New System.Windows.Forms.Label()
        Me.SC1_OverrideButton = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.AI_0 = New System.Windows.Forms.Label()
        Me.CS1UnitsLabel = New System.Windows.Forms.Label()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.AmberOn16 = New System.Windows.Forms.PictureBox()
        Me.AmberOff16 = New System.Windows.Forms.PictureBox()
        Me.AmberOn24 = New System.Windows.Forms.PictureBox()
        Me.AmberOff24 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOff24 = New System.Windows.Forms.PictureBox()
        Me.PurpleOn24 = New System.Windows.Forms.PictureBox()
        Me.WhiteOff16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn24 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CondensingTemp1 = New System.Windows.Forms.Label()
        Me.UnitsLabel10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EvaporatingTemp1 = New System.Windows.Forms.Label()
        Me.UnitsLabel6 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.LiquidLineTemp1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.A_LINE_TEMP = New System.Windows.Forms.CheckBox()
        Me.VaporLineTemp1 = New System.Windows.Forms.TextBox()
        Me.UnitsLabel5 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.SH_Value = New System.Windows.Forms.Label()
        Me.UnitsLabel7 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.SC_Value = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SH_Setpoint = New System.Windows.Forms.Label()
        Me.UnitsLabel8 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.VaporLineTemp2 = New System.Windows.Forms.TextBox()
        Me.EEV1Led = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CurrentSteps1 = New System.Windows.Forms.Label()
        Me.CurrentPosition1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.A_EEV1 = New System.Windows.Forms.CheckBox()
        Me.ManualPosition1 = New System.Windows.Forms.TextBox()
        Me.ManualPosition1PCTLabel = New System.Windows.Forms.Label()
        Me.EEV2Led = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CurrentSteps2 = New System.Windows.Forms.Label()
        Me.CurrentPosition2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.A_EEV2 = New System.Windows.Forms.CheckBox()
        Me.ManualPosition2 = New System.Windows.Forms.TextBox()
        Me.ManualPosition2PCTLabel = New System.Windows.Forms.Label()
        Me.T_RV1 = New System.Windows.Forms.CheckBox()
        Me.A_RV1 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RV1Led = New System.Windows.Forms.PictureBox()
        Me.T_RV2 = New System.Windows.Forms.CheckBox()
        Me.A_RV2 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.RV2Led = New System.Windows.Forms.PictureBox()
        Me.T_SOL1 = New System.Windows.Forms.CheckBox()
        Me.A_SOL1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SOL1Led = New System.Windows.Forms.PictureBox()
        Me.A_OutdoorTemp = New System.Windows.Forms.CheckBox()
        Me.OutdoorTemp = New System.Windows.Forms.TextBox()
        Me.UnitsLabel9 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.OutdoorTempC = New System.Windows.Forms.Label()
        Me.OutdoorTempCUnits = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DisableDefrostLed = New System.Windows.Forms.PictureBox()
        Me.DefrostLed = New System.Windows.Forms.PictureBox()
        Me.DefrostTimerLabel = New System.Windows.Forms.Label()
        Me.DefrostTimer = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.DefrostStartPressure = New System.Windows.Forms.Label()
        Me.UnitsLabel4 = New System.Windows.Forms.Label()
        Me.OverrideDefrostButton = New System.Windows.Forms.Button()
        Me.ForceDefrostButton = New System.Windows.Forms.Button()
        Me.DefrostHistoryButton = New System.Windows.Forms.Button()
        Me.A_PWM_1 = New System.Windows.Forms.CheckBox()
        Me.OutdoorFanSpeed = New System.Windows.Forms.TextBox()
        Me.PWM1ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.FanPressureSetpoint = New System.Windows.Forms.Label()
        Me.UnitsLabel3 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CurrentPressure = New System.Windows.Forms.Label()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SC1TimerFlash = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        'ZoneCircGroup
        Me.ZoneCircGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label58, Me.HotZoneLabel, _
            Me.HotZoneLed, Me.ColdZoneLabel, Me.ColdZoneLed})
        Me.ZoneCircGroup.Location = New System.Drawing.Point(261, 53)
        Me.ZoneCircGroup.Name = "ZoneCircGroup"
        Me.ZoneCircGroup.Size = New System.Drawing.Size(155, 90)
        Me.ZoneCircGroup.Text = "Zone Circulators"
        Me.ZoneCircGroup.Visible = False
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(124, 14)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "ON"
        Me.HotZoneLabel.AutoSize = True
        Me.HotZoneLabel.Location = New System.Drawing.Point(6, 34)
        Me.HotZoneLabel.Name = "HotZoneLabel"
        Me.HotZoneLabel.Text = "Hot Zone"
        Me.HotZoneLed.Location = New System.Drawing.Point(130, 32)
        Me.HotZoneLed.Name = "HotZoneLed"
        Me.HotZoneLed.Size = New System.Drawing.Size(18, 18)
        Me.ColdZoneLabel.AutoSize = True
        Me.ColdZoneLabel.Location = New System.Drawing.Point(6, 62)
        Me.ColdZoneLabel.Name = "ColdZoneLabel"
        Me.ColdZoneLabel.Text = "Cold Zone"
        Me.ColdZoneLed.Location = New System.Drawing.Point(130, 60)
        Me.ColdZoneLed.Name = "ColdZoneLed"
        Me.ColdZoneLed.Size = New System.Drawing.Size(18, 18)
        'SystemModeGroup
        Me.SystemModeGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.WV_OverrideButton, _
            Me.InServiceModeLED, Me.Service1Button, Me.OperatingModeLED, Me.OperatingModeLabel})
        Me.SystemModeGroup.Location = New System.Drawing.Point(6, 3)
        Me.SystemModeGroup.Name = "SystemModeGroup"
        Me.SystemModeGroup.Size = New System.Drawing.Size(250, 48)
        Me.SystemModeGroup.Text = "SYSTEM MODE"
        Me.WV_OverrideButton.Location = New System.Drawing.Point(34, 14)
        Me.WV_OverrideButton.Name = "WV_OverrideButton"
        Me.WV_OverrideButton.Size = New System.Drawing.Size(84, 28)
        Me.WV_OverrideButton.Text = "WV OVR"
        Me.WV_OverrideButton.Visible = False
        Me.InServiceModeLED.Image = My.Resources.Resources.red_24_on
        Me.InServiceModeLED.Location = New System.Drawing.Point(214, 16)
        Me.InServiceModeLED.Name = "InServiceModeLED"
        Me.InServiceModeLED.Size = New System.Drawing.Size(25, 25)
        Me.InServiceModeLED.Visible = False
        Me.Service1Button.Appearance = System.Windows.Forms.Appearance.Button
        Me.Service1Button.ForeColor = System.Drawing.Color.Red
        Me.Service1Button.Location = New System.Drawing.Point(176, 12)
        Me.Service1Button.Name = "Service1Button"
        Me.Service1Button.Size = New System.Drawing.Size(68, 32)
        Me.Service1Button.Text = "SERVICE"
        Me.OperatingModeLED.Location = New System.Drawing.Point(6, 17)
        Me.OperatingModeLED.Name = "OperatingModeLED"
        Me.OperatingModeLED.Size = New System.Drawing.Size(25, 25)
        Me.OperatingModeLabel.Location = New System.Drawing.Point(34, 14)
        Me.OperatingModeLabel.Name = "OperatingModeLabel"
        Me.OperatingModeLabel.Size = New System.Drawing.Size(140, 30)
        Me.OperatingModeLabel.Text = "Off"
        'PCRejectionModeGroup
        Me.PCRejectionModeGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.JumperPC_REJECTION_MODE, _
            Me.RejectingToLabel})
        Me.PCRejectionModeGroup.Location = New System.Drawing.Point(261, 3)
        Me.PCRejectionModeGroup.Name = "PCRejectionModeGroup"
        Me.PCRejectionModeGroup.Size = New System.Drawing.Size(110, 48)
        Me.PCRejectionModeGroup.Text = "Rejecting To"
        Me.JumperPC_REJECTION_MODE.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperPC_REJECTION_MODE.Location = New System.Drawing.Point(6, 16)
        Me.JumperPC_REJECTION_MODE.Name = "JumperPC_REJECTION_MODE"
        Me.JumperPC_REJECTION_MODE.Size = New System.Drawing.Size(98, 26)
        Me.JumperPC_REJECTION_MODE.Text = "Room"
        Me.JumperPC_REJECTION_MODE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RejectingToLabel.Location = New System.Drawing.Point(6, 20)
        Me.RejectingToLabel.Name = "RejectingToLabel"
        Me.RejectingToLabel.Size = New System.Drawing.Size(98, 16)
        Me.RejectingToLabel.Text = "- - - - - - - -"
        'PriorityGroup
        Me.PriorityGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.JumperAirHydPriority})
        Me.PriorityGroup.Location = New System.Drawing.Point(261, 3)
        Me.PriorityGroup.Name = "PriorityGroup"
        Me.PriorityGroup.Size = New System.Drawing.Size(110, 48)
        Me.PriorityGroup.Text = "Priority"
        Me.JumperAirHydPriority.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperAirHydPriority.Location = New System.Drawing.Point(6, 16)
        Me.JumperAirHydPriority.Name = "JumperAirHydPriority"
        Me.JumperAirHydPriority.Size = New System.Drawing.Size(98, 26)
        Me.JumperAirHydPriority.Text = "Air"
        Me.JumperAirHydPriority.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        'Y2DisableCoolGroup
        Me.Y2DisableCoolGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.JumperY2CoolDisabled, _
            Me.Stage2DisableCool})
        Me.Y2DisableCoolGroup.Location = New System.Drawing.Point(375, 3)
        Me.Y2DisableCoolGroup.Name = "Y2DisableCoolGroup"
        Me.Y2DisableCoolGroup.Size = New System.Drawing.Size(130, 48)
        Me.Y2DisableCoolGroup.Text = "Y2 Cooling"
        Me.JumperY2CoolDisabled.Appearance = System.Windows.Forms.Appearance.Button
        Me.JumperY2CoolDisabled.Location = New System.Drawing.Point(6, 16)
        Me.JumperY2CoolDisabled.Name = "JumperY2CoolDisabled"
        Me.JumperY2CoolDisabled.Size = New System.Drawing.Size(72, 26)
        Me.JumperY2CoolDisabled.Text = "Enabled"
        Me.JumperY2CoolDisabled.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Stage2DisableCool.AutoSize = True
        Me.Stage2DisableCool.Location = New System.Drawing.Point(82, 21)
        Me.Stage2DisableCool.Name = "Stage2DisableCool"
        Me.Stage2DisableCool.Text = "Cool"
        'AirControlsGroup
        Me.AirControlsGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.ACLimitsLabel, _
            Me.AirControlLabel, Me.Label4, Me.T_G, Me.Label16, Me.GLed, Me.T_Y1, Me.Y1Label, Me.Y1Led, Me.T_DH, _
            Me.DHLed, Me.DisableY2Led, Me.T_Y2, Me.Y2Label, Me.Y2Led, Me.T_W2, Me.Label18, Me.W2Led, Me.ELabel, _
            Me.ELed, Me.T_O, Me.Label22, Me.OLed, Me.Label34, Me.Stage2TimedOn, Me.SetStage2Button, _
            Me.SetAirAUXButton})
        Me.AirControlsGroup.Location = New System.Drawing.Point(6, 53)
        Me.AirControlsGroup.Name = "AirControlsGroup"
        Me.AirControlsGroup.Size = New System.Drawing.Size(250, 184)
        Me.AirControlsGroup.Text = "Air Controls"
        Me.ACLimitsLabel.AutoSize = True
        Me.ACLimitsLabel.ForeColor = System.Drawing.Color.Red
        Me.ACLimitsLabel.Location = New System.Drawing.Point(150, 14)
        Me.ACLimitsLabel.Name = "ACLimitsLabel"
        Me.ACLimitsLabel.Text = "AC LIMITS"
        Me.ACLimitsLabel.Visible = False
        Me.AirControlLabel.AutoSize = True
        Me.AirControlLabel.Location = New System.Drawing.Point(6, 14)
        Me.AirControlLabel.Name = "AirControlLabel"
        Me.AirControlLabel.Text = "Air Control"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(96, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Call"
        Me.T_G.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_G.Location = New System.Drawing.Point(6, 30)
        Me.T_G.Name = "T_G"
        Me.T_G.Size = New System.Drawing.Size(86, 24)
        Me.T_G.Text = "Fan"
        Me.T_G.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(96, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "G"
        Me.GLed.Location = New System.Drawing.Point(124, 33)
        Me.GLed.Name = "GLed"
        Me.GLed.Size = New System.Drawing.Size(18, 18)
        Me.T_Y1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1.Location = New System.Drawing.Point(6, 55)
        Me.T_Y1.Name = "T_Y1"
        Me.T_Y1.Size = New System.Drawing.Size(86, 24)
        Me.T_Y1.Text = "Stage 1"
        Me.T_Y1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Y1Label.AutoSize = True
        Me.Y1Label.Location = New System.Drawing.Point(96, 60)
        Me.Y1Label.Name = "Y1Label"
        Me.Y1Label.Text = "Y1"
        Me.Y1Led.Location = New System.Drawing.Point(124, 58)
        Me.Y1Led.Name = "Y1Led"
        Me.Y1Led.Size = New System.Drawing.Size(18, 18)
        Me.T_DH.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_DH.Location = New System.Drawing.Point(6, 80)
        Me.T_DH.Name = "T_DH"
        Me.T_DH.Size = New System.Drawing.Size(86, 24)
        Me.T_DH.Text = "Dehumidify"
        Me.T_DH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.T_DH.Visible = False
        Me.DHLed.Location = New System.Drawing.Point(124, 83)
        Me.DHLed.Name = "DHLed"
        Me.DHLed.Size = New System.Drawing.Size(18, 18)
        Me.DHLed.Visible = False
        Me.DisableY2Led.Image = My.Resources.Resources.red_16_on
        Me.DisableY2Led.Location = New System.Drawing.Point(124, 83)
        Me.DisableY2Led.Name = "DisableY2Led"
        Me.DisableY2Led.Size = New System.Drawing.Size(18, 18)
        Me.DisableY2Led.Visible = False
        Me.T_Y2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2.Location = New System.Drawing.Point(6, 80)
        Me.T_Y2.Name = "T_Y2"
        Me.T_Y2.Size = New System.Drawing.Size(86, 24)
        Me.T_Y2.Text = "Stage 2"
        Me.T_Y2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Y2Label.AutoSize = True
        Me.Y2Label.Location = New System.Drawing.Point(96, 85)
        Me.Y2Label.Name = "Y2Label"
        Me.Y2Label.Text = "Y2"
        Me.Y2Led.Location = New System.Drawing.Point(124, 83)
        Me.Y2Led.Name = "Y2Led"
        Me.Y2Led.Size = New System.Drawing.Size(18, 18)
        Me.T_W2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_W2.Location = New System.Drawing.Point(6, 105)
        Me.T_W2.Name = "T_W2"
        Me.T_W2.Size = New System.Drawing.Size(86, 24)
        Me.T_W2.Text = "Aux Heat"
        Me.T_W2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(96, 110)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "W2"
        Me.W2Led.Location = New System.Drawing.Point(124, 108)
        Me.W2Led.Name = "W2Led"
        Me.W2Led.Size = New System.Drawing.Size(18, 18)
        Me.ELabel.AutoSize = True
        Me.ELabel.Location = New System.Drawing.Point(96, 135)
        Me.ELabel.Name = "ELabel"
        Me.ELabel.Text = "E"
        Me.ELed.Location = New System.Drawing.Point(124, 133)
        Me.ELed.Name = "ELed"
        Me.ELed.Size = New System.Drawing.Size(18, 18)
        Me.T_O.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O.Location = New System.Drawing.Point(6, 155)
        Me.T_O.Name = "T_O"
        Me.T_O.Size = New System.Drawing.Size(86, 24)
        Me.T_O.Text = "Cooling"
        Me.T_O.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(96, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "O"
        Me.OLed.Location = New System.Drawing.Point(124, 158)
        Me.OLed.Name = "OLed"
        Me.OLed.Size = New System.Drawing.Size(18, 18)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(150, 35)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Stage 2 On In:"
        Me.Stage2TimedOn.Location = New System.Drawing.Point(150, 57)
        Me.Stage2TimedOn.Name = "Stage2TimedOn"
        Me.Stage2TimedOn.Size = New System.Drawing.Size(44, 20)
        Me.SetStage2Button.Location = New System.Drawing.Point(198, 55)
        Me.SetStage2Button.Name = "SetStage2Button"
        Me.SetStage2Button.Size = New System.Drawing.Size(46, 24)
        Me.SetStage2Button.Text = "Set"
        Me.SetAirAUXButton.Location = New System.Drawing.Point(150, 105)
        Me.SetAirAUXButton.Name = "SetAirAUXButton"
        Me.SetAirAUXButton.Size = New System.Drawing.Size(94, 24)
        Me.SetAirAUXButton.Text = "Set Air AUX"
        'HydronicControlsGroup
        Me.HydronicControlsGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.HydLimitsLabel, _
            Me.HydControlLabel, Me.Label28, Me.Label3, Me.T_Y1A, Me.Label9, Me.Y1ALed, Me.DisableY2ALed, Me.T_Y2A, _
            Me.Y2ALabel, Me.Y2ALed, Me.T_O_HYD, Me.O_HYDLabel, Me.O_HYDLed})
        Me.HydronicControlsGroup.Location = New System.Drawing.Point(261, 53)
        Me.HydronicControlsGroup.Name = "HydronicControlsGroup"
        Me.HydronicControlsGroup.Size = New System.Drawing.Size(250, 92)
        Me.HydronicControlsGroup.Text = "Hydronic Controls"
        Me.HydLimitsLabel.AutoSize = True
        Me.HydLimitsLabel.ForeColor = System.Drawing.Color.Red
        Me.HydLimitsLabel.Location = New System.Drawing.Point(196, 12)
        Me.HydLimitsLabel.Name = "HydLimitsLabel"
        Me.HydLimitsLabel.Visible = False
        Me.HydControlLabel.AutoSize = True
        Me.HydControlLabel.Location = New System.Drawing.Point(6, 14)
        Me.HydControlLabel.Name = "HydControlLabel"
        Me.HydControlLabel.Text = "Hydronic Control"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(96, 14)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Call"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(124, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ON"
        Me.T_Y1A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y1A.Location = New System.Drawing.Point(6, 30)
        Me.T_Y1A.Name = "T_Y1A"
        Me.T_Y1A.Size = New System.Drawing.Size(86, 24)
        Me.T_Y1A.Text = "Stage 1"
        Me.T_Y1A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(96, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Y1A"
        Me.Y1ALed.Location = New System.Drawing.Point(124, 33)
        Me.Y1ALed.Name = "Y1ALed"
        Me.Y1ALed.Size = New System.Drawing.Size(18, 18)
        Me.DisableY2ALed.Image = My.Resources.Resources.red_16_on
        Me.DisableY2ALed.Location = New System.Drawing.Point(124, 61)
        Me.DisableY2ALed.Name = "DisableY2ALed"
        Me.DisableY2ALed.Size = New System.Drawing.Size(18, 18)
        Me.DisableY2ALed.Visible = False
        Me.T_Y2A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y2A.Location = New System.Drawing.Point(6, 58)
        Me.T_Y2A.Name = "T_Y2A"
        Me.T_Y2A.Size = New System.Drawing.Size(86, 24)
        Me.T_Y2A.Text = "Stage 2"
        Me.T_Y2A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Y2ALabel.AutoSize = True
        Me.Y2ALabel.Location = New System.Drawing.Point(96, 63)
        Me.Y2ALabel.Name = "Y2ALabel"
        Me.Y2ALabel.Text = "Y2A"
        Me.Y2ALed.Location = New System.Drawing.Point(124, 61)
        Me.Y2ALed.Name = "Y2ALed"
        Me.Y2ALed.Size = New System.Drawing.Size(18, 18)
        Me.T_O_HYD.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_O_HYD.Location = New System.Drawing.Point(6, 92)
        Me.T_O_HYD.Name = "T_O_HYD"
        Me.T_O_HYD.Size = New System.Drawing.Size(86, 24)
        Me.T_O_HYD.Text = "Cooling"
        Me.T_O_HYD.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.O_HYDLabel.AutoSize = True
        Me.O_HYDLabel.Location = New System.Drawing.Point(96, 97)
        Me.O_HYDLabel.Name = "O_HYDLabel"
        Me.O_HYDLabel.Text = "O"
        Me.O_HYDLed.Location = New System.Drawing.Point(124, 95)
        Me.O_HYDLed.Name = "O_HYDLed"
        Me.O_HYDLed.Size = New System.Drawing.Size(18, 18)
        'IndoorFanGroup
        Me.IndoorFanGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.SetIndoorFanButton, Me.CFM, _
            Me.Label44, Me.AirflowLPS, Me.Label43, Me.A_FAN, Me.IndoorFanSpeed, Me.IndoorFanProgressBar, Me.Label47, _
            Me.Label46, Me.IndoorFanTac, Me.IndoorRPMProgressBar, Me.Label45})
        Me.IndoorFanGroup.Location = New System.Drawing.Point(261, 146)
        Me.IndoorFanGroup.Name = "IndoorFanGroup"
        Me.IndoorFanGroup.Size = New System.Drawing.Size(250, 95)
        Me.IndoorFanGroup.Text = "Indoor Fan"
        Me.SetIndoorFanButton.Location = New System.Drawing.Point(6, 14)
        Me.SetIndoorFanButton.Name = "SetIndoorFanButton"
        Me.SetIndoorFanButton.Size = New System.Drawing.Size(54, 24)
        Me.SetIndoorFanButton.Text = "Set"
        Me.CFM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CFM.Location = New System.Drawing.Point(64, 16)
        Me.CFM.Name = "CFM"
        Me.CFM.Size = New System.Drawing.Size(50, 20)
        Me.CFM.Text = "0"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(118, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "CFM"
        Me.AirflowLPS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AirflowLPS.Location = New System.Drawing.Point(156, 16)
        Me.AirflowLPS.Name = "AirflowLPS"
        Me.AirflowLPS.Size = New System.Drawing.Size(50, 20)
        Me.AirflowLPS.Text = "0"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(210, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "L/s"
        Me.A_FAN.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_FAN.Location = New System.Drawing.Point(6, 40)
        Me.A_FAN.Name = "A_FAN"
        Me.A_FAN.Size = New System.Drawing.Size(54, 24)
        Me.A_FAN.Text = "Auto"
        Me.A_FAN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.IndoorFanSpeed.Location = New System.Drawing.Point(64, 42)
        Me.IndoorFanSpeed.Name = "IndoorFanSpeed"
        Me.IndoorFanSpeed.Size = New System.Drawing.Size(50, 20)
        Me.IndoorFanSpeed.Text = "0"
        Me.IndoorFanProgressBar.Location = New System.Drawing.Point(118, 42)
        Me.IndoorFanProgressBar.Name = "IndoorFanProgressBar"
        Me.IndoorFanProgressBar.Size = New System.Drawing.Size(90, 20)
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(212, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "%"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 71)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "TACH"
        Me.IndoorFanTac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IndoorFanTac.Location = New System.Drawing.Point(64, 68)
        Me.IndoorFanTac.Name = "IndoorFanTac"
        Me.IndoorFanTac.Size = New System.Drawing.Size(50, 20)
        Me.IndoorFanTac.Text = "0"
        Me.IndoorRPMProgressBar.Location = New System.Drawing.Point(118, 68)
        Me.IndoorRPMProgressBar.Maximum = 1050
        Me.IndoorRPMProgressBar.Name = "IndoorRPMProgressBar"
        Me.IndoorRPMProgressBar.Size = New System.Drawing.Size(90, 20)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(212, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "RPM"
        'InfoGroup
        Me.InfoGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.Stage1Group, Me.Stage2Group, _
            Me.AuxAirGroup, Me.HydAuxGroup, Me.Pressures1_Group, Me.SCTimer1Group, Me.CS1Group, Me.TemperaturesGroup, _
            Me.EEV1PositionGroup, Me.EEV2PositionGroup, Me.SolenoidValve1Group, Me.ReversingValve1Group, _
            Me.ReversingValve2Group, Me.OutdoorTempGroup, Me.DefrostGroup, Me.OutdoorFanGroup, Me.AuxOnlyLabel, _
            Me.AuxOnlyTempDropBox})
        Me.InfoGroup.Location = New System.Drawing.Point(6, 244)
        Me.InfoGroup.Name = "InfoGroup"
        Me.InfoGroup.Size = New System.Drawing.Size(505, 518)
        Me.InfoGroup.Text = "Information"
        'Stage1Group
        Me.Stage1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.AuxOnlyDoneLabel, Me.StartingLabel, _
            Me.Stage1LED, Me.S1_OnAlarm_Label, Me.Label10, Me.Stage1Timer})
        Me.Stage1Group.Location = New System.Drawing.Point(6, 15)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(235, 40)
        Me.Stage1Group.Text = "STAGE1"
        Me.AuxOnlyDoneLabel.Location = New System.Drawing.Point(26, 12)
        Me.AuxOnlyDoneLabel.Name = "AuxOnlyDoneLabel"
        Me.AuxOnlyDoneLabel.Size = New System.Drawing.Size(205, 26)
        Me.AuxOnlyDoneLabel.Visible = False
        Me.StartingLabel.Location = New System.Drawing.Point(96, 16)
        Me.StartingLabel.Name = "StartingLabel"
        Me.StartingLabel.Size = New System.Drawing.Size(134, 18)
        Me.StartingLabel.Visible = False
        Me.Stage1LED.Location = New System.Drawing.Point(6, 16)
        Me.Stage1LED.Name = "Stage1LED"
        Me.Stage1LED.Size = New System.Drawing.Size(18, 18)
        Me.S1_OnAlarm_Label.Location = New System.Drawing.Point(26, 18)
        Me.S1_OnAlarm_Label.Name = "S1_OnAlarm_Label"
        Me.S1_OnAlarm_Label.Size = New System.Drawing.Size(68, 16)
        Me.S1_OnAlarm_Label.Text = "OFF"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(96, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Run Time"
        Me.Stage1Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage1Timer.Location = New System.Drawing.Point(160, 14)
        Me.Stage1Timer.Name = "Stage1Timer"
        Me.Stage1Timer.Size = New System.Drawing.Size(68, 20)
        Me.Stage1Timer.Text = "0:00:00"
        'Stage2Group
        Me.Stage2Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.Stage2LED, Me.S2_OnAlarm_Label, _
            Me.Label51, Me.S2Label1, Me.S2Label2, Me.Stage2Timer})
        Me.Stage2Group.Location = New System.Drawing.Point(263, 15)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(236, 40)
        Me.Stage2Group.Text = "STAGE2"
        Me.Stage2LED.Location = New System.Drawing.Point(6, 16)
        Me.Stage2LED.Name = "Stage2LED"
        Me.Stage2LED.Size = New System.Drawing.Size(18, 18)
        Me.S2_OnAlarm_Label.Location = New System.Drawing.Point(26, 18)
        Me.S2_OnAlarm_Label.Name = "S2_OnAlarm_Label"
        Me.S2_OnAlarm_Label.Size = New System.Drawing.Size(36, 16)
        Me.S2_OnAlarm_Label.Text = "OFF"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(64, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "S2"
        Me.S2Label1.AutoSize = True
        Me.S2Label1.Location = New System.Drawing.Point(82, 18)
        Me.S2Label1.Name = "S2Label1"
        Me.S2Label1.Text = "Run"
        Me.S2Label2.AutoSize = True
        Me.S2Label2.Location = New System.Drawing.Point(106, 18)
        Me.S2Label2.Name = "S2Label2"
        Me.S2Label2.Text = "Time"
        Me.Stage2Timer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stage2Timer.Location = New System.Drawing.Point(140, 14)
        Me.Stage2Timer.Name = "Stage2Timer"
        Me.Stage2Timer.Size = New System.Drawing.Size(66, 20)
        Me.Stage2Timer.Text = "0:00:00"
        'AuxAirGroup
        Me.AuxAirGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label40, Me.PHS1Led, _
            Me.AuxStage1Delay, Me.Label41, Me.PHS2Led, Me.AuxStage2Delay})
        Me.AuxAirGroup.Location = New System.Drawing.Point(6, 55)
        Me.AuxAirGroup.Name = "AuxAirGroup"
        Me.AuxAirGroup.Size = New System.Drawing.Size(235, 43)
        Me.AuxAirGroup.Text = "Auxiliary (Air)"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Stage 1"
        Me.PHS1Led.Location = New System.Drawing.Point(50, 18)
        Me.PHS1Led.Name = "PHS1Led"
        Me.PHS1Led.Size = New System.Drawing.Size(18, 18)
        Me.AuxStage1Delay.Location = New System.Drawing.Point(72, 16)
        Me.AuxStage1Delay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.AuxStage1Delay.Name = "AuxStage1Delay"
        Me.AuxStage1Delay.Size = New System.Drawing.Size(40, 20)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(120, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Stage 2"
        Me.PHS2Led.Location = New System.Drawing.Point(164, 18)
        Me.PHS2Led.Name = "PHS2Led"
        Me.PHS2Led.Size = New System.Drawing.Size(18, 18)
        Me.AuxStage2Delay.Location = New System.Drawing.Point(186, 16)
        Me.AuxStage2Delay.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.AuxStage2Delay.Name = "AuxStage2Delay"
        Me.AuxStage2Delay.Size = New System.Drawing.Size(40, 20)
        'HydAuxGroup
        Me.HydAuxGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_Y3A, Me.Label52, Me.HydAuxLed, _
            Me.HydAuxDisableLed})
        Me.HydAuxGroup.Location = New System.Drawing.Point(263, 55)
        Me.HydAuxGroup.Name = "HydAuxGroup"
        Me.HydAuxGroup.Size = New System.Drawing.Size(236, 43)
        Me.HydAuxGroup.Text = "Auxiliary (Hydronic)"
        Me.T_Y3A.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_Y3A.Location = New System.Drawing.Point(6, 14)
        Me.T_Y3A.Name = "T_Y3A"
        Me.T_Y3A.Size = New System.Drawing.Size(90, 24)
        Me.T_Y3A.Text = "Auxiliary"
        Me.T_Y3A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(160, 19)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "ON"
        Me.HydAuxLed.Location = New System.Drawing.Point(186, 17)
        Me.HydAuxLed.Name = "HydAuxLed"
        Me.HydAuxLed.Size = New System.Drawing.Size(18, 18)
        Me.HydAuxDisableLed.Image = My.Resources.Resources.red_16_on
        Me.HydAuxDisableLed.Location = New System.Drawing.Point(210, 17)
        Me.HydAuxDisableLed.Name = "HydAuxDisableLed"
        Me.HydAuxDisableLed.Size = New System.Drawing.Size(18, 18)
        'Pressures1_Group
        Me.Pressures1_Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.S1AlarmIgnoreLabel, Me.Label13, _
            Me.SuctionLabel, Me.A_LPS1, Me.LPS1, Me.UnitsLabel1, Me.LPS1_AlarmLED, Me.LPS1_Count, Me.dPLabel, Me.dP, _
            Me.Label24, Me.CompressionRatio1, Me.Label19, Me.Label7, Me.A_HPS1, Me.HPS1, Me.UnitsLabel2, _
            Me.HPS1_AlarmLED, Me.HPS1_Count})
        Me.Pressures1_Group.Location = New System.Drawing.Point(6, 101)
        Me.Pressures1_Group.Name = "Pressures1_Group"
        Me.Pressures1_Group.Size = New System.Drawing.Size(336, 80)
        Me.Pressures1_Group.Text = "Refrigeration Pressures"
        Me.S1AlarmIgnoreLabel.Location = New System.Drawing.Point(196, 4)
        Me.S1AlarmIgnoreLabel.Name = "S1AlarmIgnoreLabel"
        Me.S1AlarmIgnoreLabel.Size = New System.Drawing.Size(84, 14)
        Me.S1AlarmIgnoreLabel.Text = "Alarm"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(286, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Count"
        Me.SuctionLabel.AutoSize = True
        Me.SuctionLabel.Location = New System.Drawing.Point(6, 22)
        Me.SuctionLabel.Name = "SuctionLabel"
        Me.SuctionLabel.Text = "Suction"
        Me.A_LPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LPS1.Location = New System.Drawing.Point(70, 18)
        Me.A_LPS1.Name = "A_LPS1"
        Me.A_LPS1.Size = New System.Drawing.Size(56, 22)
        Me.A_LPS1.Text = "Auto"
        Me.A_LPS1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.LPS1.Location = New System.Drawing.Point(130, 19)
        Me.LPS1.Name = "LPS1"
        Me.LPS1.Size = New System.Drawing.Size(55, 20)
        Me.LPS1.Text = "0.0"
        Me.UnitsLabel1.AutoSize = True
        Me.UnitsLabel1.Location = New System.Drawing.Point(188, 22)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Text = "PSIG"
        Me.LPS1_AlarmLED.Location = New System.Drawing.Point(236, 20)
        Me.LPS1_AlarmLED.Name = "LPS1_AlarmLED"
        Me.LPS1_AlarmLED.Size = New System.Drawing.Size(18, 18)
        Me.LPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LPS1_Count.Location = New System.Drawing.Point(286, 19)
        Me.LPS1_Count.Name = "LPS1_Count"
        Me.LPS1_Count.Size = New System.Drawing.Size(36, 20)
        Me.LPS1_Count.Text = "0"
        Me.dPLabel.AutoSize = True
        Me.dPLabel.Location = New System.Drawing.Point(6, 40)
        Me.dPLabel.Name = "dPLabel"
        Me.dPLabel.Text = "dP"
        Me.dPLabel.Visible = False
        Me.dP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dP.Location = New System.Drawing.Point(26, 39)
        Me.dP.Name = "dP"
        Me.dP.Size = New System.Drawing.Size(40, 16)
        Me.dP.Text = "0"
        Me.dP.Visible = False
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(130, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Ratio"
        Me.CompressionRatio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CompressionRatio1.Location = New System.Drawing.Point(166, 39)
        Me.CompressionRatio1.Name = "CompressionRatio1"
        Me.CompressionRatio1.Size = New System.Drawing.Size(40, 16)
        Me.CompressionRatio1.Text = "0.0"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(208, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = ": 1"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Discharge"
        Me.A_HPS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_HPS1.Location = New System.Drawing.Point(70, 56)
        Me.A_HPS1.Name = "A_HPS1"
        Me.A_HPS1.Size = New System.Drawing.Size(56, 22)
        Me.A_HPS1.Text = "Auto"
        Me.A_HPS1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HPS1.Location = New System.Drawing.Point(130, 57)
        Me.HPS1.Name = "HPS1"
        Me.HPS1.Size = New System.Drawing.Size(55, 20)
        Me.HPS1.Text = "0.0"
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Location = New System.Drawing.Point(188, 60)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Text = "PSIG"
        Me.HPS1_AlarmLED.Location = New System.Drawing.Point(236, 58)
        Me.HPS1_AlarmLED.Name = "HPS1_AlarmLED"
        Me.HPS1_AlarmLED.Size = New System.Drawing.Size(18, 18)
        Me.HPS1_Count.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HPS1_Count.Location = New System.Drawing.Point(286, 57)
        Me.HPS1_Count.Name = "HPS1_Count"
        Me.HPS1_Count.Size = New System.Drawing.Size(36, 20)
        Me.HPS1_Count.Text = "0"
        'SCTimer1Group
        Me.SCTimer1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.SC_Timer1, Me.SC1_OverrideButton})
        Me.SCTimer1Group.ForeColor = System.Drawing.Color.Black
        Me.SCTimer1Group.Location = New System.Drawing.Point(348, 101)
        Me.SCTimer1Group.Name = "SCTimer1Group"
        Me.SCTimer1Group.Size = New System.Drawing.Size(151, 40)
        Me.SCTimer1Group.Text = "Short Cycle Timer"
        Me.SC_Timer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SC_Timer1.Location = New System.Drawing.Point(6, 15)
        Me.SC_Timer1.Name = "SC_Timer1"
        Me.SC_Timer1.Size = New System.Drawing.Size(50, 20)
        Me.SC_Timer1.Text = "0:00"
        Me.SC1_OverrideButton.Location = New System.Drawing.Point(62, 13)
        Me.SC1_OverrideButton.Name = "SC1_OverrideButton"
        Me.SC1_OverrideButton.Size = New System.Drawing.Size(80, 24)
        Me.SC1_OverrideButton.Text = "Override"
        'CS1Group
        Me.CS1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label39, Me.AI_0, Me.CS1UnitsLabel})
        Me.CS1Group.Location = New System.Drawing.Point(348, 141)
        Me.CS1Group.Name = "CS1Group"
        Me.CS1Group.Size = New System.Drawing.Size(151, 40)
        Me.CS1Group.Text = "Current Draw"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Comp"
        Me.AI_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AI_0.Location = New System.Drawing.Point(50, 16)
        Me.AI_0.Name = "AI_0"
        Me.AI_0.Size = New System.Drawing.Size(50, 20)
        Me.AI_0.Text = "0.0"
        Me.CS1UnitsLabel.AutoSize = True
        Me.CS1UnitsLabel.Location = New System.Drawing.Point(104, 19)
        Me.CS1UnitsLabel.Name = "CS1UnitsLabel"
        Me.CS1UnitsLabel.Text = "A"
        'TemperaturesGroup
        Me.TemperaturesGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.GrnOn16, Me.GrnOff16, _
            Me.RedOn16, Me.RedOff16, Me.BlueOn16, Me.BlueOff16, Me.YelOn16, Me.YelOff16, Me.GrnOn24, Me.GrnOff24, _
            Me.RedOn24, Me.RedOff24, Me.BlueOn24, Me.BlueOff24, Me.YelOn24, Me.YelOff24, Me.AmberOn16, Me.AmberOff16, _
            Me.AmberOn24, Me.AmberOff24, Me.WhiteOn16, Me.WhiteOff24, Me.PurpleOn24, Me.WhiteOff16, Me.WhiteOn24, _
            Me.Label11, Me.CondensingTemp1, Me.UnitsLabel10, Me.Label14, Me.EvaporatingTemp1, Me.UnitsLabel6, _
            Me.Label48, Me.LiquidLineTemp1, Me.Label29, Me.A_LINE_TEMP, Me.VaporLineTemp1, Me.UnitsLabel5, _
            Me.Label27, Me.SH_Value, Me.UnitsLabel7, Me.Label42, Me.SC_Value, Me.Label17, Me.SH_Setpoint, _
            Me.UnitsLabel8, Me.Label33, Me.VaporLineTemp2})
        Me.TemperaturesGroup.Location = New System.Drawing.Point(6, 182)
        Me.TemperaturesGroup.Name = "TemperaturesGroup"
        Me.TemperaturesGroup.Size = New System.Drawing.Size(493, 76)
        Me.TemperaturesGroup.Text = "Refrigeration Temperatures"
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Visible = False
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Visible = False
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Visible = False
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Visible = False
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Visible = False
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Visible = False
        Me.YelOn16.Image = My.Resources.Resources.yellow_16_on
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Visible = False
        Me.YelOff16.Image = My.Resources.Resources.yellow_16
        Me.YelOff16.Name = "YelOff16"
        Me.YelOff16.Visible = False
        Me.GrnOn24.Image = My.Resources.Resources.green_24_on
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Visible = False
        Me.GrnOff24.Image = My.Resources.Resources.green_24
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Visible = False
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Visible = False
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Visible = False
        Me.BlueOn24.Image = My.Resources.Resources.blue_24_on
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Visible = False
        Me.BlueOff24.Image = My.Resources.Resources.blue_24
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Visible = False
        Me.YelOn24.Image = My.Resources.Resources.yellow_24_on
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Visible = False
        Me.YelOff24.Image = My.Resources.Resources.yellow_24
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Visible = False
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Visible = False
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Visible = False
        Me.AmberOn24.Image = CType(resources.GetObject("AmberOn24.Image"), System.Drawing.Image)
        Me.AmberOn24.Name = "AmberOn24"
        Me.AmberOn24.Visible = False
        Me.AmberOff24.Image = CType(resources.GetObject("AmberOff24.Image"), System.Drawing.Image)
        Me.AmberOff24.Name = "AmberOff24"
        Me.AmberOff24.Visible = False
        Me.WhiteOn16.Image = CType(resources.GetObject("WhiteOn16.Image"), System.Drawing.Image)
        Me.WhiteOn16.Name = "WhiteOn16"
        Me.WhiteOn16.Visible = False
        Me.WhiteOff24.Image = CType(resources.GetObject("WhiteOff24.Image"), System.Drawing.Image)
        Me.WhiteOff24.Name = "WhiteOff24"
        Me.WhiteOff24.Visible = False
        Me.PurpleOn24.Image = CType(resources.GetObject("PurpleOn24.Image"), System.Drawing.Image)
        Me.PurpleOn24.Name = "PurpleOn24"
        Me.PurpleOn24.Visible = False
        Me.WhiteOff16.Name = "WhiteOff16"
        Me.WhiteOff16.Visible = False
        Me.WhiteOn24.Name = "WhiteOn24"
        Me.WhiteOn24.Visible = False
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Condenser"
        Me.CondensingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CondensingTemp1.Location = New System.Drawing.Point(76, 14)
        Me.CondensingTemp1.Name = "CondensingTemp1"
        Me.CondensingTemp1.Size = New System.Drawing.Size(50, 20)
        Me.CondensingTemp1.Text = "0.0"
        Me.UnitsLabel10.AutoSize = True
        Me.UnitsLabel10.Location = New System.Drawing.Point(128, 17)
        Me.UnitsLabel10.Name = "UnitsLabel10"
        Me.UnitsLabel10.Text = "°F"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Evaporator"
        Me.EvaporatingTemp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EvaporatingTemp1.Location = New System.Drawing.Point(76, 34)
        Me.EvaporatingTemp1.Name = "EvaporatingTemp1"
        Me.EvaporatingTemp1.Size = New System.Drawing.Size(50, 20)
        Me.EvaporatingTemp1.Text = "0.0"
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.Location = New System.Drawing.Point(128, 37)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Text = "°F"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 57)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Liquid Line"
        Me.LiquidLineTemp1.Location = New System.Drawing.Point(76, 54)
        Me.LiquidLineTemp1.Name = "LiquidLineTemp1"
        Me.LiquidLineTemp1.Size = New System.Drawing.Size(50, 20)
        Me.LiquidLineTemp1.Text = "0.0"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(160, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Suction Line"
        Me.A_LINE_TEMP.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_LINE_TEMP.Location = New System.Drawing.Point(226, 13)
        Me.A_LINE_TEMP.Name = "A_LINE_TEMP"
        Me.A_LINE_TEMP.Size = New System.Drawing.Size(48, 21)
        Me.A_LINE_TEMP.Text = "Auto"
        Me.A_LINE_TEMP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.VaporLineTemp1.Location = New System.Drawing.Point(276, 14)
        Me.VaporLineTemp1.Name = "VaporLineTemp1"
        Me.VaporLineTemp1.Size = New System.Drawing.Size(50, 20)
        Me.VaporLineTemp1.Text = "0.0"
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.Location = New System.Drawing.Point(328, 17)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Text = "°F"
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(160, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Superheat"
        Me.SH_Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH_Value.Location = New System.Drawing.Point(276, 34)
        Me.SH_Value.Name = "SH_Value"
        Me.SH_Value.Size = New System.Drawing.Size(50, 20)
        Me.SH_Value.Text = "0.0"
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.Location = New System.Drawing.Point(328, 37)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Text = "°F"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(160, 57)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Subcooling"
        Me.SC_Value.Location = New System.Drawing.Point(276, 54)
        Me.SC_Value.Name = "SC_Value"
        Me.SC_Value.Size = New System.Drawing.Size(50, 20)
        Me.SC_Value.Text = "0.0"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(356, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Setpoint"
        Me.SH_Setpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SH_Setpoint.Location = New System.Drawing.Point(414, 14)
        Me.SH_Setpoint.Name = "SH_Setpoint"
        Me.SH_Setpoint.Size = New System.Drawing.Size(50, 20)
        Me.SH_Setpoint.Text = "0.0"
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.Location = New System.Drawing.Point(466, 17)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Text = "°F"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(356, 37)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "Suction 2"
        Me.VaporLineTemp2.Location = New System.Drawing.Point(414, 34)
        Me.VaporLineTemp2.Name = "VaporLineTemp2"
        Me.VaporLineTemp2.Size = New System.Drawing.Size(50, 20)
        Me.VaporLineTemp2.Text = "0.0"
        'EEV1PositionGroup
        Me.EEV1PositionGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.EEV1Led, Me.Label23, _
            Me.CurrentSteps1, Me.CurrentPosition1, Me.Label25, Me.Label26, Me.A_EEV1, Me.ManualPosition1, _
            Me.ManualPosition1PCTLabel})
        Me.EEV1PositionGroup.Location = New System.Drawing.Point(6, 259)
        Me.EEV1PositionGroup.Name = "EEV1PositionGroup"
        Me.EEV1PositionGroup.Size = New System.Drawing.Size(250, 70)
        Me.EEV1PositionGroup.Text = "    EEV1 Position"
        Me.EEV1Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV1Led.Name = "EEV1Led"
        Me.EEV1Led.Size = New System.Drawing.Size(18, 18)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Current"
        Me.CurrentSteps1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentSteps1.Location = New System.Drawing.Point(110, 18)
        Me.CurrentSteps1.Name = "CurrentSteps1"
        Me.CurrentSteps1.Size = New System.Drawing.Size(50, 20)
        Me.CurrentSteps1.Text = "0"
        Me.CurrentPosition1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition1.Location = New System.Drawing.Point(164, 18)
        Me.CurrentPosition1.Name = "CurrentPosition1"
        Me.CurrentPosition1.Size = New System.Drawing.Size(50, 20)
        Me.CurrentPosition1.Text = "0.0"
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(216, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "%"
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Override"
        Me.A_EEV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV1.Location = New System.Drawing.Point(56, 42)
        Me.A_EEV1.Name = "A_EEV1"
        Me.A_EEV1.Size = New System.Drawing.Size(54, 24)
        Me.A_EEV1.Text = "Auto"
        Me.A_EEV1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ManualPosition1.Location = New System.Drawing.Point(164, 44)
        Me.ManualPosition1.Name = "ManualPosition1"
        Me.ManualPosition1.Size = New System.Drawing.Size(50, 20)
        Me.ManualPosition1.Text = "0"
        Me.ManualPosition1PCTLabel.AutoSize = True
        Me.ManualPosition1PCTLabel.Location = New System.Drawing.Point(216, 47)
        Me.ManualPosition1PCTLabel.Name = "ManualPosition1PCTLabel"
        Me.ManualPosition1PCTLabel.Text = "%"
        'EEV2PositionGroup
        Me.EEV2PositionGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.EEV2Led, Me.Label6, _
            Me.CurrentSteps2, Me.CurrentPosition2, Me.Label8, Me.Label12, Me.A_EEV2, Me.ManualPosition2, _
            Me.ManualPosition2PCTLabel})
        Me.EEV2PositionGroup.Location = New System.Drawing.Point(263, 259)
        Me.EEV2PositionGroup.Name = "EEV2PositionGroup"
        Me.EEV2PositionGroup.Size = New System.Drawing.Size(236, 70)
        Me.EEV2PositionGroup.Text = "    EEV2 Position"
        Me.EEV2Led.Location = New System.Drawing.Point(6, 0)
        Me.EEV2Led.Name = "EEV2Led"
        Me.EEV2Led.Size = New System.Drawing.Size(18, 18)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Current"
        Me.CurrentSteps2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentSteps2.Location = New System.Drawing.Point(110, 18)
        Me.CurrentSteps2.Name = "CurrentSteps2"
        Me.CurrentSteps2.Size = New System.Drawing.Size(50, 20)
        Me.CurrentSteps2.Text = "0"
        Me.CurrentPosition2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPosition2.Location = New System.Drawing.Point(164, 18)
        Me.CurrentPosition2.Name = "CurrentPosition2"
        Me.CurrentPosition2.Size = New System.Drawing.Size(50, 20)
        Me.CurrentPosition2.Text = "0.0"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(216, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "%"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Override"
        Me.A_EEV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_EEV2.Location = New System.Drawing.Point(56, 42)
        Me.A_EEV2.Name = "A_EEV2"
        Me.A_EEV2.Size = New System.Drawing.Size(54, 24)
        Me.A_EEV2.Text = "Auto"
        Me.A_EEV2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ManualPosition2.Location = New System.Drawing.Point(164, 44)
        Me.ManualPosition2.Name = "ManualPosition2"
        Me.ManualPosition2.Size = New System.Drawing.Size(50, 20)
        Me.ManualPosition2.Text = "0"
        Me.ManualPosition2PCTLabel.AutoSize = True
        Me.ManualPosition2PCTLabel.Location = New System.Drawing.Point(216, 47)
        Me.ManualPosition2PCTLabel.Name = "ManualPosition2PCTLabel"
        Me.ManualPosition2PCTLabel.Text = "%"
        'SolenoidValve1Group
        Me.SolenoidValve1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_SOL1, Me.A_SOL1, Me.Label2, _
            Me.SOL1Led})
        Me.SolenoidValve1Group.Location = New System.Drawing.Point(6, 331)
        Me.SolenoidValve1Group.Name = "SolenoidValve1Group"
        Me.SolenoidValve1Group.Size = New System.Drawing.Size(250, 44)
        Me.SolenoidValve1Group.Text = "Solenoid Valve#1"
        Me.SolenoidValve1Group.Visible = False
        Me.T_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_SOL1.Location = New System.Drawing.Point(6, 14)
        Me.T_SOL1.Name = "T_SOL1"
        Me.T_SOL1.Size = New System.Drawing.Size(86, 24)
        Me.T_SOL1.Text = "Manual"
        Me.T_SOL1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.A_SOL1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_SOL1.Location = New System.Drawing.Point(96, 14)
        Me.A_SOL1.Name = "A_SOL1"
        Me.A_SOL1.Size = New System.Drawing.Size(54, 24)
        Me.A_SOL1.Text = "Auto"
        Me.A_SOL1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "ON"
        Me.SOL1Led.Location = New System.Drawing.Point(196, 17)
        Me.SOL1Led.Name = "SOL1Led"
        Me.SOL1Led.Size = New System.Drawing.Size(18, 18)
        'ReversingValve1Group
        Me.ReversingValve1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_RV1, Me.A_RV1, Me.Label38, _
            Me.RV1Led})
        Me.ReversingValve1Group.Location = New System.Drawing.Point(6, 331)
        Me.ReversingValve1Group.Name = "ReversingValve1Group"
        Me.ReversingValve1Group.Size = New System.Drawing.Size(250, 44)
        Me.ReversingValve1Group.Text = "Reversing Valve#1"
        Me.T_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV1.Location = New System.Drawing.Point(6, 14)
        Me.T_RV1.Name = "T_RV1"
        Me.T_RV1.Size = New System.Drawing.Size(86, 24)
        Me.T_RV1.Text = "Manual"
        Me.T_RV1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.A_RV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV1.Location = New System.Drawing.Point(96, 14)
        Me.A_RV1.Name = "A_RV1"
        Me.A_RV1.Size = New System.Drawing.Size(54, 24)
        Me.A_RV1.Text = "Auto"
        Me.A_RV1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(170, 19)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "ON"
        Me.RV1Led.Location = New System.Drawing.Point(196, 17)
        Me.RV1Led.Name = "RV1Led"
        Me.RV1Led.Size = New System.Drawing.Size(18, 18)
        'ReversingValve2Group
        Me.ReversingValve2Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_RV2, Me.A_RV2, Me.Label50, _
            Me.RV2Led})
        Me.ReversingValve2Group.Location = New System.Drawing.Point(263, 331)
        Me.ReversingValve2Group.Name = "ReversingValve2Group"
        Me.ReversingValve2Group.Size = New System.Drawing.Size(236, 44)
        Me.ReversingValve2Group.Text = "Reversing Valve#2"
        Me.T_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.T_RV2.Location = New System.Drawing.Point(6, 14)
        Me.T_RV2.Name = "T_RV2"
        Me.T_RV2.Size = New System.Drawing.Size(86, 24)
        Me.T_RV2.Text = "Manual"
        Me.T_RV2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.A_RV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RV2.Location = New System.Drawing.Point(96, 14)
        Me.A_RV2.Name = "A_RV2"
        Me.A_RV2.Size = New System.Drawing.Size(54, 24)
        Me.A_RV2.Text = "Auto"
        Me.A_RV2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(170, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "ON"
        Me.RV2Led.Location = New System.Drawing.Point(196, 17)
        Me.RV2Led.Name = "RV2Led"
        Me.RV2Led.Size = New System.Drawing.Size(18, 18)
        'OutdoorTempGroup
        Me.OutdoorTempGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_OutdoorTemp, Me.OutdoorTemp, _
            Me.UnitsLabel9, Me.Label30, Me.OutdoorTempC, Me.OutdoorTempCUnits, Me.Label1})
        Me.OutdoorTempGroup.Location = New System.Drawing.Point(6, 377)
        Me.OutdoorTempGroup.Name = "OutdoorTempGroup"
        Me.OutdoorTempGroup.Size = New System.Drawing.Size(250, 44)
        Me.OutdoorTempGroup.Text = "Outdoor Temperature"
        Me.A_OutdoorTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_OutdoorTemp.Location = New System.Drawing.Point(6, 14)
        Me.A_OutdoorTemp.Name = "A_OutdoorTemp"
        Me.A_OutdoorTemp.Size = New System.Drawing.Size(54, 24)
        Me.A_OutdoorTemp.Text = "Auto"
        Me.A_OutdoorTemp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OutdoorTemp.Location = New System.Drawing.Point(64, 16)
        Me.OutdoorTemp.Name = "OutdoorTemp"
        Me.OutdoorTemp.Size = New System.Drawing.Size(44, 20)
        Me.OutdoorTemp.Text = "0.0"
        Me.UnitsLabel9.AutoSize = True
        Me.UnitsLabel9.Location = New System.Drawing.Point(110, 19)
        Me.UnitsLabel9.Name = "UnitsLabel9"
        Me.UnitsLabel9.Text = "°F"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(130, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "="
        Me.OutdoorTempC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutdoorTempC.Location = New System.Drawing.Point(146, 16)
        Me.OutdoorTempC.Name = "OutdoorTempC"
        Me.OutdoorTempC.Size = New System.Drawing.Size(44, 20)
        Me.OutdoorTempC.Text = "0.0"
        Me.OutdoorTempCUnits.AutoSize = True
        Me.OutdoorTempCUnits.Location = New System.Drawing.Point(192, 19)
        Me.OutdoorTempCUnits.Name = "OutdoorTempCUnits"
        Me.OutdoorTempCUnits.Text = "°C"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(214, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "HTS"
        'DefrostGroup
        Me.DefrostGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.DisableDefrostLed, Me.DefrostLed, _
            Me.DefrostTimerLabel, Me.DefrostTimer, Me.Label31, Me.DefrostStartPressure, Me.UnitsLabel4, _
            Me.OverrideDefrostButton, Me.ForceDefrostButton, Me.DefrostHistoryButton})
        Me.DefrostGroup.Location = New System.Drawing.Point(263, 377)
        Me.DefrostGroup.Name = "DefrostGroup"
        Me.DefrostGroup.Size = New System.Drawing.Size(236, 92)
        Me.DefrostGroup.Text = "Defrost"
        Me.DisableDefrostLed.Image = My.Resources.Resources.red_16_on
        Me.DisableDefrostLed.Location = New System.Drawing.Point(6, 16)
        Me.DisableDefrostLed.Name = "DisableDefrostLed"
        Me.DisableDefrostLed.Size = New System.Drawing.Size(18, 18)
        Me.DisableDefrostLed.Visible = False
        Me.DefrostLed.Location = New System.Drawing.Point(6, 16)
        Me.DefrostLed.Name = "DefrostLed"
        Me.DefrostLed.Size = New System.Drawing.Size(18, 18)
        Me.DefrostTimerLabel.Location = New System.Drawing.Point(28, 18)
        Me.DefrostTimerLabel.Name = "DefrostTimerLabel"
        Me.DefrostTimerLabel.Size = New System.Drawing.Size(124, 16)
        Me.DefrostTimerLabel.Text = "Defrost Timer:"
        Me.DefrostTimer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefrostTimer.Location = New System.Drawing.Point(160, 14)
        Me.DefrostTimer.Name = "DefrostTimer"
        Me.DefrostTimer.Size = New System.Drawing.Size(60, 20)
        Me.DefrostTimer.Text = "0:00"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Start Pressure"
        Me.DefrostStartPressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DefrostStartPressure.Location = New System.Drawing.Point(110, 38)
        Me.DefrostStartPressure.Name = "DefrostStartPressure"
        Me.DefrostStartPressure.Size = New System.Drawing.Size(50, 20)
        Me.DefrostStartPressure.Text = "0"
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.Location = New System.Drawing.Point(164, 41)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Text = "PSIG"
        Me.OverrideDefrostButton.Location = New System.Drawing.Point(6, 62)
        Me.OverrideDefrostButton.Name = "OverrideDefrostButton"
        Me.OverrideDefrostButton.Size = New System.Drawing.Size(70, 24)
        Me.OverrideDefrostButton.Text = "Override"
        Me.ForceDefrostButton.Location = New System.Drawing.Point(80, 62)
        Me.ForceDefrostButton.Name = "ForceDefrostButton"
        Me.ForceDefrostButton.Size = New System.Drawing.Size(70, 24)
        Me.ForceDefrostButton.Text = "Force"
        Me.DefrostHistoryButton.Location = New System.Drawing.Point(154, 62)
        Me.DefrostHistoryButton.Name = "DefrostHistoryButton"
        Me.DefrostHistoryButton.Size = New System.Drawing.Size(74, 24)
        Me.DefrostHistoryButton.Text = "History"
        'OutdoorFanGroup
        Me.OutdoorFanGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_PWM_1, Me.OutdoorFanSpeed, _
            Me.PWM1ProgressBar, Me.Label63, Me.Label32, Me.FanPressureSetpoint, Me.UnitsLabel3, Me.Label35, _
            Me.CurrentPressure})
        Me.OutdoorFanGroup.Location = New System.Drawing.Point(6, 423)
        Me.OutdoorFanGroup.Name = "OutdoorFanGroup"
        Me.OutdoorFanGroup.Size = New System.Drawing.Size(250, 90)
        Me.OutdoorFanGroup.Text = "Outdoor Fan"
        Me.A_PWM_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_PWM_1.Location = New System.Drawing.Point(6, 14)
        Me.A_PWM_1.Name = "A_PWM_1"
        Me.A_PWM_1.Size = New System.Drawing.Size(54, 24)
        Me.A_PWM_1.Text = "Auto"
        Me.A_PWM_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OutdoorFanSpeed.Location = New System.Drawing.Point(64, 16)
        Me.OutdoorFanSpeed.Name = "OutdoorFanSpeed"
        Me.OutdoorFanSpeed.Size = New System.Drawing.Size(50, 20)
        Me.OutdoorFanSpeed.Text = "0.0"
        Me.PWM1ProgressBar.Location = New System.Drawing.Point(118, 16)
        Me.PWM1ProgressBar.Name = "PWM1ProgressBar"
        Me.PWM1ProgressBar.Size = New System.Drawing.Size(100, 20)
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(222, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "%"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Setpoint"
        Me.FanPressureSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FanPressureSetpoint.Location = New System.Drawing.Point(64, 42)
        Me.FanPressureSetpoint.Name = "FanPressureSetpoint"
        Me.FanPressureSetpoint.Size = New System.Drawing.Size(50, 20)
        Me.FanPressureSetpoint.Text = "0"
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Location = New System.Drawing.Point(118, 45)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Text = "PSIG"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Pressure"
        Me.CurrentPressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentPressure.Location = New System.Drawing.Point(64, 66)
        Me.CurrentPressure.Name = "CurrentPressure"
        Me.CurrentPressure.Size = New System.Drawing.Size(50, 20)
        Me.CurrentPressure.Text = "0"
        Me.AuxOnlyLabel.AutoSize = True
        Me.AuxOnlyLabel.Location = New System.Drawing.Point(265, 494)
        Me.AuxOnlyLabel.Name = "AuxOnlyLabel"
        Me.AuxOnlyLabel.Text = "Aux Only Below:"
        Me.AuxOnlyTempDropBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AuxOnlyTempDropBox.Items.AddRange(New Object() {"41°F", "37°F", "33°F", "29°F", "25°F", "21°F", "17°F", "13°F", "9°F", "5°F", "1°F", "-3°F", "-7°F"})
        Me.AuxOnlyTempDropBox.Location = New System.Drawing.Point(382, 491)
        Me.AuxOnlyTempDropBox.Name = "AuxOnlyTempDropBox"
        Me.AuxOnlyTempDropBox.Size = New System.Drawing.Size(70, 21)
        Me.DelaySendReadParametersTimer.Interval = 1000
        Me.DelayObjectUpdateTimer.Interval = 5000
        Me.SC1TimerFlash.Interval = 2000
        'frmSeries_Residential
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 766)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ZoneCircGroup, Me.SystemModeGroup, _
            Me.PCRejectionModeGroup, Me.PriorityGroup, Me.Y2DisableCoolGroup, Me.AirControlsGroup, _
            Me.HydronicControlsGroup, Me.IndoorFanGroup, Me.InfoGroup})
        Me.Name = "frmSeries_Residential"
        Me.Text = "Residential Series"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SystemModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents T_Y2A As System.Windows.Forms.CheckBox
    Friend WithEvents Y2ALed As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents T_Y1A As System.Windows.Forms.CheckBox
    Friend WithEvents Y1ALed As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Service1Button As System.Windows.Forms.CheckBox
    Friend WithEvents AirControlsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents T_G As System.Windows.Forms.CheckBox
    Friend WithEvents T_W2 As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y2 As System.Windows.Forms.CheckBox
    Friend WithEvents T_Y1 As System.Windows.Forms.CheckBox
    Friend WithEvents ELabel As System.Windows.Forms.Label
    Friend WithEvents ELed As System.Windows.Forms.PictureBox
    Friend WithEvents Y1Led As System.Windows.Forms.PictureBox
    Friend WithEvents Y1Label As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Y2Led As System.Windows.Forms.PictureBox
    Friend WithEvents W2Led As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Y2Label As System.Windows.Forms.Label
    Friend WithEvents AirControlLabel As System.Windows.Forms.Label
    Friend WithEvents HydronicControlsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Y2ALabel As System.Windows.Forms.Label
    Friend WithEvents HydControlLabel As System.Windows.Forms.Label
    Friend WithEvents PriorityGroup As System.Windows.Forms.GroupBox
    Friend WithEvents JumperAirHydPriority As System.Windows.Forms.CheckBox
    Friend WithEvents Y2DisableCoolGroup As System.Windows.Forms.GroupBox
    Friend WithEvents JumperY2CoolDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents OperatingModeLabel As System.Windows.Forms.Label
    Friend WithEvents T_O As System.Windows.Forms.CheckBox
    Friend WithEvents OLed As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents VaporLineTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents CS1Group As System.Windows.Forms.GroupBox
    Friend WithEvents SCTimer1Group As System.Windows.Forms.GroupBox
    Friend WithEvents ReversingValve2Group As System.Windows.Forms.GroupBox
    Friend WithEvents A_RV2 As System.Windows.Forms.CheckBox
    Friend WithEvents T_RV2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents RV2Led As System.Windows.Forms.PictureBox
    Friend WithEvents EEV2PositionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EEV2Led As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents A_EEV2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ManualPosition2PCTLabel As System.Windows.Forms.Label
    Friend WithEvents ManualPosition2 As System.Windows.Forms.TextBox
    Friend WithEvents DefrostGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents A_OutdoorTemp As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents DefrostTimerLabel As System.Windows.Forms.Label
    Friend WithEvents OutdoorTemp As System.Windows.Forms.TextBox
    Friend WithEvents UnitsLabel9 As System.Windows.Forms.Label
    Friend WithEvents OutdoorFanGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PWM1ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents OutdoorFanSpeed As System.Windows.Forms.TextBox
    Friend WithEvents A_PWM_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
End Class
