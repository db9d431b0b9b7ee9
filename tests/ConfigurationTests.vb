Imports System.ComponentModel

' J50-J58: the Configuration page (frmConfiguration) through its own code. J59/J60 open modal
' message boxes and are not driven here.
Public Class ConfigurationTests
    Inherits CleanTest

    ' The page opened with parameters already held, so Load sends no RP, and an empty queue.
    Private Shared Function OpenConfiguration() As frmConfiguration
        sizeofparameters = 212
        Return Shown(Forms.frmConfiguration)
    End Function

    ' The page opened, then the board's parameters read into it.
    Private Shared Function OpenRead() As frmConfiguration
        Dim f = OpenConfiguration()
        ReadParameters(f)
        Return f
    End Function

    ' The parameters of a two-stage W-WH Commercial board as RP reads them, shown by the page.
    Private Shared Sub ReadParameters(f As frmConfiguration)
        BoardParameters()
        f.UpdateForm()
    End Sub

    Private Shared Sub BoardParameters()
        ' Cleared first, so every parameter not set below reads as 0.
        Array.Clear(eepromparameters, 0, eepromparameters.Length)
        eepromparameters(0) = 20
        eepromparameters(3) = 3
        ' Bit 12 of parameter 6 and bit 8 of parameter 7; the writes in J53 and J54 start from
        ' this 4096.
        eepromparameters(6) = 1 << 12
        eepromparameters(7) = 1 << 8
        ' Only the first alarm enable is on, so PM1 shows green and PM2 off, and J55's toggle
        ' gives 1 + 2 = 3.
        eepromparameters(8) = 1
        eepromparameters(11) = 2
        ' Parameter 83 holds the serial number, 40000; 82 = 10324 shows as month 03 and year 24.
        eepromparameters(82) = 10324
        eepromparameters(83) = 40000
        ' 207 is shown as Firmware V2.07.
        eepromparameters(126) = 207
        eepromparameters(LPC1_CONTACT) = 30 : eepromparameters(LPC2_CONTACT) = 40
        eepromparameters(HPC1_CONTACT) = 400 : eepromparameters(HPC2_CONTACT) = 450
        eepromparameters(127) = 25
        ' The instance number spans two words with 130 as the high one: 1 × 65536 + 34464 =
        ' 100000, as J50 expects.
        eepromparameters(129) = 34464
        eepromparameters(130) = 1
        eepromparameters(156) = 3193
        ParameterChanged += 1US
    End Sub

    <Fact>
    Public Sub J50_UpdateForm_after_a_read_shows_the_parameters_and_enables_the_page_again()
        BoardParameters()                               ' held when the page opens: its first pass fills the serial
        Dim f = OpenConfiguration()
        ' Sending the read disables the tabs until the parameters come back; ReadParameters'
        ' UpdateForm enables them again.
        SendReadParameters()
        Assert.False(f.ConfigurationTabs.Enabled)
        ReadParameters(f)
        Assert.True(f.ConfigurationTabs.Enabled)
        Assert.Equal("Configuration Page", f.Text)
        ' The LEDs share the form's GrnOn16 and GrnOff16 image objects, so Same compares them by
        ' reference.
        Assert.Same(f.GrnOn16.Image, f.ParametersLED.Image)
        Assert.Equal("W-WH Commercial", f.ModelSeriesDropBox.SelectedItem)
        Assert.Equal(3, f.RefrigerantTypeDropBox.SelectedIndex)
        Assert.Equal(2, f.EEVStepsDropBox.SelectedIndex)
        Assert.Equal(1, f.NumberOfStagesDropBox.SelectedIndex)
        Assert.Equal("Setpoints", f.ControlSourceHydDropBox.SelectedItem)
        Assert.True(f.Stage1EnableChkBox.Checked)
        Assert.False(f.Stage2EnableChkBox.Checked)
        Assert.Same(f.GrnOn16.Image, f.LedPM1_Enabled.Image)
        Assert.Same(f.GrnOff16.Image, f.LedPM2_Enabled.Image)
        Assert.Equal({"40000", "03", "24"}, {f.Ser_Num.Text, f.Ser_MM.Text, f.Ser_YY.Text})
        Assert.Equal("25", f.MACAddress.Text)
        Assert.Equal("100000", f.InstanceNo.Text)
        Assert.Equal({"Firmware V2.07", "30", "40", "400", "450"},
                     {f.FirmwareVersion.Text, f.LPSCutoutHeat.Text, f.LPSCutoutCool.Text, f.HPSCutoutHeat.Text, f.HPSCutoutCool.Text})
    End Sub

    <Fact>
    Public Sub Loading_the_controls_sends_nothing_to_the_board()
        Dim f = OpenRead()
        ' Filling the controls, with pending events run, must queue no write and leave the delayed
        ' change timer off.
        Application.DoEvents()
        Assert.Empty(Queued())
        Assert.False(f.DelayChangeReadParametersTimer.Enabled)
    End Sub

    <Fact>
    Public Sub J51_Choosing_a_series_writes_its_defaults_and_reads_back_later()
        Dim f = OpenConfiguration()
        ' ATW's defaults start with parameters 80, 43 and 49 and end with 54, with no RP: the read
        ' back waits on DelaySendReadParametersTimer while the tabs stay disabled.
        Choose(f.ModelSeriesDropBox, "ATW")
        Dim sent = Queued()
        Assert.Equal({"WP 80 15", "WP 43 10", "WP 49 10"}, sent.Take(3).ToArray())
        Assert.Contains("WP 0 2 S", sent)
        Assert.Equal("WP 54 0", sent.Last())
        Assert.False(f.ConfigurationTabs.Enabled)
        Assert.True(f.DelaySendReadParametersTimer.Enabled)
        ' A second choice on the same page writes that series' own values.
        Choose(f.ModelSeriesDropBox, "WP (Pool)")
        Assert.Contains("WP 171 2 S", Queued())                 ' the pool model's staging values
    End Sub

    <Fact>
    Public Sub J52_Choosing_a_size_writes_its_index_and_size_defaults()
        Dim f = OpenRead()
        ' Size "100" goes to parameter 1 as index 13, then its size defaults, ending with
        ' parameter 80 and RP.
        Choose(f.ModelSizeDropBox, "100")
        Dim sent = Queued()
        Assert.Equal("WP 1 13", sent.First())
        Assert.Equal({"WP 80 15", "RP"}, sent.Skip(sent.Count - 2).ToArray())
    End Sub

    <Fact>
    Public Sub J53_Choosing_a_function_writes_parameter_2_and_the_bit_words()
        Dim f = OpenRead()
        ' HW writes 1 to parameter 2, then the bit words; 6 keeps its 4096 and 8 its 1.
        Choose(f.ModelFunctionDropBox, "HW")
        Assert.Equal({"WP 2 1", "WP 30 0", "WP 6 4096", "WP 9 0", "WP 8 1", "RP"}, Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J54_Choosing_hydronic_priority_sets_bit_0_of_parameter_6()
        Dim f = OpenRead()
        ' Hydronic adds bit 0 to the 4096 already held: 4096 + 1 = 4097.
        Choose(f.AirHydPriorityDropBox, "Hydronic")
        Assert.Equal({"WP 6 4097", "RP"}, Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J55_An_alarm_enable_button_toggles_its_bit()
        Dim f = OpenRead()
        Raise(f.PM2EnableButton, "OnClick")
        Assert.Equal({"WP 8 3", "RP"}, Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J56_A_spinner_change_writes_all_delays_back_as_loaded_after_3_seconds()
        Dim f = OpenConfiguration()
        ' The 31 delay parameters in the order the tick writes them, each with its value; value(1)
        ' belongs to parameter 34, the short cycle delay.
        Dim index() As UInt16 = {203, 34, 52, 57, 66, 58, 67, 35, 39, 46, 47, 48, 49, 50, 51, 43, 44, 45, 59, 60, 68, 69, 36, 37, 40, 41, 61, 62, 38, 42, 53}
        Dim value() As UInt16 = {300, 9, 15, 11, 12, 13, 14, 15, 16, 40, 2, 3, 20, 3, 4, 25, 2, 5, 3, 1, 2, 6, 3, 4, 2, 5, 30, 45, 7, 9, 60}
        ReadParameters(f)
        For i = 0 To 30
            eepromparameters(index(i)) = value(i)
        Next
        ParameterChanged += 1US
        f.UpdateForm()
        ' Setting Value and releasing the mouse only starts the delayed change; nothing is sent
        ' until the tick, raised directly rather than waited for.
        f.ShortCycleDelay.Value = 12
        MouseUp(f.ShortCycleDelay)
        Assert.Empty(Queued())
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        ' Every delay is written back as loaded, except parameter 34, now 12.
        value(1) = 12
        Assert.Equal(index.Select(Function(p, i) "WP " & p & " " & value(i)).ToArray(), Queued().ToArray())
        Assert.True(f.DelaySendReadParametersTimer.Enabled)
    End Sub

    <Fact>
    Public Sub An_empty_delay_box_ends_the_writes_once_and_still_reads_back()
        Dim f = OpenRead()
        MouseUp(f.ShortCycleDelay)
        ' With the box empty, the tick has no number to write, yet it stops its timer and still
        ' starts the read back.
        f.ShortCycleDelay.Controls.OfType(Of TextBox)().First().Text = ""     ' the user empties the box
        Raise(f.DelayChangeReadParametersTimer, "OnTick")
        Assert.False(f.DelayChangeReadParametersTimer.Enabled)
        Assert.True(f.DelaySendReadParametersTimer.Enabled)
    End Sub

    <Fact>
    Public Sub One_tank_clears_the_tank_2_bits_of_parameter_9()
        Dim f = OpenRead()
        ' &H300 sets bits 8 and 9; one tank, index 0, clears both, leaving 0.
        eepromparameters(9) = &H300US
        Choose(f.NumberOfTanksDropBox, 0)
        Assert.Contains("WP 9 0", Queued())
    End Sub

    <Fact>
    Public Sub An_instance_number_over_983039_is_held_at_983039()
        Dim f = OpenRead()
        ' 983039 = 14 × 65536 + 65535: 14 goes to parameter 130 and 65535 to 129, sent as the
        ' signed 16-bit -1.
        f.InstanceNo.Text = "999999"
        Raise(f.InstanceNo, "OnValidating", New CancelEventArgs())
        Assert.Equal("983039", f.InstanceNo.Text)
        Assert.Equal({"WP 130 14", "WP 129 -1"}, Queued().Take(2))
    End Sub

    <Fact>
    Public Sub J57_Stage_1_enable_toggles_bit_8_and_sets_bit_10()
        Dim f = OpenRead()
        ' From 0 the click writes 256, bit 8, then 1280 = 256 + 1024, adding bit 10, then reads
        ' back.
        eepromparameters(7) = 0
        Raise(f.Stage1EnableChkBox, "OnClick")
        Assert.Equal({"WP 7 256", "WP 7 1280", "RP"}, Queued().ToArray())
    End Sub

    <Fact>
    Public Sub J58_Leaving_the_year_box_writes_the_serial_and_the_test_date()
        Dim f = OpenConfiguration()
        ' 40001 goes to parameter 83 as the signed 16-bit 40001 - 65536 = -25535; month 04 and
        ' year 25 go to parameter 82 as 10425.
        f.Ser_Num.Text = "40001"
        f.Ser_MM.Text = "04"
        f.Ser_YY.Text = "25"
        Raise(f.Ser_YY, "OnValidating", New CancelEventArgs())
        Assert.Equal({"WP 83 -25535", "WP 82 10425", "RP"}, Queued().ToArray())
    End Sub

End Class
