Partial Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJALNODEXMain))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.BACnetInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BoardDateAndTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ConnectionStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ObjectsStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TimerStateLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.rxstatelabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DelaysMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObjectsRead = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Polling = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumberOfObjects = New System.Windows.Forms.Label()
        Me.OnLineLabel = New System.Windows.Forms.Label()
        Me.PollingLabel = New System.Windows.Forms.Label()
        Me.UnitsButton = New System.Windows.Forms.CheckBox()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.GraphRefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CloseSerialPortTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GraphRefreshRate = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.UpdateParametersButton = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GraphClearButton = New System.Windows.Forms.Button()
        Me.DatalogRate = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AirControlGroup = New System.Windows.Forms.GroupBox()
        Me.LedDisableAir = New System.Windows.Forms.PictureBox()
        Me.LedControlSourceAir = New System.Windows.Forms.PictureBox()
        Me.ControlSourceAirLabel = New System.Windows.Forms.Label()
        Me.ButtonToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommercialWOperationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoolRoomControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlarmsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefrostHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StageStatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetStage2DelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetAuxiliaryDelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndoorFanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Water_LinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.InputsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnalogInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWMChannelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlSignalsGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationModeGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputSignalsGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputSignalsGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.EEVGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VaporLineTemperatureGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DXEEVGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefrigerationPresTemp1GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefrigerationPresTemp2GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndoorFanGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutdoorFanGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutdoorTemperatureGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.WaterLinesGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoolRoomTemperatureHumidityGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DischargeVsHotTankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTSCTSGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnalogInputsGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI0GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI1GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI2GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI3GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI4GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AI5GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWMChannelsGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWMINGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWM1GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWM2GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWM3GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWM4GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputPowerGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BACnetTimeoutGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetDateAndTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stage1ServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stage2ServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManualOverrideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EEVTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataloggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatalogPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.EraseAllDatalogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.FactoryDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelfTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MODBUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenericMODBUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WattnodePowerMeterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EEV_PID_ParamtetersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ObjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JumpersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemTimersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.Stage1EnableDisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Stage2EnableDisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.HydControlGroup = New System.Windows.Forms.GroupBox()
        Me.ControlSourceHydLabel = New System.Windows.Forms.Label()
        Me.LedDisableHyd = New System.Windows.Forms.PictureBox()
        Me.LedControlSourcehyd = New System.Windows.Forms.PictureBox()
        Me.JALNODEXMainAlarmsList = New System.Windows.Forms.ListBox()
        Me.HaltedLabel = New System.Windows.Forms.Label()
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CommsTimeoutLabel = New System.Windows.Forms.Label()
        Me.MenusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ManualOverrideButtonTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DebugLabel = New System.Windows.Forms.Label()
        Me.ParametersFailure = New System.Windows.Forms.Label()
        Me.SNLabel = New System.Windows.Forms.Label()
        Me.SerNumLabel = New System.Windows.Forms.Label()
        Me.PortStatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PurpleOn16 = New System.Windows.Forms.PictureBox()
        Me.ParametersLED = New System.Windows.Forms.PictureBox()
        Me.RedOn24 = New System.Windows.Forms.PictureBox()
        Me.RedOff24 = New System.Windows.Forms.PictureBox()
        Me.WhiteOn16 = New System.Windows.Forms.PictureBox()
        Me.LedOnline = New System.Windows.Forms.PictureBox()
        Me.ManualOverrideButton = New System.Windows.Forms.CheckBox()
        Me.YelOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOn16 = New System.Windows.Forms.PictureBox()
        Me.WhiteOff16 = New System.Windows.Forms.PictureBox()
        Me.PollingLed = New System.Windows.Forms.PictureBox()
        Me.GrnOff16 = New System.Windows.Forms.PictureBox()
        Me.GrnOn16 = New System.Windows.Forms.PictureBox()
        Me.RedOff16 = New System.Windows.Forms.PictureBox()
        Me.RedOn16 = New System.Windows.Forms.PictureBox()
        Me.BlueOff16 = New System.Windows.Forms.PictureBox()
        Me.RTDResistanceCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip.SuspendLayout()
        Me.AirControlGroup.SuspendLayout()
        CType(Me.LedDisableAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedControlSourceAir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonToolStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.HydControlGroup.SuspendLayout()
        CType(Me.LedDisableHyd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedControlSourcehyd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurpleOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametersLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedOnline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PollingLed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BACnetInfo, Me.BoardDateAndTime, Me.ConnectionStatus, Me.ObjectsStatus, Me.TimerStateLabel, Me.rxstatelabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 740)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1417, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'BACnetInfo
        '
        Me.BACnetInfo.ForeColor = System.Drawing.Color.Blue
        Me.BACnetInfo.Name = "BACnetInfo"
        Me.BACnetInfo.Size = New System.Drawing.Size(71, 17)
        Me.BACnetInfo.Text = "BACnet Info"
        Me.BACnetInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoardDateAndTime
        '
        Me.BoardDateAndTime.ForeColor = System.Drawing.Color.Green
        Me.BoardDateAndTime.Name = "BoardDateAndTime"
        Me.BoardDateAndTime.Size = New System.Drawing.Size(118, 17)
        Me.BoardDateAndTime.Text = "GEN2 Date and Time:"
        Me.BoardDateAndTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConnectionStatus
        '
        Me.ConnectionStatus.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.ConnectionStatus.Name = "ConnectionStatus"
        Me.ConnectionStatus.Size = New System.Drawing.Size(39, 17)
        Me.ConnectionStatus.Text = "Status"
        Me.ConnectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ObjectsStatus
        '
        Me.ObjectsStatus.Name = "ObjectsStatus"
        Me.ObjectsStatus.Size = New System.Drawing.Size(79, 17)
        Me.ObjectsStatus.Text = "ObjectsStatus"
        '
        'TimerStateLabel
        '
        Me.TimerStateLabel.Name = "TimerStateLabel"
        Me.TimerStateLabel.Size = New System.Drawing.Size(24, 17)
        Me.TimerStateLabel.Text = "Tx: "
        Me.TimerStateLabel.Visible = False
        '
        'rxstatelabel
        '
        Me.rxstatelabel.Name = "rxstatelabel"
        Me.rxstatelabel.Size = New System.Drawing.Size(26, 17)
        Me.rxstatelabel.Text = "Rx: "
        Me.rxstatelabel.Visible = False
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadBufferSize = 40960
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'DelaysMenu
        '
        Me.DelaysMenu.Name = "DelaysMenu"
        Me.DelaysMenu.Size = New System.Drawing.Size(183, 22)
        Me.DelaysMenu.Text = "Delays"
        '
        'ObjectsRead
        '
        Me.ObjectsRead.BackColor = System.Drawing.SystemColors.Control
        Me.ObjectsRead.ForeColor = System.Drawing.Color.Black
        Me.ObjectsRead.Location = New System.Drawing.Point(141, 38)
        Me.ObjectsRead.Name = "ObjectsRead"
        Me.ObjectsRead.Size = New System.Drawing.Size(13, 14)
        Me.ObjectsRead.TabIndex = 20
        Me.ObjectsRead.Text = "0"
        Me.ObjectsRead.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(153, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "of"
        Me.Label2.Visible = False
        '
        'Polling
        '
        Me.Polling.AutoSize = True
        Me.Polling.Location = New System.Drawing.Point(716, 31)
        Me.Polling.Name = "Polling"
        Me.Polling.Size = New System.Drawing.Size(15, 14)
        Me.Polling.TabIndex = 25
        Me.Polling.UseVisualStyleBackColor = True
        Me.Polling.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(102, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Read"
        Me.Label3.Visible = False
        '
        'NumberOfObjects
        '
        Me.NumberOfObjects.BackColor = System.Drawing.SystemColors.Control
        Me.NumberOfObjects.ForeColor = System.Drawing.Color.Black
        Me.NumberOfObjects.Location = New System.Drawing.Point(175, 39)
        Me.NumberOfObjects.Name = "NumberOfObjects"
        Me.NumberOfObjects.Size = New System.Drawing.Size(12, 13)
        Me.NumberOfObjects.TabIndex = 39
        Me.NumberOfObjects.Text = "0"
        Me.NumberOfObjects.Visible = False
        '
        'OnLineLabel
        '
        Me.OnLineLabel.AutoSize = True
        Me.OnLineLabel.BackColor = System.Drawing.SystemColors.Control
        Me.OnLineLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnLineLabel.ForeColor = System.Drawing.Color.Black
        Me.OnLineLabel.Location = New System.Drawing.Point(408, 8)
        Me.OnLineLabel.Name = "OnLineLabel"
        Me.OnLineLabel.Size = New System.Drawing.Size(58, 13)
        Me.OnLineLabel.TabIndex = 200
        Me.OnLineLabel.Text = "OFFLINE"
        Me.OnLineLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PollingLabel
        '
        Me.PollingLabel.AutoSize = True
        Me.PollingLabel.BackColor = System.Drawing.SystemColors.Control
        Me.PollingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PollingLabel.ForeColor = System.Drawing.Color.Blue
        Me.PollingLabel.Location = New System.Drawing.Point(703, 2)
        Me.PollingLabel.Name = "PollingLabel"
        Me.PollingLabel.Size = New System.Drawing.Size(60, 13)
        Me.PollingLabel.TabIndex = 201
        Me.PollingLabel.Text = "POLLING"
        '
        'UnitsButton
        '
        Me.UnitsButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.UnitsButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UnitsButton.Checked = True
        Me.UnitsButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UnitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsButton.ForeColor = System.Drawing.Color.Black
        Me.UnitsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UnitsButton.Location = New System.Drawing.Point(244, 28)
        Me.UnitsButton.Name = "UnitsButton"
        Me.UnitsButton.Size = New System.Drawing.Size(84, 24)
        Me.UnitsButton.TabIndex = 214
        Me.UnitsButton.Text = "STANDARD"
        Me.UnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitsButton.UseVisualStyleBackColor = True
        '
        'UnitsLabel
        '
        Me.UnitsLabel.AutoSize = True
        Me.UnitsLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.ForeColor = System.Drawing.Color.Black
        Me.UnitsLabel.Location = New System.Drawing.Point(193, 34)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(45, 13)
        Me.UnitsLabel.TabIndex = 216
        Me.UnitsLabel.Text = "UNITS"
        '
        'ConnectButton
        '
        Me.ConnectButton.BackColor = System.Drawing.SystemColors.Control
        Me.ConnectButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ConnectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectButton.Location = New System.Drawing.Point(334, 3)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(74, 24)
        Me.ConnectButton.TabIndex = 9
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = False
        '
        'GraphRefreshTimer
        '
        Me.GraphRefreshTimer.Enabled = True
        Me.GraphRefreshTimer.Interval = 500
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(884, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 13)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "GRAPH REFRESH"
        '
        'CloseSerialPortTimer
        '
        Me.CloseSerialPortTimer.Interval = 1000
        '
        'GraphRefreshRate
        '
        Me.GraphRefreshRate.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.GraphRefreshRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GraphRefreshRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphRefreshRate.FormattingEnabled = True
        Me.GraphRefreshRate.Items.AddRange(New Object() {"1 sec", "2 secs", "5 secs", "10 secs", "15 secs", "30 secs", "1 min", "2 mins", "5mins", "10 mins", "15 mins", "30 mins", "1 hour"})
        Me.GraphRefreshRate.Location = New System.Drawing.Point(1000, 4)
        Me.GraphRefreshRate.Name = "GraphRefreshRate"
        Me.GraphRefreshRate.Size = New System.Drawing.Size(100, 21)
        Me.GraphRefreshRate.TabIndex = 267
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(763, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(99, 13)
        Me.Label44.TabIndex = 276
        Me.Label44.Text = "Parameters In Sync"
        '
        'UpdateParametersButton
        '
        Me.UpdateParametersButton.Enabled = False
        Me.UpdateParametersButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateParametersButton.ForeColor = System.Drawing.Color.Green
        Me.UpdateParametersButton.Location = New System.Drawing.Point(764, 26)
        Me.UpdateParametersButton.Name = "UpdateParametersButton"
        Me.UpdateParametersButton.Size = New System.Drawing.Size(116, 24)
        Me.UpdateParametersButton.TabIndex = 278
        Me.UpdateParametersButton.Text = "SYNC Parameters"
        Me.UpdateParametersButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(99, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 280
        Me.Label8.Text = "OBJECTS"
        Me.Label8.Visible = False
        '
        'GraphClearButton
        '
        Me.GraphClearButton.BackColor = System.Drawing.SystemColors.Control
        Me.GraphClearButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GraphClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GraphClearButton.ForeColor = System.Drawing.Color.Blue
        Me.GraphClearButton.Location = New System.Drawing.Point(1106, 4)
        Me.GraphClearButton.Name = "GraphClearButton"
        Me.GraphClearButton.Size = New System.Drawing.Size(94, 46)
        Me.GraphClearButton.TabIndex = 283
        Me.GraphClearButton.Text = "CLEAR ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GRAPHS"
        Me.GraphClearButton.UseVisualStyleBackColor = False
        '
        'DatalogRate
        '
        Me.DatalogRate.AutoCompleteCustomSource.AddRange(New String() {"Enabled", "Disabled"})
        Me.DatalogRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DatalogRate.Enabled = False
        Me.DatalogRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatalogRate.FormattingEnabled = True
        Me.DatalogRate.Items.AddRange(New Object() {"  5 secs", "10 secs", "15 secs", "30 secs", "  1 min", "  2 mins", "  5 mins", "10 mins", "15 mins", "30 mins", "  1 hour"})
        Me.DatalogRate.Location = New System.Drawing.Point(1000, 30)
        Me.DatalogRate.Name = "DatalogRate"
        Me.DatalogRate.Size = New System.Drawing.Size(100, 21)
        Me.DatalogRate.TabIndex = 285
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(894, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 13)
        Me.Label10.TabIndex = 286
        Me.Label10.Text = "DATALOG RATE"
        '
        'AirControlGroup
        '
        Me.AirControlGroup.Controls.Add(Me.LedDisableAir)
        Me.AirControlGroup.Controls.Add(Me.LedControlSourceAir)
        Me.AirControlGroup.Controls.Add(Me.ControlSourceAirLabel)
        Me.AirControlGroup.Location = New System.Drawing.Point(493, -4)
        Me.AirControlGroup.Name = "AirControlGroup"
        Me.AirControlGroup.Size = New System.Drawing.Size(210, 28)
        Me.AirControlGroup.TabIndex = 293
        Me.AirControlGroup.TabStop = False
        '
        'LedDisableAir
        '
        Me.LedDisableAir.Image = CType(resources.GetObject("LedDisableAir.Image"), System.Drawing.Image)
        Me.LedDisableAir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDisableAir.Location = New System.Drawing.Point(188, 8)
        Me.LedDisableAir.Name = "LedDisableAir"
        Me.LedDisableAir.Size = New System.Drawing.Size(18, 18)
        Me.LedDisableAir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedDisableAir.TabIndex = 283
        Me.LedDisableAir.TabStop = False
        '
        'LedControlSourceAir
        '
        Me.LedControlSourceAir.Image = My.Resources.Resources.blue_16_on
        Me.LedControlSourceAir.Location = New System.Drawing.Point(188, 8)
        Me.LedControlSourceAir.Name = "LedControlSourceAir"
        Me.LedControlSourceAir.Size = New System.Drawing.Size(18, 18)
        Me.LedControlSourceAir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedControlSourceAir.TabIndex = 280
        Me.LedControlSourceAir.TabStop = False
        '
        'ControlSourceAirLabel
        '
        Me.ControlSourceAirLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ControlSourceAirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlSourceAirLabel.ForeColor = System.Drawing.Color.Black
        Me.ControlSourceAirLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ControlSourceAirLabel.Location = New System.Drawing.Point(2, 8)
        Me.ControlSourceAirLabel.Name = "ControlSourceAirLabel"
        Me.ControlSourceAirLabel.Size = New System.Drawing.Size(182, 18)
        Me.ControlSourceAirLabel.TabIndex = 281
        Me.ControlSourceAirLabel.Text = "Air Control:"
        Me.ControlSourceAirLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonToolStrip
        '
        Me.ButtonToolStrip.AutoSize = False
        Me.ButtonToolStrip.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ButtonToolStrip.ImageScalingSize = New System.Drawing.Size(18, 18)
        Me.ButtonToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton})
        Me.ButtonToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ButtonToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ButtonToolStrip.Name = "ButtonToolStrip"
        Me.ButtonToolStrip.Size = New System.Drawing.Size(1417, 30)
        Me.ButtonToolStrip.TabIndex = 6
        Me.ButtonToolStrip.Text = "ToolStrip"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Print"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        Me.SaveAsToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(143, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(161, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(161, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControlPanelToolStripMenuItem, Me.CommercialWOperationToolStripMenuItem, Me.PoolRoomControlToolStripMenuItem, Me.SetpointsToolStripMenuItem, Me.ToolStripSeparator5, Me.AlarmsMenu, Me.DefrostHistoryToolStripMenuItem, Me.StageStatsToolStripMenuItem, Me.ToolStripSeparator17, Me.SetStage2DelayToolStripMenuItem, Me.SetAuxiliaryDelaysToolStripMenuItem, Me.ToolStripSeparator1, Me.IndoorFanToolStripMenuItem, Me.Water_LinesToolStripMenuItem, Me.ToolStripSeparator2, Me.InputsMenuItem, Me.OutputsMenuItem, Me.ToolStripSeparator18, Me.AnalogInputsToolStripMenuItem, Me.PWMChannelsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ControlPanelToolStripMenuItem.ForeColor = System.Drawing.Color.Crimson
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        '
        'CommercialWOperationToolStripMenuItem
        '
        Me.CommercialWOperationToolStripMenuItem.Name = "CommercialWOperationToolStripMenuItem"
        Me.CommercialWOperationToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.CommercialWOperationToolStripMenuItem.Text = "Commercial W Operation"
        '
        'PoolRoomControlToolStripMenuItem
        '
        Me.PoolRoomControlToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PoolRoomControlToolStripMenuItem.ForeColor = System.Drawing.Color.Purple
        Me.PoolRoomControlToolStripMenuItem.Name = "PoolRoomControlToolStripMenuItem"
        Me.PoolRoomControlToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.PoolRoomControlToolStripMenuItem.Text = "Pool Room Control (MODBUS)"
        '
        'SetpointsToolStripMenuItem
        '
        Me.SetpointsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SetpointsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.SetpointsToolStripMenuItem.Name = "SetpointsToolStripMenuItem"
        Me.SetpointsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SetpointsToolStripMenuItem.Text = "Setpoint Control"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(239, 6)
        '
        'AlarmsMenu
        '
        Me.AlarmsMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AlarmsMenu.ForeColor = System.Drawing.Color.Red
        Me.AlarmsMenu.Name = "AlarmsMenu"
        Me.AlarmsMenu.Size = New System.Drawing.Size(242, 22)
        Me.AlarmsMenu.Text = "Alarms, Limits and Faults"
        '
        'DefrostHistoryToolStripMenuItem
        '
        Me.DefrostHistoryToolStripMenuItem.Name = "DefrostHistoryToolStripMenuItem"
        Me.DefrostHistoryToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.DefrostHistoryToolStripMenuItem.Text = "Defrost History"
        '
        'StageStatsToolStripMenuItem
        '
        Me.StageStatsToolStripMenuItem.Name = "StageStatsToolStripMenuItem"
        Me.StageStatsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.StageStatsToolStripMenuItem.Text = "Stage Stats"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(239, 6)
        '
        'SetStage2DelayToolStripMenuItem
        '
        Me.SetStage2DelayToolStripMenuItem.Name = "SetStage2DelayToolStripMenuItem"
        Me.SetStage2DelayToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SetStage2DelayToolStripMenuItem.Text = "Set Stage 2 Delay"
        '
        'SetAuxiliaryDelaysToolStripMenuItem
        '
        Me.SetAuxiliaryDelaysToolStripMenuItem.Name = "SetAuxiliaryDelaysToolStripMenuItem"
        Me.SetAuxiliaryDelaysToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SetAuxiliaryDelaysToolStripMenuItem.Text = "Set Air Auxiliary Delays"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(239, 6)
        '
        'IndoorFanToolStripMenuItem
        '
        Me.IndoorFanToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IndoorFanToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.IndoorFanToolStripMenuItem.Name = "IndoorFanToolStripMenuItem"
        Me.IndoorFanToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.IndoorFanToolStripMenuItem.Text = "Indoor Fan"
        '
        'Water_LinesToolStripMenuItem
        '
        Me.Water_LinesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Water_LinesToolStripMenuItem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Water_LinesToolStripMenuItem.Name = "Water_LinesToolStripMenuItem"
        Me.Water_LinesToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.Water_LinesToolStripMenuItem.Text = "Water Lines"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(239, 6)
        '
        'InputsMenuItem
        '
        Me.InputsMenuItem.Name = "InputsMenuItem"
        Me.InputsMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.InputsMenuItem.Text = "Digital &Inputs"
        '
        'OutputsMenuItem
        '
        Me.OutputsMenuItem.Name = "OutputsMenuItem"
        Me.OutputsMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.OutputsMenuItem.Text = "Digital &Outputs"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(239, 6)
        '
        'AnalogInputsToolStripMenuItem
        '
        Me.AnalogInputsToolStripMenuItem.Name = "AnalogInputsToolStripMenuItem"
        Me.AnalogInputsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.AnalogInputsToolStripMenuItem.Text = "Analog Inputs"
        '
        'PWMChannelsToolStripMenuItem
        '
        Me.PWMChannelsToolStripMenuItem.Name = "PWMChannelsToolStripMenuItem"
        Me.PWMChannelsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.PWMChannelsToolStripMenuItem.Text = "PWM Channels"
        '
        'GraphsToolStripMenuItem
        '
        Me.GraphsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControlSignalsGraphToolStripMenuItem, Me.OperationModeGraphToolStripMenuItem, Me.InputSignalsGraphToolStripMenuItem, Me.OutputSignalsGraphToolStripMenuItem, Me.ToolStripSeparator14, Me.EEVGraphToolStripMenuItem, Me.VaporLineTemperatureGraphToolStripMenuItem, Me.DXEEVGraphToolStripMenuItem, Me.ToolStripSeparator10, Me.RefrigerationPresTemp1GraphToolStripMenuItem, Me.RefrigerationPresTemp2GraphToolStripMenuItem, Me.ToolStripSeparator13, Me.IndoorFanGraphToolStripMenuItem, Me.OutdoorFanGraphToolStripMenuItem, Me.OutdoorTemperatureGraphToolStripMenuItem, Me.ToolStripSeparator11, Me.WaterLinesGraphToolStripMenuItem, Me.PoolRoomTemperatureHumidityGraphToolStripMenuItem, Me.DischargeVsHotTankToolStripMenuItem, Me.HTSCTSGraphToolStripMenuItem, Me.ToolStripSeparator12, Me.AnalogInputsGraphToolStripMenuItem, Me.PWMChannelsGraphToolStripMenuItem, Me.InputPowerGraphToolStripMenuItem, Me.BACnetTimeoutGraphToolStripMenuItem})
        Me.GraphsToolStripMenuItem.Name = "GraphsToolStripMenuItem"
        Me.GraphsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.GraphsToolStripMenuItem.Text = "&Graphs"
        '
        'ControlSignalsGraphToolStripMenuItem
        '
        Me.ControlSignalsGraphToolStripMenuItem.Name = "ControlSignalsGraphToolStripMenuItem"
        Me.ControlSignalsGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ControlSignalsGraphToolStripMenuItem.Text = "Control Signals Graph"
        '
        'OperationModeGraphToolStripMenuItem
        '
        Me.OperationModeGraphToolStripMenuItem.Name = "OperationModeGraphToolStripMenuItem"
        Me.OperationModeGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.OperationModeGraphToolStripMenuItem.Text = "Operation Mode Graph"
        '
        'InputSignalsGraphToolStripMenuItem
        '
        Me.InputSignalsGraphToolStripMenuItem.Name = "InputSignalsGraphToolStripMenuItem"
        Me.InputSignalsGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.InputSignalsGraphToolStripMenuItem.Text = "Input Signals Graph"
        '
        'OutputSignalsGraphToolStripMenuItem
        '
        Me.OutputSignalsGraphToolStripMenuItem.Name = "OutputSignalsGraphToolStripMenuItem"
        Me.OutputSignalsGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.OutputSignalsGraphToolStripMenuItem.Text = "Output Signals Graph"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(371, 6)
        '
        'EEVGraphToolStripMenuItem
        '
        Me.EEVGraphToolStripMenuItem.Name = "EEVGraphToolStripMenuItem"
        Me.EEVGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.EEVGraphToolStripMenuItem.Text = "EEV Position / Superheat Graph"
        '
        'VaporLineTemperatureGraphToolStripMenuItem
        '
        Me.VaporLineTemperatureGraphToolStripMenuItem.Name = "VaporLineTemperatureGraphToolStripMenuItem"
        Me.VaporLineTemperatureGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.VaporLineTemperatureGraphToolStripMenuItem.Text = "Vapor Line Temperature Graph"
        '
        'DXEEVGraphToolStripMenuItem
        '
        Me.DXEEVGraphToolStripMenuItem.Name = "DXEEVGraphToolStripMenuItem"
        Me.DXEEVGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.DXEEVGraphToolStripMenuItem.Text = "DX EEV Graph"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(371, 6)
        '
        'RefrigerationPresTemp1GraphToolStripMenuItem
        '
        Me.RefrigerationPresTemp1GraphToolStripMenuItem.Name = "RefrigerationPresTemp1GraphToolStripMenuItem"
        Me.RefrigerationPresTemp1GraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.RefrigerationPresTemp1GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs"
        '
        'RefrigerationPresTemp2GraphToolStripMenuItem
        '
        Me.RefrigerationPresTemp2GraphToolStripMenuItem.Name = "RefrigerationPresTemp2GraphToolStripMenuItem"
        Me.RefrigerationPresTemp2GraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.RefrigerationPresTemp2GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs (STAGE 2)"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(371, 6)
        '
        'IndoorFanGraphToolStripMenuItem
        '
        Me.IndoorFanGraphToolStripMenuItem.Name = "IndoorFanGraphToolStripMenuItem"
        Me.IndoorFanGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.IndoorFanGraphToolStripMenuItem.Text = "Indoor Fan Graph"
        '
        'OutdoorFanGraphToolStripMenuItem
        '
        Me.OutdoorFanGraphToolStripMenuItem.Name = "OutdoorFanGraphToolStripMenuItem"
        Me.OutdoorFanGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.OutdoorFanGraphToolStripMenuItem.Text = "Outdoor Fan Graph"
        '
        'OutdoorTemperatureGraphToolStripMenuItem
        '
        Me.OutdoorTemperatureGraphToolStripMenuItem.Name = "OutdoorTemperatureGraphToolStripMenuItem"
        Me.OutdoorTemperatureGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.OutdoorTemperatureGraphToolStripMenuItem.Text = "Outdoor Temperature Graph"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(371, 6)
        '
        'WaterLinesGraphToolStripMenuItem
        '
        Me.WaterLinesGraphToolStripMenuItem.Name = "WaterLinesGraphToolStripMenuItem"
        Me.WaterLinesGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.WaterLinesGraphToolStripMenuItem.Text = "Water Lines Graph"
        '
        'PoolRoomTemperatureHumidityGraphToolStripMenuItem
        '
        Me.PoolRoomTemperatureHumidityGraphToolStripMenuItem.Name = "PoolRoomTemperatureHumidityGraphToolStripMenuItem"
        Me.PoolRoomTemperatureHumidityGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.PoolRoomTemperatureHumidityGraphToolStripMenuItem.Text = "Pool Room Temperature/Humidity Graph"
        '
        'DischargeVsHotTankToolStripMenuItem
        '
        Me.DischargeVsHotTankToolStripMenuItem.Name = "DischargeVsHotTankToolStripMenuItem"
        Me.DischargeVsHotTankToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.DischargeVsHotTankToolStripMenuItem.Text = "Discharge Vs Hot Tank Graph"
        '
        'HTSCTSGraphToolStripMenuItem
        '
        Me.HTSCTSGraphToolStripMenuItem.Name = "HTSCTSGraphToolStripMenuItem"
        Me.HTSCTSGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.HTSCTSGraphToolStripMenuItem.Text = "Hot and Cold Tank Graph"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(371, 6)
        '
        'AnalogInputsGraphToolStripMenuItem
        '
        Me.AnalogInputsGraphToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AI0GraphToolStripMenuItem, Me.AI1GraphToolStripMenuItem, Me.AI2GraphToolStripMenuItem, Me.AI3GraphToolStripMenuItem, Me.AI4GraphToolStripMenuItem, Me.AI5GraphToolStripMenuItem})
        Me.AnalogInputsGraphToolStripMenuItem.Name = "AnalogInputsGraphToolStripMenuItem"
        Me.AnalogInputsGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.AnalogInputsGraphToolStripMenuItem.Text = "Analog Input Graphs"
        '
        'AI0GraphToolStripMenuItem
        '
        Me.AI0GraphToolStripMenuItem.Name = "AI0GraphToolStripMenuItem"
        Me.AI0GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI0GraphToolStripMenuItem.Text = "AI_0 Graph"
        '
        'AI1GraphToolStripMenuItem
        '
        Me.AI1GraphToolStripMenuItem.Name = "AI1GraphToolStripMenuItem"
        Me.AI1GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI1GraphToolStripMenuItem.Text = "AI_1 Graph"
        '
        'AI2GraphToolStripMenuItem
        '
        Me.AI2GraphToolStripMenuItem.Name = "AI2GraphToolStripMenuItem"
        Me.AI2GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI2GraphToolStripMenuItem.Text = "AI_2 Graph"
        '
        'AI3GraphToolStripMenuItem
        '
        Me.AI3GraphToolStripMenuItem.Name = "AI3GraphToolStripMenuItem"
        Me.AI3GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI3GraphToolStripMenuItem.Text = "AI_3 Graph"
        '
        'AI4GraphToolStripMenuItem
        '
        Me.AI4GraphToolStripMenuItem.Name = "AI4GraphToolStripMenuItem"
        Me.AI4GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI4GraphToolStripMenuItem.Text = "AI_4 Graph"
        '
        'AI5GraphToolStripMenuItem
        '
        Me.AI5GraphToolStripMenuItem.Name = "AI5GraphToolStripMenuItem"
        Me.AI5GraphToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AI5GraphToolStripMenuItem.Text = "AI_5 Graph"
        '
        'PWMChannelsGraphToolStripMenuItem
        '
        Me.PWMChannelsGraphToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PWMINGraphToolStripMenuItem, Me.PWM1GraphToolStripMenuItem, Me.PWM2GraphToolStripMenuItem, Me.PWM3GraphToolStripMenuItem, Me.PWM4GraphToolStripMenuItem})
        Me.PWMChannelsGraphToolStripMenuItem.Name = "PWMChannelsGraphToolStripMenuItem"
        Me.PWMChannelsGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.PWMChannelsGraphToolStripMenuItem.Text = "PWM Channels Graph"
        '
        'PWMINGraphToolStripMenuItem
        '
        Me.PWMINGraphToolStripMenuItem.Name = "PWMINGraphToolStripMenuItem"
        Me.PWMINGraphToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PWMINGraphToolStripMenuItem.Text = "PWM IN Graph"
        '
        'PWM1GraphToolStripMenuItem
        '
        Me.PWM1GraphToolStripMenuItem.Name = "PWM1GraphToolStripMenuItem"
        Me.PWM1GraphToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PWM1GraphToolStripMenuItem.Text = "PWM1 Graph"
        '
        'PWM2GraphToolStripMenuItem
        '
        Me.PWM2GraphToolStripMenuItem.Name = "PWM2GraphToolStripMenuItem"
        Me.PWM2GraphToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PWM2GraphToolStripMenuItem.Text = "PWM2 Graph"
        '
        'PWM3GraphToolStripMenuItem
        '
        Me.PWM3GraphToolStripMenuItem.Name = "PWM3GraphToolStripMenuItem"
        Me.PWM3GraphToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PWM3GraphToolStripMenuItem.Text = "PWM3 Graph"
        '
        'PWM4GraphToolStripMenuItem
        '
        Me.PWM4GraphToolStripMenuItem.Name = "PWM4GraphToolStripMenuItem"
        Me.PWM4GraphToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PWM4GraphToolStripMenuItem.Text = "PWM4 Graph"
        '
        'InputPowerGraphToolStripMenuItem
        '
        Me.InputPowerGraphToolStripMenuItem.Name = "InputPowerGraphToolStripMenuItem"
        Me.InputPowerGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.InputPowerGraphToolStripMenuItem.Text = "Input Power Graph"
        Me.InputPowerGraphToolStripMenuItem.Visible = False
        '
        'BACnetTimeoutGraphToolStripMenuItem
        '
        Me.BACnetTimeoutGraphToolStripMenuItem.Name = "BACnetTimeoutGraphToolStripMenuItem"
        Me.BACnetTimeoutGraphToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.BACnetTimeoutGraphToolStripMenuItem.Text = "BACnet Timeout Graph"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurationToolStripMenuItem, Me.SetDateAndTimeToolStripMenuItem, Me.DataloggingToolStripMenuItem, Me.ServiceModeToolStripMenuItem, Me.ToolStripSeparator15, Me.FactoryDefaultsToolStripMenuItem, Me.FirmwareUpdateToolStripMenuItem, Me.PORToolStripMenuItem, Me.SelfTestToolStripMenuItem, Me.ToolStripSeparator9, Me.MODBUSToolStripMenuItem, Me.AdvancedToolStripMenuItem, Me.ToolStripSeparator19, Me.Stage1EnableDisableToolStripMenuItem, Me.Stage2EnableDisableToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'SetDateAndTimeToolStripMenuItem
        '
        Me.SetDateAndTimeToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SetDateAndTimeToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SetDateAndTimeToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.SetDateAndTimeToolStripMenuItem.Name = "SetDateAndTimeToolStripMenuItem"
        Me.SetDateAndTimeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SetDateAndTimeToolStripMenuItem.Text = "Set Date and Time"
        '
        'ServiceModeToolStripMenuItem
        '
        Me.ServiceModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Stage1ServiceToolStripMenuItem, Me.Stage2ServiceToolStripMenuItem, Me.ToolStripSeparator21, Me.ManualOverrideToolStripMenuItem, Me.EEVTestToolStripMenuItem, Me.RTDResistanceCheckToolStripMenuItem})
        Me.ServiceModeToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ServiceModeToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.ServiceModeToolStripMenuItem.Name = "ServiceModeToolStripMenuItem"
        Me.ServiceModeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ServiceModeToolStripMenuItem.Text = "Service Tools"
        '
        'Stage1ServiceToolStripMenuItem
        '
        Me.Stage1ServiceToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.Stage1ServiceToolStripMenuItem.Name = "Stage1ServiceToolStripMenuItem"
        Me.Stage1ServiceToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.Stage1ServiceToolStripMenuItem.Text = "Stage 1 Service Mode"
        '
        'Stage2ServiceToolStripMenuItem
        '
        Me.Stage2ServiceToolStripMenuItem.ForeColor = System.Drawing.Color.DarkRed
        Me.Stage2ServiceToolStripMenuItem.Name = "Stage2ServiceToolStripMenuItem"
        Me.Stage2ServiceToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.Stage2ServiceToolStripMenuItem.Text = "Stage 2 Service Mode"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(194, 6)
        '
        'ManualOverrideToolStripMenuItem
        '
        Me.ManualOverrideToolStripMenuItem.BackColor = System.Drawing.Color.Yellow
        Me.ManualOverrideToolStripMenuItem.Name = "ManualOverrideToolStripMenuItem"
        Me.ManualOverrideToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ManualOverrideToolStripMenuItem.Text = "Manual Override"
        '
        'EEVTestToolStripMenuItem
        '
        Me.EEVTestToolStripMenuItem.Name = "EEVTestToolStripMenuItem"
        Me.EEVTestToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.EEVTestToolStripMenuItem.Text = "EEV Operation Test"
        '
        'DataloggingToolStripMenuItem
        '
        Me.DataloggingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatalogPageToolStripMenuItem, Me.ToolStripSeparator16, Me.EraseAllDatalogsToolStripMenuItem})
        Me.DataloggingToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DataloggingToolStripMenuItem.ForeColor = System.Drawing.Color.DodgerBlue
        Me.DataloggingToolStripMenuItem.Name = "DataloggingToolStripMenuItem"
        Me.DataloggingToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DataloggingToolStripMenuItem.Text = "Datalogging"
        '
        'DatalogPageToolStripMenuItem
        '
        Me.DatalogPageToolStripMenuItem.ForeColor = System.Drawing.Color.DodgerBlue
        Me.DatalogPageToolStripMenuItem.Name = "DatalogPageToolStripMenuItem"
        Me.DatalogPageToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DatalogPageToolStripMenuItem.Text = "Datalog Page"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(193, 6)
        '
        'EraseAllDatalogsToolStripMenuItem
        '
        Me.EraseAllDatalogsToolStripMenuItem.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.EraseAllDatalogsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EraseAllDatalogsToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.EraseAllDatalogsToolStripMenuItem.Name = "EraseAllDatalogsToolStripMenuItem"
        Me.EraseAllDatalogsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.EraseAllDatalogsToolStripMenuItem.Text = "ERASE ALL DATALOGS"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(213, 6)
        '
        'FactoryDefaultsToolStripMenuItem
        '
        Me.FactoryDefaultsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.FactoryDefaultsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FactoryDefaultsToolStripMenuItem.Name = "FactoryDefaultsToolStripMenuItem"
        Me.FactoryDefaultsToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.FactoryDefaultsToolStripMenuItem.Text = "Reset To Factory Defaults"
        '
        'FirmwareUpdateToolStripMenuItem
        '
        Me.FirmwareUpdateToolStripMenuItem.BackColor = System.Drawing.Color.DarkMagenta
        Me.FirmwareUpdateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FirmwareUpdateToolStripMenuItem.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.FirmwareUpdateToolStripMenuItem.Name = "FirmwareUpdateToolStripMenuItem"
        Me.FirmwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.FirmwareUpdateToolStripMenuItem.Text = "Update Firmware"
        '
        'PORToolStripMenuItem
        '
        Me.PORToolStripMenuItem.BackColor = System.Drawing.Color.PaleGreen
        Me.PORToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PORToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.PORToolStripMenuItem.Name = "PORToolStripMenuItem"
        Me.PORToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PORToolStripMenuItem.Text = "Power On Reset (POR)"
        '
        'SelfTestToolStripMenuItem
        '
        Me.SelfTestToolStripMenuItem.BackColor = System.Drawing.Color.Yellow
        Me.SelfTestToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SelfTestToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.SelfTestToolStripMenuItem.Name = "SelfTestToolStripMenuItem"
        Me.SelfTestToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SelfTestToolStripMenuItem.Text = "SELF TEST"
        Me.SelfTestToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(213, 6)
        '
        'MODBUSToolStripMenuItem
        '
        Me.MODBUSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenericMODBUSToolStripMenuItem, Me.WattnodePowerMeterToolStripMenuItem})
        Me.MODBUSToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MODBUSToolStripMenuItem.ForeColor = System.Drawing.Color.Purple
        Me.MODBUSToolStripMenuItem.Name = "MODBUSToolStripMenuItem"
        Me.MODBUSToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MODBUSToolStripMenuItem.Text = "MODBUS "
        '
        'GenericMODBUSToolStripMenuItem
        '
        Me.GenericMODBUSToolStripMenuItem.Name = "GenericMODBUSToolStripMenuItem"
        Me.GenericMODBUSToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GenericMODBUSToolStripMenuItem.Text = "Generic MODBUS"
        '
        'WattnodePowerMeterToolStripMenuItem
        '
        Me.WattnodePowerMeterToolStripMenuItem.Name = "WattnodePowerMeterToolStripMenuItem"
        Me.WattnodePowerMeterToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.WattnodePowerMeterToolStripMenuItem.Text = "Wattnode Power Meter"
        '
        'AdvancedToolStripMenuItem
        '
        Me.AdvancedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalibrationToolStripMenuItem, Me.ParametersToolStripMenuItem, Me.EEV_PID_ParamtetersToolStripMenuItem, Me.ToolStripSeparator20, Me.ObjectsToolStripMenuItem, Me.JumpersToolStripMenuItem, Me.SystemTimersToolStripMenuItem, Me.DebugModeToolStripMenuItem})
        Me.AdvancedToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AdvancedToolStripMenuItem.Name = "AdvancedToolStripMenuItem"
        Me.AdvancedToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.AdvancedToolStripMenuItem.Text = "ADVANCED"
        '
        'CalibrationToolStripMenuItem
        '
        Me.CalibrationToolStripMenuItem.Name = "CalibrationToolStripMenuItem"
        Me.CalibrationToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CalibrationToolStripMenuItem.Text = "Calibration"
        '
        'ParametersToolStripMenuItem
        '
        Me.ParametersToolStripMenuItem.Name = "ParametersToolStripMenuItem"
        Me.ParametersToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ParametersToolStripMenuItem.Text = "Parameters"
        '
        'EEV_PID_ParamtetersToolStripMenuItem
        '
        Me.EEV_PID_ParamtetersToolStripMenuItem.Name = "EEV_PID_ParamtetersToolStripMenuItem"
        Me.EEV_PID_ParamtetersToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.EEV_PID_ParamtetersToolStripMenuItem.Text = "EEV PID Parameters"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(181, 6)
        '
        'ObjectsToolStripMenuItem
        '
        Me.ObjectsToolStripMenuItem.Name = "ObjectsToolStripMenuItem"
        Me.ObjectsToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ObjectsToolStripMenuItem.Text = "Objects"
        '
        'JumpersToolStripMenuItem
        '
        Me.JumpersToolStripMenuItem.Name = "JumpersToolStripMenuItem"
        Me.JumpersToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.JumpersToolStripMenuItem.Text = "Jumpers"
        '
        'SystemTimersToolStripMenuItem
        '
        Me.SystemTimersToolStripMenuItem.Name = "SystemTimersToolStripMenuItem"
        Me.SystemTimersToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SystemTimersToolStripMenuItem.Text = "System Timers"
        '
        'DebugModeToolStripMenuItem
        '
        Me.DebugModeToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.DebugModeToolStripMenuItem.Name = "DebugModeToolStripMenuItem"
        Me.DebugModeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DebugModeToolStripMenuItem.Text = "Debug Mode"
        Me.DebugModeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(213, 6)
        '
        'Stage1EnableDisableToolStripMenuItem
        '
        Me.Stage1EnableDisableToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Stage1EnableDisableToolStripMenuItem.ForeColor = System.Drawing.Color.Teal
        Me.Stage1EnableDisableToolStripMenuItem.Name = "Stage1EnableDisableToolStripMenuItem"
        Me.Stage1EnableDisableToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.Stage1EnableDisableToolStripMenuItem.Text = "Stage 1 Enable/Disable"
        '
        'Stage2EnableDisableToolStripMenuItem
        '
        Me.Stage2EnableDisableToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Stage2EnableDisableToolStripMenuItem.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Stage2EnableDisableToolStripMenuItem.Name = "Stage2EnableDisableToolStripMenuItem"
        Me.Stage2EnableDisableToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.Stage2EnableDisableToolStripMenuItem.Text = "Stage 2 Enable/Disable"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.WindowsToolStripMenuItem.Text = "&Windows"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NewWindowToolStripMenuItem.Text = "&New Window"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Arrange Icons"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(116, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.GraphsToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsToolStripMenuItem
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1417, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'HydControlGroup
        '
        Me.HydControlGroup.Controls.Add(Me.ControlSourceHydLabel)
        Me.HydControlGroup.Controls.Add(Me.LedDisableHyd)
        Me.HydControlGroup.Controls.Add(Me.LedControlSourcehyd)
        Me.HydControlGroup.Location = New System.Drawing.Point(494, 23)
        Me.HydControlGroup.Name = "HydControlGroup"
        Me.HydControlGroup.Size = New System.Drawing.Size(210, 28)
        Me.HydControlGroup.TabIndex = 295
        Me.HydControlGroup.TabStop = False
        '
        'ControlSourceHydLabel
        '
        Me.ControlSourceHydLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ControlSourceHydLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlSourceHydLabel.ForeColor = System.Drawing.Color.Black
        Me.ControlSourceHydLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ControlSourceHydLabel.Location = New System.Drawing.Point(2, 8)
        Me.ControlSourceHydLabel.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ControlSourceHydLabel.Name = "ControlSourceHydLabel"
        Me.ControlSourceHydLabel.Size = New System.Drawing.Size(182, 18)
        Me.ControlSourceHydLabel.TabIndex = 289
        Me.ControlSourceHydLabel.Text = "Hydronic Control:"
        Me.ControlSourceHydLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedDisableHyd
        '
        Me.LedDisableHyd.Image = CType(resources.GetObject("LedDisableHyd.Image"), System.Drawing.Image)
        Me.LedDisableHyd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LedDisableHyd.Location = New System.Drawing.Point(188, 8)
        Me.LedDisableHyd.Name = "LedDisableHyd"
        Me.LedDisableHyd.Size = New System.Drawing.Size(18, 18)
        Me.LedDisableHyd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedDisableHyd.TabIndex = 291
        Me.LedDisableHyd.TabStop = False
        '
        'LedControlSourcehyd
        '
        Me.LedControlSourcehyd.Image = My.Resources.Resources.blue_16_on
        Me.LedControlSourcehyd.Location = New System.Drawing.Point(188, 8)
        Me.LedControlSourcehyd.Name = "LedControlSourcehyd"
        Me.LedControlSourcehyd.Size = New System.Drawing.Size(18, 18)
        Me.LedControlSourcehyd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedControlSourcehyd.TabIndex = 288
        Me.LedControlSourcehyd.TabStop = False
        '
        'JALNODEXMainAlarmsList
        '
        Me.JALNODEXMainAlarmsList.FormattingEnabled = True
        Me.JALNODEXMainAlarmsList.Location = New System.Drawing.Point(430, 59)
        Me.JALNODEXMainAlarmsList.Name = "JALNODEXMainAlarmsList"
        Me.JALNODEXMainAlarmsList.ScrollAlwaysVisible = True
        Me.JALNODEXMainAlarmsList.Size = New System.Drawing.Size(370, 108)
        Me.JALNODEXMainAlarmsList.TabIndex = 402
        Me.JALNODEXMainAlarmsList.Visible = False
        '
        'HaltedLabel
        '
        Me.HaltedLabel.AutoSize = True
        Me.HaltedLabel.BackColor = System.Drawing.SystemColors.Control
        Me.HaltedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HaltedLabel.ForeColor = System.Drawing.Color.Red
        Me.HaltedLabel.Location = New System.Drawing.Point(707, 37)
        Me.HaltedLabel.Name = "HaltedLabel"
        Me.HaltedLabel.Size = New System.Drawing.Size(56, 13)
        Me.HaltedLabel.TabIndex = 404
        Me.HaltedLabel.Text = "HALTED"
        Me.HaltedLabel.Visible = False
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'CommsTimeoutLabel
        '
        Me.CommsTimeoutLabel.AutoSize = True
        Me.CommsTimeoutLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CommsTimeoutLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommsTimeoutLabel.ForeColor = System.Drawing.Color.Red
        Me.CommsTimeoutLabel.Location = New System.Drawing.Point(1296, 14)
        Me.CommsTimeoutLabel.Name = "CommsTimeoutLabel"
        Me.CommsTimeoutLabel.Size = New System.Drawing.Size(55, 26)
        Me.CommsTimeoutLabel.TabIndex = 406
        Me.CommsTimeoutLabel.Text = "COMMS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIMOUT"
        Me.CommsTimeoutLabel.Visible = False
        '
        'MenusTimer
        '
        Me.MenusTimer.Interval = 60000
        '
        'ManualOverrideButtonTimer
        '
        Me.ManualOverrideButtonTimer.Interval = 2000
        '
        'DebugLabel
        '
        Me.DebugLabel.AutoSize = True
        Me.DebugLabel.BackColor = System.Drawing.SystemColors.Control
        Me.DebugLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebugLabel.ForeColor = System.Drawing.Color.Red
        Me.DebugLabel.Location = New System.Drawing.Point(1353, 14)
        Me.DebugLabel.Name = "DebugLabel"
        Me.DebugLabel.Size = New System.Drawing.Size(50, 26)
        Me.DebugLabel.TabIndex = 410
        Me.DebugLabel.Text = "DEBUG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MODE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DebugLabel.Visible = False
        '
        'ParametersFailure
        '
        Me.ParametersFailure.AutoSize = True
        Me.ParametersFailure.BackColor = System.Drawing.SystemColors.Control
        Me.ParametersFailure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParametersFailure.ForeColor = System.Drawing.Color.Red
        Me.ParametersFailure.Location = New System.Drawing.Point(1204, 14)
        Me.ParametersFailure.Name = "ParametersFailure"
        Me.ParametersFailure.Size = New System.Drawing.Size(91, 26)
        Me.ParametersFailure.TabIndex = 412
        Me.ParametersFailure.Text = "PARAMETERS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FAILURE"
        Me.ParametersFailure.Visible = False
        '
        'SNLabel
        '
        Me.SNLabel.AutoSize = True
        Me.SNLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SNLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SNLabel.Location = New System.Drawing.Point(58, 32)
        Me.SNLabel.Name = "SNLabel"
        Me.SNLabel.Size = New System.Drawing.Size(47, 13)
        Me.SNLabel.TabIndex = 418
        Me.SNLabel.Text = "Serial#"
        Me.SNLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SerNumLabel
        '
        Me.SerNumLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SerNumLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerNumLabel.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SerNumLabel.Location = New System.Drawing.Point(101, 32)
        Me.SerNumLabel.Name = "SerNumLabel"
        Me.SerNumLabel.Size = New System.Drawing.Size(84, 13)
        Me.SerNumLabel.TabIndex = 420
        Me.SerNumLabel.Text = "xxxx-xx-xx"
        Me.SerNumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortStatusTimer
        '
        Me.PortStatusTimer.Enabled = True
        Me.PortStatusTimer.Interval = 5000
        '
        'PurpleOn16
        '
        Me.PurpleOn16.Image = CType(resources.GetObject("PurpleOn16.Image"), System.Drawing.Image)
        Me.PurpleOn16.Location = New System.Drawing.Point(136, 380)
        Me.PurpleOn16.Name = "PurpleOn16"
        Me.PurpleOn16.Size = New System.Drawing.Size(18, 18)
        Me.PurpleOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PurpleOn16.TabIndex = 408
        Me.PurpleOn16.TabStop = False
        Me.PurpleOn16.Visible = False
        '
        'ParametersLED
        '
        Me.ParametersLED.Image = My.Resources.Resources.green_16
        Me.ParametersLED.Location = New System.Drawing.Point(862, 4)
        Me.ParametersLED.Name = "ParametersLED"
        Me.ParametersLED.Size = New System.Drawing.Size(18, 18)
        Me.ParametersLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ParametersLED.TabIndex = 275
        Me.ParametersLED.TabStop = False
        '
        'RedOn24
        '
        Me.RedOn24.Image = My.Resources.Resources.red_24_on
        Me.RedOn24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOn24.Location = New System.Drawing.Point(100, 281)
        Me.RedOn24.Name = "RedOn24"
        Me.RedOn24.Size = New System.Drawing.Size(25, 25)
        Me.RedOn24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn24.TabIndex = 299
        Me.RedOn24.TabStop = False
        Me.RedOn24.Visible = False
        '
        'RedOff24
        '
        Me.RedOff24.Image = My.Resources.Resources.red_24
        Me.RedOff24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RedOff24.Location = New System.Drawing.Point(117, 302)
        Me.RedOff24.Name = "RedOff24"
        Me.RedOff24.Size = New System.Drawing.Size(25, 25)
        Me.RedOff24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff24.TabIndex = 298
        Me.RedOff24.TabStop = False
        Me.RedOff24.Visible = False
        '
        'WhiteOn16
        '
        Me.WhiteOn16.Image = CType(resources.GetObject("WhiteOn16.Image"), System.Drawing.Image)
        Me.WhiteOn16.Location = New System.Drawing.Point(117, 333)
        Me.WhiteOn16.Name = "WhiteOn16"
        Me.WhiteOn16.Size = New System.Drawing.Size(18, 18)
        Me.WhiteOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOn16.TabIndex = 297
        Me.WhiteOn16.TabStop = False
        Me.WhiteOn16.Visible = False
        '
        'LedOnline
        '
        Me.LedOnline.Image = My.Resources.Resources.red_16_on
        Me.LedOnline.Location = New System.Drawing.Point(466, 5)
        Me.LedOnline.Name = "LedOnline"
        Me.LedOnline.Size = New System.Drawing.Size(18, 18)
        Me.LedOnline.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LedOnline.TabIndex = 202
        Me.LedOnline.TabStop = False
        '
        'ManualOverrideButton
        '
        Me.ManualOverrideButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ManualOverrideButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualOverrideButton.Image = My.Resources.Resources.red_16
        Me.ManualOverrideButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ManualOverrideButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ManualOverrideButton.Location = New System.Drawing.Point(334, 29)
        Me.ManualOverrideButton.Name = "ManualOverrideButton"
        Me.ManualOverrideButton.Size = New System.Drawing.Size(154, 24)
        Me.ManualOverrideButton.TabIndex = 228
        Me.ManualOverrideButton.Text = "MANUAL OVERRIDE    "
        Me.ManualOverrideButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManualOverrideButton.UseVisualStyleBackColor = True
        '
        'YelOn16
        '
        Me.YelOn16.Image = CType(resources.GetObject("YelOn16.Image"), System.Drawing.Image)
        Me.YelOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn16.Location = New System.Drawing.Point(102, 357)
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Size = New System.Drawing.Size(18, 18)
        Me.YelOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn16.TabIndex = 235
        Me.YelOn16.TabStop = False
        Me.YelOn16.Visible = False
        '
        'BlueOn16
        '
        Me.BlueOn16.Image = My.Resources.Resources.blue_16_on
        Me.BlueOn16.Location = New System.Drawing.Point(78, 380)
        Me.BlueOn16.Name = "BlueOn16"
        Me.BlueOn16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOn16.TabIndex = 234
        Me.BlueOn16.TabStop = False
        Me.BlueOn16.Visible = False
        '
        'WhiteOff16
        '
        Me.WhiteOff16.Image = CType(resources.GetObject("WhiteOff16.Image"), System.Drawing.Image)
        Me.WhiteOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WhiteOff16.Location = New System.Drawing.Point(45, 380)
        Me.WhiteOff16.Name = "WhiteOff16"
        Me.WhiteOff16.Size = New System.Drawing.Size(18, 18)
        Me.WhiteOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.WhiteOff16.TabIndex = 232
        Me.WhiteOff16.TabStop = False
        Me.WhiteOff16.Visible = False
        '
        'PollingLed
        '
        Me.PollingLed.Image = My.Resources.Resources.blue_16
        Me.PollingLed.Location = New System.Drawing.Point(724, 17)
        Me.PollingLed.Name = "PollingLed"
        Me.PollingLed.Size = New System.Drawing.Size(18, 18)
        Me.PollingLed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PollingLed.TabIndex = 203
        Me.PollingLed.TabStop = False
        '
        'GrnOff16
        '
        Me.GrnOff16.Image = My.Resources.Resources.green_16
        Me.GrnOff16.Location = New System.Drawing.Point(45, 318)
        Me.GrnOff16.Name = "GrnOff16"
        Me.GrnOff16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOff16.TabIndex = 199
        Me.GrnOff16.TabStop = False
        Me.GrnOff16.Visible = False
        '
        'GrnOn16
        '
        Me.GrnOn16.Image = My.Resources.Resources.green_16_on
        Me.GrnOn16.Location = New System.Drawing.Point(69, 322)
        Me.GrnOn16.Name = "GrnOn16"
        Me.GrnOn16.Size = New System.Drawing.Size(18, 18)
        Me.GrnOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GrnOn16.TabIndex = 198
        Me.GrnOn16.TabStop = False
        Me.GrnOn16.Visible = False
        '
        'RedOff16
        '
        Me.RedOff16.Image = My.Resources.Resources.red_16
        Me.RedOff16.Location = New System.Drawing.Point(93, 318)
        Me.RedOff16.Name = "RedOff16"
        Me.RedOff16.Size = New System.Drawing.Size(18, 18)
        Me.RedOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOff16.TabIndex = 197
        Me.RedOff16.TabStop = False
        Me.RedOff16.Visible = False
        '
        'RedOn16
        '
        Me.RedOn16.Image = My.Resources.Resources.red_16_on
        Me.RedOn16.Location = New System.Drawing.Point(24, 346)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 196
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'BlueOff16
        '
        Me.BlueOff16.Image = My.Resources.Resources.blue_16
        Me.BlueOff16.Location = New System.Drawing.Point(78, 342)
        Me.BlueOff16.Name = "BlueOff16"
        Me.BlueOff16.Size = New System.Drawing.Size(18, 18)
        Me.BlueOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BlueOff16.TabIndex = 194
        Me.BlueOff16.TabStop = False
        Me.BlueOff16.Visible = False
        '
        'RTDResistanceCheckToolStripMenuItem
        '
        Me.RTDResistanceCheckToolStripMenuItem.ForeColor = System.Drawing.Color.Firebrick
        Me.RTDResistanceCheckToolStripMenuItem.Name = "RTDResistanceCheckToolStripMenuItem"
        Me.RTDResistanceCheckToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.RTDResistanceCheckToolStripMenuItem.Text = "RTD Resistance Check"
        '
        'frmJALNODEXMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1417, 762)
        Me.Controls.Add(Me.SerNumLabel)
        Me.Controls.Add(Me.SNLabel)
        Me.Controls.Add(Me.ParametersFailure)
        Me.Controls.Add(Me.DebugLabel)
        Me.Controls.Add(Me.PurpleOn16)
        Me.Controls.Add(Me.CommsTimeoutLabel)
        Me.Controls.Add(Me.NumberOfObjects)
        Me.Controls.Add(Me.ObjectsRead)
        Me.Controls.Add(Me.ParametersLED)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.HaltedLabel)
        Me.Controls.Add(Me.JALNODEXMainAlarmsList)
        Me.Controls.Add(Me.RedOn24)
        Me.Controls.Add(Me.RedOff24)
        Me.Controls.Add(Me.WhiteOn16)
        Me.Controls.Add(Me.LedOnline)
        Me.Controls.Add(Me.HydControlGroup)
        Me.Controls.Add(Me.AirControlGroup)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DatalogRate)
        Me.Controls.Add(Me.ManualOverrideButton)
        Me.Controls.Add(Me.GraphClearButton)
        Me.Controls.Add(Me.GraphRefreshRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.UpdateParametersButton)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.UnitsButton)
        Me.Controls.Add(Me.UnitsLabel)
        Me.Controls.Add(Me.YelOn16)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.WhiteOff16)
        Me.Controls.Add(Me.PollingLed)
        Me.Controls.Add(Me.PollingLabel)
        Me.Controls.Add(Me.OnLineLabel)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.Polling)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ConnectButton)
        Me.Controls.Add(Me.ButtonToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frmJALNODEXMain"
        Me.Text = "ALREVIK GEN2 PC APP V2.07"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.AirControlGroup.ResumeLayout(False)
        CType(Me.LedDisableAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedControlSourceAir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonToolStrip.ResumeLayout(False)
        Me.ButtonToolStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.HydControlGroup.ResumeLayout(False)
        CType(Me.LedDisableHyd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedControlSourcehyd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurpleOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametersLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedOnline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PollingLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
