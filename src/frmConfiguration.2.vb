Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called by Configuration_Load and on every refresh of the main window. Only after a new
    ''' parameter read (ParameterChanged moved) does it undo what SendReadParameters switched off and
    ''' load each control from the parameter its own handler writes. Those handlers run on commit,
    ''' click, mouse-up or leaving a box, never on a value set here, so loading sends nothing.
    ''' </summary>
    Public Sub UpdateForm()

        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

        ParametersLED.Image = GrnOn16.Image
        ConfigurationTabs.Enabled = True
        Me.Text = "Configuration Page"

        ' The series loader refills the size, function and air control source lists, so it runs
        ' before the selections below.
        LoadModelSeriesChange()
        LoadOutdoorFluidMixRange()
        LoadIndoorFluidMixRange()

        ' Series code written by ModelSelectionChange for each item. Items 5 and 6 write none; they
        ' take their MODEL_SERIES_E codes (10 and 11).
        ModelSeriesDropBox.SelectedIndex = Array.IndexOf(New UInt16() {0, 1, 2, 3, 9, 10, 11, 12, 13, 15, 17, 8, 18, 19, 20, 21}, eepromparameters(0))
        LoadDropBox(RefrigerantTypeDropBox, eepromparameters(3))
        EEVStepsDropBox.SelectedIndex = Array.IndexOf(New UInt16() {2500, 1596, 3193, 6386}, eepromparameters(156))
        OutdoorFanMaxReductionDropBox.SelectedIndex = Array.IndexOf(New UInt16() {0, 5, 10, 15, 20, 25, 30, 35, 40}, eepromparameters(54))
        ControlSourceAirDropBox.SelectedIndex = ControlSourceAirDropBox.Items.IndexOf(Choose(eepromparameters(10) + 1, "BACnet", "Signals", "MODBUS"))
        LoadDropBox(ControlSourceHydDropBox, eepromparameters(11))
        SetpointMethodDropBox.SelectedIndex = If(CheckBitParameter(6, 6), 1, 0)
        AirHydPriorityDropBox.SelectedIndex = If(CheckBitParameter(6, 0), 1, 0)
        NumberOfStagesDropBox.SelectedIndex = If(CheckBitParameter(6, 12), 1, 0)
        NumberOfTanksDropBox.SelectedIndex = If(CheckBitParameter(6, 1), 1, 0)
        S2_AUTO_A_TFDropBox.SelectedIndex = If(CheckBitParameter(7, 3), 0, 1)
        PC_Rejection_ModeDropBox.SelectedIndex = If(CheckBitParameter(6, 10), 1, 0)
        HeatPumpChillerDropBox.SelectedIndex = If(CheckBitParameter(6, 8), 1, 0)
        OutdoorTempSensorDropBox.SelectedIndex = If(CheckBitParameter(9, 2), 0, 1)
        HydAuxDefrostDropBox.SelectedIndex = If(CheckBitParameter(7, 7), 0, 1)
        SummerSetbackDropBox.SelectedIndex = If(CheckBitParameter(6, 11), 0, 1)
        LoadDropBox(OutdoorFluidTypeDropBox, eepromparameters(32))
        OutdoorFluidMixDropBox.SelectedIndex = OutdoorFluidMixDropBox.Items.IndexOf(CStr(eepromparameters(33)))
        LoadDropBox(IndoorFluidTypeDropBox, eepromparameters(30))
        IndoorFluidMixDropBox.SelectedIndex = IndoorFluidMixDropBox.Items.IndexOf(CStr(eepromparameters(31)))
        LoadDropBox(BACNetBaudrateDropBox, eepromparameters(128))
        BACNetMaxInfoFramesDropBox.SelectedIndex = BACNetMaxInfoFramesDropBox.Items.IndexOf(CStr(eepromparameters(88)))

        Stage1EnableChkBox.Checked = CheckBitParameter(7, 8)
        Stage2EnableChkBox.Checked = CheckBitParameter(7, 9)

        LedPM1_Enabled.Image = If(CheckBitParameter(8, 0), GrnOn16.Image, GrnOff16.Image)
        LedPM2_Enabled.Image = If(CheckBitParameter(8, 1), GrnOn16.Image, GrnOff16.Image)
        LedODFLO_Enabled.Image = If(CheckBitParameter(8, 2), GrnOn16.Image, GrnOff16.Image)
        LedIDFLO_Enabled.Image = If(CheckBitParameter(8, 3), GrnOn16.Image, GrnOff16.Image)
        LedCM1_Enabled.Image = If(CheckBitParameter(8, 4), GrnOn16.Image, GrnOff16.Image)
        LedCM2_Enabled.Image = If(CheckBitParameter(8, 5), GrnOn16.Image, GrnOff16.Image)
        LedC1Status_Enabled.Image = If(CheckBitParameter(8, 6), GrnOn16.Image, GrnOff16.Image)
        LedC2Status_Enabled.Image = If(CheckBitParameter(8, 7), GrnOn16.Image, GrnOff16.Image)
        LedI_IN_Enabled.Image = If(CheckBitParameter(9, 4), GrnOn16.Image, GrnOff16.Image)
        LedI_OUT_Enabled.Image = If(CheckBitParameter(9, 5), GrnOn16.Image, GrnOff16.Image)
        LedO_IN_Enabled.Image = If(CheckBitParameter(9, 6), GrnOn16.Image, GrnOff16.Image)
        LedO_OUT_Enabled.Image = If(CheckBitParameter(9, 7), GrnOn16.Image, GrnOff16.Image)

        MACAddress.Text = eepromparameters(127)
        ' Parameter 126 is the firmware version times 100, as in the main window's title. The
        ' cut-outs are shown as stored, in the PSIG their unit labels give.
        FirmwareVersion.Text = "Firmware V" & FormatNumber(eepromparameters(126) / 100, 2)
        LPSCutoutHeat.Text = eepromparameters(LPC1_CONTACT)
        LPSCutoutCool.Text = eepromparameters(LPC2_CONTACT)
        HPSCutoutHeat.Text = eepromparameters(HPC1_CONTACT)
        HPSCutoutCool.Text = eepromparameters(HPC2_CONTACT)
        InstanceNo.Text = CInt(eepromparameters(130)) * 65536 + eepromparameters(129)
        ' The serial boxes are filled on the first pass after Load only, so that a later read
        ' (every write on this page makes one) does not overwrite a serial being typed. Parameter
        ' 82 is "1MMYY", split as the main window's serial label splits it.
        If SkipSerOnLoad Then
            Dim Serial As String = Str(eepromparameters(82))
            Ser_Num.Text = Trim(Str(eepromparameters(83)))
            Ser_MM.Text = Mid(Serial, 3, 2)
            Ser_YY.Text = Strings.Right(Serial, 2)
            SkipSerOnLoad = False
        End If

        ' The discharge limits follow the refrigerant loaded above.
        SetDischargeControlLimits()
        LoadSpinner(DischargeControl, 203)
        LoadSpinner(ShortCycleDelay, 34)
        LoadSpinner(HeatCoolDelay, 52)
        LoadSpinner(LPS_SCDelayHeat, 57)
        LoadSpinner(HPS_SCDelayHeat, 66)
        LoadSpinner(LPS_SCDelayCool, 58)
        LoadSpinner(HPS_SCDelayCool, 67)
        LoadSpinner(ODFLO_SCDelay, 35)
        LoadSpinner(IDFLO_SCDelay, 39)
        LoadSpinner(CM_SCDelay, 46)
        LoadSpinner(CMMaxCount, 47)
        LoadSpinner(CMCountReduceTime, 48)
        LoadSpinner(CS_SCDelay, 49)
        LoadSpinner(CSMaxCount, 50)
        LoadSpinner(CSCountReduceTime, 51)
        LoadSpinner(PM_SCDelay, 43)
        LoadSpinner(PMMaxCount, 44)
        LoadSpinner(PMCountReduceTime, 45)
        LoadSpinner(LPSMaxCount, 59)
        LoadSpinner(LPSCountReduceTime, 60)
        LoadSpinner(HPSMaxCount, 68)
        LoadSpinner(HPSCountReduceTime, 69)
        LoadSpinner(ODFLOMaxCount, 36)
        LoadSpinner(ODFLOCountReduceTime, 37)
        LoadSpinner(IDFLOMaxCount, 40)
        LoadSpinner(IDFLOCountReduceTime, 41)
        LoadSpinner(LPSIgnoreOnStartHeat, 61)
        LoadSpinner(LPSIgnoreOnStartCool, 62)
        LoadSpinner(ODFLOIgnoreOnStart, 38)
        LoadSpinner(IDFLOIgnoreOnStart, 42)
        LoadSpinner(WV_Delay, 53)

    End Sub

    ''' <summary>
    ''' A stored index past the end of the list selects nothing, as setting it would throw.
    ''' </summary>
    Private Sub LoadDropBox(ByVal DropBox As ComboBox, ByVal index As Integer)
        If index < DropBox.Items.Count Then DropBox.SelectedIndex = index Else DropBox.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' A value outside the spinner's limits is held at the nearer limit, as NumericUpDown does
    ''' when its limits change; setting Value outside them would throw.
    ''' </summary>
    Private Sub LoadSpinner(ByVal Spinner As NumericUpDown, ByVal index As UInt16)
        Spinner.Value = Math.Min(Math.Max(CDec(eepromparameters(index)), Spinner.Minimum), Spinner.Maximum)
    End Sub

End Class
