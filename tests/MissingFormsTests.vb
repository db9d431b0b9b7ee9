' Windows the main form opens: graphs, datalog, stage 2 delay, EEV test.
Public Class MissingFormsTests
    Inherits CleanTest

    ' J37-J42: one point of the input's value, captioned with its name and unit.
    <Fact>
    Public Sub AI_graph_adds_the_inputs_value_with_its_name_and_unit()
        Dim f = Forms.frmGraphAI_2
        obj(OBJECT_INDEX_E.AI2).SingleValue = 42.5
        obj(OBJECT_INDEX_E.AI2).devName = "Supply_PSI"
        obj(OBJECT_INDEX_E.AI2).unit = BACNET_ENGINEERING_UNITS.UNITS_POUNDS_FORCE_PER_SQUARE_INCH
        Dim points = f.Chart1.Series("AI_2").Points
        Dim before = points.Count

        f.UpdateForm()

        Assert.Equal(before + 1, points.Count)
        Assert.Equal(42.5, points(points.Count - 1).YValues(0))
        Assert.Equal("Supply_PSI", f.AI0Label.Text)
        Assert.Equal("PSI", f.UnitsLabel1.Text)
    End Sub

    ' J9 / CLEAR: the old points go and the graph restarts with the current value. (PerformClick does nothing on a
    ' window that is not shown, so the test raises the button's Click itself.)
    <Fact>
    Public Sub Clear_leaves_only_a_fresh_point()
        Dim f = Forms.frmGraphHTS_CTS
        f.UpdateForm()
        f.UpdateForm()
        Raise(f.ClearButton, "OnClick")
        Assert.Equal(1, f.Chart1.Series("Hot Tank").Points.Count)
        Assert.Equal(1, f.Chart1.Series("Cold Tank").Points.Count)
    End Sub

    ' J36: with CONFIG3 bit 6 the tank probes (AI5 hot, AI4 cold), otherwise the sky sensors (I_OUT, O_OUT).
    <Fact>
    Public Sub Tank_graph_takes_the_probes_chosen_by_CONFIG3_bit_6()
        Dim f = Forms.frmGraphHTS_CTS
        obj(OBJECT_INDEX_E.AI5).SingleValue = 140
        obj(OBJECT_INDEX_E.AI4).SingleValue = 45
        obj(OBJECT_INDEX_E.I_OUT).SingleValue = 100
        obj(OBJECT_INDEX_E.O_OUT).SingleValue = 50
        Unit_Model = 0
        eepromparameters(6) = 1 << 6
        f.UpdateForm()
        Assert.Equal({"140.0", "45.0"}, {f.HotTank.Text, f.ColdTank.Text})
        eepromparameters(6) = 0
        f.UpdateForm()
        Assert.Equal({"100.0", "50.0"}, {f.HotTank.Text, f.ColdTank.Text})
    End Sub

    ' J28: metric (parameter 6 bit 9) shows and plots kPa and °C.
    <Fact>
    Public Sub Refrigeration_graph_converts_to_kPa_and_degrees_C()
        Dim f = Forms.frmGraphRefrigerationStage1
        obj(OBJECT_INDEX_E.LPS1).SingleValue = 50
        obj(OBJECT_INDEX_E.TS1).SingleValue = 212
        eepromparameters(6) = 1 << 9
        f.UpdateForm()
        Assert.Equal("446", f.Suction1.Text)
        Assert.Equal("kPa", f.UnitsLabel1.Text)
        Assert.Equal("100.0", f.Vapor1.Text)
        Dim vapor = f.Chart1.Series("Vapor Line").Points
        Assert.Equal(100.0, vapor(vapor.Count - 1).YValues(0))
    End Sub

    ' J129: a spinner change is written to parameter 23 (ADD_S2_TIMED_ON) and the parameters are read back.
    <Fact>
    Public Sub Stage2_delay_change_queues_WP_23_and_RP()
        Dim f = Forms.frmSetStage2
        f.Stage2TimedOn.Value = 12
        f.DelayChangeReadParametersTimer.Interval = 10
        f.DelayChangeReadParametersTimer.Enabled = True
        WaitFor(Function() head <> tail)
        Assert.Equal({"WP 23 12", "RP"}, Queued())
        Assert.False(f.DelayChangeReadParametersTimer.Enabled)
    End Sub

    ' J21: TEST takes the valve out of service at the set position; unchecking gives it back to the board.
    <Fact>
    Public Sub EEV_test_drives_and_releases_the_valve()
        Dim f = Forms.frmEEV_Test
        Main.ObjectsRead.Text = "110"
        f.EEV2Position.Value = 35
        f.EEV2Test.Checked = True
        f.EEV2Position.Value = 40
        f.EEV2Test.Checked = False
        Assert.Equal({"OS 71 1", "OT 71 35", "OT 71 40", "OS 71 0"}, Queued())
    End Sub

    ' J128: RL from the queue goes to the board stand-in; the datalog reader lists its three records without the
    ' "L:" mark, counts them and hands the port back to polling and graph refresh.
    <Fact>
    Public Sub Datalog_download_lists_the_boards_records_and_ends()
        Dim socat = PlugIn("COM96")
        Dim f = Forms.frmDatalog
        Try
            Main.GraphRefreshTimer.Enabled = True
            PushComd("RL", "RL")
            Main.Timer1.Enabled = True
            WaitFor(Function() DataLogInProgress)
            Assert.False(Main.GraphRefreshTimer.Enabled)
            WaitFor(Function() Not DataLogInProgress)

            Assert.False(DataLogInProgress)
            Assert.Equal(3, f.DatalogListBox1.Items.Count)
            Assert.Equal("1" & vbTab & "04/11/2025" & vbTab & "08:00:00" & vbTab & "2" & vbTab & "31.0" & vbTab & "118.0" & vbTab &
                         "385.0" & vbTab & "44.0" & vbTab & "120.0" & vbTab & "52.0", f.DatalogListBox1.Items(0))
            Assert.Equal("3", f.NumberOfLogsLoaded.Text)
            Assert.NotEqual("Timer Ticks: 0", f.Timer1TicksCountStatusLabel.Text)
            Assert.True(Main.Timer1.Enabled)
            Assert.True(Main.GraphRefreshTimer.Enabled)
        Finally
            Unplug(socat, "COM96")
        End Try
    End Sub

End Class
