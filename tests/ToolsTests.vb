Imports System.ComponentModel

' J92-J115: Indoor Fan, PWM Channels, Parameters, MODBUS (Generic, Wattnode), Objects, Pool Room Control, Self Test,
' Set Air AUX and ICR Sampling windows, through their own handlers, timers and UpdateForm.
Public Class ToolsTests
    Inherits CleanTest

    ' The window's Load as Show raises it (Show itself is left out: Mono raises Load twice for a form that joins its
    ' MDI parent in Load).
    Private Shared Sub Load(ByVal f As Form)
        ' Through Raise, OnLoad is found by reflection as a non-public method taking EventArgs, so
        ' only the window's Load handlers run and nothing is shown. The tests then drive
        ' UpdateForm and the timers' ticks themselves.
        Raise(f, "OnLoad")
    End Sub

    '---------------------------------------------------------------- frmIndoorFan

    <Fact>
    Public Sub J92_indoor_fan_shows_airflow_and_the_size_limits_of_the_speed_table()
        Using f As New frmIndoorFan()
            eepromparameters(1) = 7                         ' size 7: G 700-1000, emergency 2000 CFM
            eepromparameters(73) = 1200
            eepromparameters(74) = 800
            ' obj(83) is the fan speed in percent (J93 sends it as OP 83), so the expected CFM of
            ' 600 is 50 % of the 1200 in p73.
            obj(83).SingleValue = 50
            ' Bumping ParameterChanged before UpdateForm is how these tests get the window to take
            ' up parameters set behind its back.
            ParameterChanged += 1US
            f.UpdateForm()
            ' The L/s figures follow from the CFM ones at about 0.472 L/s per CFM: 600 gives 283,
            ' and p74's 800 gives 378.
            Assert.Equal({"600", "283", "378", "2000"}, {f.CFM.Text, f.LPS.Text, f.FHS_G_LPS.Text, f.FHS_E.Text})
            Assert.Equal({700D, 1000D}, {f.FHS_G.Minimum, f.FHS_G.Maximum})
            Assert.Equal("800", f.FHS_G.Text)              ' the board's value, not the size minimum
        End Using
    End Sub

    <Fact>
    Public Sub J93_manual_fan_speed_and_airflow_reduction()
        Using f As New frmIndoorFan()
            f.UpdateForm()
            Raise(f.SYSTEM_AR, "OnClick")                  ' Auto: the click is undone, nothing sent
            ' Clicking the Auto box queues OS 83 1; only after that does validating the typed
            ' speed queue OP 83 42.5.
            Raise(f.A_FAN, "OnClick")
            f.IndoorFanSpeed.Text = "42.5"
            Raise(f.IndoorFanSpeed, "OnValidating", New CancelEventArgs())
            Raise(f.A_SYSTEM_AR, "OnClick")
            Raise(f.SYSTEM_AR, "OnClick")
            ' There are four commands, not five: the first SYSTEM_AR click, made while still in
            ' Auto, queued nothing.
            Assert.Equal({"OS 83 1", "OP 83 42.5", "OS 6 1", "OP 6 1"}, Queued())
            ' The manual speed is mirrored into the residential series window's own speed box.
            Assert.Equal("42.5", Forms.frmSeries_Residential.IndoorFanSpeed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Fan_speed_outside_0_to_100_is_clamped_then_sent()
        Using f As New frmIndoorFan()
            ' Setting Checked directly, unlike a click, queues no OS line, so only the two OP
            ' lines appear.
            f.A_FAN.Checked = False
            ' 150 is pulled down to 100 and -5 up to 0, and the clamped value, not the typed one,
            ' is sent each time.
            f.IndoorFanSpeed.Text = "150"
            Raise(f.IndoorFanSpeed, "OnValidating", New CancelEventArgs())
            Assert.Equal("100", f.IndoorFanSpeed.Text)
            f.IndoorFanSpeed.Text = "-5"
            Raise(f.IndoorFanSpeed, "OnValidating", New CancelEventArgs())
            Assert.Equal("0", f.IndoorFanSpeed.Text)
            Assert.Equal({"OP 83 100", "OP 83 0"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J94_a_speed_table_change_writes_all_seven_after_3_s_then_reads_back()
        Using f As New frmIndoorFan()
            ' p76 to p79 stay 0 after StartClean, so the expected writes carry 0 for them. The
            ' table runs from p74 to p80, seven entries.
            eepromparameters(74) = 400 : eepromparameters(75) = 600 : eepromparameters(80) = 15
            ParameterChanged += 1US
            f.UpdateForm()
            ' Releasing the mouse on a speed spinner arms the 3 s delay timer rather than writing
            ' at once.
            MouseUp(f.FHS_Y1_HEAT)
            Assert.Equal(3000, f.DelayChangeReadParametersTimer.Interval)
            ' The delay timer's tick leaves the window disabled. By the send timer's tick the
            ' queue holds all seven WP lines and then RP, and the window is enabled again.
            Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Assert.False(f.Enabled)
            Raise(f.DelaySendReadParametersTimer, "OnTick")
            Assert.Equal({"WP 74 400", "WP 75 600", "WP 76 0", "WP 77 0", "WP 78 0", "WP 79 0", "WP 80 15", "RP"}, Queued())
            Assert.True(f.Enabled)
            Assert.Equal("Indoor Fan", f.Text)
        End Using
    End Sub

    '---------------------------------------------------------------- frmPWMChannels

    <Fact>
    Public Sub J95_PWM_channel_view_then_manual_value()
        Using f As New frmPWMChannels()
            ' Model 20 in p0 labels PWM channel 3 as OV2. Channel n maps to object 62 + n: channel
            ' 3 sends OP 65 here, and channel 4 sends OP 66 below.
            eepromparameters(0) = 20
            obj(65).SingleValue = 37.26F
            f.UpdateForm()
            ' 37.26 shows rounded to one decimal, and the progress bar shows 37.
            Assert.Equal({"OV2", "37.3", "Auto"}, {f.PWM3Label.Text, f.PWM_3.Text, f.A_PWM_3.Text})
            Assert.Equal(37, f.PWM3ProgressBar.Value)
            Raise(f.A_PWM_3, "OnClick")
            f.PWM_3.Text = "55.5"
            Raise(f.PWM_3, "OnValidating", New CancelEventArgs())
            Assert.Equal({"OS 65 1", "OP 65 55.5"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub PWM_value_is_clamped_to_100_and_sent_only_in_manual()
        Using f As New frmPWMChannels()
            ' Channel 2 is left in Auto, so its value is never sent. Channel 4 is in manual, so
            ' 150 is clamped and sent as OP 66 100. Both flags are set directly, so no OS line is
            ' queued.
            f.A_PWM_2.Checked = True
            f.PWM_2.Text = "20"
            Raise(f.PWM_2, "OnValidating", New CancelEventArgs())
            f.A_PWM_4.Checked = False
            f.PWM_4.Text = "150"
            Raise(f.PWM_4, "OnValidating", New CancelEventArgs())
            Assert.Equal({"OP 66 100"}, Queued())
        End Using
    End Sub

    '---------------------------------------------------------------- frmParameters

    ' Creating the window asks first (a modal box, answered here); the grid shows p(i) in row i once the
    ' parameters change.
    <Fact>
    Public Sub J96_raw_parameter_rows_after_Yes()
        ' Answer has to be armed before New, because the constructor itself shows the modal System
        ' Parameters box; Answered is already filled when New returns.
        Answer("Yes")
        Dim f As New frmParameters()
        Assert.Equal({"System Parameters"}, Answered)
        Using f
            eepromparameters(0) = 20 : eepromparameters(210) = 7
            sizeofparameters = 212
            ParameterChanged += 1US
            ' Load fills one row per parameter up to sizeofparameters (212), with the name in
            ' column 0 and the value in column 1, so row 210 shows p210's 7.
            Load(f)
            Assert.Equal(212, f.ParameterList.Rows.Count)
            Assert.Equal({"MODEL SERIES", "20", "7"}, {CStr(f.ParameterList.Item(0, 0).Value), CStr(f.ParameterList.Item(1, 0).Value), CStr(f.ParameterList.Item(1, 210).Value)})
        End Using
    End Sub

    <Fact>
    Public Sub Parameters_window_closes_when_the_warning_is_not_accepted()
        ' After No, Load disposes of the window before any row is added or any command is queued.
        Answer("No")
        Dim f As New frmParameters()
        Load(f)
        Assert.True(f.IsDisposed)
        Assert.Equal(0, f.ParameterList.Rows.Count)
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub J97_J98_editing_a_value_writes_that_row_then_reads_all()
        Answer("Yes")
        Using f As New frmParameters()
            Load(f)
            f.ParameterList.Item(1, 28).Value = "90"
            ' This drops whatever Load asked for, so only the edit's own commands are checked.
            Queued()
            Answer("OK")
            ' The modal box runs its own message loop, in which Answer's timer clicks OK, so Raise
            ' returns only after the box has closed. WP 28 90 and RP are queued before the box,
            ' and since BeforeBox equals the whole queue afterwards, nothing is queued once it is
            ' answered.
            Raise(f.ParameterList, "OnCellEndEdit", New DataGridViewCellEventArgs(1, 28))
            Assert.Equal({"System Parameters"}, Answered)
            Assert.Equal({"WP 28 90", "RP"}, BeforeBox.Take(2))
            Assert.Equal(BeforeBox, Queued())
            Raise(f.SYNCParameters, "OnClick")
            Assert.Equal({"RP"}, Queued())
            f.ParameterList.Item(1, 29).Value = Nothing     ' an edit left empty writes nothing
            Answer("OK")
            Raise(f.ParameterList, "OnCellEndEdit", New DataGridViewCellEventArgs(1, 29))
            Assert.Empty(Queued())
            ' The empty edit also shows no box, so Answered stays empty.
            Assert.Empty(Answered)
        End Using
    End Sub

    '---------------------------------------------------------------- frmModbusGeneric / frmModbusWattnode

    <Fact>
    Public Sub J99_MODBUS_link_settings_are_shown_and_written()
        ' p196 holds the baud rate divided by ten: 3840 shows as 38400, and choosing index 4
        ' writes 11520, that is 115200. A p197 of 1 shows as ODD.
        eepromparameters(195) = 65535 : eepromparameters(196) = 3840 : eepromparameters(197) = 1
        Using f As New frmModbusGeneric()
            Load(f)
            Assert.Equal({"1", "38400", "ODD", "SERIAL (Debug)"}, {f.Address.Text, CStr(f.Baudrate.SelectedItem), CStr(f.Parity.SelectedItem), CStr(f.CommsType.SelectedItem)})
            ' Each choice, and the validated address, is written as one WP followed by RP; the
            ' comms type goes to p7.
            Choose(f.CommsType, 1)
            Choose(f.Baudrate, 4)
            Choose(f.Parity, 2)
            f.Address.Text = "12"
            Raise(f.Address, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WP 7 64", "RP", "WP 196 11520", "RP", "WP 197 2", "RP", "WP 195 12", "RP"}, Queued())
            ' 40000 is written unchanged, as WP 195 40000.
            f.Address.Text = "40000"
            Raise(f.Address, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WP 195 40000", "RP"}, Queued())
        End Using
    End Sub

    ' J100 end to end (the window the menu opens): WM and RM leave through Timer1 to the board stand-in, whose registers 1208, 1217 and 1220
    ' (board.txt) come back through LoadModbusRegisters into the three lists.
    <Fact>
    Public Sub J100_Read_Registers_lists_the_boards_registers()
        Dim socat = PlugIn("COM61")
        Try
            ' This is the default instance the menu opens, not a new window; StartClean disposes
            ' of it at the start of the next test.
            Dim f = Forms.frmModbusGeneric
            Load(f)
            Queued()
            f.Address.Text = "7"
            f.InputHoldSelect.SelectedIndex = 1
            f.BaseReadRegister.Text = "1209"
            f.ReadRegisterQuantity.Text = "13"
            Raise(f.ReadButton, "OnClick")
            ' The register typed as 1209 goes out as 1208, one lower. Function code 3 is MODBUS's
            ' read of holding registers, here 13 of them at address 7.
            Raise(f.UpdateValuesTimer, "OnTick")
            Assert.Equal("WM 3 7 1208 13", f.CommandBox.Text)
            ' Enabling Timer1 starts polling. WaitFor keeps calling UpdateForm until the reply's
            ' 13 registers are listed or 20 s pass.
            Main.Timer1.Enabled = True
            Assert.True(WaitFor(Function()
                                    f.UpdateForm()
                                    Return f.SingleUnsigned.Items.Count = 13
                                End Function))
            Dim unsigned = f.SingleUnsigned.Items.Cast(Of Object).Select(Function(v) CLng(v)).ToArray()
            ' Items 0, 9 and 12 are registers 1208, 1217 and 1220, that is, 1208 plus the index.
            Assert.Equal({4200L, 2400L, 600L}, {unsigned(0), unsigned(9), unsigned(12)})
            Assert.Equal(6, f.DoubleData.Items.Count)       ' complete pairs only
            ' 13 registers give six pairs. The first pair is 4200 · 65536, so its first register
            ' is the high word and its second holds 0.
            Assert.Equal(4200L * 65536, CLng(f.DoubleData.Items(0)))
        Finally
            Unplug(socat, "COM61")
        End Try
    End Sub

    <Fact>
    Public Sub Register_reply_shows_unsigned_signed_and_word_pairs()
        Using f As New frmModbusGeneric()
            ' 65535 shows as -1 in the signed list (16-bit two's complement), and the pair 1, 2
            ' gives 1 · 65536 + 2 = 65538.
            ModbusData(0) = 1 : ModbusData(1) = 2 : ModbusData(2) = 65535
            ModbusQty = 3
            ModbusRegistersReady = True
            f.UpdateForm()
            Assert.Equal({"1", "2", "-1"}, f.SingleSigned.Items.Cast(Of Object).Select(Function(v) CStr(v)).ToArray())
            Assert.Equal("65538", CStr(f.DoubleData.Items(0)))
            ' UpdateForm clears ModbusRegistersReady once it has taken the reply.
            Assert.False(ModbusRegistersReady)
        End Using
    End Sub

    <Fact>
    Public Sub J101_Write_Single_Register_sends_WM_6_one_below_the_typed_register()
        Using f As New frmModbusGeneric()
            Load(f)
            f.Address.Text = "7"
            ' 1343 goes out as 1342, one below, and function code 6 writes that single register at
            ' address 7.
            f.WriteRegister.Text = "1343"
            f.WriteValue.Text = "55"
            Queued()
            Raise(f.WriteButton, "OnClick")
            Assert.Equal({"WM 6 7 1342 55"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J102_manual_Wattnode_read_asks_for_the_registers_and_shows_the_energy()
        Using f As New frmModbusWattnode()
            Load(f)
            ' The read asks for 2 registers from 1200 though the quantity box says 1. The address
            ' 7 comes from the window itself, since the test never sets it.
            f.BaseReadRegister.Text = "1201"
            f.ReadRegisterQuantity.Text = "1"
            f.WriteRegister.Text = "1603"
            f.WriteValue.Text = "1"
            Queued()
            Raise(f.ReadButton, "OnClick")
            ' Together, the click and the tick queue the read and an RM, ahead of the write's WM
            ' 6.
            Raise(f.UpdateValuesTimer, "OnTick")
            Raise(f.WriteButton, "OnClick")
            Assert.Equal({"WM 3 7 1200 2", "RM", "WM 6 7 1602 1"}, Queued())
            ModbusData(0) = 100 : ModbusData(1) = 1
            f.UpdateForm()
            ' The energy pair is taken low word first and read in tenths: 1 · 65536 + 100 = 65636,
            ' shown as 6563.6. UpdateForm computes it even without ModbusRegistersReady set.
            Assert.Equal("6563.6", f.TotalEnergy.Text)
            ' 40000 is taken unsigned: 1 · 65536 + 40000 = 105536 gives 10553.6, and the raw list
            ' shows 40000 as it is.
            ModbusData(0) = 40000 : ModbusQty = 2 : ModbusRegistersReady = True   ' a low word above 32767
            f.UpdateForm()
            Assert.Equal({"40000", "10553.6"}, {CStr(f.RawDataList.Items(0)), f.TotalEnergy.Text})
        End Using
    End Sub

    <Fact>
    Public Sub J103_auto_refresh_polls_the_meter_and_shows_power_capacity_and_COP()
        Using f As New frmModbusWattnode()
            Load(f)
            Queued()
            ' Choosing index 1 makes the next UpdateForm poll 21 registers from 1200 and queue RM.
            Choose(f.AutoRefresh, 1)
            f.UpdateForm()
            Assert.Equal({"WM 3 7 1200 21", "RM"}, Queued())
            ' Offsets 8, 17 and 20 feed power, voltage and frequency. Voltage and frequency are
            ' shown in tenths: 2400 gives 240, and 600 gives 60.
            ModbusData(0) = 100 : ModbusData(1) = 1 : ModbusData(8) = 2500 : ModbusData(17) = 2400 : ModbusData(20) = 600
            obj(58).SingleValue = 10 : obj(42).SingleValue = 50 : obj(41).SingleValue = 40
            f.UpdateForm()                                  ' the 1 s timer still runs: no second poll
            Assert.Empty(Queued())
            ' The expected figures agree with 500 · obj(58) · (obj(42) − obj(41)) = 500 · 10 · 10
            ' = 50,000. That over about 3.413 BTU/h per watt gives 14,650, and 14,650 / 2,500
            ' input power = 5.86.
            Assert.Equal({"2500", "240", "60", "50,000", "14,650", "5.86"}, {f.InputPower.Text, f.Voltage.Text, f.Frequency.Text, f.CurentDraw1.Text, f.CurentDraw2.Text, f.CurentDraw3.Text})
            Assert.Equal("6563.6", f.TotalEnergy.Text)              ' the 1201 energy pair
        End Using
    End Sub

    '---------------------------------------------------------------- frmObjects

    <Fact>
    Public Sub J104_object_table_shows_name_type_value_and_status_flags()
        ' ObjectsRead sets the table's row count: 110 gives rows 0 to 109, the last being
        ' END_OF_OBJECTS.
        Main.ObjectsRead.Text = "110"
        obj(1).objType = BACNET_OBJECT_TYPE.OBJECT_BINARY_INPUT : obj(1).BoolValue = True
        ' obj(56) keeps object type 0 after StartClean, which the table names Analog Input as
        ' BACnet does; 21.46 shows as 21.5.
        obj(56).SingleValue = 21.46F
        obj(84).objType = BACNET_OBJECT_TYPE.OBJECT_INTEGER_VALUE : obj(84).IntValue = 2
        tagvalue = 1
        obj(87).objType = BACNET_OBJECT_TYPE.OBJECT_DATE_VALUE : BacnetDate = "03/04/2026"
        ' Status 9 is binary 1001. Columns 9 to 12 show bits 0 to 3, so the first and the last are
        ' True.
        obj(37).status = 9
        Using f As New frmObjects()
            Load(f)
            Dim cell = Function(c As Integer, r As Integer) f.ObjectsTable.Item(c, r).Value.ToString()
            Assert.Equal("END_OF_OBJECTS", cell(1, 109))
            Assert.Equal({"SYSTEM_Y1", "Binary Input", "ON"}, {cell(1, 1), cell(2, 1), cell(3, 1)})
            Assert.Equal({"Analog Input", "21.5", "Integer Value", " 2", "03/04/2026"}, {cell(2, 56), cell(3, 56), cell(2, 84), cell(3, 84), cell(3, 87)})
            Assert.Equal({"True", "False", "False", "True"}, {cell(9, 37), cell(10, 37), cell(11, 37), cell(12, 37)})
            obj(1).BoolValue = False
            ' LoadButton re-reads the objects, so obj(1), now False, shows OFF.
            Raise(f.LoadButton, "OnClick")
            Assert.Equal("OFF", cell(3, 1))
        End Using
    End Sub

    <Fact>
    Public Sub Objects_counted_after_the_window_opened_get_their_rows()
        Using f As New frmObjects()
            ' Load found ObjectsRead at 0 from StartClean and built no rows. The click after the
            ' count is set builds all 110.
            Load(f)                                         ' no objects read yet
            Main.ObjectsRead.Text = "110"
            Raise(f.LoadButton, "OnClick")
            Assert.Equal("END_OF_OBJECTS", f.ObjectsTable.Item(1, 109).Value.ToString())
        End Using
    End Sub

    '---------------------------------------------------------------- frmPoolRoomControl

    ' 82.00 °F room setpoint and 2 °F delta, 55.00 % RH and 10 % delta (the thermostat's defaults).
    Private Shared Sub RoomDefaults()
        ' The setpoints are held ×100 (8200 = 82.00 °F, 5500 = 55.00 % RH), each with its delta
        ' beside it. obj(107) and obj(108) are the room readings.
        eepromparameters(205) = 8200 : eepromparameters(206) = 2 : eepromparameters(207) = 7500 : eepromparameters(208) = 3
        eepromparameters(209) = 5500 : eepromparameters(210) = 10
        obj(107).SingleValue = 70 : obj(108).SingleValue = 45
    End Sub

    <Fact>
    Public Sub J105_pool_room_readings_setpoints_and_activation_points()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            ' Heat activation is setpoint − delta (82 − 2 = 80), and cool activation is setpoint +
            ' delta (84). RH activation is 55 + 10 = 65.
            Assert.Equal({"70.0", "45.0", "82", "80", "84", "65"}, {f.RoomTemp.Text, f.RoomRH.Text, f.RoomTemp_Setpoint.Text,
                         f.RoomTemp_ActivationHeat.Text, f.RoomTemp_ActivationCool.Text, f.RoomRH_Activation.Text})
        End Using
    End Sub

    <Fact>
    Public Sub J106_configure_BAPISTAT4_steps_through_the_thermostat_registers()
        Using f As New frmPoolRoomControl()
            Load(f)
            Queued()
            Answer("Yes")
            ' After Yes the window stays disabled while ConfigTimer ticks. After eight ticks the
            ' writes are all queued, and the window is enabled again with the timer stopped.
            Raise(f.ConfigureBAPISTAT4, "OnClick")
            Assert.Equal({"Set BAPISTAT4 Defaults"}, Answered)
            Assert.False(f.Enabled)
            For tick = 0 To 7
                Raise(f.ConfigTimer, "OnTick")
            Next
            ' p196 goes to 57600 baud (5760) before thermostat register 523 is written and back to
            ' 19200 (1920) after it. Every thermostat write uses function code 6 at MODBUS address
            ' 1.
            Assert.Equal({"WP 196 5760", "WM 6 1 523 1", "WP 196 1920", "WM 6 1 105 5000", "WM 6 1 106 9500", "WM 6 1 107 1000",
                          "WM 6 1 108 3500", "WM 6 1 130 3000", "WM 6 1 131 9000", "WM 6 1 2 10", "WM 6 1 3 2", "RP"}, Queued())
            Assert.True(f.Enabled)
            Assert.False(f.ConfigTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub J107_room_defaults_go_to_the_parameters_and_the_thermostat()
        ' RoomDefaults is not called here, so every value written comes from the window, not the
        ' parameters. Each room setpoint goes to its parameter and then to its thermostat
        ' register.
        Using f As New frmPoolRoomControl()
            Load(f)
            Queued()
            Answer("Yes")
            Raise(f.SetDefaultsButton, "OnClick")
            For tick = 0 To 2
                Raise(f.DefaultsTimer, "OnTick")
            Next
            Assert.Equal({"WP 206 2", "WP 208 3", "WP 210 10", "WP 205 8200", "WM 6 1 98 8200", "WP 207 8200", "WM 6 1 100 8200",
                          "WP 209 5500", "WM 6 1 129 5500", "RP"}, Queued())
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub J108_manual_room_temperature_and_humidity()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            Queued()
            Raise(f.RoomTemp, "OnValidating", New CancelEventArgs())    ' left in Auto: the points stay in service
            Raise(f.RoomRH, "OnValidating", New CancelEventArgs())
            Assert.Empty(Queued())
            ' The click queues one OS 107 1. Each manual validation then queues its own OS 107 1
            ' before the OP, so OS appears twice.
            Raise(f.A_RoomTemp, "OnClick")
            f.RoomTemp.Text = "75"
            Raise(f.RoomTemp, "OnValidating", New CancelEventArgs())
            Raise(f.A_RoomRH, "OnClick")
            f.RoomRH.Text = "50"
            Raise(f.RoomRH, "OnValidating", New CancelEventArgs())
            Assert.Equal({"OS 107 1", "OS 107 1", "OP 107 75", "OS 108 1", "OS 108 1", "OP 108 50"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Room_temperature_out_of_range_is_refused_with_a_box()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            ' Checked is set directly, so the only OS 107 1 comes from the validation.
            f.A_RoomTemp.Checked = False
            Queued()
            f.RoomTemp.Text = "95"
            Answer("OK")
            ' 95 is refused. The box comes up after OS 107 1 is queued, nothing is queued after
            ' it, and the field is left showing 0.
            Raise(f.RoomTemp, "OnValidating", New CancelEventArgs())
            Assert.NotEmpty(Answered)
            Assert.Equal("OS 107 1", BeforeBox.First())
            Assert.Equal(BeforeBox, Queued())
            Assert.Equal("0", f.RoomTemp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_manual_room_temperature_in_C_is_checked_and_sent_in_F()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            ' With SPUnitsButton unchecked the typed value is in °C. 25 °C raises no box and is
            ' sent as 25 · 9/5 + 32 = 77 °F.
            f.SPUnitsButton.Checked = False
            f.A_RoomTemp.Checked = False
            Queued()
            f.RoomTemp.Text = "25"
            Answer("OK")
            Raise(f.RoomTemp, "OnValidating", New CancelEventArgs())
            Assert.Empty(Answered)
            Assert.Equal({"OS 107 1", "OP 107 77"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub A_read_back_pending_when_the_reading_hold_ends_still_restores_the_window()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            ' The key press holds the readings, and the setpoint release arms the read-back.
            ' DelayObjectUpdateTimer's tick ends the hold while the send timer is still armed, and
            ' that timer's later tick must still enable the window.
            Raise(f.RoomTemp, "OnKeyPress", New KeyPressEventArgs("7"c))
            MouseUp(f.RoomTemp_Setpoint)
            Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Raise(f.DelayObjectUpdateTimer, "OnTick")
            Assert.True(f.DelaySendReadParametersTimer.Enabled)
            Raise(f.DelaySendReadParametersTimer, "OnTick")
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub J109_room_setpoint_change_writes_the_deltas_and_that_setpoint_then_waits_10_s()
        RoomDefaults()
        Using f As New frmPoolRoomControl()
            Load(f)
            Queued()
            MouseUp(f.RoomTemp_Setpoint)
            ' Releasing the temperature setpoint disables the RH group until the send timer's
            ' tick, which here comes 10 s later rather than 3 s.
            Assert.False(f.RoomRHSet_Group.Enabled)
            Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Assert.Equal(10000, f.DelaySendReadParametersTimer.Interval)
            Raise(f.DelaySendReadParametersTimer, "OnTick")
            ' The writes are the three deltas and thermostat register 98 with the setpoint ×100.
            ' The list holds neither WP 205 nor RP, and the text is compared exactly, spaces
            ' included.
            Assert.Equal({"WP 206 2", "WP 208 3", "WP 210 10", "WM 6 1 98  8200"}, Queued())
            Assert.True(f.RoomRHSet_Group.Enabled And f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Metric_thermostat_gets_C_x100_and_an_aux_setpoint_above_the_room_setpoint_is_lowered()
        Using f As New frmPoolRoomControl()
            Load(f)
            f.SPUnitsButton.Checked = False
            ParameterChanged += 1US
            f.UpdateForm()                                  ' spinners in °C, 10-35
            ' The BAPI_METRIC bit in obj(107).status marks the thermostat as metric, so it gets °C
            ' ×100: 28 goes out as 2800 to register 100.
            obj(107).status = 1 << BAPI_METRIC
            f.RoomTemp_Setpoint.Text = "28"
            f.RoomTempAux_Setpoint.Text = "30"
            f.RoomTemp_Delta.Text = "2"
            Queued()
            ' The aux setpoint of 30 is above the room setpoint of 28, so it is lowered to 28,
            ' both on screen and in what is written.
            MouseUp(f.RoomTempAux_Setpoint)
            Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Assert.Equal("WM 6 1 100  2800", Queued().Last())
            Assert.Equal("28", f.RoomTempAux_Setpoint.Text)
        End Using
    End Sub

    '---------------------------------------------------------------- frmSelfTest

    ' Results in: obj(102) bit 13 (testing) and 14 (done), obj(103) tests run, obj(100) bit n = row n failed.
    Private Shared Sub SelfTestResults()
        Main.ObjectsRead.Text = "110"
        obj(102).IntValue = (1 << 13) Or (1 << 14)
        obj(103).IntValue = 36
        ' Only bit 1 of obj(100) is set, so row 1 fails and row 0 passes.
        obj(100).IntValue = 1 << 1
        obj(56).SingleValue = 1.65F
    End Sub

    <Fact>
    Public Sub J110_self_test_grades_each_reading_and_the_sheet()
        SelfTestResults()
        Using f As New frmSelfTest()
            Load(f)
            Dim result = Function(r As Integer) f.ObjectsTable.Item(5, r)
            ' Column 5 holds the grade and column 3 the reading. Row 17 shows obj(56)'s 1.65 to
            ' three decimals.
            Assert.Equal({"PASS", "FAIL", "1.650", "PASS"}, {CStr(result(0).Value), CStr(result(1).Value), CStr(f.ObjectsTable.Item(3, 17).Value), CStr(result(17).Value)})
            ' The colours are green for row 0's PASS, red for row 1's FAIL, yellow for row 17 and
            ' orange for row 18. The sheet's label is orange while it reads PASS.
            Assert.Equal({Color.LawnGreen, Color.Red, Color.Yellow, Color.Orange}, {result(0).Style.BackColor, result(1).Style.BackColor, result(17).Style.BackColor, result(18).Style.BackColor})
            Assert.Equal("PASS", f.PassFailLabel.Text)
            Assert.Equal(Color.Orange, f.PassFailLabel.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Self_test_final_fail_is_red_and_a_new_test_clears_the_sheet()
        SelfTestResults()
        ' Adding bit 15 to bits 13 and 14 turns the sheet's grade into a red FAIL.
        obj(102).IntValue = obj(102).IntValue Or (1 << 15)
        Using f As New frmSelfTest()
            Load(f)
            Assert.Equal({"FAIL", Color.Red.Name}, {f.PassFailLabel.Text, f.PassFailLabel.BackColor.Name})
            ' Clearing obj(102) empties the label and the grades, as a new test does.
            obj(102).IntValue = 0
            f.UpdateForm()
            Assert.Equal({"", ""}, {f.PassFailLabel.Text, CStr(f.ObjectsTable.Item(5, 0).Value)})
        End Using
    End Sub

    <Fact>
    Public Sub Self_test_opened_before_the_objects_are_read_gets_its_rows_later()
        SelfTestResults()
        ' With only 5 objects read at Load, the rows come from the UpdateForm after ObjectsRead
        ' reads 110: row 35 is numbered 39, and row 1 is still FAIL.
        Main.ObjectsRead.Text = "5"
        Using f As New frmSelfTest()
            Load(f)
            Main.ObjectsRead.Text = "110"
            f.UpdateForm()
            Assert.Equal({"39", "FAIL"}, {CStr(f.ObjectsTable.Item(0, 35).Value), CStr(f.ObjectsTable.Item(5, 1).Value)})
        End Using
    End Sub

    <Fact>
    Public Sub J111_key_c_copies_the_selected_results()
        SelfTestResults()
        Using f As New frmSelfTest()
            Load(f)
            f.ObjectsTable.ClearSelection()
            f.ObjectsTable.Item(5, 0).Selected = True
            ' The key c copies the selected cell to the clipboard; Trim allows for whitespace
            ' around the copied text.
            Raise(f.ObjectsTable, "OnKeyPress", New KeyPressEventArgs("c"c))
            Assert.Equal("PASS", Clipboard.GetText().Trim())
        End Using
    End Sub

    '---------------------------------------------------------------- frmSetAirAUX

    <Fact>
    Public Sub J112_aux_delays_are_written_3_s_after_a_change_and_again_on_closing()
        eepromparameters(24) = 10 : eepromparameters(25) = 20
        Using f As New frmSetAirAUX()
            Load(f)
            ' Releasing AUX1TimedOn arms the 3 s timer, and its single tick queues p24, p25 and
            ' RP. Closing the window queues the same three again.
            MouseUp(f.AUX1TimedOn)
            Assert.Equal(3000, f.DelayChangeReadParametersTimer.Interval)
            Raise(f.DelayChangeReadParametersTimer, "OnTick")
            Assert.Equal({"WP 24 10", "WP 25 20", "RP"}, Queued())
            Raise(f, "OnClosing", New CancelEventArgs())
            Assert.Equal({"WP 24 10", "WP 25 20", "RP"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J113_AUX_buttons_start_the_aux_timers_and_the_window_shows_them()
        Using f As New frmSetAirAUX()
            ' UpdateForm shows SysTimers as minutes and seconds: 125 gives 2:05 with the minutes
            ' padded to two places, while 0 gives 0:00.
            SysTimers(5) = 125 : SysTimers(6) = 0
            f.UpdateForm()
            ' Each override button queues a WT line with the value 6 for its own timer, 5 or 6.
            Raise(f.OverrideButton, "OnClick")
            Raise(f.Override2Button, "OnClick")
            Assert.Equal({"WT  5 6", "WT  6 6"}, Queued())
            Assert.Equal({" 2:05", "0:00"}, {f.AUX1Timer.Text, f.AUX2Timer.Text})
        End Using
    End Sub

    '---------------------------------------------------------------- frmSetICRSampling

    <Fact>
    Public Sub J114_ICR_sampling_times_shown_from_and_written_to_p28_p29()
        ' p28 and p29 are in minutes: 150 shows as 2.5 and 1440 as 1 Day. Index 6 writes 240 and
        ' index 16 writes 10080, that is, 7 days.
        eepromparameters(28) = 150 : eepromparameters(29) = 1440
        Using f As New frmSetICRSampling()
            Load(f)
            Assert.Equal({"2.5", "1 Day"}, {CStr(f.SamplingONTime.SelectedItem), CStr(f.SamplingOffTime.SelectedItem)})
            Choose(f.SamplingONTime, 6)
            Choose(f.SamplingOffTime, 16)
            Assert.Equal({"WP 28 240", "RP", "WP 29 10080", "RP"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J115_circulator_override_and_timer_override()
        ' There is no Using here, because ICROverrideButton's click closes and disposes of the
        ' window, as the last assertion checks.
        Dim f As New frmSetICRSampling()
        Load(f)
        f.UpdateForm()
        Raise(f.ICR, "OnClick")                             ' Auto: ignored
        f.UpdateForm()
        ' The Auto click queues OS 30 1, the ICR click queues OP 30 1, and the override queues WT
        ' 8 10 for timer 8.
        Raise(f.A_ICR, "OnClick")
        Raise(f.ICR, "OnClick")
        Raise(f.ICROverrideButton, "OnClick")
        Assert.Equal({"OS 30 1", "OP 30 1", "WT  8 10"}, Queued())
        Assert.True(f.IsDisposed)
    End Sub

End Class
