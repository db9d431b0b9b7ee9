Imports System.ComponentModel

' The Residential control panel (frmSeries_Residential, jobs J61-J69) through its own handlers and UpdateForm.
Public Class ResidentialTests
    Inherits CleanTest

    Private Shared Function Index(ByVal point As OBJECT_INDEX_E) As String
        ' The expected commands use the enum's numeric value, so they follow the enum rather than
        ' fixed numbers.
        Return CInt(point).ToString()
    End Function

    <Fact>
    Public Sub J61_UpdateForm_shows_the_mode_and_EEV_position_and_sets_an_unlisted_aux_only_temperature()
        Using f As New frmSeries_Residential()
            ' &H100 = 256, bit 8.
            eepromparameters(7) = &H100US               ' bit 8: stages enabled
            obj(Module2.AR_REV).IntValue = 1
            obj(Module2.EEV1_POS).SingleValue = 42.5F
            ParameterChanged += 1US
            f.UpdateForm()
            Assert.Equal("Air Cooling", f.OperatingModeLabel.Text)
            Assert.Equal("42.5", f.CurrentPosition1.Text)
            Assert.Equal("PSIG", f.UnitsLabel1.Text)
            ' Parameter 26 holds no listed value, so the form picks entry 12 and writes its value:
            ' 41 − 4 × 12 = −7, followed by RP.
            Assert.Equal(12, f.AuxOnlyTempDropBox.SelectedIndex)
            Assert.Equal({"WP 26 -7", "RP"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J62_Y3A_in_manual_override_drives_DO_2_L4_and_DO_3()
        Using f As New frmSeries_Residential()
            Main.ManualOverrideButton.Checked = True
            Raise(f.T_Y3A, "OnClick")
            ' One Y3A click sends three outputs, in this order.
            Assert.Equal({"OP " & Index(OBJECT_INDEX_E.DO_2) & " 1", "OP " & Index(OBJECT_INDEX_E.L4) & " 0",
                          "OP " & Index(OBJECT_INDEX_E.DO_3) & " 1"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Thermostat_calls_send_nothing_outside_manual_override()
        Using f As New frmSeries_Residential()
            Raise(f.T_Y1, "OnClick")
            Raise(f.T_O_HYD, "OnClick")
            Assert.Empty(Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J63_reversing_valve_to_manual_then_on()
        Using f As New frmSeries_Residential()
            ' The first click sends OS 0; the second sends OS 1 and unlocks T_RV1, whose click
            ' then sends OP 1.
            Raise(f.A_RV1, "OnClick")                   ' Auto: back in service, manual button locked
            Assert.False(f.T_RV1.Enabled)
            Raise(f.A_RV1, "OnClick")
            Assert.True(f.T_RV1.Enabled)
            Raise(f.T_RV1, "OnClick")
            Dim rv = Index(OBJECT_INDEX_E.RV_1)
            Assert.Equal({"OS " & rv & " 0", "OS " & rv & " 1", "OP " & rv & " 1"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Suction_pressure_typed_in_kPa_is_sent_as_psig()
        Using f As New frmSeries_Residential()
            eepromparameters(6) = &H200US               ' bit 9: metric
            f.LPS1.Text = "689.475729"                  ' 100 psia
            Raise(f.LPS1, "OnValidating", New CancelEventArgs())
            ' 689.475729 kPa / 6.89475729 = 100 psia, minus 14.7 gives 85.3, sent as 85.
            Assert.Equal({"OP " & Index(OBJECT_INDEX_E.LPS1) & " 85"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Typing_in_a_box_holds_UpdateForm_until_Enter()
        Using f As New frmSeries_Residential()
            Raise(f.OutdoorTemp, "OnKeyPress", New KeyPressEventArgs("5"c))
            obj(Module2.EEV1_POS).SingleValue = 30
            f.UpdateForm()
            Assert.Equal("0.0", f.CurrentPosition1.Text)
            ' Automatic mode means Enter still runs validation but queues nothing, so only the
            ' hold is lifted.
            f.A_OutdoorTemp.Checked = True              ' Enter validates the box; automatic sends nothing
            Raise(f.OutdoorTemp, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            f.UpdateForm()
            Assert.Equal("30.0", f.CurrentPosition1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub J64_short_cycle_override_writes_timer_0()
        Using f As New frmSeries_Residential()
            Raise(f.SC1_OverrideButton, "OnClick")
            Assert.Equal({"WT  0 10"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J65_double_click_on_the_mode_LED_offers_the_water_valve_override()
        Using f As New frmSeries_Residential()
            Raise(f.OperatingModeLED, "OnDoubleClick")
            Raise(f.WV_OverrideButton, "OnClick")
            Assert.Equal({"WT  29 6"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J66_service_mode_locks_the_panel()
        Using f As New frmSeries_Residential()
            ' &H10 = 16, bit 4.
            eepromparameters(6) = &H10US                ' bit 4: service mode
            f.UpdateForm()
            Assert.False(f.Service1Button.Enabled)
            Assert.False(f.Stage1Group.Enabled)
            Assert.False(f.EEV1PositionGroup.Enabled)
            Assert.Equal(Color.Silver, f.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub J67_defrost_override_depends_on_the_defrost_state_and_force_sends_F()
        Using f As New frmSeries_Residential()
            obj(88).IntValue = 1
            Raise(f.OverrideDefrostButton, "OnClick")
            obj(88).IntValue = 5
            Raise(f.OverrideDefrostButton, "OnClick")
            Raise(f.ForceDefrostButton, "OnClick")
            ' Defrost state 1 writes 5 to timer 10, state 5 writes 32 to timer 11, and Force sends
            ' the single command F.
            Assert.Equal({"WT  10 5", "WT  11 32", "F"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J68_unchecking_the_Y2_cooling_jumper_sets_parameter_6_bit_14()
        Using f As New frmSeries_Residential()
            f.JumperY2CoolDisabled.Checked = True
            Raise(f.JumperY2CoolDisabled, "OnClick")
            Raise(f.AuxStage1Delay, "OnClick")
            ' 16384 = 2^14; the jumper write is followed by RP, and the Aux stage 1 delay click
            ' writes 0 to parameter 24 with no RP after it.
            Assert.Equal({"WP 6 16384", "RP", "WP 24 0"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Aux_only_list_entry_n_writes_41_minus_4n()
        Using f As New frmSeries_Residential()
            Choose(f.AuxOnlyTempDropBox, 3)
            Choose(f.AuxOnlyTempDropBox, 12)
            ' Entry 3 gives 41 − 12 = 29 and entry 12 gives 41 − 48 = −7, each followed by RP.
            Assert.Equal({"WP 26 29", "RP", "WP 26 -7", "RP"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J69_Set_Air_AUX_opens_its_window_beside_the_panel()
        Using f As New frmSeries_Residential()
            Raise(f.SetAirAUXButton, "OnClick")
            Dim aux = Forms.frmSetAirAUX
            ' The new window opens at x = 533, y = 0.
            Assert.Equal(New Point(533, 0), aux.Location)
        End Using
    End Sub
End Class
