Imports System.ComponentModel

' J75-J89: Analog Inputs, Calibration, Defrost History, Digital Inputs and Digital Outputs through their own handlers.
Public Class InputsOutputsTests
    Inherits CleanTest

    '---------------------------------------------------------------- frmAnalogInputs
    ' J75: Load reads every input's name and unit; UpdateForm shows them with the scaled parameters and values.
    <Fact>
    Public Sub J75_Load_reads_names_and_units_and_UpdateForm_shows_them()
        Using f As New frmAnalogInputs()
            Raise(f, "OnLoad")
            Assert.Equal({"RN 56", "RN 57", "RN 58", "RN 59", "RN 60", "RN 61", "RU 56", "RU 57", "RU 58", "RU 59", "RU 60", "RU 61"}, Queued())
            obj(58).devName = "Supply_Temp"
            obj(58).unit = BACNET_ENGINEERING_UNITS.UNITS_VOLTS
            obj(58).SingleValue = 12.5
            eepromparameters(114) = 200                 ' multiplier 2.00
            eepromparameters(115) = 250                 ' offset 2.50
            obj(59).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS
            obj(59).SingleValue = 212
            f.UpdateForm()
            Assert.Equal({"Supply_Temp", "2.00", "2.50", "Volts", "12.50", "5.000"},
                         {f.AI2_Name.Text, f.AI2_Mult.Text, f.AI2_Offset.Text, f.AI2_Units.Text, f.AI2_Value.Text, f.AI2_Raw.Text})
            Assert.Equal({"100.0", " ", "Degrees C"}, {f.AI3_Value.Text, f.AI3_Raw.Text, f.AI3_Units.Text})
        End Using
    End Sub

    <Fact>
    Public Sub A_parameter_change_disables_the_rows_the_model_does_not_use_and_rereads_AI4_AI5()
        Using f As New frmAnalogInputs()
            Raise(f, "OnLoad")
            Queued()
            eepromparameters(0) = 20
            eepromparameters(9) = &H100US               ' bit 8: AI4 not used
            ParameterChanged += 1US
            f.UpdateForm()
            Assert.False(f.AI0_Mult.Enabled)
            Assert.False(f.AI4_Name.Enabled)
            Assert.True(f.AI5_Name.Enabled)
            Assert.Equal({"RU 60", "RU 61", "RN 60"}, Queued())
            f.UpdateForm()
            Assert.Empty(Queued())
        End Using
    End Sub

    ' J76: a typed space becomes "_", leaving the box writes the name; a name over 16 characters is refused.
    <Fact>
    Public Sub J76_Renaming_an_input_writes_its_name()
        Using f As New frmAnalogInputs()
            Raise(f, "OnLoad")
            Raise(f.AI_Edit, "OnClick")                 ' EDIT -> SAVE
            Queued()
            Dim key As New KeyPressEventArgs(" "c)
            Raise(f.AI2_Name, "OnKeyPress", key)
            Assert.Equal("_"c, key.KeyChar)
            f.AI2_Name.Text = "Supply_Temp"
            Raise(f.AI2_Name, "OnValidating", New CancelEventArgs())
            f.AI5_Name.Text = "Seventeen_chars_x"
            Answer("OK")
            Raise(f.AI5_Name, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WN 58 Supply_Temp"}, Queued())
        End Using
    End Sub

    ' J77: multiplier and offset in hundredths; AI0 rounds its offset to a whole number first.
    <Fact>
    Public Sub J77_Multiplier_and_offset_are_written_in_hundredths()
        Using f As New frmAnalogInputs()
            f.AI1_Mult.Text = "2.5"
            Raise(f.AI1_Mult, "OnValidating", New CancelEventArgs())
            f.AI1_Offset.Text = "1.25"
            Raise(f.AI1_Offset, "OnValidating", New CancelEventArgs())
            f.AI0_Offset.Text = "1.25"
            Raise(f.AI0_Offset, "OnValidating", New CancelEventArgs())
            f.AI2_Mult.Text = "400"                         ' past what an Int16 holds
            Raise(f.AI2_Mult, "OnValidating", New CancelEventArgs())
            f.AI2_Offset.Text = "-600"
            Raise(f.AI2_Offset, "OnValidating", New CancelEventArgs())
            f.AI0_Offset.Text = "400"
            Raise(f.AI0_Offset, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WP 111 250", "RP", "WP 112 125", "RP", "WP 109 125", "RP", "WP 114 40000", "RP", "WP 115 -60000", "RP",
                          "WP 109 40000", "RP"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub A_zero_multiplier_becomes_1_and_one_over_500_is_refused()
        Using f As New frmAnalogInputs()
            f.AI2_Mult.Text = "0"
            Answer("OK")
            Raise(f.AI2_Mult, "OnValidating", New CancelEventArgs())
            Assert.Equal("1", f.AI2_Mult.Text)
            f.AI2_Mult.Text = "501"
            Answer("OK")
            Raise(f.AI2_Mult, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WP 114 100", "RP"}, Queued())
        End Using
    End Sub

    ' J78: only in SAVE mode; a temperature unit on AI3-AI5 first resets the multiplier to 1.00 and the offset to 0.
    <Fact>
    Public Sub J78_A_unit_is_written_in_SAVE_mode_only()
        Using f As New frmAnalogInputs()
            Raise(f, "OnLoad")
            Queued()
            f.AI2_Units.SelectedIndex = 1               ' Amps
            Raise(f.AI2_Units, "OnValidating", New CancelEventArgs())
            Raise(f.AI_Edit, "OnClick")                 ' EDIT -> SAVE
            Raise(f.AI2_Units, "OnValidating", New CancelEventArgs())
            f.AI3_Units.SelectedIndex = 4               ' Degrees C
            Raise(f.AI3_Units, "OnValidating", New CancelEventArgs())
            Assert.Equal({"WU 58  3", "WP 117 100", "WP 118 0", "RP", "WU 59  62"}, Queued())
            Assert.Equal(62, CInt(obj(59).unit))
        End Using
    End Sub

    '---------------------------------------------------------------- frmCalibration
    ' J79: pressures in whole units, temperatures in tenths; the read-back follows 5 s after the last change.
    <Fact>
    Public Sub J79_Spinners_write_the_offsets_and_read_back_later()
        Using f As New frmCalibration()
            f.LPS1Calibration.Value = -3
            MouseUp(f.LPS1Calibration)
            f.VaporLineTemp1Calibration.Value = 1.5D
            MouseUp(f.VaporLineTemp1Calibration)
            Assert.Equal({"WP 183 -3", "WP 185 15"}, Queued())
            Assert.True(f.DelaySendReadParametersTimer.Enabled)
            Assert.Equal(5000, f.DelaySendReadParametersTimer.Interval)
            Raise(f.DelaySendReadParametersTimer, "OnTick")
            Assert.Equal({"RP"}, Queued())
            Assert.False(f.DelaySendReadParametersTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Stored_offsets_are_read_as_signed_16_bit_words()
        Using f As New frmCalibration()
            eepromparameters(183) = 65533               ' -3
            eepromparameters(185) = 65521               ' -15 tenths
            eepromparameters(184) = 7
            eepromparameters(189) = 105                 ' 10.5
            ParameterChanged += 1US
            f.UpdateForm()
            Assert.Equal({"-3", "-1.5", "7", "10.5"}, {f.LPS1Calibration.Text, f.VaporLineTemp1Calibration.Text, f.HPS1Calibration.Text, f.HTSCalibration.Text})
        End Using
    End Sub

    ' J80: Yes zeroes every offset (AI4/AI5 only when those inputs are used) and reads back at once.
    <Fact>
    Public Sub J80_Reset_all_calibrations()
        Using f As New frmCalibration()
            eepromparameters(9) = &H200US               ' bit 9: AI5 used, AI4 not
            Answer("Yes", "OK")
            Raise(f.ResetCalibrationButton, "OnClick")
            Assert.Equal({"WP 183 0", "WP 186 0", "WP 184 0", "WP 187 0", "WP 185 0", "WP 188 0", "WP 189 0",
                          "WP 193 0", "WP 194 0", "WP 191 0", "WP 192 0", "WP 124 0", "RP"}, Queued())
            Answer("No", "OK")
            Raise(f.ResetCalibrationButton, "OnClick")
            Assert.Empty(Queued())
        End Using
    End Sub

    ' J81: resistance of a 100 ohm RTD at the entered temperature, in °F or °C.
    <Fact>
    Public Sub J81_RTD_resistance_for_the_entered_temperature()
        Using f As New frmCalibration()
            f.RTDunit.SelectedIndex = 0
            f.RTD_Temp.Text = "212"
            Raise(f.RTD_Temp, "OnValidated")
            Assert.Equal("138.5", f.RTDohms.Text)
            f.RTD_Temp.Text = "0"
            f.RTDunit.SelectedIndex = 1
            Assert.Equal("100.0", f.RTDohms.Text)
        End Using
    End Sub

    '---------------------------------------------------------------- frmDefrostHistory
    ' J82: the defrost state in words with its running timer.
    <Fact>
    Public Sub J82_UpdateForm_shows_the_defrost_state_and_timers()
        Using f As New frmDefrostHistory()
            SysTimers(11) = 125
            obj(88).IntValue = 5
            f.UpdateForm()
            Assert.Equal("Defrosting for... 2:05", f.DefrostState.Text)
            Assert.Equal("0:00", f.WaitToDefrostTimer.Text)
            obj(88).IntValue = 9
            f.UpdateForm()
            Assert.Equal("Defrost State Unknown.", f.DefrostState.Text)
        End Using
    End Sub

    ' J83: LOAD queues RD; the main timer hands the port to the form, which reads the board stand-in's lines into
    ' the table with °C added, then gives polling back.
    <Fact>
    Public Sub J83_Load_downloads_the_defrost_log_from_the_board()
        Dim socat = PlugIn("COM94")
        Dim f = Forms.frmDefrostHistory
        Try
            PollTimer = 15
            Raise(f.RefreshButton, "OnClick")
            Main.Timer1.Enabled = True
            WaitFor(Function() DefrostLogInProgress)
            WaitFor(Function() Not DefrostLogInProgress)
            Assert.Equal("3", f.NumberOfRecords.Text)
            Assert.Equal(4, f.DefrostTable.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal({"1" & vbTab, "02/11/2025" & vbTab, "06:30" & vbTab, "28.4" & vbTab, "-2"},
                         Enumerable.Range(0, 5).Select(Function(c) CStr(f.DefrostTable(c, 1).Value)).ToArray())
            Assert.True(Main.Timer1.Enabled)
        Finally
            Unplug(socat, "COM94")
        End Try
    End Sub

    ' J85: Yes queues RDE and empties the table; No keeps it.
    <Fact>
    Public Sub J85_Erase_log_sends_RDE_after_Yes()
        Using f As New frmDefrostHistory()
            f.DefrostTable.Rows.Add()
            Answer("No")
            Raise(f.EraseButton, "OnClick")
            Assert.Empty(Queued())
            Answer("Yes", "OK")
            Raise(f.EraseButton, "OnClick")
            Assert.Equal({"RDE"}, Queued())
            Assert.Equal("0", f.NumberOfRecords.Text)
            Assert.Equal(1, f.DefrostTable.Rows.Count)  ' only the new-row line
        End Using
    End Sub

    '---------------------------------------------------------------- frmDigitalInputs / frmDigitalOutputs
    ' J86: Auto/Man from the out-of-service bit, the state button from the value.
    <Fact>
    Public Sub J86_Digital_inputs_show_manual_points_and_values()
        Using f As New frmDigitalInputs()
            obj(OBJECT_INDEX_E.SYSTEM_Y1).status = 8
            obj(OBJECT_INDEX_E.SYSTEM_Y1).BoolValue = 1
            obj(OBJECT_INDEX_E.IDFLO).BoolValue = 1
            f.UpdateForm()
            Assert.Equal({"Man", "Auto", "Auto"}, {f.A_Y1.Text, f.A_G.Text, f.A_IDFLO.Text})
            Assert.Equal({True, False, True}, {f.T_Y1.Checked, f.T_G.Checked, f.IDFLO.Checked})
        End Using
    End Sub

    ' J87: Man takes the point out of service and unlocks the panel's button; only then is the value sent.
    <Fact>
    Public Sub J87_Overriding_an_input_needs_Man_first()
        Using f As New frmDigitalInputs()
            Raise(f.DI2, "OnClick")                     ' Auto: undone, nothing sent
            Assert.False(f.DI2.Checked)
            Raise(f.A_DI2, "OnClick")
            Raise(f.DI2, "OnClick")
            Raise(f.A_G, "OnClick")
            Assert.True(Forms.frmSeries_Residential.T_G.Enabled)
            Raise(f.A_G, "OnClick")
            Assert.False(Forms.frmSeries_Residential.T_G.Enabled)
            Assert.Equal({"OS 15 1", "OP 15 1", "OS 0 1", "OS 0 0"}, Queued())
        End Using
    End Sub

    ' J88: the same view for outputs; parameter 6 bit 4 locks stage 1.
    <Fact>
    Public Sub J88_Digital_outputs_show_manual_points_and_values()
        Using f As New frmDigitalOutputs()
            obj(OBJECT_INDEX_E.RV_1).status = 8
            obj(OBJECT_INDEX_E.RV_1).BoolValue = 1
            eepromparameters(6) = &H10US
            f.UpdateForm()
            Assert.Equal({"Man", "Auto"}, {f.A_RV1.Text, f.A_SH.Text})
            Assert.True(f.RV1.Checked)
            Assert.False(f.A_Stage1.Enabled)
            Assert.True(f.A_Stage2.Enabled)
        End Using
    End Sub

    ' J89: Man then the output's button forces it; in Auto its button sends nothing.
    <Fact>
    Public Sub J89_Overriding_an_output_needs_Man_first()
        Using f As New frmDigitalOutputs()
            Raise(f.SH, "OnClick")
            Raise(f.A_RV1, "OnClick")
            Raise(f.RV1, "OnClick")
            Raise(f.A_RV1, "OnClick")
            Assert.Equal({"OS 19 1", "OP 19 1", "OS 19 0"}, Queued())
        End Using
    End Sub
End Class
