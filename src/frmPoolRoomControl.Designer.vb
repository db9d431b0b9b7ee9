<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPoolRoomControl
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPoolRoomControl))
        Me.UnitsLabel20 = New System.Windows.Forms.Label
        Me.RoomRH = New System.Windows.Forms.TextBox
        Me.UnitsLabel1 = New System.Windows.Forms.Label
        Me.RoomTemp = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RoomTemp_Setpoint = New System.Windows.Forms.NumericUpDown
        Me.RoomTemp_Delta = New System.Windows.Forms.NumericUpDown
        Me.RoomTempSet_Group = New System.Windows.Forms.GroupBox
        Me.Stage1CDisableLED = New System.Windows.Forms.PictureBox
        Me.CoolingLabel2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.UnitsLabel5 = New System.Windows.Forms.Label
        Me.RoomTemp_ActivationCool = New System.Windows.Forms.Label
        Me.Stage1CLED = New System.Windows.Forms.PictureBox
        Me.CoolingLabel1 = New System.Windows.Forms.Label
        Me.UnitsLabel4 = New System.Windows.Forms.Label
        Me.UnitsLabel3 = New System.Windows.Forms.Label
        Me.UnitsLabel2 = New System.Windows.Forms.Label
        Me.RoomTemp_ActivationHeat = New System.Windows.Forms.Label
        Me.Stage1HLED = New System.Windows.Forms.PictureBox
        Me.RoomRHSet_Group = New System.Windows.Forms.GroupBox
        Me.UnitsLabel23 = New System.Windows.Forms.Label
        Me.UnitsLabel22 = New System.Windows.Forms.Label
        Me.UnitsLabel21 = New System.Windows.Forms.Label
        Me.RoomRH_Setpoint = New System.Windows.Forms.NumericUpDown
        Me.RoomRH_Activation = New System.Windows.Forms.Label
        Me.RoomRH_Delta = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Stage1RHLED = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RoomRH_Group = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.A_RoomRH = New System.Windows.Forms.CheckBox
        Me.RoomTemp_Group = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.A_RoomTemp = New System.Windows.Forms.CheckBox
        Me.DelaySendReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SPUnitsButton = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.DelayObjectUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DelayChangeReadParametersTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RoomTempAuxSetGroup = New System.Windows.Forms.GroupBox
        Me.UnitsLabel8 = New System.Windows.Forms.Label
        Me.UnitsLabel7 = New System.Windows.Forms.Label
        Me.UnitsLabel6 = New System.Windows.Forms.Label
        Me.RoomTempAux_Setpoint = New System.Windows.Forms.NumericUpDown
        Me.RoomTempAux_Delta = New System.Windows.Forms.NumericUpDown
        Me.RoomTempAux_Activation = New System.Windows.Forms.Label
        Me.AuxLED = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.SetDefaultsButton = New System.Windows.Forms.CheckBox
        Me.YelOn16 = New System.Windows.Forms.PictureBox
        Me.AmberOff16 = New System.Windows.Forms.PictureBox
        Me.AmberOn16 = New System.Windows.Forms.PictureBox
        Me.WhtOff16 = New System.Windows.Forms.PictureBox
        Me.GrnOn16 = New System.Windows.Forms.PictureBox
        Me.RedOff16 = New System.Windows.Forms.PictureBox
        Me.GrnOff16 = New System.Windows.Forms.PictureBox
        Me.BlueOn16 = New System.Windows.Forms.PictureBox
        Me.BlueOff16 = New System.Windows.Forms.PictureBox
        Me.RedOn16 = New System.Windows.Forms.PictureBox
        Me.MODBUS_FaultLabel = New System.Windows.Forms.Label
        Me.MODBUSDisabledLabel = New System.Windows.Forms.Label
        Me.ConfigureBAPISTAT4 = New System.Windows.Forms.CheckBox
        Me.ConfigTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DefaultsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BAPI_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.MBPollingLED = New System.Windows.Forms.PictureBox
        CType(Me.RoomTemp_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomTemp_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RoomTempSet_Group.SuspendLayout()
        CType(Me.Stage1CDisableLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage1CLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage1HLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RoomRHSet_Group.SuspendLayout()
        CType(Me.RoomRH_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomRH_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stage1RHLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RoomRH_Group.SuspendLayout()
        Me.RoomTemp_Group.SuspendLayout()
        Me.RoomTempAuxSetGroup.SuspendLayout()
        CType(Me.RoomTempAux_Setpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomTempAux_Delta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuxLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhtOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MBPollingLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnitsLabel20
        '
        Me.UnitsLabel20.AutoSize = True
        Me.UnitsLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel20.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel20.Location = New System.Drawing.Point(146, 23)
        Me.UnitsLabel20.Name = "UnitsLabel20"
        Me.UnitsLabel20.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel20.TabIndex = 144
        Me.UnitsLabel20.Text = "%"
        '
        'RoomRH
        '
        Me.RoomRH.BackColor = System.Drawing.Color.White
        Me.RoomRH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRH.ForeColor = System.Drawing.Color.Teal
        Me.RoomRH.Location = New System.Drawing.Point(87, 19)
        Me.RoomRH.Name = "RoomRH"
        Me.RoomRH.Size = New System.Drawing.Size(55, 22)
        Me.RoomRH.TabIndex = 11
        Me.RoomRH.Text = "50"
        Me.RoomRH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'RoomTemp
        '
        Me.RoomTemp.BackColor = System.Drawing.Color.White
        Me.RoomTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp.Location = New System.Drawing.Point(87, 19)
        Me.RoomTemp.Name = "RoomTemp"
        Me.RoomTemp.Size = New System.Drawing.Size(55, 22)
        Me.RoomTemp.TabIndex = 3
        Me.RoomTemp.Text = "100"
        Me.RoomTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 147
        Me.Label4.Text = "Activation"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 148
        Me.Label5.Text = "Delta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "Setpoint"
        '
        'RoomTemp_Setpoint
        '
        Me.RoomTemp_Setpoint.BackColor = System.Drawing.Color.White
        Me.RoomTemp_Setpoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.RoomTemp_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp_Setpoint.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp_Setpoint.Location = New System.Drawing.Point(80, 50)
        Me.RoomTemp_Setpoint.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.RoomTemp_Setpoint.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.RoomTemp_Setpoint.Name = "RoomTemp_Setpoint"
        Me.RoomTemp_Setpoint.ReadOnly = True
        Me.RoomTemp_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.RoomTemp_Setpoint.TabIndex = 4
        Me.RoomTemp_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomTemp_Setpoint.Value = New Decimal(New Integer() {82, 0, 0, 0})
        '
        'RoomTemp_Delta
        '
        Me.RoomTemp_Delta.BackColor = System.Drawing.Color.White
        Me.RoomTemp_Delta.Cursor = System.Windows.Forms.Cursors.Default
        Me.RoomTemp_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp_Delta.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp_Delta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RoomTemp_Delta.Location = New System.Drawing.Point(80, 110)
        Me.RoomTemp_Delta.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RoomTemp_Delta.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.RoomTemp_Delta.Name = "RoomTemp_Delta"
        Me.RoomTemp_Delta.ReadOnly = True
        Me.RoomTemp_Delta.Size = New System.Drawing.Size(58, 22)
        Me.RoomTemp_Delta.TabIndex = 5
        Me.RoomTemp_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomTemp_Delta.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RoomTempSet_Group
        '
        Me.RoomTempSet_Group.Controls.Add(Me.Stage1CDisableLED)
        Me.RoomTempSet_Group.Controls.Add(Me.CoolingLabel2)
        Me.RoomTempSet_Group.Controls.Add(Me.Label12)
        Me.RoomTempSet_Group.Controls.Add(Me.UnitsLabel5)
        Me.RoomTempSet_Group.Controls.Add(Me.RoomTemp_ActivationCool)
        Me.RoomTempSet_Group.Controls.Add(Me.Stage1CLED)
        Me.RoomTempSet_Group.Controls.Add(Me.CoolingLabel1)
        Me.RoomTempSet_Group.Controls.Add(Me.UnitsLabel4)
        Me.RoomTempSet_Group.Controls.Add(Me.UnitsLabel3)
        Me.RoomTempSet_Group.Controls.Add(Me.UnitsLabel2)
        Me.RoomTempSet_Group.Controls.Add(Me.RoomTemp_Setpoint)
        Me.RoomTempSet_Group.Controls.Add(Me.RoomTemp_Delta)
        Me.RoomTempSet_Group.Controls.Add(Me.RoomTemp_ActivationHeat)
        Me.RoomTempSet_Group.Controls.Add(Me.Stage1HLED)
        Me.RoomTempSet_Group.Controls.Add(Me.Label6)
        Me.RoomTempSet_Group.Controls.Add(Me.Label5)
        Me.RoomTempSet_Group.Controls.Add(Me.Label4)
        Me.RoomTempSet_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempSet_Group.ForeColor = System.Drawing.Color.Black
        Me.RoomTempSet_Group.Location = New System.Drawing.Point(6, 84)
        Me.RoomTempSet_Group.Name = "RoomTempSet_Group"
        Me.RoomTempSet_Group.Size = New System.Drawing.Size(174, 145)
        Me.RoomTempSet_Group.TabIndex = 227
        Me.RoomTempSet_Group.TabStop = False
        Me.RoomTempSet_Group.Text = "Stage 1"
        '
        'Stage1CDisableLED
        '
        Me.Stage1CDisableLED.Image = CType(resources.GetObject("Stage1CDisableLED.Image"), System.Drawing.Image)
        Me.Stage1CDisableLED.Location = New System.Drawing.Point(121, 22)
        Me.Stage1CDisableLED.Name = "Stage1CDisableLED"
        Me.Stage1CDisableLED.Size = New System.Drawing.Size(18, 18)
        Me.Stage1CDisableLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1CDisableLED.TabIndex = 479
        Me.Stage1CDisableLED.TabStop = False
        Me.Stage1CDisableLED.Visible = False
        '
        'CoolingLabel2
        '
        Me.CoolingLabel2.AutoSize = True
        Me.CoolingLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolingLabel2.ForeColor = System.Drawing.Color.Blue
        Me.CoolingLabel2.Location = New System.Drawing.Point(9, 30)
        Me.CoolingLabel2.Name = "CoolingLabel2"
        Me.CoolingLabel2.Size = New System.Drawing.Size(68, 15)
        Me.CoolingLabel2.TabIndex = 482
        Me.CoolingLabel2.Text = "Activation"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(18, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 15)
        Me.Label12.TabIndex = 481
        Me.Label12.Text = "Heating"
        '
        'UnitsLabel5
        '
        Me.UnitsLabel5.AutoSize = True
        Me.UnitsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel5.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel5.Location = New System.Drawing.Point(142, 23)
        Me.UnitsLabel5.Name = "UnitsLabel5"
        Me.UnitsLabel5.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel5.TabIndex = 480
        Me.UnitsLabel5.Text = "°F"
        '
        'RoomTemp_ActivationCool
        '
        Me.RoomTemp_ActivationCool.BackColor = System.Drawing.Color.White
        Me.RoomTemp_ActivationCool.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RoomTemp_ActivationCool.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp_ActivationCool.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp_ActivationCool.Location = New System.Drawing.Point(80, 20)
        Me.RoomTemp_ActivationCool.Name = "RoomTemp_ActivationCool"
        Me.RoomTemp_ActivationCool.Size = New System.Drawing.Size(36, 22)
        Me.RoomTemp_ActivationCool.TabIndex = 477
        Me.RoomTemp_ActivationCool.Text = "0"
        Me.RoomTemp_ActivationCool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stage1CLED
        '
        Me.Stage1CLED.Image = My.Resources.Resources.green_16
        Me.Stage1CLED.Location = New System.Drawing.Point(121, 22)
        Me.Stage1CLED.Name = "Stage1CLED"
        Me.Stage1CLED.Size = New System.Drawing.Size(18, 18)
        Me.Stage1CLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1CLED.TabIndex = 479
        Me.Stage1CLED.TabStop = False
        '
        'CoolingLabel1
        '
        Me.CoolingLabel1.AutoSize = True
        Me.CoolingLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoolingLabel1.ForeColor = System.Drawing.Color.Blue
        Me.CoolingLabel1.Location = New System.Drawing.Point(18, 15)
        Me.CoolingLabel1.Name = "CoolingLabel1"
        Me.CoolingLabel1.Size = New System.Drawing.Size(56, 15)
        Me.CoolingLabel1.TabIndex = 478
        Me.CoolingLabel1.Text = "Cooling"
        Me.CoolingLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'UnitsLabel4
        '
        Me.UnitsLabel4.AutoSize = True
        Me.UnitsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel4.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel4.Location = New System.Drawing.Point(142, 83)
        Me.UnitsLabel4.Name = "UnitsLabel4"
        Me.UnitsLabel4.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel4.TabIndex = 476
        Me.UnitsLabel4.Text = "°F"
        '
        'UnitsLabel3
        '
        Me.UnitsLabel3.AutoSize = True
        Me.UnitsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel3.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel3.Location = New System.Drawing.Point(142, 113)
        Me.UnitsLabel3.Name = "UnitsLabel3"
        Me.UnitsLabel3.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel3.TabIndex = 475
        Me.UnitsLabel3.Text = "°F"
        '
        'UnitsLabel2
        '
        Me.UnitsLabel2.AutoSize = True
        Me.UnitsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel2.ForeColor = System.Drawing.Color.Green
        Me.UnitsLabel2.Location = New System.Drawing.Point(142, 53)
        Me.UnitsLabel2.Name = "UnitsLabel2"
        Me.UnitsLabel2.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel2.TabIndex = 226
        Me.UnitsLabel2.Text = "°F"
        '
        'RoomTemp_ActivationHeat
        '
        Me.RoomTemp_ActivationHeat.BackColor = System.Drawing.Color.White
        Me.RoomTemp_ActivationHeat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RoomTemp_ActivationHeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp_ActivationHeat.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp_ActivationHeat.Location = New System.Drawing.Point(80, 80)
        Me.RoomTemp_ActivationHeat.Name = "RoomTemp_ActivationHeat"
        Me.RoomTemp_ActivationHeat.Size = New System.Drawing.Size(36, 22)
        Me.RoomTemp_ActivationHeat.TabIndex = 6
        Me.RoomTemp_ActivationHeat.Text = "0"
        Me.RoomTemp_ActivationHeat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Stage1HLED
        '
        Me.Stage1HLED.Image = My.Resources.Resources.green_16
        Me.Stage1HLED.Location = New System.Drawing.Point(121, 82)
        Me.Stage1HLED.Name = "Stage1HLED"
        Me.Stage1HLED.Size = New System.Drawing.Size(18, 18)
        Me.Stage1HLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1HLED.TabIndex = 194
        Me.Stage1HLED.TabStop = False
        '
        'RoomRHSet_Group
        '
        Me.RoomRHSet_Group.Controls.Add(Me.UnitsLabel23)
        Me.RoomRHSet_Group.Controls.Add(Me.UnitsLabel22)
        Me.RoomRHSet_Group.Controls.Add(Me.UnitsLabel21)
        Me.RoomRHSet_Group.Controls.Add(Me.RoomRH_Setpoint)
        Me.RoomRHSet_Group.Controls.Add(Me.RoomRH_Activation)
        Me.RoomRHSet_Group.Controls.Add(Me.RoomRH_Delta)
        Me.RoomRHSet_Group.Controls.Add(Me.Label7)
        Me.RoomRHSet_Group.Controls.Add(Me.Stage1RHLED)
        Me.RoomRHSet_Group.Controls.Add(Me.Label8)
        Me.RoomRHSet_Group.Controls.Add(Me.Label9)
        Me.RoomRHSet_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRHSet_Group.ForeColor = System.Drawing.Color.Black
        Me.RoomRHSet_Group.Location = New System.Drawing.Point(186, 84)
        Me.RoomRHSet_Group.Name = "RoomRHSet_Group"
        Me.RoomRHSet_Group.Size = New System.Drawing.Size(178, 104)
        Me.RoomRHSet_Group.TabIndex = 228
        Me.RoomRHSet_Group.TabStop = False
        Me.RoomRHSet_Group.Text = "Stage 1"
        '
        'UnitsLabel23
        '
        Me.UnitsLabel23.AutoSize = True
        Me.UnitsLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel23.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel23.Location = New System.Drawing.Point(142, 79)
        Me.UnitsLabel23.Name = "UnitsLabel23"
        Me.UnitsLabel23.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel23.TabIndex = 480
        Me.UnitsLabel23.Text = "%"
        '
        'UnitsLabel22
        '
        Me.UnitsLabel22.AutoSize = True
        Me.UnitsLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel22.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel22.Location = New System.Drawing.Point(142, 51)
        Me.UnitsLabel22.Name = "UnitsLabel22"
        Me.UnitsLabel22.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel22.TabIndex = 479
        Me.UnitsLabel22.Text = "%"
        '
        'UnitsLabel21
        '
        Me.UnitsLabel21.AutoSize = True
        Me.UnitsLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel21.ForeColor = System.Drawing.Color.Teal
        Me.UnitsLabel21.Location = New System.Drawing.Point(142, 24)
        Me.UnitsLabel21.Name = "UnitsLabel21"
        Me.UnitsLabel21.Size = New System.Drawing.Size(21, 16)
        Me.UnitsLabel21.TabIndex = 477
        Me.UnitsLabel21.Text = "%"
        '
        'RoomRH_Setpoint
        '
        Me.RoomRH_Setpoint.BackColor = System.Drawing.Color.White
        Me.RoomRH_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRH_Setpoint.ForeColor = System.Drawing.Color.Teal
        Me.RoomRH_Setpoint.Location = New System.Drawing.Point(80, 20)
        Me.RoomRH_Setpoint.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.RoomRH_Setpoint.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.RoomRH_Setpoint.Name = "RoomRH_Setpoint"
        Me.RoomRH_Setpoint.ReadOnly = True
        Me.RoomRH_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.RoomRH_Setpoint.TabIndex = 12
        Me.RoomRH_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomRH_Setpoint.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'RoomRH_Activation
        '
        Me.RoomRH_Activation.BackColor = System.Drawing.Color.White
        Me.RoomRH_Activation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RoomRH_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRH_Activation.ForeColor = System.Drawing.Color.Teal
        Me.RoomRH_Activation.Location = New System.Drawing.Point(80, 75)
        Me.RoomRH_Activation.Name = "RoomRH_Activation"
        Me.RoomRH_Activation.Size = New System.Drawing.Size(36, 22)
        Me.RoomRH_Activation.TabIndex = 14
        Me.RoomRH_Activation.Text = "0"
        Me.RoomRH_Activation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RoomRH_Delta
        '
        Me.RoomRH_Delta.BackColor = System.Drawing.Color.White
        Me.RoomRH_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRH_Delta.ForeColor = System.Drawing.Color.Teal
        Me.RoomRH_Delta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RoomRH_Delta.Location = New System.Drawing.Point(80, 47)
        Me.RoomRH_Delta.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.RoomRH_Delta.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.RoomRH_Delta.Name = "RoomRH_Delta"
        Me.RoomRH_Delta.ReadOnly = True
        Me.RoomRH_Delta.Size = New System.Drawing.Size(58, 22)
        Me.RoomRH_Delta.TabIndex = 13
        Me.RoomRH_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomRH_Delta.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 15)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Setpoint"
        '
        'Stage1RHLED
        '
        Me.Stage1RHLED.Image = My.Resources.Resources.green_16
        Me.Stage1RHLED.Location = New System.Drawing.Point(121, 78)
        Me.Stage1RHLED.Name = "Stage1RHLED"
        Me.Stage1RHLED.Size = New System.Drawing.Size(18, 18)
        Me.Stage1RHLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Stage1RHLED.TabIndex = 195
        Me.Stage1RHLED.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(35, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 15)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Delta"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 15)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Activation"
        '
        'RoomRH_Group
        '
        Me.RoomRH_Group.Controls.Add(Me.Label1)
        Me.RoomRH_Group.Controls.Add(Me.A_RoomRH)
        Me.RoomRH_Group.Controls.Add(Me.RoomRH)
        Me.RoomRH_Group.Controls.Add(Me.UnitsLabel20)
        Me.RoomRH_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomRH_Group.ForeColor = System.Drawing.Color.Teal
        Me.RoomRH_Group.Location = New System.Drawing.Point(186, 36)
        Me.RoomRH_Group.Name = "RoomRH_Group"
        Me.RoomRH_Group.Size = New System.Drawing.Size(178, 48)
        Me.RoomRH_Group.TabIndex = 225
        Me.RoomRH_Group.TabStop = False
        Me.RoomRH_Group.Text = "Room RH"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 224
        '
        'A_RoomRH
        '
        Me.A_RoomRH.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RoomRH.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RoomRH.Checked = True
        Me.A_RoomRH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RoomRH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RoomRH.ForeColor = System.Drawing.Color.Black
        Me.A_RoomRH.Image = CType(resources.GetObject("A_RoomRH.Image"), System.Drawing.Image)
        Me.A_RoomRH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RoomRH.Location = New System.Drawing.Point(16, 16)
        Me.A_RoomRH.Name = "A_RoomRH"
        Me.A_RoomRH.Size = New System.Drawing.Size(54, 26)
        Me.A_RoomRH.TabIndex = 10
        Me.A_RoomRH.Text = "Auto"
        Me.A_RoomRH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RoomRH.UseVisualStyleBackColor = True
        '
        'RoomTemp_Group
        '
        Me.RoomTemp_Group.Controls.Add(Me.Label3)
        Me.RoomTemp_Group.Controls.Add(Me.A_RoomTemp)
        Me.RoomTemp_Group.Controls.Add(Me.RoomTemp)
        Me.RoomTemp_Group.Controls.Add(Me.UnitsLabel1)
        Me.RoomTemp_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTemp_Group.ForeColor = System.Drawing.Color.Green
        Me.RoomTemp_Group.Location = New System.Drawing.Point(6, 36)
        Me.RoomTemp_Group.Name = "RoomTemp_Group"
        Me.RoomTemp_Group.Size = New System.Drawing.Size(174, 48)
        Me.RoomTemp_Group.TabIndex = 226
        Me.RoomTemp_Group.TabStop = False
        Me.RoomTemp_Group.Text = "Room Temperature"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 224
        '
        'A_RoomTemp
        '
        Me.A_RoomTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.A_RoomTemp.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.A_RoomTemp.Checked = True
        Me.A_RoomTemp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.A_RoomTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_RoomTemp.ForeColor = System.Drawing.Color.Black
        Me.A_RoomTemp.Image = CType(resources.GetObject("A_RoomTemp.Image"), System.Drawing.Image)
        Me.A_RoomTemp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.A_RoomTemp.Location = New System.Drawing.Point(16, 16)
        Me.A_RoomTemp.Name = "A_RoomTemp"
        Me.A_RoomTemp.Size = New System.Drawing.Size(54, 26)
        Me.A_RoomTemp.TabIndex = 2
        Me.A_RoomTemp.Text = "Auto"
        Me.A_RoomTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_RoomTemp.UseVisualStyleBackColor = True
        '
        'DelaySendReadParametersTimer
        '
        Me.DelaySendReadParametersTimer.Interval = 5000
        '
        'SPUnitsButton
        '
        Me.SPUnitsButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.SPUnitsButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SPUnitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPUnitsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SPUnitsButton.Location = New System.Drawing.Point(110, 5)
        Me.SPUnitsButton.Name = "SPUnitsButton"
        Me.SPUnitsButton.Size = New System.Drawing.Size(91, 26)
        Me.SPUnitsButton.TabIndex = 1
        Me.SPUnitsButton.Text = "STANDARD"
        Me.SPUnitsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SPUnitsButton.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(7, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 15)
        Me.Label26.TabIndex = 377
        Me.Label26.Text = "Setpoint Units"
        '
        'DelayObjectUpdateTimer
        '
        Me.DelayObjectUpdateTimer.Interval = 5000
        '
        'DelayChangeReadParametersTimer
        '
        Me.DelayChangeReadParametersTimer.Interval = 5000
        '
        'RoomTempAuxSetGroup
        '
        Me.RoomTempAuxSetGroup.Controls.Add(Me.UnitsLabel8)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.UnitsLabel7)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.UnitsLabel6)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.RoomTempAux_Setpoint)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.RoomTempAux_Delta)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.RoomTempAux_Activation)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.AuxLED)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.Label13)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.Label14)
        Me.RoomTempAuxSetGroup.Controls.Add(Me.Label15)
        Me.RoomTempAuxSetGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempAuxSetGroup.ForeColor = System.Drawing.Color.DarkOrange
        Me.RoomTempAuxSetGroup.Location = New System.Drawing.Point(6, 230)
        Me.RoomTempAuxSetGroup.Name = "RoomTempAuxSetGroup"
        Me.RoomTempAuxSetGroup.Size = New System.Drawing.Size(174, 104)
        Me.RoomTempAuxSetGroup.TabIndex = 477
        Me.RoomTempAuxSetGroup.TabStop = False
        Me.RoomTempAuxSetGroup.Text = "Auxiliary"
        '
        'UnitsLabel8
        '
        Me.UnitsLabel8.AutoSize = True
        Me.UnitsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel8.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel8.Location = New System.Drawing.Point(142, 74)
        Me.UnitsLabel8.Name = "UnitsLabel8"
        Me.UnitsLabel8.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel8.TabIndex = 476
        Me.UnitsLabel8.Text = "°F"
        '
        'UnitsLabel7
        '
        Me.UnitsLabel7.AutoSize = True
        Me.UnitsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel7.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel7.Location = New System.Drawing.Point(142, 47)
        Me.UnitsLabel7.Name = "UnitsLabel7"
        Me.UnitsLabel7.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel7.TabIndex = 475
        Me.UnitsLabel7.Text = "°F"
        '
        'UnitsLabel6
        '
        Me.UnitsLabel6.AutoSize = True
        Me.UnitsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel6.ForeColor = System.Drawing.Color.DarkOrange
        Me.UnitsLabel6.Location = New System.Drawing.Point(142, 18)
        Me.UnitsLabel6.Name = "UnitsLabel6"
        Me.UnitsLabel6.Size = New System.Drawing.Size(22, 16)
        Me.UnitsLabel6.TabIndex = 226
        Me.UnitsLabel6.Text = "°F"
        '
        'RoomTempAux_Setpoint
        '
        Me.RoomTempAux_Setpoint.BackColor = System.Drawing.Color.White
        Me.RoomTempAux_Setpoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.RoomTempAux_Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempAux_Setpoint.ForeColor = System.Drawing.Color.DarkOrange
        Me.RoomTempAux_Setpoint.Location = New System.Drawing.Point(80, 15)
        Me.RoomTempAux_Setpoint.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.RoomTempAux_Setpoint.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.RoomTempAux_Setpoint.Name = "RoomTempAux_Setpoint"
        Me.RoomTempAux_Setpoint.ReadOnly = True
        Me.RoomTempAux_Setpoint.Size = New System.Drawing.Size(58, 22)
        Me.RoomTempAux_Setpoint.TabIndex = 7
        Me.RoomTempAux_Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomTempAux_Setpoint.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'RoomTempAux_Delta
        '
        Me.RoomTempAux_Delta.BackColor = System.Drawing.Color.White
        Me.RoomTempAux_Delta.Cursor = System.Windows.Forms.Cursors.Default
        Me.RoomTempAux_Delta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempAux_Delta.ForeColor = System.Drawing.Color.DarkOrange
        Me.RoomTempAux_Delta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RoomTempAux_Delta.Location = New System.Drawing.Point(80, 44)
        Me.RoomTempAux_Delta.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RoomTempAux_Delta.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.RoomTempAux_Delta.Name = "RoomTempAux_Delta"
        Me.RoomTempAux_Delta.ReadOnly = True
        Me.RoomTempAux_Delta.Size = New System.Drawing.Size(58, 22)
        Me.RoomTempAux_Delta.TabIndex = 8
        Me.RoomTempAux_Delta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RoomTempAux_Delta.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RoomTempAux_Activation
        '
        Me.RoomTempAux_Activation.BackColor = System.Drawing.Color.White
        Me.RoomTempAux_Activation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RoomTempAux_Activation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoomTempAux_Activation.ForeColor = System.Drawing.Color.DarkOrange
        Me.RoomTempAux_Activation.Location = New System.Drawing.Point(80, 71)
        Me.RoomTempAux_Activation.Name = "RoomTempAux_Activation"
        Me.RoomTempAux_Activation.Size = New System.Drawing.Size(36, 22)
        Me.RoomTempAux_Activation.TabIndex = 9
        Me.RoomTempAux_Activation.Text = "0"
        Me.RoomTempAux_Activation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AuxLED
        '
        Me.AuxLED.Image = My.Resources.Resources.green_16
        Me.AuxLED.Location = New System.Drawing.Point(121, 73)
        Me.AuxLED.Name = "AuxLED"
        Me.AuxLED.Size = New System.Drawing.Size(18, 18)
        Me.AuxLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AuxLED.TabIndex = 194
        Me.AuxLED.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(18, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 15)
        Me.Label13.TabIndex = 149
        Me.Label13.Text = "Setpoint"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(35, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 15)
        Me.Label14.TabIndex = 148
        Me.Label14.Text = "Delta"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(9, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 15)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "Activation"
        '
        'SetDefaultsButton
        '
        Me.SetDefaultsButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.SetDefaultsButton.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SetDefaultsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetDefaultsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SetDefaultsButton.Location = New System.Drawing.Point(186, 308)
        Me.SetDefaultsButton.Name = "SetDefaultsButton"
        Me.SetDefaultsButton.Size = New System.Drawing.Size(178, 26)
        Me.SetDefaultsButton.TabIndex = 478
        Me.SetDefaultsButton.Text = "SET ROOM DEFAULTS"
        Me.SetDefaultsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SetDefaultsButton.UseVisualStyleBackColor = True
        '
        'YelOn16
        '
        Me.YelOn16.Image = My.Resources.Resources.yellow_16_on
        Me.YelOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YelOn16.Location = New System.Drawing.Point(234, 19)
        Me.YelOn16.Name = "YelOn16"
        Me.YelOn16.Size = New System.Drawing.Size(18, 18)
        Me.YelOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.YelOn16.TabIndex = 472
        Me.YelOn16.TabStop = False
        Me.YelOn16.Visible = False
        '
        'AmberOff16
        '
        Me.AmberOff16.Image = CType(resources.GetObject("AmberOff16.Image"), System.Drawing.Image)
        Me.AmberOff16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOff16.Location = New System.Drawing.Point(260, 5)
        Me.AmberOff16.Name = "AmberOff16"
        Me.AmberOff16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOff16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOff16.TabIndex = 470
        Me.AmberOff16.TabStop = False
        Me.AmberOff16.Visible = False
        '
        'AmberOn16
        '
        Me.AmberOn16.Image = CType(resources.GetObject("AmberOn16.Image"), System.Drawing.Image)
        Me.AmberOn16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AmberOn16.Location = New System.Drawing.Point(236, 5)
        Me.AmberOn16.Name = "AmberOn16"
        Me.AmberOn16.Size = New System.Drawing.Size(18, 18)
        Me.AmberOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.AmberOn16.TabIndex = 469
        Me.AmberOn16.TabStop = False
        Me.AmberOn16.Visible = False
        '
        'WhtOff16
        '
        Me.WhtOff16.Image = CType(resources.GetObject("WhtOff16.Image"), System.Drawing.Image)
        Me.WhtOff16.Location = New System.Drawing.Point(236, 9)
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
        Me.GrnOn16.Location = New System.Drawing.Point(264, 9)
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
        Me.RedOff16.Location = New System.Drawing.Point(275, 9)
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
        Me.GrnOff16.Location = New System.Drawing.Point(240, 9)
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
        Me.BlueOn16.Location = New System.Drawing.Point(279, 20)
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
        Me.BlueOff16.Location = New System.Drawing.Point(212, 8)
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
        Me.RedOn16.Location = New System.Drawing.Point(275, 9)
        Me.RedOn16.Name = "RedOn16"
        Me.RedOn16.Size = New System.Drawing.Size(18, 18)
        Me.RedOn16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RedOn16.TabIndex = 190
        Me.RedOn16.TabStop = False
        Me.RedOn16.Visible = False
        '
        'MODBUS_FaultLabel
        '
        Me.MODBUS_FaultLabel.AutoSize = True
        Me.MODBUS_FaultLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODBUS_FaultLabel.ForeColor = System.Drawing.Color.Red
        Me.MODBUS_FaultLabel.Location = New System.Drawing.Point(202, 230)
        Me.MODBUS_FaultLabel.Name = "MODBUS_FaultLabel"
        Me.MODBUS_FaultLabel.Size = New System.Drawing.Size(148, 45)
        Me.MODBUS_FaultLabel.TabIndex = 479
        Me.MODBUS_FaultLabel.Text = "          FAULT!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Check BAPISTAT and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MODBUS connections"
        Me.BAPI_ToolTip.SetToolTip(Me.MODBUS_FaultLabel, resources.GetString("MODBUS_FaultLabel.ToolTip"))
        '
        'MODBUSDisabledLabel
        '
        Me.MODBUSDisabledLabel.AutoSize = True
        Me.MODBUSDisabledLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODBUSDisabledLabel.ForeColor = System.Drawing.Color.Red
        Me.MODBUSDisabledLabel.Location = New System.Drawing.Point(206, 191)
        Me.MODBUSDisabledLabel.Name = "MODBUSDisabledLabel"
        Me.MODBUSDisabledLabel.Size = New System.Drawing.Size(142, 15)
        Me.MODBUSDisabledLabel.TabIndex = 480
        Me.MODBUSDisabledLabel.Text = "MODBUS DISABLED!"
        '
        'ConfigureBAPISTAT4
        '
        Me.ConfigureBAPISTAT4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ConfigureBAPISTAT4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ConfigureBAPISTAT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigureBAPISTAT4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ConfigureBAPISTAT4.Location = New System.Drawing.Point(186, 278)
        Me.ConfigureBAPISTAT4.Name = "ConfigureBAPISTAT4"
        Me.ConfigureBAPISTAT4.Size = New System.Drawing.Size(178, 26)
        Me.ConfigureBAPISTAT4.TabIndex = 481
        Me.ConfigureBAPISTAT4.Text = "CONFIGURE BAPISTAT4"
        Me.ConfigureBAPISTAT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BAPI_ToolTip.SetToolTip(Me.ConfigureBAPISTAT4, resources.GetString("ConfigureBAPISTAT4.ToolTip"))
        Me.ConfigureBAPISTAT4.UseVisualStyleBackColor = True
        '
        'ConfigTimer
        '
        Me.ConfigTimer.Interval = 4000
        '
        'DefaultsTimer
        '
        Me.DefaultsTimer.Interval = 3000
        '
        'BAPI_ToolTip
        '
        Me.BAPI_ToolTip.AutomaticDelay = 1000
        Me.BAPI_ToolTip.IsBalloon = True
        Me.BAPI_ToolTip.ShowAlways = True
        Me.BAPI_ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.BAPI_ToolTip.ToolTipTitle = "BAPISTAT4 PROG SETTINGS (Pages)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(290, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 483
        Me.Label2.Text = "Polling"
        Me.Label2.Visible = False
        '
        'MBPollingLED
        '
        Me.MBPollingLED.Image = My.Resources.Resources.green_16_on
        Me.MBPollingLED.Location = New System.Drawing.Point(346, 8)
        Me.MBPollingLED.Name = "MBPollingLED"
        Me.MBPollingLED.Size = New System.Drawing.Size(18, 18)
        Me.MBPollingLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.MBPollingLED.TabIndex = 484
        Me.MBPollingLED.TabStop = False
        Me.MBPollingLED.Visible = False
        '
        'frmPoolRoomControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(369, 340)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MBPollingLED)
        Me.Controls.Add(Me.ConfigureBAPISTAT4)
        Me.Controls.Add(Me.MODBUSDisabledLabel)
        Me.Controls.Add(Me.MODBUS_FaultLabel)
        Me.Controls.Add(Me.SetDefaultsButton)
        Me.Controls.Add(Me.RoomTempAuxSetGroup)
        Me.Controls.Add(Me.SPUnitsButton)
        Me.Controls.Add(Me.RoomRHSet_Group)
        Me.Controls.Add(Me.RoomTempSet_Group)
        Me.Controls.Add(Me.YelOn16)
        Me.Controls.Add(Me.AmberOff16)
        Me.Controls.Add(Me.AmberOn16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.RoomTemp_Group)
        Me.Controls.Add(Me.RoomRH_Group)
        Me.Controls.Add(Me.WhtOff16)
        Me.Controls.Add(Me.GrnOn16)
        Me.Controls.Add(Me.RedOff16)
        Me.Controls.Add(Me.GrnOff16)
        Me.Controls.Add(Me.BlueOn16)
        Me.Controls.Add(Me.BlueOff16)
        Me.Controls.Add(Me.RedOn16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPoolRoomControl"
        Me.Text = "Pool Room Control (MODBUS)"
        CType(Me.RoomTemp_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomTemp_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RoomTempSet_Group.ResumeLayout(False)
        Me.RoomTempSet_Group.PerformLayout()
        CType(Me.Stage1CDisableLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage1CLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage1HLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RoomRHSet_Group.ResumeLayout(False)
        Me.RoomRHSet_Group.PerformLayout()
        CType(Me.RoomRH_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomRH_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stage1RHLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RoomRH_Group.ResumeLayout(False)
        Me.RoomRH_Group.PerformLayout()
        Me.RoomTemp_Group.ResumeLayout(False)
        Me.RoomTemp_Group.PerformLayout()
        Me.RoomTempAuxSetGroup.ResumeLayout(False)
        Me.RoomTempAuxSetGroup.PerformLayout()
        CType(Me.RoomTempAux_Setpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomTempAux_Delta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuxLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YelOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmberOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhtOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrnOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueOff16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedOn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MBPollingLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UnitsLabel20 As System.Windows.Forms.Label
    Friend WithEvents RoomRH As System.Windows.Forms.TextBox
    Friend WithEvents A_RoomRH As System.Windows.Forms.CheckBox
    Friend WithEvents UnitsLabel1 As System.Windows.Forms.Label
    Friend WithEvents RoomTemp As System.Windows.Forms.TextBox
    Friend WithEvents A_RoomTemp As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RoomTemp_Setpoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomTemp_Delta As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrnOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents GrnOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RedOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents BlueOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents Stage1HLED As System.Windows.Forms.PictureBox
    Friend WithEvents RoomTempSet_Group As System.Windows.Forms.GroupBox
    Friend WithEvents WhtOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents RoomRHSet_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Stage1RHLED As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RoomRH_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RoomTemp_Group As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RoomRH_Setpoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomRH_Delta As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelaySendReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents RoomTemp_ActivationHeat As System.Windows.Forms.Label
    Friend WithEvents RoomRH_Activation As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel4 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel3 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel23 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel22 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel21 As System.Windows.Forms.Label
    Friend WithEvents SPUnitsButton As System.Windows.Forms.CheckBox
    Friend WithEvents DelayObjectUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents AmberOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents AmberOff16 As System.Windows.Forms.PictureBox
    Friend WithEvents DelayChangeReadParametersTimer As System.Windows.Forms.Timer
    Friend WithEvents YelOn16 As System.Windows.Forms.PictureBox
    Friend WithEvents RoomTempAuxSetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UnitsLabel8 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel7 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel6 As System.Windows.Forms.Label
    Friend WithEvents RoomTempAux_Setpoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomTempAux_Delta As System.Windows.Forms.NumericUpDown
    Friend WithEvents RoomTempAux_Activation As System.Windows.Forms.Label
    Friend WithEvents AuxLED As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel5 As System.Windows.Forms.Label
    Friend WithEvents RoomTemp_ActivationCool As System.Windows.Forms.Label
    Friend WithEvents Stage1CLED As System.Windows.Forms.PictureBox
    Friend WithEvents CoolingLabel1 As System.Windows.Forms.Label
    Friend WithEvents CoolingLabel2 As System.Windows.Forms.Label
    Friend WithEvents SetDefaultsButton As System.Windows.Forms.CheckBox
    Friend WithEvents Stage1CDisableLED As System.Windows.Forms.PictureBox
    Friend WithEvents MODBUS_FaultLabel As System.Windows.Forms.Label
    Friend WithEvents MODBUSDisabledLabel As System.Windows.Forms.Label
    Friend WithEvents ConfigureBAPISTAT4 As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigTimer As System.Windows.Forms.Timer
    Friend WithEvents DefaultsTimer As System.Windows.Forms.Timer
    Friend WithEvents BAPI_ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MBPollingLED As System.Windows.Forms.PictureBox
End Class
