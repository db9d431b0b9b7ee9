Imports System.ComponentModel

' frmSetpointControl (View › Setpoint Control, jobs J116-J119) through its own handlers, timers and UpdateForm.
Public Class SetpointTests
    Inherits CleanTest

    ' The stage setpoints and deltas (°F) as the board keeps them, in the order the write-back sends them;
    ' whole degrees C too (113 °F = 45 °C, a 9 °F delta = 5 °C), as the metric spinners show whole degrees.
    Private Shared ReadOnly Setpoints As New Dictionary(Of Integer, UShort) From {
        {12, 113}, {13, 9}, {14, 104}, {15, 9}, {16, 95}, {17, 9}, {19, 41}, {20, 9}, {21, 50}, {22, 9}, {27, 9}, {18, 30}}

    ' Opens a fresh window from the View menu, as a board (model 20 unless given) with hydronic setpoint control
    ' shows it.
    Private Shared Function Open(ByVal metric As Boolean, Optional ByVal model As UShort = 20) As frmSetpointControl
        Board(model)
        For Each p In Setpoints
            eepromparameters(p.Key) = p.Value
        Next
        eepromparameters(6) = eepromparameters(6) Or 64US   ' SETPOINT_PROBES: tanks on AI5 (hot) and AI4 (cold)
        eepromparameters(11) = 2
        obj(61).SingleValue = 118
        obj(61).devName = "Hot_Tank(HTS)"                   ' as the Configuration page names it
        Main.ObjectsRead.Text = "110"
        Raise(Main.SetpointsToolStripMenuItem, "OnClick")
        Dim f = Forms.frmSetpointControl
        f.SetpointsUnitsButton.Checked = Not metric
        ParameterChanged += 1US
        f.UpdateForm()
        f.UpdateForm()                                      ' the upper half shows the new setpoints on the next pass
        Queued()
        Return f
    End Function

    <Fact>
    Public Sub J116_shows_setpoints_and_the_hot_tank_beside_the_panel()
        Dim f = Open(False)
        Assert.Same(Main, f.MdiParent)
        Assert.Equal(New Point(716, 0), f.Location)
        Assert.Equal({"113", "113", "104"}, {f.S1H_Setpoint.Text, f.S1H_Actual.Text, f.S1H_Activation.Text})
        Assert.Equal({"41", "50"}, {f.S1C_Setpoint.Text, f.S1C_Activation.Text})
        Assert.Equal("118.0", f.HotTank.Text)
        Assert.Equal("Auto", f.A_HotTank.Text)
        f.SetpointsUnitsButton.Checked = False
        ParameterChanged += 1US                                 ' the units button re-reads the parameters
        f.UpdateForm()
        Assert.Equal({"47.8", "45", "5"}, {f.HotTank.Text, f.S1H_Setpoint.Text, f.S1H_Delta.Text})
    End Sub

    <Fact>
    Public Sub J117_manual_hot_tank_in_metric_is_sent_in_degrees_F()
        Dim f = Open(True)
        Raise(f.A_HotTank, "OnClick")                       ' Auto -> Man
        f.HotTank.Text = "60"
        Raise(f.HotTank, "OnValidating", New CancelEventArgs())
        Assert.Equal({"OS 61 1", "OS 61 1", "OP 61 140", "OP 61 140"}, Queued())
    End Sub

    <Fact>
    Public Sub Without_tank_probes_the_hot_tank_is_I_OUT_and_Water_Lines_shows_it()
        Dim f = Open(False)
        eepromparameters(6) = 0
        f.A_HotTank.Checked = False
        f.HotTank.Text = "120"
        Raise(f.HotTank, "OnValidating", New CancelEventArgs())
        Assert.Equal({"OP 42 120"}, Queued())
        Assert.Equal("120.0", Forms.frmWater_Lines.I_OUT.Text)
    End Sub

    <Fact>
    Public Sub A_tank_value_over_180_is_refused_and_put_back()
        Dim f = Open(False)
        obj(61).status = 8                                      ' out of service: the box keeps its text
        f.UpdateForm()
        f.HotTank.Text = "200"
        Answer("OK")
        Raise(f.HotTank, "OnValidating", New CancelEventArgs())
        Assert.NotEmpty(Answered)
        Assert.Equal("118", f.HotTank.Text)
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub Typing_a_tank_value_holds_UpdateForm_off()
        Dim f = Open(False)
        Raise(f.HotTank, "OnKeyPress", New KeyPressEventArgs("6"c))
        Assert.True(f.DelayObjectUpdateTimer.Enabled)
        obj(61).SingleValue = 125
        f.UpdateForm()
        Assert.Equal("118.0", f.HotTank.Text)
        Raise(f.DelayObjectUpdateTimer, "OnTick")           ' 3 s without a key
        f.UpdateForm()
        Assert.Equal("125.0", f.HotTank.Text)
    End Sub

    <Fact>
    Public Sub J118_a_spinner_change_writes_every_setpoint_then_reads_them_back()
        Dim f = Open(False)
        MouseUp(f.OutdoorResetFactorHeat)
        Assert.Equal({"WT  9 5"}, Queued())
        f.S1H_Setpoint.Value = 115
        MouseUp(f.S1H_Setpoint)
        Assert.Empty(Queued())
        Assert.Equal(3000, f.DelayChangeReadParametersTimer.Interval)
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        Setpoints(12) = 115
        Assert.Equal(Setpoints.Select(Function(p) "WP " & p.Key & " " & p.Value), Queued())
        Setpoints(12) = 113
        Assert.False(f.Enabled)
        Assert.Equal("Updating Control Board...", f.Text)
        Raise(f.DelaySendReadParametersTimer, "OnTick")
        Assert.Equal({"RP"}, Queued())
        Assert.True(f.Enabled)
    End Sub

    ' The metric write-back rule: setpoints go back as °F (×9/5+32), deltas and the reset factor
    ' as °F differences (×9/5), the stage 3 delay in minutes; the untouched ones keep the board's value.
    <Fact>
    Public Sub Metric_setpoints_are_written_back_in_degrees_F()
        Dim f = Open(True)
        Assert.Equal("°C", f.S1H_SetpointUnits.Text)
        f.S2H_Setpoint.Value = 42                               ' 107.6 °F
        MouseUp(f.S2H_Setpoint)
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        Dim sent = Queued()
        Setpoints(14) = 108
        Assert.Equal(Setpoints.Select(Function(p) "WP " & p.Key & " " & p.Value), sent)
        Setpoints(14) = 104
    End Sub

    <Fact>
    Public Sub J119_tank_options_write_their_bits_and_read_back_once()
        eepromparameters(6) = 4                                 ' TWO_TANK_AUTO: the priority jumper is usable
        Dim f = Open(False)
        Raise(f.OutdoorResetButton, "OnClick")              ' on: parameter 6 bit 7 and parameter 9 bit 2
        Raise(f.JumperHotColdPriority, "OnClick")           ' cold tank priority: bit 13
        Assert.Equal({"WP 6 196", "WP 9 4", "WP 6 8388"}, Queued())
        Assert.True(f.DelaySendReadParametersTimer.Enabled)
        Raise(f.DelaySendReadParametersTimer, "OnTick")
        Assert.Equal({"RP"}, Queued())
    End Sub

    <Fact>
    Public Sub S1_top_up_asks_first_and_Cancel_writes_nothing()
        Dim f = Open(False, 2)
        Answer("Cancel")
        Raise(f.S1TopUpButton, "OnClick")
        Assert.Equal({"Top Up S1 Option"}, Answered)
        Assert.Empty(Queued())
        f.S1TopUpButton.Checked = False
        Answer("OK")
        Raise(f.S1TopUpButton, "OnClick")
        Assert.Equal({"WP 7 2048"}, Queued())
    End Sub
End Class

' frmEEVParameters (Tools › ADVANCED › EEV PID Parameters, jobs J90-J91).
Public Class EEVParameterTests
    Inherits CleanTest

    ' Opens the window from the Tools menu on a model 20 board.
    Private Shared Function Open() As frmEEVParameters
        Board(20)
        eepromparameters(132) = 250                         ' EEV1 P kept in hundredths
        eepromparameters(133) = 30
        eepromparameters(4) = 10
        eepromparameters(93) = 150                          ' start position 15.0 %
        eepromparameters(156) = 500
        obj(70).SingleValue = 45
        ParameterChanged += 1US
        Raise(Main.EEV_PID_ParamtetersToolStripMenuItem, "OnClick")
        Return Forms.frmEEVParameters
    End Function

    <Fact>
    Public Sub J90_opens_as_a_child_window_with_the_board_data()
        Dim f = Open()
        Assert.Same(Main, f.MdiParent)
        ' 250 is shown as 2.5, which the spinner, with no decimal places, takes as its value and shows as 3.
        Assert.Equal({"3", "30", "10", "15"}, {f.EEV1_P.Text, f.EEV1_I.Text, f.SH_Setpoint_Heat.Text, f.EEVStartPosHeat.Text})
        Assert.Equal({"225", "45.0"}, {f.EEV1_Position.Text, f.EEV1_PositionPCT.Text})
        Assert.Equal("Show EEV Data", f.chkShowHide.Text)
        Raise(f.chkShowHide, "OnClick")
        Assert.Equal("Hide EEV Data", f.chkShowHide.Text)
        Assert.Equal(815, f.Height)
    End Sub

    <Fact>
    Public Sub J91_a_spinner_change_writes_the_parameters_after_the_delay()
        Dim f = Open()
        Queued()
        f.EEV1_I.Value = 35
        MouseUp(f.EEV1_I)
        Assert.Empty(Queued())
        WaitFor(Function() Not f.DelayChangeReadParametersTimer.Enabled)
        Dim sent = Queued()
        Dim caption = f.Text
        Raise(f.DelaySendReadParametersTimer, "OnTick")
        Dim read = Queued()
        Dim enabled = f.Enabled
        Assert.Equal({"WP 132 3", "WP 133 35", "WP 134 0"}, sent.Take(3))
        Assert.Contains("WP 4 10", sent)
        Assert.Contains("WP 93 150", sent)
        Assert.Equal(30, sent.Count)
        Assert.Equal("Updating Control Board...", caption)
        Assert.Contains("RP", read)
        Assert.True(enabled)
    End Sub
End Class
