' J70-J74: the Alarms window (frmAlarms) through its own code.
Public Class AlarmsTests
    Inherits CleanTest

    ' Opens the window with parameters already held (so Load sends no RP) and an empty queue.
    Private Shared Function OpenAlarms() As frmAlarms
        sizeofparameters = 10
        Return Shown(Forms.frmAlarms)
    End Function

    <Fact>
    Public Sub J70_UpdateForm_shows_counts_limits_timers_and_the_alarm_list()
        Dim f = OpenAlarms()
        ' UpdateForm shows the stage 1 count as held, and the low-pressure setpoint after the "OF
        ' " prefix on both the stage 1 and the stage 2-1 labels.
        obj(LPS1_LIMIT_CNT).Limit_cnt = 3
        eepromparameters(EE_SETP_LPS) = 5
        ' Timers are shown as h:mm:ss once an hour is reached: 3725 = 3600 + 2 × 60 + 5 gives
        ' 1:02:05, while 0 shows as 0:00 with no hours field.
        SysTimers(LOW_PRESS_LIMIT1_CNT_TMR) = 3725
        SysTimers(SHORT_CYCLE_TMR1) = 0
        ' Only the main window's list gets the entry; the window's own list is expected to hold it
        ' after UpdateForm.
        Main.JALNODEXMainAlarmsList.Items.Add("LPS1 ALARM")
        eepromparameters(EE_UNIT_MODE) = AC2_MODE           ' a mode with the outdoor limits
        f.UpdateForm()
        Assert.Equal("3", f.LPS1_Count.Text)
        Assert.Equal("OF  5", f.LPSMaxCount.Text)
        Assert.Equal("OF  5", f.LPSMaxCount_2_1.Text)
        Assert.Equal("1:02:05", f.LP1_Count_Timer.Text)
        Assert.Equal("0:00", f.SC_Timer1.Text)
        Assert.Contains("LPS1 ALARM", f.AlarmsList.Items.Cast(Of Object).Select(Function(i) i.ToString()))
        Main.Show()                                         ' the LED is visible only on a window shown
        f.AlarmsTabControl.SelectedTab = f.LimitsTab
        Assert.True(f.LowOOutLED.Visible)
        Assert.False(f.LowOOutDisableLED.Visible)           ' it would cover LowOOutLED
    End Sub

    <Fact>
    Public Sub J71_Reset_stage_1_sets_restart_bit_4_and_restarts_the_stage_1_count_timers()
        Dim f = OpenAlarms()
        ' Unit size 0 is not an SMD180, so stage 1 resets alone and no warning is asked; no answer
        ' is queued.
        eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE) = 0
        eepromparameters(EEPROM_TYPE_E.RESTART_FAULTS) = 0
        Main.AlarmRecordedLPS1 = True
        Raise(f.ResetStage1Button, "OnClick")
        ' 16 is bit 4 of the restart word; each WT line writes 2 to one of stage 1's count timers,
        ' and RP reads back last.
        Assert.Equal({"WP " & CInt(EEPROM_TYPE_E.RESTART_FAULTS) & " 16",
                      "WT  18 2", "WT  20 2", "WT  38 2", "WT  40 2", "WT  36 2", "WT  22 2", "WT  23 2", "RP"},
                     Queued().ToArray())
        Assert.False(Main.AlarmRecordedLPS1)
    End Sub

    <Fact>
    Public Sub Reset_stage_1_on_an_SMD180_warns_and_resets_stage_2_as_well()
        Dim f = OpenAlarms()
        ' On an SMD180 the stage 1 button also runs the stage 2 reset, after the warning answered
        ' OK here.
        eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE) = PUMP_DRIVES.SMD180
        eepromparameters(EEPROM_TYPE_E.RESTART_FAULTS) = 0
        Answer("OK")
        Raise(f.ResetStage1Button, "OnClick")
        Assert.Equal({"Reset Warning"}, Answered)
        ' 48 is bits 4 and 5 together, so the stage 2 write keeps the stage 1 bit; the shared
        ' timers 22 and 23 are not written twice, and one RP ends both.
        Assert.Equal({"WP " & CInt(EEPROM_TYPE_E.RESTART_FAULTS) & " 16",
                      "WT  18 2", "WT  20 2", "WT  38 2", "WT  40 2", "WT  36 2", "WT  22 2", "WT  23 2",
                      "WP " & CInt(EEPROM_TYPE_E.RESTART_FAULTS) & " 48",
                      "WT  19 2", "WT  21 2", "WT  39 2", "WT  41 2", "WT  37 2", "RP"},
                     Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J72_Reset_stage_2_warns_then_sets_restart_bit_5_and_restarts_the_stage_2_count_timers()
        Dim f = OpenAlarms()
        eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE) = 0
        eepromparameters(EEPROM_TYPE_E.RESTART_FAULTS) = 0
        Answer("OK")
        Raise(f.ResetStage2Button, "OnClick")
        Assert.Equal({"Reset Warning"}, Answered)
        ' 32 is bit 5; stage 2's timers 19, 21, 39, 41 and 37 are each one above stage 1's 18, 20,
        ' 38, 40 and 36, plus the shared 22 and 23.
        Assert.Equal({"WP " & CInt(EEPROM_TYPE_E.RESTART_FAULTS) & " 32",
                      "WT  19 2", "WT  21 2", "WT  39 2", "WT  41 2", "WT  37 2", "WT  22 2", "WT  23 2", "RP"},
                     Queued().ToArray())
    End Sub

    <Fact>
    Public Sub Mode_18_shows_each_stages_cutouts_in_kPa_and_makes_room_for_stage_2()
        Dim f = OpenAlarms()
        eepromparameters(EE_UNIT_MODE) = 18
        eepromparameters(6) = 1 << 9                        ' bit 9: pressures in kPa
        ' The contacts are in psi; the label, group title and 652-pixel tab height are checked
        ' from the same UpdateForm pass.
        eepromparameters(LPC1_CONTACT) = 100
        eepromparameters(HPC2_CONTACT) = 300
        ParameterChanged += 1US
        f.UpdateForm()
        Assert.Equal("790", f.LPS1Cutout.Text)              ' (100 + 14.7) * 6.89 = 790.28
        Assert.Equal("2168", f.HPS2Cutout.Text)             ' (300 + 14.7) * 6.89 = 2168.28
        Assert.Equal("kPA", f.UnitsLabel2.Text)
        Assert.Equal("STAGE 2 - R134a", f.Stage2Group.Text)
        Assert.Equal(652, f.AlarmsTabControl.Height)
    End Sub

    <Fact>
    Public Sub J73_Skip_short_cycle_writes_10_to_each_stage_short_cycle_timer()
        Dim f = OpenAlarms()
        ' Stage 1's button writes timer 0, stage 2's writes timer 1, and neither reads back with
        ' RP.
        Raise(f.SC1_OverrideButton, "OnClick")
        Raise(f.SC2_OverrideButton, "OnClick")
        Assert.Equal({"WT  0 10", "WT  1 10"}, Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J74_Clear_empties_both_alarm_lists_on_Yes()
        Dim f = OpenAlarms()
        f.AlarmsList.Items.Add("LPS1 ALARM")
        Main.JALNODEXMainAlarmsList.Items.Add("LPS1 ALARM")
        Main.FaultRecordedHOT_TANK = True
        ' Yes to the Clear Alarm List prompt must empty both lists and drop the recorded hot tank
        ' fault.
        Answer("Yes")
        Raise(f.ClearButton, "OnClick")
        Assert.Equal({"Clear Alarm List"}, Answered)
        Assert.Empty(f.AlarmsList.Items)
        Assert.Empty(Main.JALNODEXMainAlarmsList.Items)
        Assert.False(Main.FaultRecordedHOT_TANK)
    End Sub

End Class
