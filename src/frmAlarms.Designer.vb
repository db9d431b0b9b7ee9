Partial Class frmAlarms
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LedHPS1_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedLPS1_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOff24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents YelOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn24 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LedHPS2_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedLPS2_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LedHPS2_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents LedHPS1_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents LedPM1_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedPM2_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedODFLO_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedIDFLO_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedIDFLO_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents LedODFLO_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents Stage1Group As System.Windows.Forms.GroupBox
    Friend WithEvents Stage2Group As System.Windows.Forms.GroupBox
    Friend WithEvents FlowAlarmsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Stage1LowLabel As System.Windows.Forms.Label
    Friend WithEvents LedCM1_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CM1Label As System.Windows.Forms.Label
    Friend WithEvents LedCM1_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedLOC1_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents Status1Label As System.Windows.Forms.Label
    Friend WithEvents LedC1Status_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents LedC2Status_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents Status2Label As System.Windows.Forms.Label
    Friend WithEvents LedLOC2_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents LedCM2_Permanent As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CM2Label As System.Windows.Forms.Label
    Friend WithEvents LedCM2_Alarm As System.Windows.Forms.PictureBox
    Friend WithEvents PM1Label As System.Windows.Forms.Label
    Friend WithEvents PM2Label As System.Windows.Forms.Label
    Friend WithEvents IDFLOLabel As System.Windows.Forms.Label
    Friend WithEvents ODFLOLabel As System.Windows.Forms.Label
    Friend WithEvents Stage1HighLabel As System.Windows.Forms.Label
    Friend WithEvents Stage2HighLabel As System.Windows.Forms.Label
    Friend WithEvents Stage2LowLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LedDisableIDFLOPerm As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisableIDFLO As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisableODFLOPerm As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisableODFLO As System.Windows.Forms.PictureBox
    Friend WithEvents WhiteOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisablePM2 As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisablePM1 As System.Windows.Forms.PictureBox
    Friend WithEvents LedIDFLO As System.Windows.Forms.PictureBox
    Friend WithEvents LedODFLO As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisableIDFlow As System.Windows.Forms.PictureBox
    Friend WithEvents LedDisableODFlow As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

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
        Me.AlarmsTabControl = New System.Windows.Forms.TabControl()
        Me.AlarmsTab = New System.Windows.Forms.TabPage()
        Me.AlarmsListTab = New System.Windows.Forms.TabPage()
        Me.LimitsTab = New System.Windows.Forms.TabPage()
        Me.BoardFaultsTab = New System.Windows.Forms.TabPage()
        Me.Stage1Group = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.UnitsLabel1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Stage1LowLabel = New System.Windows.Forms.Label()
        Me.LedLPS1_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedLPS1_Permanent = New System.Windows.Forms.PictureBox()
        Me.LPS1_Count = New System.Windows.Forms.Label()
        Me.LPSMaxCount = New System.Windows.Forms.Label()
        Me.LP1_Count_Timer = New System.Windows.Forms.Label()
        Me.LPS1Cutout = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Stage1HighLabel = New System.Windows.Forms.Label()
        Me.LedHPS1_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedHPS1_Permanent = New System.Windows.Forms.PictureBox()
        Me.HPS1_Count = New System.Windows.Forms.Label()
        Me.HPSMaxCount = New System.Windows.Forms.Label()
        Me.HP1_Count_Timer = New System.Windows.Forms.Label()
        Me.HPS1Cutout = New System.Windows.Forms.Label()
        Me.CM1Label = New System.Windows.Forms.Label()
        Me.LedDisableCM1 = New System.Windows.Forms.PictureBox()
        Me.LedDisableCM1Perm = New System.Windows.Forms.PictureBox()
        Me.LedCM1_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedCM1_Permanent = New System.Windows.Forms.PictureBox()
        Me.CM1_Count = New System.Windows.Forms.Label()
        Me.CMMaxCount = New System.Windows.Forms.Label()
        Me.CM1_Count_Timer = New System.Windows.Forms.Label()
        Me.Status1Label = New System.Windows.Forms.Label()
        Me.LedDisableC1Status = New System.Windows.Forms.PictureBox()
        Me.LedDisableC1StatusPerm = New System.Windows.Forms.PictureBox()
        Me.LedC1Status_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedC1Status_PermAlarm = New System.Windows.Forms.PictureBox()
        Me.C1StatusCount = New System.Windows.Forms.Label()
        Me.CSMaxCount = New System.Windows.Forms.Label()
        Me.CS1_Count_Timer = New System.Windows.Forms.Label()
        Me.PM1Label = New System.Windows.Forms.Label()
        Me.LedDisablePM1 = New System.Windows.Forms.PictureBox()
        Me.LedDisablePM1Perm = New System.Windows.Forms.PictureBox()
        Me.LedPM1_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedPM1Permanent = New System.Windows.Forms.PictureBox()
        Me.PM1_Count = New System.Windows.Forms.Label()
        Me.PMMaxCount = New System.Windows.Forms.Label()
        Me.PM1_Count_Timer = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LedLowCharge1 = New System.Windows.Forms.PictureBox()
        Me.LedLOC1_Permanent = New System.Windows.Forms.PictureBox()
        Me.S1NotPumpingLabel = New System.Windows.Forms.Label()
        Me.LedS1NotPumpingAlarm = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LedMaster1Permanent = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SC_Timer1 = New System.Windows.Forms.Label()
        Me.SC1_OverrideButton = New System.Windows.Forms.Button()
        Me.ResetStage1Button = New System.Windows.Forms.Button()
        Me.Stage2Group = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.UnitsLabel2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Stage2LowLabel = New System.Windows.Forms.Label()
        Me.LedLPS2_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedLPS2_Permanent = New System.Windows.Forms.PictureBox()
        Me.LPS2_Count = New System.Windows.Forms.Label()
        Me.LPSMaxCount_2_1 = New System.Windows.Forms.Label()
        Me.LP2_Count_Timer = New System.Windows.Forms.Label()
        Me.LPS2Cutout = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Stage2HighLabel = New System.Windows.Forms.Label()
        Me.LedHPS2_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedHPS2_Permanent = New System.Windows.Forms.PictureBox()
        Me.HPS2_Count = New System.Windows.Forms.Label()
        Me.HPSMaxCount_2_1 = New System.Windows.Forms.Label()
        Me.HP2_Count_Timer = New System.Windows.Forms.Label()
        Me.HPS2Cutout = New System.Windows.Forms.Label()
        Me.CM2Label = New System.Windows.Forms.Label()
        Me.LedDisableCM2 = New System.Windows.Forms.PictureBox()
        Me.LedDisableCM2Perm = New System.Windows.Forms.PictureBox()
        Me.LedCM2_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedCM2_Permanent = New System.Windows.Forms.PictureBox()
        Me.CM2_Count = New System.Windows.Forms.Label()
        Me.CMMaxCount_2 = New System.Windows.Forms.Label()
        Me.CM2_Count_Timer = New System.Windows.Forms.Label()
        Me.Status2Label = New System.Windows.Forms.Label()
        Me.LedDisableC2Status = New System.Windows.Forms.PictureBox()
        Me.LedDisableC2StatusPerm = New System.Windows.Forms.PictureBox()
        Me.LedC2Status_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedC2Status_PermAlarm = New System.Windows.Forms.PictureBox()
        Me.C2StatusCount = New System.Windows.Forms.Label()
        Me.CSMaxCount_2 = New System.Windows.Forms.Label()
        Me.CS2_Count_Timer = New System.Windows.Forms.Label()
        Me.PM2Label = New System.Windows.Forms.Label()
        Me.LedDisablePM2 = New System.Windows.Forms.PictureBox()
        Me.LedDisablePM2Perm = New System.Windows.Forms.PictureBox()
        Me.LedPM2_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedPM2Permanent = New System.Windows.Forms.PictureBox()
        Me.PM2_Count = New System.Windows.Forms.Label()
        Me.PMMaxCount_2 = New System.Windows.Forms.Label()
        Me.PM2_Count_Timer = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LedLowCharge2 = New System.Windows.Forms.PictureBox()
        Me.LedLOC2_Permanent = New System.Windows.Forms.PictureBox()
        Me.S2NotPumpingLabel = New System.Windows.Forms.Label()
        Me.LedS2NotPumpingAlarm = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LedMaster2Permanent = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.SC_Timer2 = New System.Windows.Forms.Label()
        Me.SC2_OverrideButton = New System.Windows.Forms.Button()
        Me.ResetStage2Button = New System.Windows.Forms.Button()
        Me.FlowAlarmsGroup = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ODFLOLabel = New System.Windows.Forms.Label()
        Me.LedDisableODFlow = New System.Windows.Forms.PictureBox()
        Me.LedDisableODFLO = New System.Windows.Forms.PictureBox()
        Me.LedDisableODFLOPerm = New System.Windows.Forms.PictureBox()
        Me.LedODFLO = New System.Windows.Forms.PictureBox()
        Me.LedODFLO_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedODFLO_Permanent = New System.Windows.Forms.PictureBox()
        Me.ODFLO_Count = New System.Windows.Forms.Label()
        Me.ODFLOMaxCount = New System.Windows.Forms.Label()
        Me.ODFLO_Count_Timer = New System.Windows.Forms.Label()
        Me.IDFLOLabel = New System.Windows.Forms.Label()
        Me.LedDisableIDFlow = New System.Windows.Forms.PictureBox()
        Me.LedDisableIDFLO = New System.Windows.Forms.PictureBox()
        Me.LedDisableIDFLOPerm = New System.Windows.Forms.PictureBox()
        Me.LedIDFLO = New System.Windows.Forms.PictureBox()
        Me.LedIDFLO_Alarm = New System.Windows.Forms.PictureBox()
        Me.LedIDFLO_Permanent = New System.Windows.Forms.PictureBox()
        Me.IDFLO_Count = New System.Windows.Forms.Label()
        Me.IDFLOMaxCount = New System.Windows.Forms.Label()
        Me.IDFLO_Count_Timer = New System.Windows.Forms.Label()
        Me.CondensateLabel = New System.Windows.Forms.Label()
        Me.LedDisableCondensate = New System.Windows.Forms.PictureBox()
        Me.LedDisableCondensatePermanent = New System.Windows.Forms.PictureBox()
        Me.LedCondensate = New System.Windows.Forms.PictureBox()
        Me.LedCondensatePermanent = New System.Windows.Forms.PictureBox()
        Me.MultDefrostLabel = New System.Windows.Forms.Label()
        Me.LedMultDefrost = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AlarmsList = New System.Windows.Forms.ListBox()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.OutdoorGroup = New System.Windows.Forms.GroupBox()
        Me.HighOOutLabel = New System.Windows.Forms.Label()
        Me.HighOOutDisableLED = New System.Windows.Forms.PictureBox()
        Me.HighOOutLED = New System.Windows.Forms.PictureBox()
        Me.LowOOutLabel = New System.Windows.Forms.Label()
        Me.LowOOutDisableLED = New System.Windows.Forms.PictureBox()
        Me.LowOOutLED = New System.Windows.Forms.PictureBox()
        Me.AT_Too_Hot_Group = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Stage1_Off_Too_Hot_LED = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Stage2_Off_Too_Hot_LED = New System.Windows.Forms.PictureBox()
        Me.IndoorGroup = New System.Windows.Forms.GroupBox()
        Me.HighIOutLabel = New System.Windows.Forms.Label()
        Me.HighIOutLED = New System.Windows.Forms.PictureBox()
        Me.LowIOutLabel = New System.Windows.Forms.Label()
        Me.LowIOutDisableLED = New System.Windows.Forms.PictureBox()
        Me.LowIOutLED = New System.Windows.Forms.PictureBox()
        Me.WC_Group = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.S1offS2AlarmLED = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.S2offS1AlarmLED = New System.Windows.Forms.PictureBox()
        Me.ControlBoardGroup = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RTC_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DI_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DO_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PWM_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CBAtoD_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Keyboard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LCD_FaultLED = New System.Windows.Forms.PictureBox()
        Me.FlashLabel = New System.Windows.Forms.Label()
        Me.Flash_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BACnet_FaultLED = New System.Windows.Forms.PictureBox()
        Me.BACnetFaultTimer = New System.Windows.Forms.Label()
        Me.ModbusGroup = New System.Windows.Forms.GroupBox()
        Me.ModbusCommsLabel = New System.Windows.Forms.Label()
        Me.MODBUS_FaultLED = New System.Windows.Forms.PictureBox()
        Me.BAPISTATLabel = New System.Windows.Forms.Label()
        Me.BAPISTAT_FaultLED = New System.Windows.Forms.PictureBox()
        Me.LocalEEVBoardLabel = New System.Windows.Forms.Label()
        Me.LocalEEVBoard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.RemoteEEVBoardLabel = New System.Windows.Forms.Label()
        Me.RemoteEEVBoard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.TSFaultsGroup = New System.Windows.Forms.GroupBox()
        Me.TS1FaultLabel = New System.Windows.Forms.Label()
        Me.TS1FaultLED = New System.Windows.Forms.PictureBox()
        Me.TS2FaultLabel = New System.Windows.Forms.Label()
        Me.TS2FaultLED = New System.Windows.Forms.PictureBox()
        Me.HTSFaultLabel = New System.Windows.Forms.Label()
        Me.HTSFaultLED = New System.Windows.Forms.PictureBox()
        Me.CTSFaultLabel = New System.Windows.Forms.Label()
        Me.CTSFaultLED = New System.Windows.Forms.PictureBox()
        Me.I_INFaultLabel = New System.Windows.Forms.Label()
        Me.I_INFaultLED = New System.Windows.Forms.PictureBox()
        Me.I_OUTFaultLabel = New System.Windows.Forms.Label()
        Me.I_OUTFaultLED = New System.Windows.Forms.PictureBox()
        Me.O_INFaultLabel = New System.Windows.Forms.Label()
        Me.O_INFaultLED = New System.Windows.Forms.PictureBox()
        Me.O_OUTFaultLabel = New System.Windows.Forms.Label()
        Me.O_OUTFaultLED = New System.Windows.Forms.PictureBox()
        Me.HotTankFaultLabel = New System.Windows.Forms.Label()
        Me.HotTankFaultLED = New System.Windows.Forms.PictureBox()
        Me.ColdTankFaultLabel = New System.Windows.Forms.Label()
        Me.ColdTankFaultLED = New System.Windows.Forms.PictureBox()
        Me.PressureFaultsGroup = New System.Windows.Forms.GroupBox()
        Me.LPS1FaultLabel = New System.Windows.Forms.Label()
        Me.LPS1FaultLED = New System.Windows.Forms.PictureBox()
        Me.HPS1FaultLabel = New System.Windows.Forms.Label()
        Me.HPS1FaultLED = New System.Windows.Forms.PictureBox()
        Me.LPS2FaultLabel = New System.Windows.Forms.Label()
        Me.LPS2FaultLED = New System.Windows.Forms.PictureBox()
        Me.HPS2FaultLabel = New System.Windows.Forms.Label()
        Me.HPS2FaultLED = New System.Windows.Forms.PictureBox()
        Me.EEVBoardGroup = New System.Windows.Forms.GroupBox()
        Me.Label = New System.Windows.Forms.Label()
        Me.EEVBoard_FaultLED = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.EEVAtoD_FaultLED = New System.Windows.Forms.PictureBox()
        Me.AmberOff24 = New System.Windows.Forms.PictureBox()
        Me.AmberOn24 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff24 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn24 = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOff24 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.WhiteOff16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOff24 = New System.Windows.Forms.PictureBox()
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        Me.YelOn24 = New System.Windows.Forms.PictureBox()
        Me.LP_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CompStatus_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.AlarmsTabControl.SuspendLayout()
        Me.AlarmsTab.SuspendLayout()
        Me.AlarmsListTab.SuspendLayout()
        Me.LimitsTab.SuspendLayout()
        Me.BoardFaultsTab.SuspendLayout()
        Me.Stage1Group.SuspendLayout()
        Me.Stage2Group.SuspendLayout()
        Me.FlowAlarmsGroup.SuspendLayout()
        Me.OutdoorGroup.SuspendLayout()
        Me.AT_Too_Hot_Group.SuspendLayout()
        Me.IndoorGroup.SuspendLayout()
        Me.WC_Group.SuspendLayout()
        Me.ControlBoardGroup.SuspendLayout()
        Me.ModbusGroup.SuspendLayout()
        Me.TSFaultsGroup.SuspendLayout()
        Me.PressureFaultsGroup.SuspendLayout()
        Me.EEVBoardGroup.SuspendLayout()
        Me.SuspendLayout()
        'AlarmsTabControl
        Me.AlarmsTabControl.Location = New System.Drawing.Point(3, 3)
        Me.AlarmsTabControl.Name = "AlarmsTabControl"
        Me.AlarmsTabControl.Size = New System.Drawing.Size(878, 410)
        Me.AlarmsTabControl.SelectedIndex = 0
        Me.AlarmsTabControl.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.AlarmsTab, Me.AlarmsListTab, Me.LimitsTab, Me.BoardFaultsTab})
        'AlarmsTab
        Me.AlarmsTab.Name = "AlarmsTab"
        Me.AlarmsTab.Text = "Alarms"
        Me.AlarmsTab.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedDisableCondensate, Me.LedDisableCondensatePermanent, Me.Stage1Group, Me.Stage2Group, Me.FlowAlarmsGroup,
            Me.CondensateLabel, Me.LedCondensate, Me.LedCondensatePermanent, Me.MultDefrostLabel, Me.LedMultDefrost})
        'Stage1Group
        Me.Stage1Group.Location = New System.Drawing.Point(6, 6)
        Me.Stage1Group.Name = "Stage1Group"
        Me.Stage1Group.Size = New System.Drawing.Size(508, 272)
        Me.Stage1Group.Text = "STAGE 1"
        Me.Stage1Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedDisableCM1, Me.LedDisableCM1Perm, Me.LedDisableC1Status, Me.LedDisableC1StatusPerm, Me.LedDisablePM1,
            Me.LedDisablePM1Perm, Me.Label7, Me.Label10, Me.Label8, Me.Label20,
            Me.Label36, Me.Label29, Me.UnitsLabel1, Me.Label13, Me.Stage1LowLabel,
            Me.LedLPS1_Alarm, Me.LedLPS1_Permanent, Me.LPS1_Count, Me.LPSMaxCount, Me.LP1_Count_Timer,
            Me.LPS1Cutout, Me.Label21, Me.Stage1HighLabel, Me.LedHPS1_Alarm, Me.LedHPS1_Permanent,
            Me.HPS1_Count, Me.HPSMaxCount, Me.HP1_Count_Timer, Me.HPS1Cutout, Me.CM1Label,
            Me.LedCM1_Alarm, Me.LedCM1_Permanent, Me.CM1_Count, Me.CMMaxCount, Me.CM1_Count_Timer,
            Me.Status1Label, Me.LedC1Status_Alarm, Me.LedC1Status_PermAlarm, Me.C1StatusCount, Me.CSMaxCount,
            Me.CS1_Count_Timer, Me.PM1Label, Me.LedPM1_Alarm, Me.LedPM1Permanent, Me.PM1_Count,
            Me.PMMaxCount, Me.PM1_Count_Timer, Me.Label34, Me.LedLowCharge1, Me.LedLOC1_Permanent,
            Me.S1NotPumpingLabel, Me.LedS1NotPumpingAlarm, Me.Label27, Me.LedMaster1Permanent, Me.Label23,
            Me.SC_Timer1, Me.SC1_OverrideButton, Me.ResetStage1Button})
        'Label7
        Me.Label7.Location = New System.Drawing.Point(166, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 18)
        Me.Label7.Text = "Alarm"
        'Label10
        Me.Label10.Location = New System.Drawing.Point(208, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 18)
        Me.Label10.Text = "Perm"
        'Label8
        Me.Label8.Location = New System.Drawing.Point(252, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 18)
        Me.Label8.Text = "Count"
        'Label20
        Me.Label20.Location = New System.Drawing.Point(296, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 18)
        Me.Label20.Text = "Limit"
        'Label36
        Me.Label36.Location = New System.Drawing.Point(350, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 18)
        Me.Label36.Text = "Timer"
        'Label29
        Me.Label29.Location = New System.Drawing.Point(414, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 18)
        Me.Label29.Text = "Cutout"
        'UnitsLabel1
        Me.UnitsLabel1.Location = New System.Drawing.Point(460, 16)
        Me.UnitsLabel1.Name = "UnitsLabel1"
        Me.UnitsLabel1.Size = New System.Drawing.Size(44, 18)
        Me.UnitsLabel1.Text = "PSIG"
        'Label13
        Me.Label13.Location = New System.Drawing.Point(6, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 18)
        Me.Label13.Text = "Low Pressure"
        'Stage1LowLabel
        Me.Stage1LowLabel.Location = New System.Drawing.Point(106, 36)
        Me.Stage1LowLabel.Name = "Stage1LowLabel"
        Me.Stage1LowLabel.Size = New System.Drawing.Size(70, 18)
        Me.Stage1LowLabel.Text = ""
        'LedLPS1_Alarm
        Me.LedLPS1_Alarm.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LedLPS1_Alarm.Location = New System.Drawing.Point(178, 36)
        Me.LedLPS1_Alarm.Name = "LedLPS1_Alarm"
        Me.LedLPS1_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedLPS1_Permanent
        Me.LedLPS1_Permanent.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LedLPS1_Permanent.Location = New System.Drawing.Point(220, 36)
        Me.LedLPS1_Permanent.Name = "LedLPS1_Permanent"
        Me.LedLPS1_Permanent.Size = New System.Drawing.Size(16, 16)
        'LPS1_Count
        Me.LPS1_Count.Location = New System.Drawing.Point(252, 36)
        Me.LPS1_Count.Name = "LPS1_Count"
        Me.LPS1_Count.Size = New System.Drawing.Size(42, 18)
        Me.LPS1_Count.Text = "0"
        'LPSMaxCount
        Me.LPSMaxCount.Location = New System.Drawing.Point(296, 36)
        Me.LPSMaxCount.Name = "LPSMaxCount"
        Me.LPSMaxCount.Size = New System.Drawing.Size(52, 18)
        Me.LPSMaxCount.Text = ""
        'LP1_Count_Timer
        Me.LP1_Count_Timer.Location = New System.Drawing.Point(350, 36)
        Me.LP1_Count_Timer.Name = "LP1_Count_Timer"
        Me.LP1_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.LP1_Count_Timer.Text = ""
        'LPS1Cutout
        Me.LPS1Cutout.Location = New System.Drawing.Point(414, 36)
        Me.LPS1Cutout.Name = "LPS1Cutout"
        Me.LPS1Cutout.Size = New System.Drawing.Size(44, 18)
        Me.LPS1Cutout.Text = ""
        'Label21
        Me.Label21.Location = New System.Drawing.Point(6, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 18)
        Me.Label21.Text = "High Pressure"
        'Stage1HighLabel
        Me.Stage1HighLabel.Location = New System.Drawing.Point(106, 58)
        Me.Stage1HighLabel.Name = "Stage1HighLabel"
        Me.Stage1HighLabel.Size = New System.Drawing.Size(70, 18)
        Me.Stage1HighLabel.Text = ""
        'LedHPS1_Alarm
        Me.LedHPS1_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedHPS1_Alarm.Location = New System.Drawing.Point(178, 58)
        Me.LedHPS1_Alarm.Name = "LedHPS1_Alarm"
        Me.LedHPS1_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedHPS1_Permanent
        Me.LedHPS1_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedHPS1_Permanent.Location = New System.Drawing.Point(220, 58)
        Me.LedHPS1_Permanent.Name = "LedHPS1_Permanent"
        Me.LedHPS1_Permanent.Size = New System.Drawing.Size(16, 16)
        'HPS1_Count
        Me.HPS1_Count.Location = New System.Drawing.Point(252, 58)
        Me.HPS1_Count.Name = "HPS1_Count"
        Me.HPS1_Count.Size = New System.Drawing.Size(42, 18)
        Me.HPS1_Count.Text = "0"
        'HPSMaxCount
        Me.HPSMaxCount.Location = New System.Drawing.Point(296, 58)
        Me.HPSMaxCount.Name = "HPSMaxCount"
        Me.HPSMaxCount.Size = New System.Drawing.Size(52, 18)
        Me.HPSMaxCount.Text = ""
        'HP1_Count_Timer
        Me.HP1_Count_Timer.Location = New System.Drawing.Point(350, 58)
        Me.HP1_Count_Timer.Name = "HP1_Count_Timer"
        Me.HP1_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.HP1_Count_Timer.Text = ""
        'HPS1Cutout
        Me.HPS1Cutout.Location = New System.Drawing.Point(414, 58)
        Me.HPS1Cutout.Name = "HPS1Cutout"
        Me.HPS1Cutout.Size = New System.Drawing.Size(44, 18)
        Me.HPS1Cutout.Text = ""
        'CM1Label
        Me.CM1Label.Location = New System.Drawing.Point(6, 80)
        Me.CM1Label.Name = "CM1Label"
        Me.CM1Label.Size = New System.Drawing.Size(160, 18)
        Me.CM1Label.Text = "Compressor"
        'LedDisableCM1
        Me.LedDisableCM1.Location = New System.Drawing.Point(178, 80)
        Me.LedDisableCM1.Name = "LedDisableCM1"
        Me.LedDisableCM1.Size = New System.Drawing.Size(16, 16)
        'LedDisableCM1Perm
        Me.LedDisableCM1Perm.Location = New System.Drawing.Point(220, 80)
        Me.LedDisableCM1Perm.Name = "LedDisableCM1Perm"
        Me.LedDisableCM1Perm.Size = New System.Drawing.Size(16, 16)
        'LedCM1_Alarm
        Me.LedCM1_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCM1_Alarm.Location = New System.Drawing.Point(178, 80)
        Me.LedCM1_Alarm.Name = "LedCM1_Alarm"
        Me.LedCM1_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedCM1_Permanent
        Me.LedCM1_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCM1_Permanent.Location = New System.Drawing.Point(220, 80)
        Me.LedCM1_Permanent.Name = "LedCM1_Permanent"
        Me.LedCM1_Permanent.Size = New System.Drawing.Size(16, 16)
        'CM1_Count
        Me.CM1_Count.Location = New System.Drawing.Point(252, 80)
        Me.CM1_Count.Name = "CM1_Count"
        Me.CM1_Count.Size = New System.Drawing.Size(42, 18)
        Me.CM1_Count.Text = "0"
        'CMMaxCount
        Me.CMMaxCount.Location = New System.Drawing.Point(296, 80)
        Me.CMMaxCount.Name = "CMMaxCount"
        Me.CMMaxCount.Size = New System.Drawing.Size(52, 18)
        Me.CMMaxCount.Text = ""
        'CM1_Count_Timer
        Me.CM1_Count_Timer.Location = New System.Drawing.Point(350, 80)
        Me.CM1_Count_Timer.Name = "CM1_Count_Timer"
        Me.CM1_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.CM1_Count_Timer.Text = ""
        'Status1Label
        Me.Status1Label.Location = New System.Drawing.Point(6, 102)
        Me.Status1Label.Name = "Status1Label"
        Me.Status1Label.Size = New System.Drawing.Size(160, 18)
        Me.Status1Label.Text = "Compressor Status"
        'LedDisableC1Status
        Me.LedDisableC1Status.Location = New System.Drawing.Point(178, 102)
        Me.LedDisableC1Status.Name = "LedDisableC1Status"
        Me.LedDisableC1Status.Size = New System.Drawing.Size(16, 16)
        'LedDisableC1StatusPerm
        Me.LedDisableC1StatusPerm.Location = New System.Drawing.Point(220, 102)
        Me.LedDisableC1StatusPerm.Name = "LedDisableC1StatusPerm"
        Me.LedDisableC1StatusPerm.Size = New System.Drawing.Size(16, 16)
        'LedC1Status_Alarm
        Me.LedC1Status_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedC1Status_Alarm.Location = New System.Drawing.Point(178, 102)
        Me.LedC1Status_Alarm.Name = "LedC1Status_Alarm"
        Me.LedC1Status_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedC1Status_PermAlarm
        Me.LedC1Status_PermAlarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedC1Status_PermAlarm.Location = New System.Drawing.Point(220, 102)
        Me.LedC1Status_PermAlarm.Name = "LedC1Status_PermAlarm"
        Me.LedC1Status_PermAlarm.Size = New System.Drawing.Size(16, 16)
        'C1StatusCount
        Me.C1StatusCount.Location = New System.Drawing.Point(252, 102)
        Me.C1StatusCount.Name = "C1StatusCount"
        Me.C1StatusCount.Size = New System.Drawing.Size(42, 18)
        Me.C1StatusCount.Text = "0"
        'CSMaxCount
        Me.CSMaxCount.Location = New System.Drawing.Point(296, 102)
        Me.CSMaxCount.Name = "CSMaxCount"
        Me.CSMaxCount.Size = New System.Drawing.Size(52, 18)
        Me.CSMaxCount.Text = ""
        'CS1_Count_Timer
        Me.CS1_Count_Timer.Location = New System.Drawing.Point(350, 102)
        Me.CS1_Count_Timer.Name = "CS1_Count_Timer"
        Me.CS1_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.CS1_Count_Timer.Text = ""
        'PM1Label
        Me.PM1Label.Location = New System.Drawing.Point(6, 124)
        Me.PM1Label.Name = "PM1Label"
        Me.PM1Label.Size = New System.Drawing.Size(160, 18)
        Me.PM1Label.Text = "Phase Monitor"
        'LedDisablePM1
        Me.LedDisablePM1.Location = New System.Drawing.Point(178, 124)
        Me.LedDisablePM1.Name = "LedDisablePM1"
        Me.LedDisablePM1.Size = New System.Drawing.Size(16, 16)
        'LedDisablePM1Perm
        Me.LedDisablePM1Perm.Location = New System.Drawing.Point(220, 124)
        Me.LedDisablePM1Perm.Name = "LedDisablePM1Perm"
        Me.LedDisablePM1Perm.Size = New System.Drawing.Size(16, 16)
        'LedPM1_Alarm
        Me.LedPM1_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedPM1_Alarm.Location = New System.Drawing.Point(178, 124)
        Me.LedPM1_Alarm.Name = "LedPM1_Alarm"
        Me.LedPM1_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedPM1Permanent
        Me.LedPM1Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedPM1Permanent.Location = New System.Drawing.Point(220, 124)
        Me.LedPM1Permanent.Name = "LedPM1Permanent"
        Me.LedPM1Permanent.Size = New System.Drawing.Size(16, 16)
        'PM1_Count
        Me.PM1_Count.Location = New System.Drawing.Point(252, 124)
        Me.PM1_Count.Name = "PM1_Count"
        Me.PM1_Count.Size = New System.Drawing.Size(42, 18)
        Me.PM1_Count.Text = "0"
        'PMMaxCount
        Me.PMMaxCount.Location = New System.Drawing.Point(296, 124)
        Me.PMMaxCount.Name = "PMMaxCount"
        Me.PMMaxCount.Size = New System.Drawing.Size(52, 18)
        Me.PMMaxCount.Text = ""
        'PM1_Count_Timer
        Me.PM1_Count_Timer.Location = New System.Drawing.Point(350, 124)
        Me.PM1_Count_Timer.Name = "PM1_Count_Timer"
        Me.PM1_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.PM1_Count_Timer.Text = ""
        'Label34
        Me.Label34.Location = New System.Drawing.Point(6, 146)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 18)
        Me.Label34.Text = "Low Charge"
        'LedLowCharge1
        Me.LedLowCharge1.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedLowCharge1.Location = New System.Drawing.Point(178, 146)
        Me.LedLowCharge1.Name = "LedLowCharge1"
        Me.LedLowCharge1.Size = New System.Drawing.Size(16, 16)
        'LedLOC1_Permanent
        Me.LedLOC1_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedLOC1_Permanent.Location = New System.Drawing.Point(220, 146)
        Me.LedLOC1_Permanent.Name = "LedLOC1_Permanent"
        Me.LedLOC1_Permanent.Size = New System.Drawing.Size(16, 16)
        'S1NotPumpingLabel
        Me.S1NotPumpingLabel.Location = New System.Drawing.Point(6, 168)
        Me.S1NotPumpingLabel.Name = "S1NotPumpingLabel"
        Me.S1NotPumpingLabel.Size = New System.Drawing.Size(160, 18)
        Me.S1NotPumpingLabel.Text = "Not Pumping"
        'LedS1NotPumpingAlarm
        Me.LedS1NotPumpingAlarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedS1NotPumpingAlarm.Location = New System.Drawing.Point(178, 168)
        Me.LedS1NotPumpingAlarm.Name = "LedS1NotPumpingAlarm"
        Me.LedS1NotPumpingAlarm.Size = New System.Drawing.Size(16, 16)
        'Label27
        Me.Label27.Location = New System.Drawing.Point(6, 190)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 18)
        Me.Label27.Text = "Master Permanent"
        'LedMaster1Permanent
        Me.LedMaster1Permanent.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.LedMaster1Permanent.Location = New System.Drawing.Point(216, 186)
        Me.LedMaster1Permanent.Name = "LedMaster1Permanent"
        Me.LedMaster1Permanent.Size = New System.Drawing.Size(24, 24)
        'Label23
        Me.Label23.Location = New System.Drawing.Point(6, 212)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.Text = "Short Cycle Timer"
        'SC_Timer1
        Me.SC_Timer1.Location = New System.Drawing.Point(252, 212)
        Me.SC_Timer1.Name = "SC_Timer1"
        Me.SC_Timer1.Size = New System.Drawing.Size(42, 18)
        Me.SC_Timer1.Text = "0:00"
        'SC1_OverrideButton
        Me.SC1_OverrideButton.Location = New System.Drawing.Point(296, 210)
        Me.SC1_OverrideButton.Name = "SC1_OverrideButton"
        Me.SC1_OverrideButton.Size = New System.Drawing.Size(116, 22)
        Me.SC1_OverrideButton.Text = "Skip Short Cycle"
        'ResetStage1Button
        Me.ResetStage1Button.Location = New System.Drawing.Point(6, 236)
        Me.ResetStage1Button.Name = "ResetStage1Button"
        Me.ResetStage1Button.Size = New System.Drawing.Size(150, 24)
        Me.ResetStage1Button.Text = "Reset Stage 1"
        'Stage2Group
        Me.Stage2Group.Location = New System.Drawing.Point(6, 284)
        Me.Stage2Group.Name = "Stage2Group"
        Me.Stage2Group.Size = New System.Drawing.Size(508, 272)
        Me.Stage2Group.Text = "STAGE 2"
        Me.Stage2Group.Visible = False
        Me.Stage2Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedDisableCM2, Me.LedDisableCM2Perm, Me.LedDisableC2Status, Me.LedDisableC2StatusPerm, Me.LedDisablePM2,
            Me.LedDisablePM2Perm, Me.Label6, Me.Label15, Me.Label2, Me.Label22,
            Me.Label25, Me.Label30, Me.UnitsLabel2, Me.Label5, Me.Stage2LowLabel,
            Me.LedLPS2_Alarm, Me.LedLPS2_Permanent, Me.LPS2_Count, Me.LPSMaxCount_2_1, Me.LP2_Count_Timer,
            Me.LPS2Cutout, Me.Label4, Me.Stage2HighLabel, Me.LedHPS2_Alarm, Me.LedHPS2_Permanent,
            Me.HPS2_Count, Me.HPSMaxCount_2_1, Me.HP2_Count_Timer, Me.HPS2Cutout, Me.CM2Label,
            Me.LedCM2_Alarm, Me.LedCM2_Permanent, Me.CM2_Count, Me.CMMaxCount_2, Me.CM2_Count_Timer,
            Me.Status2Label, Me.LedC2Status_Alarm, Me.LedC2Status_PermAlarm, Me.C2StatusCount, Me.CSMaxCount_2,
            Me.CS2_Count_Timer, Me.PM2Label, Me.LedPM2_Alarm, Me.LedPM2Permanent, Me.PM2_Count,
            Me.PMMaxCount_2, Me.PM2_Count_Timer, Me.Label35, Me.LedLowCharge2, Me.LedLOC2_Permanent,
            Me.S2NotPumpingLabel, Me.LedS2NotPumpingAlarm, Me.Label28, Me.LedMaster2Permanent, Me.Label42,
            Me.SC_Timer2, Me.SC2_OverrideButton, Me.ResetStage2Button})
        'Label6
        Me.Label6.Location = New System.Drawing.Point(166, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.Text = "Alarm"
        'Label15
        Me.Label15.Location = New System.Drawing.Point(208, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 18)
        Me.Label15.Text = "Perm"
        'Label2
        Me.Label2.Location = New System.Drawing.Point(252, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 18)
        Me.Label2.Text = "Count"
        'Label22
        Me.Label22.Location = New System.Drawing.Point(296, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 18)
        Me.Label22.Text = "Limit"
        'Label25
        Me.Label25.Location = New System.Drawing.Point(350, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 18)
        Me.Label25.Text = "Timer"
        'Label30
        Me.Label30.Location = New System.Drawing.Point(414, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 18)
        Me.Label30.Text = "Cutout"
        'UnitsLabel2
        Me.UnitsLabel2.Location = New System.Drawing.Point(460, 16)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(44, 18)
        Me.UnitsLabel2.Text = "PSIG"
        'Label5
        Me.Label5.Location = New System.Drawing.Point(6, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 18)
        Me.Label5.Text = "Low Pressure"
        'Stage2LowLabel
        Me.Stage2LowLabel.Location = New System.Drawing.Point(106, 36)
        Me.Stage2LowLabel.Name = "Stage2LowLabel"
        Me.Stage2LowLabel.Size = New System.Drawing.Size(70, 18)
        Me.Stage2LowLabel.Text = ""
        'LedLPS2_Alarm
        Me.LedLPS2_Alarm.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LedLPS2_Alarm.Location = New System.Drawing.Point(178, 36)
        Me.LedLPS2_Alarm.Name = "LedLPS2_Alarm"
        Me.LedLPS2_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedLPS2_Permanent
        Me.LedLPS2_Permanent.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LedLPS2_Permanent.Location = New System.Drawing.Point(220, 36)
        Me.LedLPS2_Permanent.Name = "LedLPS2_Permanent"
        Me.LedLPS2_Permanent.Size = New System.Drawing.Size(16, 16)
        'LPS2_Count
        Me.LPS2_Count.Location = New System.Drawing.Point(252, 36)
        Me.LPS2_Count.Name = "LPS2_Count"
        Me.LPS2_Count.Size = New System.Drawing.Size(42, 18)
        Me.LPS2_Count.Text = "0"
        'LPSMaxCount_2_1
        Me.LPSMaxCount_2_1.Location = New System.Drawing.Point(296, 36)
        Me.LPSMaxCount_2_1.Name = "LPSMaxCount_2_1"
        Me.LPSMaxCount_2_1.Size = New System.Drawing.Size(52, 18)
        Me.LPSMaxCount_2_1.Text = ""
        'LP2_Count_Timer
        Me.LP2_Count_Timer.Location = New System.Drawing.Point(350, 36)
        Me.LP2_Count_Timer.Name = "LP2_Count_Timer"
        Me.LP2_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.LP2_Count_Timer.Text = ""
        'LPS2Cutout
        Me.LPS2Cutout.Location = New System.Drawing.Point(414, 36)
        Me.LPS2Cutout.Name = "LPS2Cutout"
        Me.LPS2Cutout.Size = New System.Drawing.Size(44, 18)
        Me.LPS2Cutout.Text = ""
        'Label4
        Me.Label4.Location = New System.Drawing.Point(6, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.Text = "High Pressure"
        'Stage2HighLabel
        Me.Stage2HighLabel.Location = New System.Drawing.Point(106, 58)
        Me.Stage2HighLabel.Name = "Stage2HighLabel"
        Me.Stage2HighLabel.Size = New System.Drawing.Size(70, 18)
        Me.Stage2HighLabel.Text = ""
        'LedHPS2_Alarm
        Me.LedHPS2_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedHPS2_Alarm.Location = New System.Drawing.Point(178, 58)
        Me.LedHPS2_Alarm.Name = "LedHPS2_Alarm"
        Me.LedHPS2_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedHPS2_Permanent
        Me.LedHPS2_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedHPS2_Permanent.Location = New System.Drawing.Point(220, 58)
        Me.LedHPS2_Permanent.Name = "LedHPS2_Permanent"
        Me.LedHPS2_Permanent.Size = New System.Drawing.Size(16, 16)
        'HPS2_Count
        Me.HPS2_Count.Location = New System.Drawing.Point(252, 58)
        Me.HPS2_Count.Name = "HPS2_Count"
        Me.HPS2_Count.Size = New System.Drawing.Size(42, 18)
        Me.HPS2_Count.Text = "0"
        'HPSMaxCount_2_1
        Me.HPSMaxCount_2_1.Location = New System.Drawing.Point(296, 58)
        Me.HPSMaxCount_2_1.Name = "HPSMaxCount_2_1"
        Me.HPSMaxCount_2_1.Size = New System.Drawing.Size(52, 18)
        Me.HPSMaxCount_2_1.Text = ""
        'HP2_Count_Timer
        Me.HP2_Count_Timer.Location = New System.Drawing.Point(350, 58)
        Me.HP2_Count_Timer.Name = "HP2_Count_Timer"
        Me.HP2_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.HP2_Count_Timer.Text = ""
        'HPS2Cutout
        Me.HPS2Cutout.Location = New System.Drawing.Point(414, 58)
        Me.HPS2Cutout.Name = "HPS2Cutout"
        Me.HPS2Cutout.Size = New System.Drawing.Size(44, 18)
        Me.HPS2Cutout.Text = ""
        'CM2Label
        Me.CM2Label.Location = New System.Drawing.Point(6, 80)
        Me.CM2Label.Name = "CM2Label"
        Me.CM2Label.Size = New System.Drawing.Size(160, 18)
        Me.CM2Label.Text = "Compressor"
        'LedDisableCM2
        Me.LedDisableCM2.Location = New System.Drawing.Point(178, 80)
        Me.LedDisableCM2.Name = "LedDisableCM2"
        Me.LedDisableCM2.Size = New System.Drawing.Size(16, 16)
        'LedDisableCM2Perm
        Me.LedDisableCM2Perm.Location = New System.Drawing.Point(220, 80)
        Me.LedDisableCM2Perm.Name = "LedDisableCM2Perm"
        Me.LedDisableCM2Perm.Size = New System.Drawing.Size(16, 16)
        'LedCM2_Alarm
        Me.LedCM2_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCM2_Alarm.Location = New System.Drawing.Point(178, 80)
        Me.LedCM2_Alarm.Name = "LedCM2_Alarm"
        Me.LedCM2_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedCM2_Permanent
        Me.LedCM2_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCM2_Permanent.Location = New System.Drawing.Point(220, 80)
        Me.LedCM2_Permanent.Name = "LedCM2_Permanent"
        Me.LedCM2_Permanent.Size = New System.Drawing.Size(16, 16)
        'CM2_Count
        Me.CM2_Count.Location = New System.Drawing.Point(252, 80)
        Me.CM2_Count.Name = "CM2_Count"
        Me.CM2_Count.Size = New System.Drawing.Size(42, 18)
        Me.CM2_Count.Text = "0"
        'CMMaxCount_2
        Me.CMMaxCount_2.Location = New System.Drawing.Point(296, 80)
        Me.CMMaxCount_2.Name = "CMMaxCount_2"
        Me.CMMaxCount_2.Size = New System.Drawing.Size(52, 18)
        Me.CMMaxCount_2.Text = ""
        'CM2_Count_Timer
        Me.CM2_Count_Timer.Location = New System.Drawing.Point(350, 80)
        Me.CM2_Count_Timer.Name = "CM2_Count_Timer"
        Me.CM2_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.CM2_Count_Timer.Text = ""
        'Status2Label
        Me.Status2Label.Location = New System.Drawing.Point(6, 102)
        Me.Status2Label.Name = "Status2Label"
        Me.Status2Label.Size = New System.Drawing.Size(160, 18)
        Me.Status2Label.Text = "Compressor Status"
        'LedDisableC2Status
        Me.LedDisableC2Status.Location = New System.Drawing.Point(178, 102)
        Me.LedDisableC2Status.Name = "LedDisableC2Status"
        Me.LedDisableC2Status.Size = New System.Drawing.Size(16, 16)
        'LedDisableC2StatusPerm
        Me.LedDisableC2StatusPerm.Location = New System.Drawing.Point(220, 102)
        Me.LedDisableC2StatusPerm.Name = "LedDisableC2StatusPerm"
        Me.LedDisableC2StatusPerm.Size = New System.Drawing.Size(16, 16)
        'LedC2Status_Alarm
        Me.LedC2Status_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedC2Status_Alarm.Location = New System.Drawing.Point(178, 102)
        Me.LedC2Status_Alarm.Name = "LedC2Status_Alarm"
        Me.LedC2Status_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedC2Status_PermAlarm
        Me.LedC2Status_PermAlarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedC2Status_PermAlarm.Location = New System.Drawing.Point(220, 102)
        Me.LedC2Status_PermAlarm.Name = "LedC2Status_PermAlarm"
        Me.LedC2Status_PermAlarm.Size = New System.Drawing.Size(16, 16)
        'C2StatusCount
        Me.C2StatusCount.Location = New System.Drawing.Point(252, 102)
        Me.C2StatusCount.Name = "C2StatusCount"
        Me.C2StatusCount.Size = New System.Drawing.Size(42, 18)
        Me.C2StatusCount.Text = "0"
        'CSMaxCount_2
        Me.CSMaxCount_2.Location = New System.Drawing.Point(296, 102)
        Me.CSMaxCount_2.Name = "CSMaxCount_2"
        Me.CSMaxCount_2.Size = New System.Drawing.Size(52, 18)
        Me.CSMaxCount_2.Text = ""
        'CS2_Count_Timer
        Me.CS2_Count_Timer.Location = New System.Drawing.Point(350, 102)
        Me.CS2_Count_Timer.Name = "CS2_Count_Timer"
        Me.CS2_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.CS2_Count_Timer.Text = ""
        'PM2Label
        Me.PM2Label.Location = New System.Drawing.Point(6, 124)
        Me.PM2Label.Name = "PM2Label"
        Me.PM2Label.Size = New System.Drawing.Size(160, 18)
        Me.PM2Label.Text = "Phase Monitor"
        'LedDisablePM2
        Me.LedDisablePM2.Location = New System.Drawing.Point(178, 124)
        Me.LedDisablePM2.Name = "LedDisablePM2"
        Me.LedDisablePM2.Size = New System.Drawing.Size(16, 16)
        'LedDisablePM2Perm
        Me.LedDisablePM2Perm.Location = New System.Drawing.Point(220, 124)
        Me.LedDisablePM2Perm.Name = "LedDisablePM2Perm"
        Me.LedDisablePM2Perm.Size = New System.Drawing.Size(16, 16)
        'LedPM2_Alarm
        Me.LedPM2_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedPM2_Alarm.Location = New System.Drawing.Point(178, 124)
        Me.LedPM2_Alarm.Name = "LedPM2_Alarm"
        Me.LedPM2_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedPM2Permanent
        Me.LedPM2Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedPM2Permanent.Location = New System.Drawing.Point(220, 124)
        Me.LedPM2Permanent.Name = "LedPM2Permanent"
        Me.LedPM2Permanent.Size = New System.Drawing.Size(16, 16)
        'PM2_Count
        Me.PM2_Count.Location = New System.Drawing.Point(252, 124)
        Me.PM2_Count.Name = "PM2_Count"
        Me.PM2_Count.Size = New System.Drawing.Size(42, 18)
        Me.PM2_Count.Text = "0"
        'PMMaxCount_2
        Me.PMMaxCount_2.Location = New System.Drawing.Point(296, 124)
        Me.PMMaxCount_2.Name = "PMMaxCount_2"
        Me.PMMaxCount_2.Size = New System.Drawing.Size(52, 18)
        Me.PMMaxCount_2.Text = ""
        'PM2_Count_Timer
        Me.PM2_Count_Timer.Location = New System.Drawing.Point(350, 124)
        Me.PM2_Count_Timer.Name = "PM2_Count_Timer"
        Me.PM2_Count_Timer.Size = New System.Drawing.Size(62, 18)
        Me.PM2_Count_Timer.Text = ""
        'Label35
        Me.Label35.Location = New System.Drawing.Point(6, 146)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 18)
        Me.Label35.Text = "Low Charge"
        'LedLowCharge2
        Me.LedLowCharge2.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedLowCharge2.Location = New System.Drawing.Point(178, 146)
        Me.LedLowCharge2.Name = "LedLowCharge2"
        Me.LedLowCharge2.Size = New System.Drawing.Size(16, 16)
        'LedLOC2_Permanent
        Me.LedLOC2_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedLOC2_Permanent.Location = New System.Drawing.Point(220, 146)
        Me.LedLOC2_Permanent.Name = "LedLOC2_Permanent"
        Me.LedLOC2_Permanent.Size = New System.Drawing.Size(16, 16)
        'S2NotPumpingLabel
        Me.S2NotPumpingLabel.Location = New System.Drawing.Point(6, 168)
        Me.S2NotPumpingLabel.Name = "S2NotPumpingLabel"
        Me.S2NotPumpingLabel.Size = New System.Drawing.Size(160, 18)
        Me.S2NotPumpingLabel.Text = "Not Pumping"
        'LedS2NotPumpingAlarm
        Me.LedS2NotPumpingAlarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedS2NotPumpingAlarm.Location = New System.Drawing.Point(178, 168)
        Me.LedS2NotPumpingAlarm.Name = "LedS2NotPumpingAlarm"
        Me.LedS2NotPumpingAlarm.Size = New System.Drawing.Size(16, 16)
        'Label28
        Me.Label28.Location = New System.Drawing.Point(6, 190)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 18)
        Me.Label28.Text = "Master Permanent"
        'LedMaster2Permanent
        Me.LedMaster2Permanent.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.LedMaster2Permanent.Location = New System.Drawing.Point(216, 186)
        Me.LedMaster2Permanent.Name = "LedMaster2Permanent"
        Me.LedMaster2Permanent.Size = New System.Drawing.Size(24, 24)
        'Label42
        Me.Label42.Location = New System.Drawing.Point(6, 212)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(140, 18)
        Me.Label42.Text = "Short Cycle Timer"
        'SC_Timer2
        Me.SC_Timer2.Location = New System.Drawing.Point(252, 212)
        Me.SC_Timer2.Name = "SC_Timer2"
        Me.SC_Timer2.Size = New System.Drawing.Size(42, 18)
        Me.SC_Timer2.Text = "0:00"
        'SC2_OverrideButton
        Me.SC2_OverrideButton.Location = New System.Drawing.Point(296, 210)
        Me.SC2_OverrideButton.Name = "SC2_OverrideButton"
        Me.SC2_OverrideButton.Size = New System.Drawing.Size(116, 22)
        Me.SC2_OverrideButton.Text = "Skip Short Cycle"
        'ResetStage2Button
        Me.ResetStage2Button.Location = New System.Drawing.Point(6, 236)
        Me.ResetStage2Button.Name = "ResetStage2Button"
        Me.ResetStage2Button.Size = New System.Drawing.Size(150, 24)
        Me.ResetStage2Button.Text = "Reset Stage 2"
        'FlowAlarmsGroup
        Me.FlowAlarmsGroup.Location = New System.Drawing.Point(520, 6)
        Me.FlowAlarmsGroup.Name = "FlowAlarmsGroup"
        Me.FlowAlarmsGroup.Size = New System.Drawing.Size(342, 84)
        Me.FlowAlarmsGroup.Text = "Flow Alarms"
        Me.FlowAlarmsGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedDisableODFlow, Me.LedDisableODFLO, Me.LedDisableODFLOPerm, Me.LedDisableIDFlow, Me.LedDisableIDFLO,
            Me.LedDisableIDFLOPerm, Me.Label11, Me.Label14, Me.Label18, Me.Label19,
            Me.Label24, Me.Label26, Me.ODFLOLabel, Me.LedODFLO, Me.LedODFLO_Alarm,
            Me.LedODFLO_Permanent, Me.ODFLO_Count, Me.ODFLOMaxCount, Me.ODFLO_Count_Timer, Me.IDFLOLabel,
            Me.LedIDFLO, Me.LedIDFLO_Alarm, Me.LedIDFLO_Permanent, Me.IDFLO_Count, Me.IDFLOMaxCount,
            Me.IDFLO_Count_Timer})
        'Label11
        Me.Label11.Location = New System.Drawing.Point(76, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 18)
        Me.Label11.Text = "Live"
        'Label14
        Me.Label14.Location = New System.Drawing.Point(108, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 18)
        Me.Label14.Text = "Alarm"
        'Label18
        Me.Label18.Location = New System.Drawing.Point(146, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 18)
        Me.Label18.Text = "Perm"
        'Label19
        Me.Label19.Location = New System.Drawing.Point(182, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 18)
        Me.Label19.Text = "Count"
        'Label24
        Me.Label24.Location = New System.Drawing.Point(224, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 18)
        Me.Label24.Text = "Limit"
        'Label26
        Me.Label26.Location = New System.Drawing.Point(276, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 18)
        Me.Label26.Text = "Timer"
        'ODFLOLabel
        Me.ODFLOLabel.Location = New System.Drawing.Point(6, 36)
        Me.ODFLOLabel.Name = "ODFLOLabel"
        Me.ODFLOLabel.Size = New System.Drawing.Size(70, 18)
        Me.ODFLOLabel.Text = "Outdoor"
        'LedDisableODFlow
        Me.LedDisableODFlow.Location = New System.Drawing.Point(84, 36)
        Me.LedDisableODFlow.Name = "LedDisableODFlow"
        Me.LedDisableODFlow.Size = New System.Drawing.Size(16, 16)
        'LedDisableODFLO
        Me.LedDisableODFLO.Location = New System.Drawing.Point(118, 36)
        Me.LedDisableODFLO.Name = "LedDisableODFLO"
        Me.LedDisableODFLO.Size = New System.Drawing.Size(16, 16)
        'LedDisableODFLOPerm
        Me.LedDisableODFLOPerm.Location = New System.Drawing.Point(154, 36)
        Me.LedDisableODFLOPerm.Name = "LedDisableODFLOPerm"
        Me.LedDisableODFLOPerm.Size = New System.Drawing.Size(16, 16)
        'LedODFLO
        Me.LedODFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.LedODFLO.Location = New System.Drawing.Point(84, 36)
        Me.LedODFLO.Name = "LedODFLO"
        Me.LedODFLO.Size = New System.Drawing.Size(16, 16)
        'LedODFLO_Alarm
        Me.LedODFLO_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedODFLO_Alarm.Location = New System.Drawing.Point(118, 36)
        Me.LedODFLO_Alarm.Name = "LedODFLO_Alarm"
        Me.LedODFLO_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedODFLO_Permanent
        Me.LedODFLO_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedODFLO_Permanent.Location = New System.Drawing.Point(154, 36)
        Me.LedODFLO_Permanent.Name = "LedODFLO_Permanent"
        Me.LedODFLO_Permanent.Size = New System.Drawing.Size(16, 16)
        'ODFLO_Count
        Me.ODFLO_Count.Location = New System.Drawing.Point(182, 36)
        Me.ODFLO_Count.Name = "ODFLO_Count"
        Me.ODFLO_Count.Size = New System.Drawing.Size(40, 18)
        Me.ODFLO_Count.Text = "0"
        'ODFLOMaxCount
        Me.ODFLOMaxCount.Location = New System.Drawing.Point(224, 36)
        Me.ODFLOMaxCount.Name = "ODFLOMaxCount"
        Me.ODFLOMaxCount.Size = New System.Drawing.Size(50, 18)
        Me.ODFLOMaxCount.Text = ""
        'ODFLO_Count_Timer
        Me.ODFLO_Count_Timer.Location = New System.Drawing.Point(276, 36)
        Me.ODFLO_Count_Timer.Name = "ODFLO_Count_Timer"
        Me.ODFLO_Count_Timer.Size = New System.Drawing.Size(60, 18)
        Me.ODFLO_Count_Timer.Text = ""
        'IDFLOLabel
        Me.IDFLOLabel.Location = New System.Drawing.Point(6, 58)
        Me.IDFLOLabel.Name = "IDFLOLabel"
        Me.IDFLOLabel.Size = New System.Drawing.Size(70, 18)
        Me.IDFLOLabel.Text = "Indoor"
        'LedDisableIDFlow
        Me.LedDisableIDFlow.Location = New System.Drawing.Point(84, 58)
        Me.LedDisableIDFlow.Name = "LedDisableIDFlow"
        Me.LedDisableIDFlow.Size = New System.Drawing.Size(16, 16)
        'LedDisableIDFLO
        Me.LedDisableIDFLO.Location = New System.Drawing.Point(118, 58)
        Me.LedDisableIDFLO.Name = "LedDisableIDFLO"
        Me.LedDisableIDFLO.Size = New System.Drawing.Size(16, 16)
        'LedDisableIDFLOPerm
        Me.LedDisableIDFLOPerm.Location = New System.Drawing.Point(154, 58)
        Me.LedDisableIDFLOPerm.Name = "LedDisableIDFLOPerm"
        Me.LedDisableIDFLOPerm.Size = New System.Drawing.Size(16, 16)
        'LedIDFLO
        Me.LedIDFLO.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.LedIDFLO.Location = New System.Drawing.Point(84, 58)
        Me.LedIDFLO.Name = "LedIDFLO"
        Me.LedIDFLO.Size = New System.Drawing.Size(16, 16)
        'LedIDFLO_Alarm
        Me.LedIDFLO_Alarm.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedIDFLO_Alarm.Location = New System.Drawing.Point(118, 58)
        Me.LedIDFLO_Alarm.Name = "LedIDFLO_Alarm"
        Me.LedIDFLO_Alarm.Size = New System.Drawing.Size(16, 16)
        'LedIDFLO_Permanent
        Me.LedIDFLO_Permanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedIDFLO_Permanent.Location = New System.Drawing.Point(154, 58)
        Me.LedIDFLO_Permanent.Name = "LedIDFLO_Permanent"
        Me.LedIDFLO_Permanent.Size = New System.Drawing.Size(16, 16)
        'IDFLO_Count
        Me.IDFLO_Count.Location = New System.Drawing.Point(182, 58)
        Me.IDFLO_Count.Name = "IDFLO_Count"
        Me.IDFLO_Count.Size = New System.Drawing.Size(40, 18)
        Me.IDFLO_Count.Text = "0"
        'IDFLOMaxCount
        Me.IDFLOMaxCount.Location = New System.Drawing.Point(224, 58)
        Me.IDFLOMaxCount.Name = "IDFLOMaxCount"
        Me.IDFLOMaxCount.Size = New System.Drawing.Size(50, 18)
        Me.IDFLOMaxCount.Text = ""
        'IDFLO_Count_Timer
        Me.IDFLO_Count_Timer.Location = New System.Drawing.Point(276, 58)
        Me.IDFLO_Count_Timer.Name = "IDFLO_Count_Timer"
        Me.IDFLO_Count_Timer.Size = New System.Drawing.Size(60, 18)
        Me.IDFLO_Count_Timer.Text = ""
        'CondensateLabel
        Me.CondensateLabel.Location = New System.Drawing.Point(526, 98)
        Me.CondensateLabel.Name = "CondensateLabel"
        Me.CondensateLabel.Size = New System.Drawing.Size(100, 18)
        Me.CondensateLabel.Text = "Condensate"
        'LedDisableCondensate
        Me.LedDisableCondensate.Location = New System.Drawing.Point(638, 98)
        Me.LedDisableCondensate.Name = "LedDisableCondensate"
        Me.LedDisableCondensate.Size = New System.Drawing.Size(16, 16)
        'LedDisableCondensatePermanent
        Me.LedDisableCondensatePermanent.Location = New System.Drawing.Point(674, 98)
        Me.LedDisableCondensatePermanent.Name = "LedDisableCondensatePermanent"
        Me.LedDisableCondensatePermanent.Size = New System.Drawing.Size(16, 16)
        'LedCondensate
        Me.LedCondensate.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCondensate.Location = New System.Drawing.Point(638, 98)
        Me.LedCondensate.Name = "LedCondensate"
        Me.LedCondensate.Size = New System.Drawing.Size(16, 16)
        'LedCondensatePermanent
        Me.LedCondensatePermanent.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedCondensatePermanent.Location = New System.Drawing.Point(674, 98)
        Me.LedCondensatePermanent.Name = "LedCondensatePermanent"
        Me.LedCondensatePermanent.Size = New System.Drawing.Size(16, 16)
        'MultDefrostLabel
        Me.MultDefrostLabel.Location = New System.Drawing.Point(526, 120)
        Me.MultDefrostLabel.Name = "MultDefrostLabel"
        Me.MultDefrostLabel.Size = New System.Drawing.Size(110, 18)
        Me.MultDefrostLabel.Text = "Multiple Defrost"
        'LedMultDefrost
        Me.LedMultDefrost.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.LedMultDefrost.Location = New System.Drawing.Point(674, 120)
        Me.LedMultDefrost.Name = "LedMultDefrost"
        Me.LedMultDefrost.Size = New System.Drawing.Size(16, 16)
        'AlarmsListTab
        Me.AlarmsListTab.Name = "AlarmsListTab"
        Me.AlarmsListTab.Text = "Alarm List"
        Me.AlarmsListTab.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label33, Me.AlarmsList, Me.ClearButton})
        'Label33
        Me.Label33.Location = New System.Drawing.Point(6, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(200, 18)
        Me.Label33.Text = "Alarm List"
        'AlarmsList
        Me.AlarmsList.Location = New System.Drawing.Point(6, 24)
        Me.AlarmsList.Name = "AlarmsList"
        Me.AlarmsList.Size = New System.Drawing.Size(700, 326)
        'ClearButton
        Me.ClearButton.Location = New System.Drawing.Point(712, 24)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(100, 24)
        Me.ClearButton.Text = "Clear List"
        'LimitsTab
        Me.LimitsTab.Name = "LimitsTab"
        Me.LimitsTab.Text = "Limits"
        Me.LimitsTab.Controls.AddRange(New System.Windows.Forms.Control() {Me.OutdoorGroup, Me.AT_Too_Hot_Group, Me.IndoorGroup, Me.WC_Group})
        'OutdoorGroup
        Me.OutdoorGroup.Location = New System.Drawing.Point(6, 6)
        Me.OutdoorGroup.Name = "OutdoorGroup"
        Me.OutdoorGroup.Size = New System.Drawing.Size(200, 68)
        Me.OutdoorGroup.Text = "Outdoor"
        Me.OutdoorGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.HighOOutDisableLED, Me.LowOOutDisableLED, Me.HighOOutLabel, Me.HighOOutLED, Me.LowOOutLabel,
            Me.LowOOutLED})
        'HighOOutLabel
        Me.HighOOutLabel.Location = New System.Drawing.Point(6, 20)
        Me.HighOOutLabel.Name = "HighOOutLabel"
        Me.HighOOutLabel.Size = New System.Drawing.Size(160, 18)
        Me.HighOOutLabel.Text = "Outdoor Out Too Hot"
        'HighOOutDisableLED
        Me.HighOOutDisableLED.Location = New System.Drawing.Point(170, 20)
        Me.HighOOutDisableLED.Name = "HighOOutDisableLED"
        Me.HighOOutDisableLED.Size = New System.Drawing.Size(16, 16)
        'HighOOutLED
        Me.HighOOutLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.HighOOutLED.Location = New System.Drawing.Point(170, 20)
        Me.HighOOutLED.Name = "HighOOutLED"
        Me.HighOOutLED.Size = New System.Drawing.Size(16, 16)
        'LowOOutLabel
        Me.LowOOutLabel.Location = New System.Drawing.Point(6, 42)
        Me.LowOOutLabel.Name = "LowOOutLabel"
        Me.LowOOutLabel.Size = New System.Drawing.Size(160, 18)
        Me.LowOOutLabel.Text = "Outdoor Out Too Cold"
        'LowOOutDisableLED
        Me.LowOOutDisableLED.Location = New System.Drawing.Point(170, 42)
        Me.LowOOutDisableLED.Name = "LowOOutDisableLED"
        Me.LowOOutDisableLED.Size = New System.Drawing.Size(16, 16)
        'LowOOutLED
        Me.LowOOutLED.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LowOOutLED.Location = New System.Drawing.Point(170, 42)
        Me.LowOOutLED.Name = "LowOOutLED"
        Me.LowOOutLED.Size = New System.Drawing.Size(16, 16)
        'AT_Too_Hot_Group
        Me.AT_Too_Hot_Group.Location = New System.Drawing.Point(6, 78)
        Me.AT_Too_Hot_Group.Name = "AT_Too_Hot_Group"
        Me.AT_Too_Hot_Group.Size = New System.Drawing.Size(200, 68)
        Me.AT_Too_Hot_Group.Text = "Cooling Mode"
        Me.AT_Too_Hot_Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label40, Me.Stage1_Off_Too_Hot_LED, Me.Label38, Me.Stage2_Off_Too_Hot_LED})
        'Label40
        Me.Label40.Location = New System.Drawing.Point(6, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 18)
        Me.Label40.Text = "Stage 1 Off Too Hot"
        'Stage1_Off_Too_Hot_LED
        Me.Stage1_Off_Too_Hot_LED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.Stage1_Off_Too_Hot_LED.Location = New System.Drawing.Point(170, 20)
        Me.Stage1_Off_Too_Hot_LED.Name = "Stage1_Off_Too_Hot_LED"
        Me.Stage1_Off_Too_Hot_LED.Size = New System.Drawing.Size(16, 16)
        'Label38
        Me.Label38.Location = New System.Drawing.Point(6, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 18)
        Me.Label38.Text = "Stage 2 Off Too Hot"
        'Stage2_Off_Too_Hot_LED
        Me.Stage2_Off_Too_Hot_LED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.Stage2_Off_Too_Hot_LED.Location = New System.Drawing.Point(170, 42)
        Me.Stage2_Off_Too_Hot_LED.Name = "Stage2_Off_Too_Hot_LED"
        Me.Stage2_Off_Too_Hot_LED.Size = New System.Drawing.Size(16, 16)
        'IndoorGroup
        Me.IndoorGroup.Location = New System.Drawing.Point(212, 6)
        Me.IndoorGroup.Name = "IndoorGroup"
        Me.IndoorGroup.Size = New System.Drawing.Size(200, 68)
        Me.IndoorGroup.Text = "Indoor"
        Me.IndoorGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.LowIOutDisableLED, Me.HighIOutLabel, Me.HighIOutLED, Me.LowIOutLabel, Me.LowIOutLED})
        'HighIOutLabel
        Me.HighIOutLabel.Location = New System.Drawing.Point(6, 20)
        Me.HighIOutLabel.Name = "HighIOutLabel"
        Me.HighIOutLabel.Size = New System.Drawing.Size(160, 18)
        Me.HighIOutLabel.Text = "Indoor Out Too Hot"
        'HighIOutLED
        Me.HighIOutLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.HighIOutLED.Location = New System.Drawing.Point(170, 20)
        Me.HighIOutLED.Name = "HighIOutLED"
        Me.HighIOutLED.Size = New System.Drawing.Size(16, 16)
        'LowIOutLabel
        Me.LowIOutLabel.Location = New System.Drawing.Point(6, 42)
        Me.LowIOutLabel.Name = "LowIOutLabel"
        Me.LowIOutLabel.Size = New System.Drawing.Size(160, 18)
        Me.LowIOutLabel.Text = "Indoor Out Too Cold"
        'LowIOutDisableLED
        Me.LowIOutDisableLED.Location = New System.Drawing.Point(170, 42)
        Me.LowIOutDisableLED.Name = "LowIOutDisableLED"
        Me.LowIOutDisableLED.Size = New System.Drawing.Size(16, 16)
        'LowIOutLED
        Me.LowIOutLED.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.LowIOutLED.Location = New System.Drawing.Point(170, 42)
        Me.LowIOutLED.Name = "LowIOutLED"
        Me.LowIOutLED.Size = New System.Drawing.Size(16, 16)
        'WC_Group
        Me.WC_Group.Location = New System.Drawing.Point(418, 6)
        Me.WC_Group.Name = "WC_Group"
        Me.WC_Group.Size = New System.Drawing.Size(200, 68)
        Me.WC_Group.Text = "WC"
        Me.WC_Group.Visible = False
        Me.WC_Group.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label41, Me.S1offS2AlarmLED, Me.Label39, Me.S2offS1AlarmLED})
        'Label41
        Me.Label41.Location = New System.Drawing.Point(6, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 18)
        Me.Label41.Text = "Stage 1 Off, Stage 2 Alarm"
        'S1offS2AlarmLED
        Me.S1offS2AlarmLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.S1offS2AlarmLED.Location = New System.Drawing.Point(170, 20)
        Me.S1offS2AlarmLED.Name = "S1offS2AlarmLED"
        Me.S1offS2AlarmLED.Size = New System.Drawing.Size(16, 16)
        'Label39
        Me.Label39.Location = New System.Drawing.Point(6, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 18)
        Me.Label39.Text = "Stage 2 Off, Stage 1 Alarm"
        'S2offS1AlarmLED
        Me.S2offS1AlarmLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.S2offS1AlarmLED.Location = New System.Drawing.Point(170, 42)
        Me.S2offS1AlarmLED.Name = "S2offS1AlarmLED"
        Me.S2offS1AlarmLED.Size = New System.Drawing.Size(16, 16)
        'BoardFaultsTab
        Me.BoardFaultsTab.Name = "BoardFaultsTab"
        Me.BoardFaultsTab.Text = "Board Faults"
        Me.BoardFaultsTab.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControlBoardGroup, Me.ModbusGroup, Me.TSFaultsGroup, Me.PressureFaultsGroup, Me.EEVBoardGroup})
        'ControlBoardGroup
        Me.ControlBoardGroup.Location = New System.Drawing.Point(6, 6)
        Me.ControlBoardGroup.Name = "ControlBoardGroup"
        Me.ControlBoardGroup.Size = New System.Drawing.Size(200, 222)
        Me.ControlBoardGroup.Text = "Control Board"
        Me.ControlBoardGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label32, Me.RTC_FaultLED, Me.Label1, Me.DI_FaultLED, Me.Label3,
            Me.DO_FaultLED, Me.Label9, Me.PWM_FaultLED, Me.Label12, Me.CBAtoD_FaultLED,
            Me.Label16, Me.Keyboard_FaultLED, Me.Label17, Me.LCD_FaultLED, Me.FlashLabel,
            Me.Flash_FaultLED, Me.Label37, Me.BACnet_FaultLED, Me.BACnetFaultTimer})
        'Label32
        Me.Label32.Location = New System.Drawing.Point(6, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 18)
        Me.Label32.Text = "Real Time Clock"
        'RTC_FaultLED
        Me.RTC_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.RTC_FaultLED.Location = New System.Drawing.Point(170, 20)
        Me.RTC_FaultLED.Name = "RTC_FaultLED"
        Me.RTC_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label1
        Me.Label1.Location = New System.Drawing.Point(6, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 18)
        Me.Label1.Text = "Digital Inputs"
        'DI_FaultLED
        Me.DI_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.DI_FaultLED.Location = New System.Drawing.Point(170, 42)
        Me.DI_FaultLED.Name = "DI_FaultLED"
        Me.DI_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label3
        Me.Label3.Location = New System.Drawing.Point(6, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 18)
        Me.Label3.Text = "Digital Outputs"
        'DO_FaultLED
        Me.DO_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.DO_FaultLED.Location = New System.Drawing.Point(170, 64)
        Me.DO_FaultLED.Name = "DO_FaultLED"
        Me.DO_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label9
        Me.Label9.Location = New System.Drawing.Point(6, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 18)
        Me.Label9.Text = "PWM Outputs"
        'PWM_FaultLED
        Me.PWM_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.PWM_FaultLED.Location = New System.Drawing.Point(170, 86)
        Me.PWM_FaultLED.Name = "PWM_FaultLED"
        Me.PWM_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label12
        Me.Label12.Location = New System.Drawing.Point(6, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 18)
        Me.Label12.Text = "A to D"
        'CBAtoD_FaultLED
        Me.CBAtoD_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.CBAtoD_FaultLED.Location = New System.Drawing.Point(170, 108)
        Me.CBAtoD_FaultLED.Name = "CBAtoD_FaultLED"
        Me.CBAtoD_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label16
        Me.Label16.Location = New System.Drawing.Point(6, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 18)
        Me.Label16.Text = "Keyboard"
        'Keyboard_FaultLED
        Me.Keyboard_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.Keyboard_FaultLED.Location = New System.Drawing.Point(170, 130)
        Me.Keyboard_FaultLED.Name = "Keyboard_FaultLED"
        Me.Keyboard_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label17
        Me.Label17.Location = New System.Drawing.Point(6, 152)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 18)
        Me.Label17.Text = "LCD"
        'LCD_FaultLED
        Me.LCD_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.LCD_FaultLED.Location = New System.Drawing.Point(170, 152)
        Me.LCD_FaultLED.Name = "LCD_FaultLED"
        Me.LCD_FaultLED.Size = New System.Drawing.Size(16, 16)
        'FlashLabel
        Me.FlashLabel.Location = New System.Drawing.Point(6, 174)
        Me.FlashLabel.Name = "FlashLabel"
        Me.FlashLabel.Size = New System.Drawing.Size(160, 18)
        Me.FlashLabel.Text = "Flash"
        'Flash_FaultLED
        Me.Flash_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.Flash_FaultLED.Location = New System.Drawing.Point(170, 174)
        Me.Flash_FaultLED.Name = "Flash_FaultLED"
        Me.Flash_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label37
        Me.Label37.Location = New System.Drawing.Point(6, 196)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 18)
        Me.Label37.Text = "BACnet"
        'BACnet_FaultLED
        Me.BACnet_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.BACnet_FaultLED.Location = New System.Drawing.Point(170, 196)
        Me.BACnet_FaultLED.Name = "BACnet_FaultLED"
        Me.BACnet_FaultLED.Size = New System.Drawing.Size(16, 16)
        'BACnetFaultTimer
        Me.BACnetFaultTimer.Location = New System.Drawing.Point(90, 196)
        Me.BACnetFaultTimer.Name = "BACnetFaultTimer"
        Me.BACnetFaultTimer.Size = New System.Drawing.Size(70, 18)
        Me.BACnetFaultTimer.Text = ""
        'ModbusGroup
        Me.ModbusGroup.Location = New System.Drawing.Point(6, 240)
        Me.ModbusGroup.Name = "ModbusGroup"
        Me.ModbusGroup.Size = New System.Drawing.Size(182, 42)
        Me.ModbusGroup.Text = "Modbus"
        Me.ModbusGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.ModbusCommsLabel, Me.MODBUS_FaultLED, Me.BAPISTATLabel, Me.BAPISTAT_FaultLED, Me.LocalEEVBoardLabel,
            Me.LocalEEVBoard_FaultLED, Me.RemoteEEVBoardLabel, Me.RemoteEEVBoard_FaultLED})
        'ModbusCommsLabel
        Me.ModbusCommsLabel.Location = New System.Drawing.Point(6, 20)
        Me.ModbusCommsLabel.Name = "ModbusCommsLabel"
        Me.ModbusCommsLabel.Size = New System.Drawing.Size(160, 18)
        Me.ModbusCommsLabel.Text = "Modbus Comms"
        'MODBUS_FaultLED
        Me.MODBUS_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.MODBUS_FaultLED.Location = New System.Drawing.Point(160, 20)
        Me.MODBUS_FaultLED.Name = "MODBUS_FaultLED"
        Me.MODBUS_FaultLED.Size = New System.Drawing.Size(16, 16)
        'BAPISTATLabel
        Me.BAPISTATLabel.Location = New System.Drawing.Point(6, 42)
        Me.BAPISTATLabel.Name = "BAPISTATLabel"
        Me.BAPISTATLabel.Size = New System.Drawing.Size(160, 18)
        Me.BAPISTATLabel.Text = "BAPISTAT"
        'BAPISTAT_FaultLED
        Me.BAPISTAT_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.BAPISTAT_FaultLED.Location = New System.Drawing.Point(160, 42)
        Me.BAPISTAT_FaultLED.Name = "BAPISTAT_FaultLED"
        Me.BAPISTAT_FaultLED.Size = New System.Drawing.Size(16, 16)
        'LocalEEVBoardLabel
        Me.LocalEEVBoardLabel.Location = New System.Drawing.Point(6, 64)
        Me.LocalEEVBoardLabel.Name = "LocalEEVBoardLabel"
        Me.LocalEEVBoardLabel.Size = New System.Drawing.Size(160, 18)
        Me.LocalEEVBoardLabel.Text = "Local EEV Board"
        'LocalEEVBoard_FaultLED
        Me.LocalEEVBoard_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.LocalEEVBoard_FaultLED.Location = New System.Drawing.Point(160, 64)
        Me.LocalEEVBoard_FaultLED.Name = "LocalEEVBoard_FaultLED"
        Me.LocalEEVBoard_FaultLED.Size = New System.Drawing.Size(16, 16)
        'RemoteEEVBoardLabel
        Me.RemoteEEVBoardLabel.Location = New System.Drawing.Point(6, 86)
        Me.RemoteEEVBoardLabel.Name = "RemoteEEVBoardLabel"
        Me.RemoteEEVBoardLabel.Size = New System.Drawing.Size(160, 18)
        Me.RemoteEEVBoardLabel.Text = "Remote EEV Board"
        'RemoteEEVBoard_FaultLED
        Me.RemoteEEVBoard_FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.RemoteEEVBoard_FaultLED.Location = New System.Drawing.Point(160, 86)
        Me.RemoteEEVBoard_FaultLED.Name = "RemoteEEVBoard_FaultLED"
        Me.RemoteEEVBoard_FaultLED.Size = New System.Drawing.Size(16, 16)
        'TSFaultsGroup
        Me.TSFaultsGroup.Location = New System.Drawing.Point(212, 6)
        Me.TSFaultsGroup.Name = "TSFaultsGroup"
        Me.TSFaultsGroup.Size = New System.Drawing.Size(200, 244)
        Me.TSFaultsGroup.Text = "Temperature Sensors"
        Me.TSFaultsGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.TS1FaultLabel, Me.TS1FaultLED, Me.TS2FaultLabel, Me.TS2FaultLED, Me.HTSFaultLabel,
            Me.HTSFaultLED, Me.CTSFaultLabel, Me.CTSFaultLED, Me.I_INFaultLabel, Me.I_INFaultLED,
            Me.I_OUTFaultLabel, Me.I_OUTFaultLED, Me.O_INFaultLabel, Me.O_INFaultLED, Me.O_OUTFaultLabel,
            Me.O_OUTFaultLED, Me.HotTankFaultLabel, Me.HotTankFaultLED, Me.ColdTankFaultLabel, Me.ColdTankFaultLED})
        'TS1FaultLabel
        Me.TS1FaultLabel.Location = New System.Drawing.Point(6, 20)
        Me.TS1FaultLabel.Name = "TS1FaultLabel"
        Me.TS1FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.TS1FaultLabel.Text = "TS1"
        'TS1FaultLED
        Me.TS1FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.TS1FaultLED.Location = New System.Drawing.Point(170, 20)
        Me.TS1FaultLED.Name = "TS1FaultLED"
        Me.TS1FaultLED.Size = New System.Drawing.Size(16, 16)
        'TS2FaultLabel
        Me.TS2FaultLabel.Location = New System.Drawing.Point(6, 42)
        Me.TS2FaultLabel.Name = "TS2FaultLabel"
        Me.TS2FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.TS2FaultLabel.Text = "TS2"
        'TS2FaultLED
        Me.TS2FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.TS2FaultLED.Location = New System.Drawing.Point(170, 42)
        Me.TS2FaultLED.Name = "TS2FaultLED"
        Me.TS2FaultLED.Size = New System.Drawing.Size(16, 16)
        'HTSFaultLabel
        Me.HTSFaultLabel.Location = New System.Drawing.Point(6, 64)
        Me.HTSFaultLabel.Name = "HTSFaultLabel"
        Me.HTSFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.HTSFaultLabel.Text = "HTS"
        'HTSFaultLED
        Me.HTSFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.HTSFaultLED.Location = New System.Drawing.Point(170, 64)
        Me.HTSFaultLED.Name = "HTSFaultLED"
        Me.HTSFaultLED.Size = New System.Drawing.Size(16, 16)
        'CTSFaultLabel
        Me.CTSFaultLabel.Location = New System.Drawing.Point(6, 86)
        Me.CTSFaultLabel.Name = "CTSFaultLabel"
        Me.CTSFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.CTSFaultLabel.Text = "CTS"
        'CTSFaultLED
        Me.CTSFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.CTSFaultLED.Location = New System.Drawing.Point(170, 86)
        Me.CTSFaultLED.Name = "CTSFaultLED"
        Me.CTSFaultLED.Size = New System.Drawing.Size(16, 16)
        'I_INFaultLabel
        Me.I_INFaultLabel.Location = New System.Drawing.Point(6, 108)
        Me.I_INFaultLabel.Name = "I_INFaultLabel"
        Me.I_INFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.I_INFaultLabel.Text = "Indoor In"
        'I_INFaultLED
        Me.I_INFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.I_INFaultLED.Location = New System.Drawing.Point(170, 108)
        Me.I_INFaultLED.Name = "I_INFaultLED"
        Me.I_INFaultLED.Size = New System.Drawing.Size(16, 16)
        'I_OUTFaultLabel
        Me.I_OUTFaultLabel.Location = New System.Drawing.Point(6, 130)
        Me.I_OUTFaultLabel.Name = "I_OUTFaultLabel"
        Me.I_OUTFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.I_OUTFaultLabel.Text = "Indoor Out"
        'I_OUTFaultLED
        Me.I_OUTFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.I_OUTFaultLED.Location = New System.Drawing.Point(170, 130)
        Me.I_OUTFaultLED.Name = "I_OUTFaultLED"
        Me.I_OUTFaultLED.Size = New System.Drawing.Size(16, 16)
        'O_INFaultLabel
        Me.O_INFaultLabel.Location = New System.Drawing.Point(6, 152)
        Me.O_INFaultLabel.Name = "O_INFaultLabel"
        Me.O_INFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.O_INFaultLabel.Text = "Outdoor In"
        'O_INFaultLED
        Me.O_INFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.O_INFaultLED.Location = New System.Drawing.Point(170, 152)
        Me.O_INFaultLED.Name = "O_INFaultLED"
        Me.O_INFaultLED.Size = New System.Drawing.Size(16, 16)
        'O_OUTFaultLabel
        Me.O_OUTFaultLabel.Location = New System.Drawing.Point(6, 174)
        Me.O_OUTFaultLabel.Name = "O_OUTFaultLabel"
        Me.O_OUTFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.O_OUTFaultLabel.Text = "Outdoor Out"
        'O_OUTFaultLED
        Me.O_OUTFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.O_OUTFaultLED.Location = New System.Drawing.Point(170, 174)
        Me.O_OUTFaultLED.Name = "O_OUTFaultLED"
        Me.O_OUTFaultLED.Size = New System.Drawing.Size(16, 16)
        'HotTankFaultLabel
        Me.HotTankFaultLabel.Location = New System.Drawing.Point(6, 196)
        Me.HotTankFaultLabel.Name = "HotTankFaultLabel"
        Me.HotTankFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.HotTankFaultLabel.Text = "Hot Tank(AI5)"
        'HotTankFaultLED
        Me.HotTankFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.HotTankFaultLED.Location = New System.Drawing.Point(170, 196)
        Me.HotTankFaultLED.Name = "HotTankFaultLED"
        Me.HotTankFaultLED.Size = New System.Drawing.Size(16, 16)
        'ColdTankFaultLabel
        Me.ColdTankFaultLabel.Location = New System.Drawing.Point(6, 218)
        Me.ColdTankFaultLabel.Name = "ColdTankFaultLabel"
        Me.ColdTankFaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.ColdTankFaultLabel.Text = "Cold Tank"
        'ColdTankFaultLED
        Me.ColdTankFaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.ColdTankFaultLED.Location = New System.Drawing.Point(170, 218)
        Me.ColdTankFaultLED.Name = "ColdTankFaultLED"
        Me.ColdTankFaultLED.Size = New System.Drawing.Size(16, 16)
        'PressureFaultsGroup
        Me.PressureFaultsGroup.Location = New System.Drawing.Point(418, 6)
        Me.PressureFaultsGroup.Name = "PressureFaultsGroup"
        Me.PressureFaultsGroup.Size = New System.Drawing.Size(200, 112)
        Me.PressureFaultsGroup.Text = "Pressure Sensors"
        Me.PressureFaultsGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.LPS1FaultLabel, Me.LPS1FaultLED, Me.HPS1FaultLabel, Me.HPS1FaultLED, Me.LPS2FaultLabel,
            Me.LPS2FaultLED, Me.HPS2FaultLabel, Me.HPS2FaultLED})
        'LPS1FaultLabel
        Me.LPS1FaultLabel.Location = New System.Drawing.Point(6, 20)
        Me.LPS1FaultLabel.Name = "LPS1FaultLabel"
        Me.LPS1FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.LPS1FaultLabel.Text = "LPS1"
        'LPS1FaultLED
        Me.LPS1FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.LPS1FaultLED.Location = New System.Drawing.Point(170, 20)
        Me.LPS1FaultLED.Name = "LPS1FaultLED"
        Me.LPS1FaultLED.Size = New System.Drawing.Size(16, 16)
        'HPS1FaultLabel
        Me.HPS1FaultLabel.Location = New System.Drawing.Point(6, 42)
        Me.HPS1FaultLabel.Name = "HPS1FaultLabel"
        Me.HPS1FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.HPS1FaultLabel.Text = "HPS1"
        'HPS1FaultLED
        Me.HPS1FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.HPS1FaultLED.Location = New System.Drawing.Point(170, 42)
        Me.HPS1FaultLED.Name = "HPS1FaultLED"
        Me.HPS1FaultLED.Size = New System.Drawing.Size(16, 16)
        'LPS2FaultLabel
        Me.LPS2FaultLabel.Location = New System.Drawing.Point(6, 64)
        Me.LPS2FaultLabel.Name = "LPS2FaultLabel"
        Me.LPS2FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.LPS2FaultLabel.Text = "LPS2"
        'LPS2FaultLED
        Me.LPS2FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.LPS2FaultLED.Location = New System.Drawing.Point(170, 64)
        Me.LPS2FaultLED.Name = "LPS2FaultLED"
        Me.LPS2FaultLED.Size = New System.Drawing.Size(16, 16)
        'HPS2FaultLabel
        Me.HPS2FaultLabel.Location = New System.Drawing.Point(6, 86)
        Me.HPS2FaultLabel.Name = "HPS2FaultLabel"
        Me.HPS2FaultLabel.Size = New System.Drawing.Size(160, 18)
        Me.HPS2FaultLabel.Text = "HPS2"
        'HPS2FaultLED
        Me.HPS2FaultLED.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.HPS2FaultLED.Location = New System.Drawing.Point(170, 86)
        Me.HPS2FaultLED.Name = "HPS2FaultLED"
        Me.HPS2FaultLED.Size = New System.Drawing.Size(16, 16)
        'EEVBoardGroup
        Me.EEVBoardGroup.Location = New System.Drawing.Point(418, 124)
        Me.EEVBoardGroup.Name = "EEVBoardGroup"
        Me.EEVBoardGroup.Size = New System.Drawing.Size(200, 68)
        Me.EEVBoardGroup.Text = "EEV Board"
        Me.EEVBoardGroup.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label, Me.EEVBoard_FaultLED, Me.Label31, Me.EEVAtoD_FaultLED})
        'Label
        Me.Label.Location = New System.Drawing.Point(6, 20)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(160, 18)
        Me.Label.Text = "EEV Board"
        'EEVBoard_FaultLED
        Me.EEVBoard_FaultLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.EEVBoard_FaultLED.Location = New System.Drawing.Point(170, 20)
        Me.EEVBoard_FaultLED.Name = "EEVBoard_FaultLED"
        Me.EEVBoard_FaultLED.Size = New System.Drawing.Size(16, 16)
        'Label31
        Me.Label31.Location = New System.Drawing.Point(6, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 18)
        Me.Label31.Text = "EEV A to D"
        'EEVAtoD_FaultLED
        Me.EEVAtoD_FaultLED.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.EEVAtoD_FaultLED.Location = New System.Drawing.Point(170, 42)
        Me.EEVAtoD_FaultLED.Name = "EEVAtoD_FaultLED"
        Me.EEVAtoD_FaultLED.Size = New System.Drawing.Size(16, 16)
        'AmberOff24
        Me.AmberOff24.Name = "AmberOff24"
        Me.AmberOff24.Visible = False
        'AmberOn24
        Me.AmberOn24.Name = "AmberOn24"
        Me.AmberOn24.Visible = False
        'BlueOff16
        Me.BlueOff16.Image = Global.ALLETO.My.Resources.Resources.blue_16
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Visible = False
        'BlueOff24
        Me.BlueOff24.Image = Global.ALLETO.My.Resources.Resources.blue_24
        Me.BlueOff24.Name = "BlueOff24"
        Me.BlueOff24.Visible = False
        'BlueOn16
        Me.BlueOn16.Image = Global.ALLETO.My.Resources.Resources.blue_16_on
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Visible = False
        'BlueOn24
        Me.BlueOn24.Image = Global.ALLETO.My.Resources.Resources.blue_24_on
        Me.BlueOn24.Name = "BlueOn24"
        Me.BlueOn24.Visible = False
        'GrnOff16
        Me.GrnOff16.Image = Global.ALLETO.My.Resources.Resources.green_16
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Visible = False
        'GrnOff24
        Me.GrnOff24.Image = Global.ALLETO.My.Resources.Resources.green_24
        Me.GrnOff24.Name = "GrnOff24"
        Me.GrnOff24.Visible = False
        'GrnOn16
        Me.GrnOn16.Image = Global.ALLETO.My.Resources.Resources.green_16_on
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Visible = False
        'GrnOn24
        Me.GrnOn24.Image = Global.ALLETO.My.Resources.Resources.green_24_on
        Me.GrnOn24.Name = "GrnOn24"
        Me.GrnOn24.Visible = False
        'RedOff16
        Me.RedOff16.Image = Global.ALLETO.My.Resources.Resources.red_16
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Visible = False
        'RedOff24
        Me.RedOff24.Image = Global.ALLETO.My.Resources.Resources.red_24
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Visible = False
        'RedOn16
        Me.RedOn16.Image = Global.ALLETO.My.Resources.Resources.red_16_on
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Visible = False
        'RedOn24
        Me.RedOn24.Image = Global.ALLETO.My.Resources.Resources.red_24_on
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Visible = False
        'WhiteOff16
        Me.WhiteOff16.Name = "WhiteOff16"
        Me.WhiteOff16.Visible = False
        'WhiteOn16
        Me.WhiteOn16.Name = "WhiteOn16"
        Me.WhiteOn16.Visible = False
        'YelOff24
        Me.YelOff24.Image = Global.ALLETO.My.Resources.Resources.yellow_24
        Me.YelOff24.Name = "YelOff24"
        Me.YelOff24.Visible = False
        'YelOn16
        Me.YelOn16.Image = Global.ALLETO.My.Resources.Resources.yellow_16_on
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Visible = False
        'YelOn24
        Me.YelOn24.Image = Global.ALLETO.My.Resources.Resources.yellow_24_on
        Me.YelOn24.Name = "YelOn24"
        Me.YelOn24.Visible = False
        'frmAlarms
        Me.ClientSize = New System.Drawing.Size(884, 416)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.AlarmsTabControl, Me.AmberOff24, Me.AmberOn24, Me.BlueOff16, Me.BlueOff24,
            Me.BlueOn16, Me.BlueOn24, Me.GrnOff16, Me.GrnOff24, Me.GrnOn16,
            Me.GrnOn24, Me.RedOff16, Me.RedOff24, Me.RedOn16, Me.RedOn24,
            Me.WhiteOff16, Me.WhiteOn16, Me.YelOff24, Me.YelOn16, Me.YelOn24})
        Me.Name = "frmAlarms"
        Me.Text = "Alarms, Limits and Faults"
        Me.AlarmsTabControl.ResumeLayout(False)
        Me.AlarmsTab.ResumeLayout(False)
        Me.AlarmsListTab.ResumeLayout(False)
        Me.LimitsTab.ResumeLayout(False)
        Me.BoardFaultsTab.ResumeLayout(False)
        Me.Stage1Group.ResumeLayout(False)
        Me.Stage2Group.ResumeLayout(False)
        Me.FlowAlarmsGroup.ResumeLayout(False)
        Me.OutdoorGroup.ResumeLayout(False)
        Me.AT_Too_Hot_Group.ResumeLayout(False)
        Me.IndoorGroup.ResumeLayout(False)
        Me.WC_Group.ResumeLayout(False)
        Me.ControlBoardGroup.ResumeLayout(False)
        Me.ModbusGroup.ResumeLayout(False)
        Me.TSFaultsGroup.ResumeLayout(False)
        Me.PressureFaultsGroup.ResumeLayout(False)
        Me.EEVBoardGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
