Imports System.ComponentModel

' J120-J127 (Stage Stats, System Timers, Water Lines, Commercial W Operation, Jumpers) through each window's own
' code, and the graph windows (J22-J49) as the main window's Graphs menu opens them and its refresh fills them.
Public Class MiscWindowsTests
    Inherits CleanTest

    ' All four water line sensors fitted.
    Public Sub New()
        eepromparameters(9) = &HF0
    End Sub

    ' The main window shown, as the windows' buttons and menu items need; the window itself shown as the menu does.
    Private Shared Function ShownInMain(Of T As Form)(ByVal f As T) As T
        Main.Show()
        Return Shown(f)
    End Function

    ' J120: opening reads the parameters; the view shows starts, run hours and their ratio.
    <Fact>
    Public Sub J120_StageStats_reads_the_parameters_and_shows_starts_per_run_hour()
        Main.Show()
        Raise(Main.StageStatsToolStripMenuItem, "OnClick")
        Assert.Equal({"RP"}, Queued())                      ' once: Load runs once
        Dim f = Forms.frmStageStats
        eepromparameters(100) = 250
        eepromparameters(99) = 10
        f.UpdateForm()
        Assert.Equal({"250", "10", "25.0"}, {f.Compressor1Starts.Text, f.Compressor1RunHours.Text, f.Compressor1StartsHR.Text})
    End Sub

    <Fact>
    Public Sub StageStats_shows_an_average_above_100_starts_per_hour_or_before_any_run_hour_as_0()
        eepromparameters(100) = 500
        eepromparameters(99) = 2
        Forms.frmStageStats.UpdateForm()
        Assert.Equal("0", Forms.frmStageStats.Compressor1StartsHR.Text)
        eepromparameters(100) = 0
        eepromparameters(99) = 0
        Forms.frmStageStats.UpdateForm()
        Assert.Equal("0", Forms.frmStageStats.Compressor1StartsHR.Text)
    End Sub

    ' J121: Yes zeroes stage 1's starts and run hours, then the parameters are read back.
    <Fact>
    Public Sub J121_Reset_stage_1_stats_writes_0_to_starts_and_hours_and_reads_back()
        Dim f = ShownInMain(Forms.frmStageStats)
        Answer("Yes", "OK")
        f.ResetStage1Button.PerformClick()
        Dim sent = Queued()
        Assert.Equal({"WP 100 0", "WP 99 0", "RP"}, sent)
    End Sub

    <Fact>
    Public Sub Answering_No_leaves_the_stage_2_stats_and_only_reads_back()
        Dim f = ShownInMain(Forms.frmStageStats)
        Answer("No", "OK")
        f.ResetStage2Button.PerformClick()
        Dim sent = Queued()
        Assert.DoesNotContain(sent, Function(c) c.StartsWith("WP"))
        Assert.Contains("RP", sent)
    End Sub

    ' Puts an RT reply with the given timers into the receive buffer and reads it as the reply engine does.
    Private Shared Sub ReadTimers(ByVal seconds As IEnumerable(Of Integer))
        Dim payload = seconds.SelectMany(Function(s) New Byte() {2, CByte(s >> 8), CByte(s And 255)}).ToArray()
        sizeofpacket = payload.Length + 2
        inpacket(0) = sizeofpacket >> 8
        inpacket(1) = sizeofpacket And 255
        payload.CopyTo(inpacket, 2)
        lastindex = 2
        ParseAllTimers()
    End Sub

    ' J122: row i shows timer i of the RT reply, in minutes, or in hours for the run times and count reductions.
    <Fact>
    Public Sub J122_SystemTimers_shows_each_timer_of_the_RT_reply_in_its_row()
        Dim f = ShownInMain(Forms.frmSystemTimers)
        ReadTimers(Enumerable.Range(0, 49).Select(Function(i) If(i = 2, 3725, i)))
        f.UpdateForm()
        Assert.Equal("Wait to Defrost", f.TimersList(0, 10).Value)
        Assert.Equal({"10", "0:10"}, {CStr(f.TimersList(1, 10).Value), Trim(f.TimersList(2, 10).Value)})
        Assert.Equal({"3725", "1:02:05"}, {CStr(f.TimersList(1, 2).Value), f.TimersList(2, 2).Value})
        Assert.Equal("0:00:48", f.TimersList(2, 48).Value)
    End Sub

    <Fact>
    Public Sub SystemTimers_shows_no_more_timers_than_its_49_rows()
        Dim f = ShownInMain(Forms.frmSystemTimers)
        ReadTimers(Enumerable.Range(100, 50))
        f.UpdateForm()
        Assert.Equal(49, sizeoftimers)
        Assert.Equal("148", CStr(f.TimersList(1, 48).Value))
    End Sub

    ' J123: a double-click expires the row's own timer (10 s, Hold Valves 35 s); rows without a case send nothing.
    <Fact>
    Public Sub J123_Double_click_on_a_timer_row_queues_WT_for_that_timer()
        Dim f = ShownInMain(Forms.frmSystemTimers)
        For row = 0 To 48
            f.TimersList.CurrentCell = f.TimersList(0, row)
            Raise(f.TimersList, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
        Next
        Dim expired = {7, 9, 12, 18, 19, 20, 21, 22, 23, 28, 29, 33, 34, 36, 37, 38, 39, 40, 41, 43, 44, 45, 46, 47, 48}
        Assert.Equal(expired.Select(Function(n) "WT  " & n & If(n = 28, " 35", " 10")), Queued())
    End Sub

    ' J124: the four temperatures and each loop's difference; a sensor not fitted shows NC and no difference.
    <Fact>
    Public Sub J124_WaterLines_shows_the_temperatures_and_deltas()
        Dim f = ShownInMain(Forms.frmWater_Lines)
        obj(43).SingleValue = 50
        obj(44).SingleValue = 44
        obj(41).SingleValue = 110
        obj(42).SingleValue = 118.5
        f.UpdateForm()
        Assert.Equal({"50.0", "44.0", "-6.0"}, {f.O_IN.Text, f.O_OUT.Text, f.O_DELTA.Text})
        Assert.Equal({"110.0", "118.5", "8.5"}, {f.I_IN.Text, f.I_OUT.Text, f.I_DELTA.Text})
        eepromparameters(9) = &HB0                  ' bit 6 clear: no outdoor IN sensor
        f.UpdateForm()
        Assert.Equal({"NC", "---"}, {f.O_IN.Text, f.O_DELTA.Text})
    End Sub

    ' J125: Man takes the sensor out of service and the typed °C value goes to the board in °F.
    <Fact>
    Public Sub J125_Manual_outdoor_IN_temperature_is_sent_in_F()
        Dim f = ShownInMain(Forms.frmWater_Lines)
        eepromparameters(6) = 1 << 9                ' metric
        f.A_O_IN.Checked = True
        Raise(f.A_O_IN, "OnClick")
        f.O_IN.Text = "20"
        Raise(f.O_IN, "OnValidating", New CancelEventArgs)
        Assert.Equal({"OS 43 1", "OP 43 68"}, Queued())
        Raise(f.A_O_IN, "OnClick")
        Assert.Equal({"OS 43 0"}, Queued())
    End Sub

    <Fact>
    Public Sub Water_line_entries_out_of_range_or_in_Auto_send_nothing()
        Dim f = ShownInMain(Forms.frmWater_Lines)
        f.A_I_OUT.Checked = False
        f.I_OUT.Text = "301"
        Answer("OK")
        Raise(f.I_OUT, "OnValidating", New CancelEventArgs)
        f.A_I_OUT.Checked = True
        f.I_OUT.Text = "120"
        Raise(f.I_OUT, "OnValidating", New CancelEventArgs)
        Assert.DoesNotContain(Queued(), Function(c) c.StartsWith("OP"))
    End Sub

    ' J126: the Commercial W view shows pressures, superheat setpoint, loop temperatures and deltas as sent.
    <Fact>
    Public Sub J126_Commercial_W_view_shows_the_stage_and_loop_readings()
        Dim f = Forms.frmViewHP_ComW
        obj(17).BoolValue = True
        obj(51).SingleValue = 118
        obj(52).SingleValue = 385.4
        obj(37).setpoint = 10
        obj(43).SingleValue = 50
        obj(44).SingleValue = 44
        f.UpdateForm()
        Assert.Equal({"ON", "118.0", "385", "10.0"}, {f.S1_OnAlarm_Label.Text, f.LPS1.Text, f.HPS1.Text, f.SH1_Value.Text})
        Assert.Equal({"50.0", "44.0", "-6.0"}, {f.O_IN.Text, f.O_OUT.Text, f.O_DELTA.Text})
    End Sub

    ' Metric: gauge PSI as absolute kPa (none below 0 psig), °F as °C, superheat as a difference; a stopped
    ' stage with its permanent alarm shows ALARM.
    <Fact>
    Public Sub Commercial_W_view_in_metric_and_a_stopped_stage_in_alarm()
        Dim f = Forms.frmViewHP_ComW
        eepromparameters(6) = 1 << 9
        obj(17).BoolValue = False
        obj(OBJECT_INDEX_E.PERM_ALARMS1).IntValue = 1       ' EV0, stage 1 master
        obj(51).SingleValue = 100
        obj(53).SingleValue = -2
        obj(37).setpoint = 10
        obj(43).SingleValue = 104.5
        f.UpdateForm()
        Assert.Equal({"791", "0", "5.6", "40.3"}, {f.LPS1.Text, f.LPS2.Text, f.SH1_Value.Text, f.O_IN.Text})
        Assert.Equal("ALARM", f.S1_OnAlarm_Label.Text)
    End Sub

    ' J127: both jumper words and their bits.
    <Fact>
    Public Sub J127_Jumpers_shows_parameters_6_and_7_bit_by_bit()
        Dim f = Forms.frmJumpers
        eepromparameters(6) = 4101                  ' bits 0, 2, 12
        eepromparameters(7) = 1792                  ' bits 8-10
        f.UpdateForm()
        Assert.Equal({"4101", "1", "0", "1", "1"}, {f.JumpersValue.Text, f.J1Bit0.Text, f.J1Bit1.Text, f.J1Bit2.Text, f.J1Bit12.Text})
        Assert.Equal({"1792", "1", "1", "0"}, {f.Jumpers2Value.Text, f.J2Bit8.Text, f.J2Bit10.Text, f.J2Bit11.Text})
    End Sub

    ' The point count of each series of each chart in the window.
    Private Shared Function Points(ByVal parent As Control) As List(Of Integer)
        Dim counts As New List(Of Integer)
        For Each c As Control In parent.Controls
            If c.GetType().Name = "Chart" Then
                For Each s In CObj(c).Series
                    counts.Add(s.Points.Count)
                Next
            Else
                counts.AddRange(Points(c))
            End If
        Next
        Return counts
    End Function

    ' J22-J49 from the user's side: each Graphs menu item opens its window(s) as MDI children of the main window,
    ' one refresh of the main window adds one point of the current values while RefreshGraphs is set, and each
    ' CLEAR starts over.
    <Fact>
    Public Sub Graph_menu_items_open_MDI_children_that_the_refresh_fills_and_CLEAR_empties()
        Dim main = Shown(Forms.frmJALNODEXMain)
        eepromparameters(0) = 20
        eepromparameters(6) = 1 << 12               ' stage 2: the second EEV graph opens too
        Unit_Model = 20
        For Each item In {main.ControlSignalsGraphToolStripMenuItem, main.OperationModeGraphToolStripMenuItem,
                          main.InputSignalsGraphToolStripMenuItem, main.OutputSignalsGraphToolStripMenuItem,
                          main.EEVGraphToolStripMenuItem, main.VaporLineTemperatureGraphToolStripMenuItem,
                          main.RefrigerationPresTemp1GraphToolStripMenuItem, main.RefrigerationPresTemp2GraphToolStripMenuItem,
                          main.IndoorFanGraphToolStripMenuItem, main.OutdoorFanGraphToolStripMenuItem,
                          main.OutdoorTemperatureGraphToolStripMenuItem, main.WaterLinesGraphToolStripMenuItem,
                          main.PoolRoomTemperatureHumidityGraphToolStripMenuItem, main.DischargeVsHotTankToolStripMenuItem,
                          main.HTSCTSGraphToolStripMenuItem, main.AI0GraphToolStripMenuItem, main.AI1GraphToolStripMenuItem,
                          main.AI2GraphToolStripMenuItem, main.AI3GraphToolStripMenuItem, main.AI4GraphToolStripMenuItem,
                          main.AI5GraphToolStripMenuItem, main.PWMINGraphToolStripMenuItem, main.PWM1GraphToolStripMenuItem,
                          main.PWM2GraphToolStripMenuItem, main.PWM3GraphToolStripMenuItem, main.PWM4GraphToolStripMenuItem,
                          main.InputPowerGraphToolStripMenuItem, main.BACnetTimeoutGraphToolStripMenuItem}
            item.PerformClick()
        Next
        Application.DoEvents()
        Dim names = {"ControlSignals", "OperationMode", "DigitalInputs", "OutputSignals", "EEV", "EEV2", "VaporLines",
                     "RefrigerationStage1", "RefrigerationStage2", "IndoorFan", "OutdoorFan", "OutdoorTemp", "WaterLinesID",
                     "WaterLinesOD", "PoolRoomTemperatureHumidity", "DischargeVsHotTank", "HTS_CTS", "AI_0", "AI_1", "AI_2",
                     "AI_3", "AI_4", "AI_5", "PWM_IN", "PWM1", "PWM2", "PWM3", "PWM4", "InputPower", "BACnetTimeout"}
        Dim windows = names.Select(Function(n) main.MdiChildren.FirstOrDefault(Function(c) c.Name = "frmGraph" & n)).ToList()
        Assert.Equal(names, names.Where(Function(n, i) windows(i) IsNot Nothing))

        obj(58).SingleValue = 10                    ' cooling: the indoor water leaves colder than it enters, so the
        obj(41).SingleValue = 50                    ' Wattnode readout that the power graph turns on works out a
        obj(42).SingleValue = 45                    ' negative capacity
        Dim before = windows.Select(Function(w) Points(w)).ToList()
        main.RefreshGraphs = True
        main.UpdateForms()
        Dim added = windows.Select(Function(w, i) Points(w).Select(Function(count, k) count - before(i)(k)).ToList()).ToList()
        Assert.Equal(names, names.Where(Function(n, i) added(i).Sum() > 0 And added(i).All(Function(a) a <= 1)))

        For Each w In windows
            CType(w.Controls.Find("ClearButton", True)(0), Button).PerformClick()
        Next
        Assert.Equal(names, names.Where(Function(n, i) Points(windows(i)).All(Function(count) count <= 1)))
    End Sub

End Class
