Imports System.IO

' J1-J21: the main window (frmJALNODEXMain) through its own handlers; Connect and the parameter round trip against
' the board stand-in through socat.
Public Class MainWindowTests
    Inherits CleanTest

    ' Connect clicked with the board attached; waits until it is online and its parameters are read.
    Private Shared Sub ClickConnect()
        ' The button text, online label and LED are reset first so the wait below cannot pass on
        ' state left by an earlier test. The click handler acts on the button text, which must
        ' read Connect here.
        Main.ConnectButton.Text = "Connect"
        Main.OnLineLabel.Text = " OFFLINE"
        Main.ParametersLED.Image = Main.RedOn16.Image
        Raise(Main.ConnectButton, "OnClick")
        ' ONLINE alone is not enough. The wait also needs the green parameters LED, head equal to
        ' tail and HoldPoll clear, so the parameter read has finished before the caller asserts.
        Assert.True(WaitFor(Function() Main.OnLineLabel.Text = " ONLINE" AndAlso Main.ParametersLED.Image Is Main.GrnOn16.Image AndAlso head = tail AndAlso Not HoldPoll), "not online")
    End Sub

    <Fact>
    Public Sub J1_Connect_finds_the_board_opens_its_port_and_reads_its_objects_and_parameters()
        ' The first tick runs with no board and the second runs after StartBoard, so the Detected
        ' text comes from the port appearing between them.
        Raise(Main.PortStatusTimer, "OnTick")
        Dim socat = StartBoard("COM61")
        Try
            Raise(Main.PortStatusTimer, "OnTick")
            Assert.Equal("   GEN2 Detected (COM 61 )  ", Main.ConnectionStatus.Text)
            ' Clearing the object count, the parameter size and parameter 0 means the 110, 212 and
            ' 20 asserted below can only come from reads made by this connect.
            Main.ObjectsRead.Text = ""
            sizeofparameters = 0
            eepromparameters(0) = 0
            ClickConnect()
            Assert.Equal("COM61", Main.SerialPort1.PortName)
            Assert.Equal("Disconnect", Main.ConnectButton.Text)
            Assert.Equal("110", Main.ObjectsRead.Text)
            Assert.Equal(212, CInt(sizeofparameters))
            Assert.Equal(20, CInt(eepromparameters(0)))
            ' With the port now open, the same timer reports Connected instead of Detected.
            Raise(Main.PortStatusTimer, "OnTick")
            Assert.Equal("   GEN2 Connected COM 61  ", Main.ConnectionStatus.Text)
        Finally
            ' Finally runs even when an assertion fails, so COM61 is removed before the next test.
            Unplug(socat, "COM61")
        End Try
    End Sub

    ' A parameter written from a window is what the board returns on the next read.
    <Fact>
    Public Sub J5_J6_units_switched_on_the_main_window_are_what_SYNC_reads_back_from_the_board()
        Dim socat = StartBoard("COM61")
        Try
            ClickConnect()
            ' Parameter 6 starts at 4096 as read from the board. The units click is done when
            ' ParameterChanged moves, head equals tail and HoldPoll is clear.
            Assert.Equal(4096, CInt(eepromparameters(6)))
            Dim before = ParameterChanged
            Raise(Main.UnitsButton, "OnClick")
            Assert.True(WaitFor(Function() ParameterChanged <> before AndAlso head = tail AndAlso Not HoldPoll))
            ' Zeroing the local copy leaves the board's reply as the only source of the expected
            ' 4096 Or 512 = 4608, so the 512 the units button set must have been kept by the
            ' board.
            eepromparameters(6) = 0
            before = ParameterChanged
            Raise(Main.UpdateParametersButton, "OnClick")
            ' The wait also needs the button to read METRIC, which it shows once the re-read value
            ' arrives.
            Assert.True(WaitFor(Function() ParameterChanged <> before AndAlso Main.UnitsButton.Text = "METRIC"))
            Assert.Equal(4096 Or 512, CInt(eepromparameters(6)))
        Finally
            Unplug(socat, "COM61")
        End Try
    End Sub

    ' J4 and J1 without a board: the status strip says so, and Connect only says the board is not found.
    <Fact>
    Public Sub J4_without_a_board_the_status_says_not_detected_and_Connect_opens_no_port()
        ' With no board on any port, the tick reports not detected and the label stays OFFLINE.
        Raise(Main.PortStatusTimer, "OnTick")
        Assert.Equal("    GEN2 NOT DETECTED    ", Main.ConnectionStatus.Text)
        Assert.Equal(" OFFLINE", Main.OnLineLabel.Text)
        Main.ConnectButton.Text = "Connect"
        Answer("OK")
        ' The click shows one message box titled ALLETO, answered with OK, and then leaves the
        ' button, the port and the queue untouched.
        Raise(Main.ConnectButton, "OnClick")
        Assert.Equal({"ALLETO"}, Answered)
        Assert.Equal("Connect", Main.ConnectButton.Text)
        Assert.False(Main.SerialPort1.IsOpen)
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub J2_Disconnect_releases_the_override_stops_polling_and_closes_the_port()
        ' socat links two pseudo-terminals: COM62 is opened by the program and PEER62 lets the
        ' test read what the program wrote.
        Dim socat = StartSocat("pty,link=COM62,raw,echo=0 pty,link=PEER62,raw,echo=0", "COM62", "PEER62")
        Try
            Main.SerialPort1.PortName = "COM62"
            Main.SerialPort1.Open()
            ' A buffer of 1 byte and shared read/write access let the test see the bytes as they
            ' arrive while the program holds the port.
            Dim peer As New FileStream("PEER62", FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            Main.ConnectButton.Text = "Disconnect"
            Main.Timer1.Enabled = True
            ' Setting 212 lets the assertion below show that Disconnect puts it back to 0.
            sizeofparameters = 212
            Raise(Main.ConnectButton, "OnClick")
            Assert.Equal("Connect", Main.ConnectButton.Text)
            Assert.False(Main.Timer1.Enabled)
            Assert.Equal(0, CInt(sizeofparameters))
            Assert.True(WaitFor(Function() Not Main.SerialPort1.IsOpen))
            Dim sent(1) As Byte                                 ' the queued Z went out before the port closed
            ' Two bytes, Z and the carriage return, must arrive within 5000 ms.
            Assert.True(peer.ReadAsync(sent, 0, 2).Wait(5000))
            Assert.Equal("Z" & vbCr, Text.Encoding.ASCII.GetString(sent))
            peer.Dispose()
        Finally
            Unplug(socat, "COM62", "PEER62")
        End Try
    End Sub

    ' A port closed under the program (firmware update, power-on reset) is found by the next poll tick, which clicks
    ' Disconnect; that click only goes through on a window that is shown.
    <Fact>
    Public Sub A_port_closed_under_the_program_disconnects_on_the_next_tick()
        Main.Show()
        Main.ConnectButton.Text = "Disconnect"
        ' The port is closed directly while the button still reads Disconnect, so only the running
        ' Timer1 can notice the loss.
        Main.SerialPort1.Close()
        Main.Timer1.Enabled = True
        Assert.True(WaitFor(Function() Main.ConnectButton.Text = "Connect"))
        Assert.False(Main.Timer1.Enabled)
        ' The disconnect that follows queues the same Z that J2 sees on the wire.
        Assert.Equal({"Z"}, Queued())
    End Sub

    <Fact>
    Public Sub J7_choosing_a_datalog_rate_writes_parameter_201_and_reads_back()
        ' Moving to index 1 and back to 0, then draining Queued, means only the change to index 9
        ' is checked: parameter 201 set to 1800, then RP to read it back.
        Main.DatalogRate.SelectedIndex = 1
        Main.DatalogRate.SelectedIndex = 0
        Queued()
        Main.DatalogRate.SelectedIndex = 9
        Assert.Equal({"WP 201 1800", "RP"}, Queued())
    End Sub

    <Fact>
    Public Sub J8_the_graph_refresh_rate_sets_the_timer_that_asks_for_a_graph_refresh()
        ' Index 6 sets a 60000 ms interval, one tick a minute.
        Main.GraphRefreshRate.SelectedIndex = 6
        Assert.Equal(60000, Main.GraphRefreshTimer.Interval)
        ' RefreshGraphs is cleared so the tick can be seen setting it.
        Main.RefreshGraphs = False
        Raise(Main.GraphRefreshTimer, "OnTick")
        Assert.True(Main.RefreshGraphs)
    End Sub

    ' The CLEAR buttons only click on a graph that is shown, so the main window is shown for this test.
    <Fact>
    Public Sub J9_Clear_all_graphs_restarts_each_open_graph()
        Dim graph = Forms.frmGraphHTS_CTS
        Main.Show()
        graph.Show()
        graph.UpdateForm()
        ' Once shown and refreshed, the series holds more than one point, so the single point
        ' after CLEAR shows it was emptied and replotted.
        Assert.True(graph.Chart1.Series("Hot Tank").Points.Count > 1)
        Main.RefreshGraphs = False
        Raise(Main.GraphClearButton, "OnClick")
        Assert.Equal(1, graph.Chart1.Series("Hot Tank").Points.Count)
        Assert.True(Main.RefreshGraphs)
    End Sub

    <Fact>
    Public Sub J10_manual_override_takes_the_W_chiller_relays_out_of_service_and_unlocks_the_test_controls()
        ' Model 20 in both parameter 0 and Unit_Model, with 110 objects read, selects this list of
        ' out-of-service commands in the order they are sent.
        eepromparameters(0) = 20
        eepromparameters(6) = 0
        Unit_Model = 20
        Main.ObjectsRead.Text = "110"
        Main.ManualOverrideButton.Checked = False
        Raise(Main.ManualOverrideButton, "OnClick")
        Assert.Equal({"OS 7 1", "OS 8 1", "OS 33 1", "OS 26 1", "OS 1 1", "OS 2 1", "OS 5 1", "OS 0 1", "OS 3 1"}, Queued())
        Assert.True(Forms.frmDigitalOutputs.A_DO0.Enabled)
        ' A second click releases the override: a single Z is queued and the digital output test
        ' control locks again.
        Raise(Main.ManualOverrideButton, "OnClick")
        Assert.Equal({"Z"}, Queued())
        Assert.False(Forms.frmDigitalOutputs.A_DO0.Enabled)
    End Sub

    ' Model 12 (pool) has no cooling valve or pump override but the pressure switch input; the menu item flips the button.
    <Fact>
    Public Sub Manual_override_from_the_menu_on_a_pool_unit_overrides_the_pressure_switch_instead_of_the_valve()
        eepromparameters(0) = 12
        Unit_Model = 12
        Main.ObjectsRead.Text = "110"
        Main.ManualOverrideButton.Checked = False
        ' The menu item toggles the button's Checked state as well as queuing the commands.
        Main.ManualOverrideToolStripMenuItem.PerformClick()
        Assert.True(Main.ManualOverrideButton.Checked)
        ' Compared with model 20, objects 33 and 26 are absent and object 13 is sent last.
        Assert.Equal({"OS 7 1", "OS 8 1", "OS 1 1", "OS 2 1", "OS 5 1", "OS 0 1", "OS 3 1", "OS 13 1"}, Queued())
        Main.ManualOverrideToolStripMenuItem.PerformClick()
        Assert.Equal({"Z"}, Queued())
    End Sub

    ' The board clock gets the PC's time, unpadded: hour minute second day month year.
    <Fact>
    Public Sub J11_Set_Date_and_Time_sends_the_PC_clock()
        Answer("OK")
        ' Now is taken before the click, so the board time must fall between one second earlier
        ' and the moment after. The second of slack covers the whole seconds that are sent.
        Dim clicked = Now
        Main.SetDateAndTimeToolStripMenuItem.PerformClick()
        Assert.Equal({"Set Time and Date"}, Answered)
        ' The single WF command splits on spaces into hour, minute and second (fields 1-3) and
        ' day, month and year (fields 4-6), then is rebuilt as a Date in year, month, day order.
        Dim f = Queued().Single().Split(" "c)
        Assert.Equal("WF", f(0))
        Dim clock As New Date(CInt(f(6)), CInt(f(5)), CInt(f(4)), CInt(f(1)), CInt(f(2)), CInt(f(3)))
        Assert.InRange(clock, clicked.AddSeconds(-1), Now)
    End Sub

    <Fact>
    Public Sub J12_Factory_defaults_sets_the_clock_resets_the_board_and_reads_the_parameters_3_s_later()
        ' Parameter 124 at 0 keeps out the pool pre-writes of the next test, so exactly two
        ' commands are queued.
        eepromparameters(124) = 0
        Answer("Yes", "OK", "OK")
        Main.FactoryDefaultsToolStripMenuItem.PerformClick()
        Assert.Equal({"Factory Defaults", "Set Time and Date", "Factory Defaults"}, Answered)
        Dim boxes = Queued()
        Assert.Equal(2, boxes.Count)
        Assert.StartsWith("WF ", boxes(0))
        Assert.Equal("D", boxes(1))
        ' The LED is red from the reset until the parameters are read again.
        Assert.Same(Main.RedOn16.Image, Main.ParametersLED.Image)
        Assert.Equal(3000, Main.DelaySendReadParametersTimer.Interval)
        ' The tick queues RP, and the timer is still enabled afterwards.
        Raise(Main.DelaySendReadParametersTimer, "OnTick")
        Assert.Equal({"RP"}, Queued())
        Assert.True(Main.DelaySendReadParametersTimer.Enabled)
    End Sub

    ' A pool board (p124 = 271, p126 = 1) first gets its vapor line enabled, or it will not initialize after the reset.
    <Fact>
    Public Sub Factory_defaults_on_a_pool_board_first_writes_the_vapor_line_settings()
        eepromparameters(124) = 271
        eepromparameters(126) = 1
        Answer("Yes", "OK", "OK")
        Main.FactoryDefaultsToolStripMenuItem.PerformClick()
        Assert.Equal({"Factory Defaults", "Set Time and Date", "Factory Defaults"}, Answered)
        ' Only the first four commands are checked here; those after them are not.
        Assert.Equal({"WP 128 1", "WP 127 24", "WP 130 0", "WP 129 124"}, Queued().Take(4).ToArray())
    End Sub

    <Fact>
    Public Sub J13_Erase_all_datalogs_asks_then_sends_RLE()
        Answer("Yes", "OK")
        Main.EraseAllDatalogsToolStripMenuItem.PerformClick()
        Assert.Equal({"Erase Datalog", "Erase Datalog"}, Answered)
        Assert.Equal({"RLE"}, Queued())
    End Sub

    ' A layout row: name, an empty column, X, Y, height, width, each number as Str writes it (leading space).
    Private Shared Function LayoutLine(name As String, place As Point, size As Size) As String
        Return name & vbTab & vbTab & Str(place.X) & vbTab & Str(place.Y) & vbTab & Str(size.Height) & vbTab & Str(size.Width)
    End Function

    ' Mono places a window inside the main window itself, so the row is checked against where it is.
    <Fact>
    Public Sub J14_Save_writes_each_open_window_with_its_place_and_size()
        ' Writing the layout to the temp folder leaves no file behind once the Finally deletes it.
        Dim layout = Path.Combine(Path.GetTempPath(), "alleto-j14.set")
        Dim stats = Forms.frmStageStats
        stats.Show()
        Try
            ' The size is set after Show, so the saved row carries 200 by 100.
            stats.Size = New Size(200, 100)
            ' AnswerFile supplies this path to the Save As dialog, whose title then appears in
            ' Answered.
            AnswerFile(layout, "Save")
            Main.SaveToolStripMenuItem.PerformClick()
            Assert.Equal({"Save As"}, Answered)
            Assert.Contains(LayoutLine("frmStageStats", stats.Location, New Size(200, 100)), File.ReadAllLines(layout))
            Assert.Equal("File Saved", Main.StatusStrip.Text)
        Finally
            File.Delete(layout)
        End Try
    End Sub

    <Fact>
    Public Sub J15_Open_shows_each_window_of_the_layout_file_in_its_size()
        Dim layout = Path.Combine(Path.GetTempPath(), "alleto-j15.set")
        ' One row in the format that LayoutLine produces, ended by vbCrLf.
        File.WriteAllText(layout, LayoutLine("frmGraphHTS_CTS", New Point(30, 40), New Size(400, 300)) & vbCrLf)
        Try
            AnswerFile(layout, "Open")
            Main.OpenToolStripMenuItem.PerformClick()
            Assert.Equal({"Open"}, Answered)
            Dim graph = Forms.frmGraphHTS_CTS
            Assert.Contains(graph, Main.MdiChildren)
            ' Opening the file makes the graph a child of the main window and applies the row's
            ' 400 by 300 size.
            Assert.Equal(New Size(400, 300), graph.Size)
        Finally
            File.Delete(layout)
        End Try
    End Sub

    <Fact>
    Public Sub J17_Close_All_closes_every_window_inside_the_main_window()
        ' One child is shown so that Close All has something to close.
        Forms.frmStageStats.Show()
        Assert.NotEmpty(Main.MdiChildren)
        Main.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(Main.MdiChildren)
    End Sub

    <Fact>
    Public Sub J18_double_click_on_the_polling_LED_turns_debug_mode_on_and_reads_the_parameters()
        Raise(Main.PollingLed, "OnDoubleClick")
        Assert.True(DebugManualTemps)
        Assert.True(Main.DebugModeToolStripMenuItem.Available)
        Assert.True(Forms.frmDigitalOutputs.A_DO0.Enabled)
        Assert.Equal({"RP"}, Queued())
    End Sub

    <Fact>
    Public Sub J19_the_units_label_unlocks_Tools_and_the_menus_timer_unlocks_the_rest()
        ' Tools is disabled first, so the double click is seen enabling it.
        Main.ToolsToolStripMenuItem.Enabled = False
        Raise(Main.UnitsLabel, "OnDoubleClick")
        Assert.True(Main.ToolsToolStripMenuItem.Enabled)
        Main.FileToolStripMenuItem.Enabled = False
        Main.ManualOverrideButton.Enabled = False
        ' One tick enables File and the override button and then disables MenusTimer itself.
        Main.MenusTimer.Enabled = True
        Raise(Main.MenusTimer, "OnTick")
        Assert.False(Main.MenusTimer.Enabled)
        Assert.True(Main.FileToolStripMenuItem.Enabled)
        Assert.True(Main.ManualOverrideButton.Enabled)
    End Sub

    <Fact>
    Public Sub J20_About_shows_the_About_box()
        ' Forms.AboutBox1 is the default instance, so the box the menu shows is the one checked
        ' here.
        Dim about = Forms.AboutBox1
        Main.AboutToolStripMenuItem.PerformClick()
        Assert.True(about.Visible)
        Assert.StartsWith("Version ", about.LabelVersion.Text)
    End Sub

    <Fact>
    Public Sub J21_EEV_Operation_Test_opens_the_test_window_inside_the_main_window()
        Dim eev = Forms.frmEEV_Test
        Main.EEVTestToolStripMenuItem.PerformClick()
        Assert.Contains(eev, Main.MdiChildren)
        ' The test window's UpdateTimer runs as soon as the menu opens the window.
        Assert.True(eev.UpdateTimer.Enabled)
    End Sub

End Class
