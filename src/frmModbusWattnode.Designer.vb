<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModbusWattnode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModbusWattnode))
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Baudrate = New System.Windows.Forms.ComboBox()
        Me.Parity = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.BaseReadRegister = New System.Windows.Forms.TextBox()
        Me.ReadRegisterQuantity = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.WriteValue = New System.Windows.Forms.TextBox()
        Me.WriteRegister = New System.Windows.Forms.TextBox()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.CommsType = New System.Windows.Forms.ComboBox()
        Me.RegisterOffset = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UpdateValuesTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TotalEnergyLabel = New System.Windows.Forms.Label()
        Me.InputPowerLabel = New System.Windows.Forms.Label()
        Me.VoltageLabel = New System.Windows.Forms.Label()
        Me.FrequencyLabel = New System.Windows.Forms.Label()
        Me.AutoRefresh = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PowerGroup = New System.Windows.Forms.GroupBox()
        Me.InputPower = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TotalEnergy = New System.Windows.Forms.Label()
        Me.Voltage = New System.Windows.Forms.Label()
        Me.DatalogPower = New System.Windows.Forms.Label()
        Me.Frequency = New System.Windows.Forms.Label()
        Me.CurrentDrawGroup = New System.Windows.Forms.GroupBox()
        Me.CurentDraw2 = New System.Windows.Forms.Label()
        Me.CurentDraw1 = New System.Windows.Forms.Label()
        Me.CDGLabel1 = New System.Windows.Forms.Label()
        Me.CDGLabel2 = New System.Windows.Forms.Label()
        Me.CDGLabel3 = New System.Windows.Forms.Label()
        Me.CurentDraw3 = New System.Windows.Forms.Label()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.DataTab = New System.Windows.Forms.TabPage()
        Me.InfoTab = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RawDataList = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AutoPollTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PowerGroup.SuspendLayout()
        Me.CurrentDrawGroup.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.DataTab.SuspendLayout()
        Me.InfoTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(10, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 15)
        Me.Label12.TabIndex = 379
        Me.Label12.Text = "Address"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address
        '
        Me.Address.AcceptsReturn = True
        Me.Address.BackColor = System.Drawing.Color.White
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Location = New System.Drawing.Point(6, 25)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(60, 20)
        Me.Address.TabIndex = 383
        Me.Address.Text = "0"
        Me.Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(76, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 389
        Me.Label2.Text = "Baud Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(168, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 390
        Me.Label3.Text = "Parity"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Baudrate
        '
        Me.Baudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Baudrate.FormattingEnabled = True
        Me.Baudrate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.Baudrate.Location = New System.Drawing.Point(72, 25)
        Me.Baudrate.Name = "Baudrate"
        Me.Baudrate.Size = New System.Drawing.Size(80, 21)
        Me.Baudrate.TabIndex = 391
        '
        'Parity
        '
        Me.Parity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Parity.FormattingEnabled = True
        Me.Parity.Items.AddRange(New Object() {"NONE", "ODD", "EVEN"})
        Me.Parity.Location = New System.Drawing.Point(158, 25)
        Me.Parity.Name = "Parity"
        Me.Parity.Size = New System.Drawing.Size(80, 21)
        Me.Parity.TabIndex = 392
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 15)
        Me.Label5.TabIndex = 396
        Me.Label5.Text = "Communications Type"
        '
        'ReadButton
        '
        Me.ReadButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadButton.Location = New System.Drawing.Point(6, 168)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(95, 48)
        Me.ReadButton.TabIndex = 398
        Me.ReadButton.Text = "Read Registers"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'BaseReadRegister
        '
        Me.BaseReadRegister.Location = New System.Drawing.Point(108, 170)
        Me.BaseReadRegister.Name = "BaseReadRegister"
        Me.BaseReadRegister.Size = New System.Drawing.Size(79, 20)
        Me.BaseReadRegister.TabIndex = 399
        Me.BaseReadRegister.Text = "1343"
        Me.BaseReadRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReadRegisterQuantity
        '
        Me.ReadRegisterQuantity.Location = New System.Drawing.Point(108, 196)
        Me.ReadRegisterQuantity.Name = "ReadRegisterQuantity"
        Me.ReadRegisterQuantity.Size = New System.Drawing.Size(79, 20)
        Me.ReadRegisterQuantity.TabIndex = 400
        Me.ReadRegisterQuantity.Text = "1"
        Me.ReadRegisterQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(193, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 401
        Me.Label4.Text = "Base Register"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(193, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 402
        Me.Label6.Text = "Quantity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(188, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 15)
        Me.Label7.TabIndex = 407
        Me.Label7.Text = "Value"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(188, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 15)
        Me.Label8.TabIndex = 406
        Me.Label8.Text = "Register"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WriteValue
        '
        Me.WriteValue.Location = New System.Drawing.Point(106, 129)
        Me.WriteValue.Name = "WriteValue"
        Me.WriteValue.Size = New System.Drawing.Size(79, 20)
        Me.WriteValue.TabIndex = 405
        Me.WriteValue.Text = "0"
        Me.WriteValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WriteRegister
        '
        Me.WriteRegister.Location = New System.Drawing.Point(107, 103)
        Me.WriteRegister.Name = "WriteRegister"
        Me.WriteRegister.Size = New System.Drawing.Size(79, 20)
        Me.WriteRegister.TabIndex = 404
        Me.WriteRegister.Text = "1343"
        Me.WriteRegister.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WriteButton
        '
        Me.WriteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteButton.Location = New System.Drawing.Point(6, 102)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(95, 47)
        Me.WriteButton.TabIndex = 408
        Me.WriteButton.Text = "Write Register"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'CommsType
        '
        Me.CommsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CommsType.FormattingEnabled = True
        Me.CommsType.Items.AddRange(New Object() {"SERIAL (Debug)", "MODBUS RTU", ""})
        Me.CommsType.Location = New System.Drawing.Point(6, 66)
        Me.CommsType.Name = "CommsType"
        Me.CommsType.Size = New System.Drawing.Size(150, 21)
        Me.CommsType.TabIndex = 410
        '
        'RegisterOffset
        '
        Me.RegisterOffset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RegisterOffset.FormattingEnabled = True
        Me.RegisterOffset.Items.AddRange(New Object() {"NO", "YES"})
        Me.RegisterOffset.Location = New System.Drawing.Point(245, 25)
        Me.RegisterOffset.Name = "RegisterOffset"
        Me.RegisterOffset.Size = New System.Drawing.Size(80, 21)
        Me.RegisterOffset.TabIndex = 412
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(241, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 15)
        Me.Label10.TabIndex = 413
        Me.Label10.Text = "Register Offset"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UpdateValuesTimer
        '
        Me.UpdateValuesTimer.Interval = 1000
        '
        'TotalEnergyLabel
        '
        Me.TotalEnergyLabel.AutoSize = True
        Me.TotalEnergyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEnergyLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalEnergyLabel.Location = New System.Drawing.Point(107, 113)
        Me.TotalEnergyLabel.Name = "TotalEnergyLabel"
        Me.TotalEnergyLabel.Size = New System.Drawing.Size(148, 15)
        Me.TotalEnergyLabel.TabIndex = 415
        Me.TotalEnergyLabel.Text = "1201 - Total Energy (kWh)"
        Me.TotalEnergyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalEnergyLabel.Visible = False
        '
        'InputPowerLabel
        '
        Me.InputPowerLabel.AutoSize = True
        Me.InputPowerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputPowerLabel.ForeColor = System.Drawing.Color.Black
        Me.InputPowerLabel.Location = New System.Drawing.Point(89, 22)
        Me.InputPowerLabel.Name = "InputPowerLabel"
        Me.InputPowerLabel.Size = New System.Drawing.Size(151, 15)
        Me.InputPowerLabel.TabIndex = 417
        Me.InputPowerLabel.Text = "1209 - Input Power (Watts)"
        Me.InputPowerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VoltageLabel
        '
        Me.VoltageLabel.AutoSize = True
        Me.VoltageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageLabel.ForeColor = System.Drawing.Color.Black
        Me.VoltageLabel.Location = New System.Drawing.Point(89, 76)
        Me.VoltageLabel.Name = "VoltageLabel"
        Me.VoltageLabel.Size = New System.Drawing.Size(146, 15)
        Me.VoltageLabel.TabIndex = 419
        Me.VoltageLabel.Text = "1218 - Line Voltage (VAC)"
        Me.VoltageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrequencyLabel
        '
        Me.FrequencyLabel.AutoSize = True
        Me.FrequencyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyLabel.ForeColor = System.Drawing.Color.Black
        Me.FrequencyLabel.Location = New System.Drawing.Point(89, 102)
        Me.FrequencyLabel.Name = "FrequencyLabel"
        Me.FrequencyLabel.Size = New System.Drawing.Size(128, 15)
        Me.FrequencyLabel.TabIndex = 421
        Me.FrequencyLabel.Text = "1221 - Frequency (Hz)"
        Me.FrequencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoRefresh
        '
        Me.AutoRefresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AutoRefresh.FormattingEnabled = True
        Me.AutoRefresh.Items.AddRange(New Object() {"OFF", "ON"})
        Me.AutoRefresh.Location = New System.Drawing.Point(246, 66)
        Me.AutoRefresh.Name = "AutoRefresh"
        Me.AutoRefresh.Size = New System.Drawing.Size(80, 21)
        Me.AutoRefresh.TabIndex = 422
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Green
        Me.Label15.Location = New System.Drawing.Point(185, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 30)
        Me.Label15.TabIndex = 423
        Me.Label15.Text = " Auto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Refresh"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PowerGroup
        '
        Me.PowerGroup.Controls.Add(Me.InputPower)
        Me.PowerGroup.Controls.Add(Me.Label17)
        Me.PowerGroup.Controls.Add(Me.FrequencyLabel)
        Me.PowerGroup.Controls.Add(Me.TotalEnergy)
        Me.PowerGroup.Controls.Add(Me.Voltage)
        Me.PowerGroup.Controls.Add(Me.TotalEnergyLabel)
        Me.PowerGroup.Controls.Add(Me.InputPowerLabel)
        Me.PowerGroup.Controls.Add(Me.VoltageLabel)
        Me.PowerGroup.Controls.Add(Me.DatalogPower)
        Me.PowerGroup.Controls.Add(Me.Frequency)
        Me.PowerGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerGroup.Location = New System.Drawing.Point(6, 226)
        Me.PowerGroup.Name = "PowerGroup"
        Me.PowerGroup.Size = New System.Drawing.Size(267, 138)
        Me.PowerGroup.TabIndex = 427
        Me.PowerGroup.TabStop = False
        Me.PowerGroup.Text = "Power Data"
        '
        'InputPower
        '
        Me.InputPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputPower.Location = New System.Drawing.Point(6, 20)
        Me.InputPower.Name = "InputPower"
        Me.InputPower.Size = New System.Drawing.Size(80, 21)
        Me.InputPower.TabIndex = 428
        Me.InputPower.Text = "0"
        Me.InputPower.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(90, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 15)
        Me.Label17.TabIndex = 427
        Me.Label17.Text = "Last Datalogged Power (Watts)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalEnergy
        '
        Me.TotalEnergy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalEnergy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEnergy.Location = New System.Drawing.Point(165, 104)
        Me.TotalEnergy.Name = "TotalEnergy"
        Me.TotalEnergy.Size = New System.Drawing.Size(80, 21)
        Me.TotalEnergy.TabIndex = 432
        Me.TotalEnergy.Text = "0"
        Me.TotalEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalEnergy.Visible = False
        '
        'Voltage
        '
        Me.Voltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage.Location = New System.Drawing.Point(6, 74)
        Me.Voltage.Name = "Voltage"
        Me.Voltage.Size = New System.Drawing.Size(80, 21)
        Me.Voltage.TabIndex = 430
        Me.Voltage.Text = "0"
        Me.Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DatalogPower
        '
        Me.DatalogPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatalogPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatalogPower.Location = New System.Drawing.Point(6, 47)
        Me.DatalogPower.Name = "DatalogPower"
        Me.DatalogPower.Size = New System.Drawing.Size(80, 21)
        Me.DatalogPower.TabIndex = 429
        Me.DatalogPower.Text = "0"
        Me.DatalogPower.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frequency
        '
        Me.Frequency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frequency.Location = New System.Drawing.Point(6, 100)
        Me.Frequency.Name = "Frequency"
        Me.Frequency.Size = New System.Drawing.Size(80, 21)
        Me.Frequency.TabIndex = 431
        Me.Frequency.Text = "0"
        Me.Frequency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentDrawGroup
        '
        Me.CurrentDrawGroup.Controls.Add(Me.CurentDraw2)
        Me.CurrentDrawGroup.Controls.Add(Me.CurentDraw1)
        Me.CurrentDrawGroup.Controls.Add(Me.CDGLabel1)
        Me.CurrentDrawGroup.Controls.Add(Me.CDGLabel2)
        Me.CurrentDrawGroup.Controls.Add(Me.CDGLabel3)
        Me.CurrentDrawGroup.Controls.Add(Me.CurentDraw3)
        Me.CurrentDrawGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentDrawGroup.Location = New System.Drawing.Point(6, 370)
        Me.CurrentDrawGroup.Name = "CurrentDrawGroup"
        Me.CurrentDrawGroup.Size = New System.Drawing.Size(267, 100)
        Me.CurrentDrawGroup.TabIndex = 428
        Me.CurrentDrawGroup.TabStop = False
        Me.CurrentDrawGroup.Text = "Current Draws"
        '
        'CurentDraw2
        '
        Me.CurentDraw2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurentDraw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurentDraw2.Location = New System.Drawing.Point(6, 46)
        Me.CurentDraw2.Name = "CurentDraw2"
        Me.CurentDraw2.Size = New System.Drawing.Size(80, 21)
        Me.CurentDraw2.TabIndex = 434
        Me.CurentDraw2.Text = "0"
        Me.CurentDraw2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurentDraw1
        '
        Me.CurentDraw1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurentDraw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurentDraw1.Location = New System.Drawing.Point(7, 20)
        Me.CurentDraw1.Name = "CurentDraw1"
        Me.CurentDraw1.Size = New System.Drawing.Size(80, 21)
        Me.CurentDraw1.TabIndex = 433
        Me.CurentDraw1.Text = "0"
        Me.CurentDraw1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CDGLabel1
        '
        Me.CDGLabel1.AutoSize = True
        Me.CDGLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDGLabel1.ForeColor = System.Drawing.Color.Black
        Me.CDGLabel1.Location = New System.Drawing.Point(89, 22)
        Me.CDGLabel1.Name = "CDGLabel1"
        Me.CDGLabel1.Size = New System.Drawing.Size(140, 15)
        Me.CDGLabel1.TabIndex = 417
        Me.CDGLabel1.Text = "1351 - Line 1 Current (A)"
        Me.CDGLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CDGLabel2
        '
        Me.CDGLabel2.AutoSize = True
        Me.CDGLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDGLabel2.ForeColor = System.Drawing.Color.Black
        Me.CDGLabel2.Location = New System.Drawing.Point(89, 48)
        Me.CDGLabel2.Name = "CDGLabel2"
        Me.CDGLabel2.Size = New System.Drawing.Size(140, 15)
        Me.CDGLabel2.TabIndex = 419
        Me.CDGLabel2.Text = "1352 - Line 2 Current (A)"
        Me.CDGLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CDGLabel3
        '
        Me.CDGLabel3.AutoSize = True
        Me.CDGLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDGLabel3.ForeColor = System.Drawing.Color.Black
        Me.CDGLabel3.Location = New System.Drawing.Point(89, 74)
        Me.CDGLabel3.Name = "CDGLabel3"
        Me.CDGLabel3.Size = New System.Drawing.Size(140, 15)
        Me.CDGLabel3.TabIndex = 421
        Me.CDGLabel3.Text = "1353 - Line 3 Current (A)"
        Me.CDGLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurentDraw3
        '
        Me.CurentDraw3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurentDraw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurentDraw3.Location = New System.Drawing.Point(6, 72)
        Me.CurentDraw3.Name = "CurentDraw3"
        Me.CurentDraw3.Size = New System.Drawing.Size(80, 21)
        Me.CurentDraw3.TabIndex = 435
        Me.CurentDraw3.Text = "0"
        Me.CurentDraw3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.DataTab)
        Me.TabControl.Controls.Add(Me.InfoTab)
        Me.TabControl.Location = New System.Drawing.Point(6, 6)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(344, 503)
        Me.TabControl.TabIndex = 429
        '
        'DataTab
        '
        Me.DataTab.Controls.Add(Me.WriteButton)
        Me.DataTab.Controls.Add(Me.PowerGroup)
        Me.DataTab.Controls.Add(Me.CurrentDrawGroup)
        Me.DataTab.Controls.Add(Me.Label15)
        Me.DataTab.Controls.Add(Me.Label12)
        Me.DataTab.Controls.Add(Me.AutoRefresh)
        Me.DataTab.Controls.Add(Me.Address)
        Me.DataTab.Controls.Add(Me.Label10)
        Me.DataTab.Controls.Add(Me.Label2)
        Me.DataTab.Controls.Add(Me.RegisterOffset)
        Me.DataTab.Controls.Add(Me.Label3)
        Me.DataTab.Controls.Add(Me.Baudrate)
        Me.DataTab.Controls.Add(Me.CommsType)
        Me.DataTab.Controls.Add(Me.Parity)
        Me.DataTab.Controls.Add(Me.Label5)
        Me.DataTab.Controls.Add(Me.ReadButton)
        Me.DataTab.Controls.Add(Me.Label7)
        Me.DataTab.Controls.Add(Me.BaseReadRegister)
        Me.DataTab.Controls.Add(Me.Label8)
        Me.DataTab.Controls.Add(Me.ReadRegisterQuantity)
        Me.DataTab.Controls.Add(Me.WriteValue)
        Me.DataTab.Controls.Add(Me.Label4)
        Me.DataTab.Controls.Add(Me.WriteRegister)
        Me.DataTab.Controls.Add(Me.Label6)
        Me.DataTab.Location = New System.Drawing.Point(4, 22)
        Me.DataTab.Name = "DataTab"
        Me.DataTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DataTab.Size = New System.Drawing.Size(336, 477)
        Me.DataTab.TabIndex = 0
        Me.DataTab.Text = "Data"
        Me.DataTab.UseVisualStyleBackColor = True
        '
        'InfoTab
        '
        Me.InfoTab.Controls.Add(Me.Label9)
        Me.InfoTab.Controls.Add(Me.RawDataList)
        Me.InfoTab.Controls.Add(Me.Label1)
        Me.InfoTab.Location = New System.Drawing.Point(4, 22)
        Me.InfoTab.Name = "InfoTab"
        Me.InfoTab.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoTab.Size = New System.Drawing.Size(336, 477)
        Me.InfoTab.TabIndex = 1
        Me.InfoTab.Text = "Register Info"
        Me.InfoTab.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 15)
        Me.Label9.TabIndex = 426
        Me.Label9.Text = "Recieved Data"
        '
        'RawDataList
        '
        Me.RawDataList.FormattingEnabled = True
        Me.RawDataList.Location = New System.Drawing.Point(6, 25)
        Me.RawDataList.Name = "RawDataList"
        Me.RawDataList.Size = New System.Drawing.Size(93, 446)
        Me.RawDataList.TabIndex = 427
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(104, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 463)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'AutoPollTimer
        '
        Me.AutoPollTimer.Interval = 5000
        '
        'frmModbusWattnode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 515)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(370, 554)
        Me.MinimumSize = New System.Drawing.Size(370, 554)
        Me.Name = "frmModbusWattnode"
        Me.Text = "MODBUS - Wattnode Power Meter"
        Me.PowerGroup.ResumeLayout(False)
        Me.PowerGroup.PerformLayout()
        Me.CurrentDrawGroup.ResumeLayout(False)
        Me.CurrentDrawGroup.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.DataTab.ResumeLayout(False)
        Me.DataTab.PerformLayout()
        Me.InfoTab.ResumeLayout(False)
        Me.InfoTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents Parity As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ReadButton As System.Windows.Forms.Button
    Friend WithEvents BaseReadRegister As System.Windows.Forms.TextBox
    Friend WithEvents ReadRegisterQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents WriteValue As System.Windows.Forms.TextBox
    Friend WithEvents WriteRegister As System.Windows.Forms.TextBox
    Friend WithEvents WriteButton As System.Windows.Forms.Button
    Friend WithEvents CommsType As System.Windows.Forms.ComboBox
    Friend WithEvents RegisterOffset As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents UpdateValuesTimer As System.Windows.Forms.Timer
    Friend WithEvents TotalEnergyLabel As System.Windows.Forms.Label
    Friend WithEvents InputPowerLabel As System.Windows.Forms.Label
    Friend WithEvents VoltageLabel As System.Windows.Forms.Label
    Friend WithEvents FrequencyLabel As System.Windows.Forms.Label
    Friend WithEvents AutoRefresh As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PowerGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CurrentDrawGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CDGLabel1 As System.Windows.Forms.Label
    Friend WithEvents CDGLabel2 As System.Windows.Forms.Label
    Friend WithEvents CDGLabel3 As System.Windows.Forms.Label
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents DataTab As System.Windows.Forms.TabPage
    Friend WithEvents InfoTab As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RawDataList As System.Windows.Forms.ListBox
    Friend WithEvents InputPower As System.Windows.Forms.Label
    Friend WithEvents TotalEnergy As System.Windows.Forms.Label
    Friend WithEvents Voltage As System.Windows.Forms.Label
    Friend WithEvents DatalogPower As System.Windows.Forms.Label
    Friend WithEvents Frequency As System.Windows.Forms.Label
    Friend WithEvents CurentDraw2 As System.Windows.Forms.Label
    Friend WithEvents CurentDraw1 As System.Windows.Forms.Label
    Friend WithEvents CurentDraw3 As System.Windows.Forms.Label
    Friend WithEvents AutoPollTimer As System.Windows.Forms.Timer
End Class
