Imports System.ComponentModel

' The Commercial W control panel (frmSeries_ComW, jobs J61-J66 for models 18, 20 and 21) through its own
' handlers and UpdateForm. J67-J69 are Residential jobs (tests/ResidentialTests.vb).
Public Class PanelTests
    Inherits CleanTest

    ' A board of the given model with its stages and system enabled.
    Private Shared Sub Panel(ByVal model As UShort)
        Board(model)
        ' &H700 = 1792, which sets bits 8, 9 and 10 of parameter 7.
        eepromparameters(7) = &H700US
    End Sub

    ' The board stand-in's two running stages in hydronic heating.
    Private Shared Sub RunningStages()
        obj(17).BoolValue = True
        obj(42).SingleValue = 118                       ' I_OUT
        obj(43).SingleValue = 50                        ' O_IN
        obj(51).SingleValue = 118
        obj(52).SingleValue = 385
        obj(53).SingleValue = 121
        obj(54).SingleValue = 392
        obj(68).SingleValue = 40
        obj(68).setpoint = 115
        obj(69).SingleValue = 41
        obj(70).SingleValue = 45
        obj(84).IntValue = 2
        eepromparameters(6) = &H1000US                  ' bit 12: two stages
        eepromparameters(64) = 550
        eepromparameters(156) = 500
        ' Raising the counter makes UpdateForm treat the parameters as changed and read them
        ' again.
        ParameterChanged += 1US
    End Sub

    <Fact>
    Public Sub J61_UpdateForm_shows_the_two_stage_board()
        Panel(20)
        Using f As New frmSeries_ComW()
            RunningStages()
            f.UpdateForm()
            Assert.Equal("Hydronic Heating", f.OperatingModeLabel.Text)
            ' dP1 is HPS − LPS = 385 − 118 = 267; the ratio is (385 + 14.7) / (118 + 14.7) = 399.7
            ' / 132.7 ≈ 3.0 in absolute pressures.
            Assert.Equal({"267", "118.0", "385", "3.0"}, {f.dP1.Text, f.LPS1.Text, f.HPS1.Text, f.CompressionRatio1.Text})
            ' The steps are 45 % of the 500 in parameter 156, which gives 225.
            Assert.Equal({"45.0", "225"}, {f.CurrentPosition1.Text, f.CurrentSteps1.Text})
            Assert.Equal({"10.0", "-3.0"}, {f.EVAP_DELTA1.Text, f.COND_APP1.Text})
            Assert.Equal("ON", f.S1_OnAlarm_Label.Text)
            ' 708 is the width with the stage 2 column; the model 21 test shows 360 without it.
            Assert.Equal(708, f.Width)                  ' stage 2 column shown
            Assert.Equal("STAGE2", f.Stage2Group.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_vacuum_reading_does_not_stop_the_refresh()
        Panel(20)
        Using f As New frmSeries_ComW()
            RunningStages()
            ' A negative suction reading must not end UpdateForm early; the mode label is set only
            ' if the refresh runs on.
            obj(51).SingleValue = -3
            f.UpdateForm()
            Assert.Equal("Hydronic Heating", f.OperatingModeLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Model_18_shows_its_refrigerants_and_heats_stage_2_against_parameter_65()
        Panel(18)
        Using f As New frmSeries_ComW()
            RunningStages()
            eepromparameters(6) = 0                     ' no stage 2 bit: model 18 always has two
            ' The threshold the stage 2 HPS colour is judged against on model 18.
            eepromparameters(65) = 400
            ' Parameter 5 is shown as the copied superheat setpoint.
            eepromparameters(5) = 12
            ' Object 7 is the Y1A call, as the OP 7 command sent from T_Y1A in the J62 test shows.
            obj(7).BoolValue = True
            f.UpdateForm()
            Assert.Equal({"STAGE1 - R410a", "STAGE2 - R134a"}, {f.Stage1Group.Text, f.Stage2Group.Text})
            Assert.Same(f.GrnOn24.Image, f.LEDY2A.Image)    ' stage 2 demand follows Y1A
            Assert.Equal(Color.Red, f.HPS2.BackColor)       ' 392 > 400 - 10
            Assert.Equal("74.0", f.EVAP_DELTA2.Text)        ' stage 1 condensing 115 - stage 2 evaporating 41
            Assert.Equal("12.0", f.SH_SetpointCopy.Text)
            Assert.Equal(708, f.Width)
        End Using
    End Sub

    <Fact>
    Public Sub Model_21_names_its_EEVs_by_mode_and_hides_stage_2_without_bit_12()
        Panel(21)
        Using f As New frmSeries_ComW()
            RunningStages()
            eepromparameters(6) = 0
            f.UpdateForm()
            Assert.Equal("     EEV1 (Heating) Position", f.EEV1_Position_Group.Text)
            Assert.Equal(Color.Red, f.EEV1_Position_Group.ForeColor)
            ' Without bit 12, model 21 narrows to 360 and stage 2 is hidden.
            Assert.Equal(360, f.Width)
        End Using
    End Sub

    <Fact>
    Public Sub J62_calls_are_sent_only_in_manual_override()
        Panel(20)
        Using f As New frmSeries_ComW()
            Raise(f.T_Y1A, "OnClick")                   ' checked, but nothing sent
            Assert.Empty(Queued())
            Main.ManualOverrideButton.Checked = True
            ' The first click checked T_Y1A, so this click unchecks it and sends 0; T_O then sends
            ' 1 on object 5.
            Raise(f.T_Y1A, "OnClick")
            Raise(f.T_O, "OnClick")
            Assert.Equal({"OP 7 0", "OP 5 1"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J63_suction_pressure_and_EEV_position_in_manual()
        Panel(20)
        Using f As New frmSeries_ComW()
            obj(70).SingleValue = 45.4F
            ' Switching to manual takes object 51 out of service (OS 51 1) before any value is
            ' sent.
            Raise(f.A_LPS1, "OnClick")                  ' Auto -> Man
            f.LPS1.Text = "95"
            Raise(f.LPS1, "OnValidating", New CancelEventArgs())
            Raise(f.A_EEV1, "OnClick")
            ' The valve's 45.4 % is rounded to 45 when it seeds the manual box.
            Assert.Equal("45", f.ManualPosition1.Text)  ' seeded from the valve's position
            f.ManualPosition1.Text = "55"
            Raise(f.ManualPosition1, "OnValidating", New CancelEventArgs())
            Assert.Equal({"OS 51 1", "OP 51 95", "OS 70 1", "OT 70 55"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Metric_entries_are_sent_in_psig_and_degrees_F()
        Panel(20)
        Using f As New frmSeries_ComW()
            eepromparameters(6) = &H200US               ' bit 9: metric
            f.A_LPS1.Checked = False
            f.A_LINE_TEMP.Checked = False
            f.LPS1.Text = "700"                         ' kPa: 700 / 6.89 - 14.7 = 86.9
            Raise(f.LPS1, "OnValidating", New CancelEventArgs())
            f.VaporLineTemp1.Text = "25"
            Raise(f.VaporLineTemp1, "OnValidating", New CancelEventArgs())
            ' 25 °C × 9/5 + 32 = 77 °F.
            Assert.Equal({"OP 51 87", "OP 37 77"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub An_EEV_position_over_100_percent_is_refused()
        Panel(20)
        Using f As New frmSeries_ComW()
            f.A_EEV2.Checked = False
            f.ManualPosition2.Text = "150"
            ' Prepares the reply to the message box that the refused value must raise.
            Answer("OK")
            Raise(f.ManualPosition2, "OnValidating", New CancelEventArgs())
            Assert.NotEmpty(Answered)
            Assert.Empty(Queued())
        End Using
    End Sub

    <Fact>
    Public Sub Typing_a_value_holds_UpdateForm_until_Enter()
        Panel(20)
        Using f As New frmSeries_ComW()
            ' Any key other than Enter puts a hold on UpdateForm, so the position keeps its old
            ' 0.0.
            Raise(f.HPS1, "OnKeyPress", New KeyPressEventArgs("5"c))
            obj(70).SingleValue = 30
            f.UpdateForm()
            Assert.Equal("0.0", f.CurrentPosition1.Text)
            ' Enter (character 13) lifts the hold, and the next refresh shows 30.0.
            Raise(f.HPS1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            f.UpdateForm()
            Assert.Equal("30.0", f.CurrentPosition1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub J64_short_cycle_override_model_20_one_timer_model_18_both()
        Panel(20)
        Using f As New frmSeries_ComW()
            Raise(f.SC1_OverrideButton, "OnClick")
            ' Parameter 0 is changed to 18, so SC2 now writes both short-cycle timers, 1 and then
            ' 0. The double space after WT is part of the command text.
            eepromparameters(0) = 18
            Raise(f.SC2_OverrideButton, "OnClick")
            Assert.Equal({"WT  0 10", "WT  1 10", "WT  0 10"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J65_water_valve_override_from_the_LEDs()
        Panel(20)
        Using f As New frmSeries_ComW()
            ' Timer 29 is zero, so there is no delay to override and nothing is sent.
            Raise(f.LEDY1A, "OnDoubleClick")            ' no water-valve delay running: nothing
            SysTimers(29) = 40
            Raise(f.LEDY2A, "OnDoubleClick")
            Raise(f.OperatingModeLED, "OnDoubleClick")
            Raise(f.WV_OverrideButton, "OnClick")
            ' The three actions taken while timer 29 runs give two writes of 6 to it.
            Assert.Equal({"WT  29 6", "WT  29 6"}, Queued())
        End Using
    End Sub

    <Fact>
    Public Sub J66_stage_1_service_mode_from_the_Tools_menu_then_the_warning()
        Panel(20)
        ' &H1000 = 4096, bit 12, so two stages.
        eepromparameters(6) = &H1000US
        Answer("OK")
        Raise(Main.Stage1ServiceToolStripMenuItem, "OnClick")
        Dim f = Forms.frmSeries_ComW
        Assert.Equal({"Service Mode"}, Answered)
        ' Parameter 6 becomes 4096 + 16 (bit 4 added), and parameter 7 goes from &H700 to 1536 =
        ' &H600 (bit 8 cleared). After RP, object 7 is set to 0 and taken out of service.
        Assert.Equal({"WP 6 4112", "WP 7 1536", "RP", "OP 7 0", "OS 7 1"}, Queued())
        Assert.Equal("Please wait, Stage1 entering service mode... ", Forms.frmServicePopUp.ServiceMessage.Text)
        Assert.Equal("100", f.ManualPosition1.Text)
        ' Once the valve reads 100, the next UpdateForm shows the second message and locks stage
        ' 1.
        obj(70).SingleValue = 100                       ' the board drives the valve open
        Answer("OK")
        f.UpdateForm()
        Assert.Equal({"SERVICE MODE"}, Answered)        ' "STAGE 1 (BOTTOM) IN SERVICE MODE ..."
        Assert.Equal("SERVICE MODE", f.Service1Button.Text)
        Assert.False(f.Stage1Group.Enabled)
        Assert.True(f.Stage2Group.Enabled)
    End Sub

    <Fact>
    Public Sub Model_18_enters_service_mode_with_both_stages()
        Panel(18)
        Using f As New frmSeries_ComW()
            Answer("OK")
            f.Service1_Mode()
            ' Model 18 changes both stages in turn: parameter 6 gets 16 then 48 (bits 4 and 5),
            ' parameter 7 gets 1536 then 1024 (bits 8 and 9 cleared), and objects 7 and 8 are each
            ' set to 0 and taken out of service.
            Assert.Equal({"WP 6 16", "WP 7 1536", "WP 6 48", "WP 7 1024", "RP", "OP 7 0", "OS 7 1", "OP 8 0", "OS 8 1"}, Queued())
            Answer("Cancel")
            ' Cancel on the stage 2 prompt sends nothing at all.
            f.Service2_Mode()
            Assert.Empty(Queued())
        End Using
    End Sub
End Class
