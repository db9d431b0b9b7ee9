' Refreshes the residential-series status form from shared controller state: object values and
' status bits in obj, countdowns in SysTimers, and EEPROM parameters read through eepromparameters
' and CheckBitParameter. UpdateForm runs top to bottom, and later blocks overwrite text and
' colours that earlier blocks wrote. A sensor fault therefore replaces the operating-mode wording,
' a permanent alarm replaces a fault, and the disabled-system and power-on-reset checks are
' applied last. Live readings, LEDs and Auto/Man switches are refreshed on each call that gets
' past DelayObjectUpdateFlag. Layout, sizing and parameter-driven captions after the
' OldParameterChanged check run only when ParameterChanged differs from the value saved on the
' previous pass.
Partial Public Class frmSeries_Residential
    Inherits System.Windows.Forms.Form

#Region "UpdateForm"

    ''' <summary>
    ''' Mostly a one-way copy from controller state to controls. The only state it writes back is
    ''' Stage1Started, SC1Flashing, ReadyForService1 and OldParameterChanged, plus parameter 26 in
    ''' one fallback case of the aux-only temperature mapping.
    ''' </summary>
    Sub UpdateForm()

        ' While DelayObjectUpdateFlag is set the whole refresh is skipped, and the controls keep
        ' whatever the last completed pass wrote.
        If DelayObjectUpdateFlag Then Return

        ' Both stage groups are locked in mode values 8 and 17, which the select below labels as
        ' aux-only. They are also locked when parameter bit 7/8 is clear, the same condition under
        ' which the EOS block shows STAGE1 DISABLED, and while the service-mode bit 6/4 is set.
        ' VB's Or does not short-circuit, so all four checks are evaluated each time.
        If obj(Module2.AR_REV).IntValue = 8 Or obj(Module2.AR_REV).IntValue = 17 Or Not CheckBitParameter(7, 8) Or CheckBitParameter(6, 4) Then
            Stage1Group.Enabled = False
            Stage2Group.Enabled = False
        Else
            Stage1Group.Enabled = True
            Stage2Group.Enabled = True
        End If

        ' Pressure difference across the compressor, taken from the raw high and low readings in
        ' the sensors' own units and rounded to a whole number. For example, 250.2 minus 68.9
        ' gives 181.3, shown as 181. It is not converted when metric display is selected.
        dP.Text = FormatNumber((obj(Module2.T_HPS1).SingleValue - obj(Module2.T_LPS1).SingleValue), 0)

        ' The air and hydronic groups are locked while the air-disabled alarm is active, unless
        ' the main form's manual-override button is checked. Service mode (bit 6/4) locks them
        ' whether or not override is on.
        If (obj(Module2.AIR_DISABLED_ALARM).BoolValue And Not frmJALNODEXMain.ManualOverrideButton.Checked) Or CheckBitParameter(6, 4) Then
            AirControlsGroup.Enabled = False
            HydronicControlsGroup.Enabled = False
        Else
            AirControlsGroup.Enabled = True
            HydronicControlsGroup.Enabled = True
        End If

        ' While the stage-1 starting status bit is set, the label says what the start is waiting
        ' on. The stage-1 start-delay countdown is checked first, then EV10's wait-for-flow status
        ' bit; if neither applies, a generic wait message is shown.
        If CheckBit(obj(Module2.AR1).status, STAGE1_STARTING) Then
            StartingLabel.Visible = True
            If SysTimers(STAGE1_START_DELAY) > 0 Then
                ' AT models and operating mode 12 describe the countdown as a start delay; every
                ' other configuration describes it as a wait for the water valves.
                If AT_Model Or eepromparameters(PARAM_OP_MODE) = 12 Then
                    StartingLabel.Text = "Start Delay: " & TimeToStrMins(SysTimers(STAGE1_START_DELAY))
                Else
                    StartingLabel.Text = "Wait-Water Valves: " & TimeToStrMins(SysTimers(STAGE1_START_DELAY))
                End If
            ElseIf CheckBit(obj(Module2.EV10).status, WAIT_FOR_IDFLO) Then
                StartingLabel.Text = "Starting - Waiting for flow..."
            Else
                StartingLabel.Text = "Starting - Please Wait..."
            End If
        Else
            StartingLabel.Visible = False
        End If

        ' The air/hydronic priority jumper cannot be changed while AR_REV reports switching modes
        ' or stage 1 is starting.
        If CheckBit(obj(Module2.AR_REV).status, SWITCHING_MODES) Or CheckBit(obj(Module2.AR1).status, STAGE1_STARTING) Then
            JumperAirHydPriority.Enabled = False
        Else
            JumperAirHydPriority.Enabled = True
        End If

        ' Operating mode 12 gets pool wording here and in several places below. vbCr breaks the
        ' caption so that each word sits on its own line.
        If eepromparameters(PARAM_OP_MODE) = 12 Then
            HydLimitsLabel.Text = "POOL" & vbCr & "WATER" & vbCr & "TOO" & vbCr & "HOT"
        Else
            HydLimitsLabel.Text = "INDOOR" & vbCr & "LOOP" & vbCr & "TOO" & vbCr & "HOT"
        End If

        ' The limit label is shown only in operating modes 1, 15 and 12, and only while EV1
        ' carries the OFF_HIGH_I_OUT bit. Case 16 of the mode select below can also make it
        ' visible.
        If (eepromparameters(PARAM_OP_MODE) = 1) Or (eepromparameters(PARAM_OP_MODE) = 15) Or (eepromparameters(PARAM_OP_MODE) = 12) Then
            If CheckBit(obj(EV1).IntValue, OFF_HIGH_I_OUT) Then
                HydLimitsLabel.Visible = True
            Else
                HydLimitsLabel.Visible = False
            End If
        Else
            HydLimitsLabel.Visible = False
        End If

        If obj(Module2.AR_REV).IntValue = 8 Or obj(Module2.AR_REV).IntValue = 17 Then
            ' The re-enable temperature is the calibrated value of parameter 26 plus 4. The same
            ' parameter drives the aux-only drop-down mapping further down.
            Dim RecoveryStartTemp As Int16 = frmCalibration.CalUIntToSingle(eepromparameters(26)) + 4
            ' Both variables are Int16, so each Double result is rounded when assigned. For
            ' example, a calibrated 41 gives 45F, and (45 − 32) × 5 / 9 = 7.2 is shown as 7C. A
            ' calibrated −7 gives −3F and −19.4, shown as −19C.
            Dim RecoveryStartTempC As Int16 = (RecoveryStartTemp - 32) * 5 / 9
            AuxOnlyDoneLabel.Visible = True
            ' Str places a leading space before non-negative numbers, so the text reads with a gap
            ' before the digits.
            AuxOnlyDoneLabel.Text = "Compressor Re-enabled at:" & vbCr & Str(RecoveryStartTemp) & "F (" & Str(RecoveryStartTempC) & "C)"
        Else
            AuxOnlyDoneLabel.Visible = False
        End If

        'reset the group labels to Stage1 and Stage2

        Stage1Group.Text = "STAGE1"
        Stage2Group.Text = "STAGE2"
        ' The hydronic-aux caption is reset on each pass as well, because only the AI5 and I_OUT
        ' fault checks below change it. Without the reset, a cleared fault would leave its message
        ' on screen.
        HydAuxGroup.Text = "Hydronic Auxiliary"
        ' The colour is reset before the obj(82) check so that the dark-red caption clears once
        ' that value drops back to zero or below.
        Stage1Group.ForeColor = Color.Black

        If obj(82).IntValue > 0 Then
            Stage1Group.ForeColor = Color.DarkRed
        End If

        ' In defrost the whole per-mode select below is skipped. The mode text, LEDs and EEV
        ' highlight are set here instead: EEV1 blue, EEV2 black. Force Defrost is disabled.
        If AT_In_Defrost Then
            OperatingModeLabel.Text = "Defrost"
            OperatingModeLabel.ForeColor = Color.Goldenrod
            OperatingModeLED.Image = YelOn24.Image
            DefrostLed.Image = YelOn16.Image
            EEV1PositionGroup.ForeColor = Color.Blue
            EEV2PositionGroup.ForeColor = Color.Black
            ForceDefrostButton.Enabled = False
        Else
            ' DEFROSTFLG values 1 and 8 are the states the defrost-timer select labels
            ' "Re-checking low in" and "Disabled for". In both, the defrost LED is red and Force
            ' Defrost stays off. Otherwise Force Defrost is offered only while AR1 is on, though
            ' several mode cases below turn it off again.
            If obj(Module2.DEFROSTFLG).IntValue = 8 Or obj(Module2.DEFROSTFLG).IntValue = 1 Then
                DefrostLed.Image = RedOn16.Image
                ForceDefrostButton.Enabled = False
            Else
                DefrostLed.Image = YelOff16.Image
                If obj(Module2.AR1).BoolValue Then
                    ForceDefrostButton.Enabled = True
                Else
                    ForceDefrostButton.Enabled = False
                End If
            End If

            ' Default system-mode caption and rejection text for this pass. Individual cases
            ' replace them when a limit, suspension or rejection target applies.
            SystemModeGroup.Text = "SYSTEM MODE"
            SystemModeGroup.ForeColor = Color.Black
            RejectingToLabel.Text = "- - - - - - - -"
            RejectingToLabel.ForeColor = Color.Black

            ' The AR_REV value picks the mode wording, LED image and colour, the EEV group
            ' highlight, and whether defrost controls apply. Within a case, later checks overwrite
            ' earlier text. In case 0, for instance, an active PHS1 replaces "Air Heating", and
            ' the purge check then replaces that in turn.
            Select Case obj(Module2.AR_REV).IntValue
                Case 0
                    OperatingModeLabel.ForeColor = Color.Green
                    OperatingModeLED.Image = GrnOn24.Image
                    ' Unit_Model 13 combined with Unit_Function 4 gets heat-recovery wording in
                    ' place of plain air heating.
                    If (Unit_Model = 13) And (Unit_Function = 4) Then
                        OperatingModeLabel.Text = "Air Heat Recovery"
                    Else
                        OperatingModeLabel.Text = "Air Heating"
                    End If
                    EEV1PositionGroup.ForeColor = Color.Black
                    EEV2PositionGroup.ForeColor = Color.Red
                    If obj(Module2.PHS1).BoolValue Then   'Aux air heat ?
                        ' With PHS1 on, AR1 decides the wording: AR1 on gives the combined "Air
                        ' Heating / AUX" text, and AR1 off gives aux-only text. Both use the amber
                        ' LED.
                        If obj(Module2.AR1).BoolValue Then
                            OperatingModeLabel.Text = "Air Heating / AUX"
                        Else
                            OperatingModeLabel.Text = "Air Auxiliary Heat"
                        End If
                        OperatingModeLabel.ForeColor = Color.DarkOrange
                        OperatingModeLED.Image = AmberOn24.Image
                    End If

                    ' The hydronic-heat suspension caption is set even while the unit is air
                    ' heating, so the system-mode box can show a suspension that the mode label
                    ' does not.
                    If CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    End If
                    ' For Unit_Model 1 and 15, when T_Y1 and S1_Y1 are both false the text becomes
                    ' the purge message. This check runs after the PHS1 check, so purging wins,
                    ' although the LED keeps whatever image was chosen before.
                    If (Unit_Model = 1 Or Unit_Model = 15) Then
                        If (Not obj(Module2.T_Y1).BoolValue And Not obj(Module2.S1_Y1).BoolValue) Then
                            OperatingModeLabel.Text = "Aircoil Purging"
                            OperatingModeLabel.ForeColor = Color.Brown
                        End If
                    End If
                    ' Air heating allows defrost: the defrost group is enabled and the
                    ' defrost-disabled LED hidden. The cooling-type cases do the opposite.
                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False

                Case 1, 18
                    RejectingToLabel.Text = "Outdoor Unit"
                    RejectingToLabel.ForeColor = Color.Purple
                    OperatingModeLabel.Text = "Air Cooling"
                    OperatingModeLabel.ForeColor = Color.Blue
                    OperatingModeLED.Image = BlueOn24.Image

                    ' Cases 1 and 18 share the cooling display. Unit_Function 6 swaps the EEV
                    ' highlight, so EEV2 shows blue instead of EEV1.
                    If (Unit_Function = 6) Then
                        EEV1PositionGroup.ForeColor = Color.Black
                        EEV2PositionGroup.ForeColor = Color.Blue
                    Else
                        EEV1PositionGroup.ForeColor = Color.Blue
                        EEV2PositionGroup.ForeColor = Color.Black
                    End If
                    ' Unit_Model 12 with T_DH on shows cooling as DH in purple with a purple LED.
                    If obj(Module2.T_DH).BoolValue And (Unit_Model = 12) Then
                        OperatingModeLabel.Text = "Air Cooling (DH)"
                        OperatingModeLabel.ForeColor = Color.Purple
                        OperatingModeLED.Image = PurpleOn24.Image
                    End If

                    ' The stage-1 too-hot bit renames the Stage 1 group and also suspends the
                    ' system caption. The stage-2 bit below only renames the Stage 2 group.
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE1_OFF_TOO_HOT) Then
                        Stage1Group.Text = "S1-TOO HOT OUTSIDE"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    End If

                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE2_OFF_TOO_HOT) Then
                        Stage2Group.Text = "S2-TOO HOT OUTSIDE"
                    End If

                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.ForeColor = Color.DarkRed
                        ' The suspension caption depends on the operating-mode parameter: 1 and 15
                        ' name hydronic heat, 12 names pool heat, and any other value names the
                        ' whole system.
                        If (eepromparameters(PARAM_OP_MODE) = 1) Or (eepromparameters(PARAM_OP_MODE) = 15) Then
                            SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                        ElseIf eepromparameters(PARAM_OP_MODE) = 12 Then
                            SystemModeGroup.Text = "POOL HEAT SUSPENDED"
                        Else
                            SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        End If
                    End If
                    ' Defrost is not offered in cooling. This overrides the Force Defrost enable
                    ' decided before the select.
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 2
                    ' Hydronic heating, with pool wording for Unit_Model 8. The purge, aux (T_Y3A)
                    ' and chiller (bit 6/8) checks run in that order. With the chiller bit set,
                    ' "Chiller Mode" in blue therefore replaces anything written earlier in this
                    ' case.
                    OperatingModeLabel.Text = "Hydronic Heating"
                    If Unit_Model = 8 Then
                        OperatingModeLabel.Text = "Pool Heating"
                    End If
                    OperatingModeLabel.ForeColor = Color.Red
                    OperatingModeLED.Image = RedOn24.Image
                    EEV1PositionGroup.ForeColor = Color.Black
                    EEV2PositionGroup.ForeColor = Color.Red

                    If (Unit_Model = 1 Or Unit_Model = 15 Or Unit_Model = 12) Then
                        If (Not obj(Module2.T_Y1).BoolValue And Not obj(Module2.S1_Y1).BoolValue) Then
                            OperatingModeLabel.Text = "Hydronic Purging"
                            OperatingModeLabel.ForeColor = Color.Brown
                        End If
                    End If

                    If obj(Module2.T_Y3A).BoolValue Then   'AUX HYDRONIC HEAT ?
                        If Unit_Model = 8 Then
                            OperatingModeLabel.Text = "Pool Heating/AUX"
                        Else
                            OperatingModeLabel.Text = "Hyd Heating/AUX"
                        End If
                        OperatingModeLabel.ForeColor = Color.DarkOrange
                        OperatingModeLED.Image = AmberOn24.Image
                    End If
                    If CheckBitParameter(6, 8) Then  'Chiller mode ?
                        OperatingModeLabel.Text = "Chiller Mode"
                        OperatingModeLabel.ForeColor = Color.Blue
                        OperatingModeLED.Image = BlueOn24.Image
                    End If
                    ' The "indoor loop too hot" stage caption is written only when the operating
                    ' mode is neither 1 nor 15; in modes 1 and 15 only the system caption changes.
                    ' The outdoor-too-cold check that follows replaces both captions and turns
                    ' them dark blue.
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.ForeColor = Color.DarkRed
                        If (eepromparameters(PARAM_OP_MODE) = 1) Or (eepromparameters(PARAM_OP_MODE) = 15) Then
                            SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                        Else
                            SystemModeGroup.Text = "SYSTEM SUSPENDED"
                            Stage1Group.Text = "S1-" & "INDOOR LOOP TOO HOT"
                        End If

                    End If
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_LOW_O_OUT) Then
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                    End If
                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False
                    ' For Unit_Model 8, once the start delay has dropped below 1 and EV10 still
                    ' reports waiting for flow, the text changes to a no-flow message. With T_Y3A
                    ' on it shows aux running in amber; otherwise it shows idle with a red-off
                    ' LED.
                    If Unit_Model = 8 Then
                        If SysTimers(STAGE1_START_DELAY) < 1 Then
                            If Module2.CheckBit(obj(Module2.EV10).status, WAIT_FOR_IDFLO) Then
                                If obj(Module2.T_Y3A).BoolValue Then
                                    OperatingModeLabel.Text = "POOL - NO FLOW" & vbCr & "HYD AUX"
                                    OperatingModeLED.Image = AmberOn24.Image
                                    OperatingModeLabel.ForeColor = Color.DarkOrange
                                Else
                                    OperatingModeLabel.Text = "POOL HEAT IDLE..." & vbCr & "NO WATER FLOW"
                                    OperatingModeLabel.ForeColor = Color.Red
                                    OperatingModeLED.Image = RedOff24.Image
                                End If
                            End If
                        End If
                    End If

                Case 3
                    ' Hydronic cooling. Because of the ElseIf, too-hot-outside takes precedence
                    ' over indoor-loop-too-cold. The stage-2 too-hot check is independent of both.
                    OperatingModeLabel.Text = "Hydronic Cooling"
                    OperatingModeLabel.ForeColor = Color.Blue
                    OperatingModeLED.Image = BlueOn24.Image
                    EEV1PositionGroup.ForeColor = Color.Blue
                    EEV2PositionGroup.ForeColor = Color.Black
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE1_OFF_TOO_HOT) Then
                        Stage1Group.Text = "S1-TOO HOT OUTSIDE"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    ElseIf Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_LOW_I_OUT) Then
                        Stage1Group.Text = "S1-" & "INDOOR LOOP TOO COLD"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                    End If
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE2_OFF_TOO_HOT) Then
                        Stage2Group.Text = "S2-TOO HOT OUTSIDE"
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 4

                Case 5
                    ' The indoor-loop-too-hot suspension takes the place of the
                    ' heating-and-cooling text. The mode label, LED and colour are written only
                    ' when that bit is clear.
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        Stage1Group.Text = "S1-" & "INDOOR LOOP TOO HOT"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    Else
                        OperatingModeLabel.Text = "Heating & Cooling"
                        OperatingModeLabel.ForeColor = Color.Purple
                        OperatingModeLED.Image = PurpleOn24.Image
                    End If


                Case 6, 19, 20, 21      ' Reheat mode
                    ' Reheat cases 6, 19, 20 and 21 show "Room" as the rejection target. T_DH is
                    ' tested first, then T_W3, then T_O. With T_DH on, T_W3 wins over T_O, and AR1
                    ' picks combined or aux-only wording whenever T_W3 is on.
                    RejectingToLabel.Text = "Room"
                    RejectingToLabel.ForeColor = Color.Green
                    If obj(Module2.T_DH).BoolValue Then
                        If obj(Module2.T_W3).BoolValue Then
                            If obj(Module2.AR1).BoolValue Then
                                OperatingModeLabel.Text = "Reheat/AUX (DH)"
                                OperatingModeLED.Image = GrnOn24.Image
                                OperatingModeLabel.ForeColor = Color.Green
                            Else
                                OperatingModeLabel.Text = "Auxiliary Reheat"
                                OperatingModeLED.Image = AmberOn24.Image
                                OperatingModeLabel.ForeColor = Color.DarkOrange
                            End If
                        ElseIf obj(Module2.T_O).BoolValue Then
                            OperatingModeLabel.Text = "AirReheat(ACDH)"
                            OperatingModeLED.Image = GrnOn24.Image
                            OperatingModeLabel.ForeColor = Color.Green
                        Else
                            OperatingModeLabel.Text = "Air Reheat (DH)"
                            OperatingModeLED.Image = PurpleOn24.Image
                            OperatingModeLabel.ForeColor = Color.Purple
                        End If
                    Else
                        If obj(Module2.T_W3).BoolValue Then      'T-W2
                            If obj(Module2.AR1).BoolValue Then
                                OperatingModeLabel.Text = "Air Reheat/AUX"
                                OperatingModeLED.Image = GrnOn24.Image
                                OperatingModeLabel.ForeColor = Color.Green
                            Else
                                OperatingModeLabel.Text = "Auxiliary Reheat"
                                OperatingModeLED.Image = AmberOn24.Image
                                OperatingModeLabel.ForeColor = Color.DarkOrange
                            End If
                        Else               'no w2
                            ' With neither T_DH nor T_W3 on, the air-conditioning reheat text
                            ' needs both T_O and obj(14). Otherwise a purge text appears when T_Y1
                            ' and S1_Y1 are both false, and T_SOL picks the SODC wording over
                            ' plain air reheat.
                            If obj(Module2.T_O).BoolValue And obj(14).BoolValue Then
                                OperatingModeLED.Image = GrnOn24.Image
                                OperatingModeLabel.ForeColor = Color.Green
                                OperatingModeLabel.Text = "Air Reheat (AC)"

                            Else
                                OperatingModeLED.Image = GrnOn24.Image
                                OperatingModeLabel.ForeColor = Color.Green
                                If (Not obj(Module2.T_Y1).BoolValue And Not obj(Module2.S1_Y1).BoolValue) Then
                                    OperatingModeLabel.Text = "Scavenging ODC"
                                Else
                                    If Module2.obj(Module2.T_SOL).BoolValue Then
                                        OperatingModeLabel.Text = "Air Reheat (SODC)"
                                    Else
                                        OperatingModeLabel.Text = "Air Reheat"
                                    End If
                                End If
                            End If
                        End If
                    End If

                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 7, 22, 23, 24
                    ' Pool cases 7, 22, 23 and 24 show "Pool" as the rejection target. An
                    ' indoor-too-hot bit suspends the system and skips the wording selection.
                    ' Otherwise T_SOL is tested first, then T_DH, T_W3 and T_O, in that order.
                    RejectingToLabel.Text = "Pool"
                    RejectingToLabel.ForeColor = Color.SteelBlue
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        Stage1Group.Text = "S1-POOL TOO HOT"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    Else
                        If obj(Module2.T_SOL).BoolValue Then
                            OperatingModeLabel.Text = "Pool Heat (SODC)"
                        Else
                            If obj(Module2.T_DH).BoolValue Then
                                If obj(Module2.T_W3).BoolValue Then
                                    OperatingModeLabel.Text = "Pool/AUX Reheat (DH)"
                                    OperatingModeLabel.ForeColor = Color.Red
                                    OperatingModeLED.Image = RedOn24.Image
                                ElseIf obj(Module2.T_O).BoolValue Then
                                    OperatingModeLabel.Text = "Pool Heat(ACDH)"
                                    OperatingModeLabel.ForeColor = Color.Red
                                    OperatingModeLED.Image = RedOn24.Image
                                Else
                                    OperatingModeLabel.Text = "Pool Heat (DH)"
                                    OperatingModeLabel.ForeColor = Color.Purple
                                    OperatingModeLED.Image = PurpleOn24.Image
                                End If
                            Else
                                If obj(Module2.T_W3).BoolValue Then
                                    If obj(Module2.AR1).BoolValue Then
                                        OperatingModeLabel.Text = "Pool/AUX Reheat"
                                        OperatingModeLED.Image = RedOn24.Image
                                        OperatingModeLabel.ForeColor = Color.Red
                                    Else
                                        OperatingModeLabel.Text = "Auxiliary Reheat"
                                        OperatingModeLED.Image = AmberOn24.Image
                                        OperatingModeLabel.ForeColor = Color.DarkOrange
                                    End If
                                Else
                                    If obj(Module2.T_O).BoolValue Then
                                        OperatingModeLabel.Text = "Pool Heat (AC)"
                                        OperatingModeLabel.ForeColor = Color.Red
                                        OperatingModeLED.Image = RedOn24.Image
                                    Else
                                        OperatingModeLabel.Text = "Pool Heat"
                                        OperatingModeLabel.ForeColor = Color.Red
                                        OperatingModeLED.Image = RedOn24.Image
                                    End If
                                End If
                            End If
                            ' The no-flow override sits inside the T_SOL-off path and applies only
                            ' when the stage-1 start delay is exactly 0. T_W3 decides between the
                            ' aux no-flow text and the idle text.
                            If SysTimers(STAGE1_START_DELAY) = 0 Then
                                If Module2.CheckBit(obj(Module2.EV10).status, WAIT_FOR_IDFLO) Then
                                    If (obj(Module2.T_W3).BoolValue) Then
                                        OperatingModeLabel.Text = "POOL - NO FLOW" & vbCr & "AUX Reheat"
                                        OperatingModeLED.Image = AmberOn24.Image
                                        OperatingModeLabel.ForeColor = Color.DarkOrange
                                    Else
                                        OperatingModeLabel.Text = "POOL HEAT IDLE..." & vbCr & "NO WATER FLOW"
                                        OperatingModeLabel.ForeColor = Color.Red
                                        OperatingModeLED.Image = RedOff24.Image
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' This purge check comes last in the pool case, so it overwrites the no-flow
                    ' text and also writes over the label left in place by the suspension branch
                    ' when T_Y1, S1_Y1 and T_DH are all false.
                    If Not (obj(Module2.T_Y1).BoolValue) And Not (obj(Module2.S1_Y1).BoolValue) And Not (obj(Module2.T_DH).BoolValue) Then
                        OperatingModeLabel.Text = "Pool Heat Purging"
                        OperatingModeLabel.ForeColor = Color.Brown
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 8
                    ' In aux-only mode value 8, both stage captions read disabled while defrost
                    ' stays available.
                    Stage1Group.Text = "STAGE1 DISABLED-AUX ONLY"
                    Stage2Group.Text = "STAGE2 DISABLED-AUX ONLY"
                    OperatingModeLabel.Text = "AUX ONLY MODE"
                    OperatingModeLabel.ForeColor = Color.DarkOrange
                    OperatingModeLED.Image = AmberOn24.Image
                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False

                Case 9, 11
                    ' Cases 9 and 11 show the off state on the heating side. Models 1, 15 and 12,
                    ' and model 13 with function 4, use the green-off LED image; the others use
                    ' red-off.
                    If (Unit_Model = 13) And (Unit_Function = 4) Then
                        OperatingModeLabel.Text = "Off"
                    Else
                        If Unit_Model = 8 Then
                            OperatingModeLabel.Text = "Off"
                        Else
                            OperatingModeLabel.Text = "Off (Heating)"
                        End If
                    End If
                    EEV1PositionGroup.ForeColor = Color.Black
                    EEV2PositionGroup.ForeColor = Color.Black
                    If (Unit_Model = 1) Or (Unit_Model = 15) Or (Unit_Model = 12) Or ((Unit_Model = 13) And (Unit_Function = 4)) Then
                        OperatingModeLabel.ForeColor = Color.Black
                        OperatingModeLED.Image = GrnOff24.Image
                    Else
                        OperatingModeLabel.ForeColor = Color.Black
                        OperatingModeLED.Image = RedOff24.Image
                    End If
                    ' The checks run in order, so T_Y3A's hydronic or pool aux wording replaces
                    ' PHS1's auxiliary-heat text or the chiller-off text when more than one
                    ' applies. Chiller wording appears only when PHS1 is off.
                    If obj(Module2.PHS1).BoolValue Then
                        OperatingModeLabel.Text = "Auxiliary Heat"
                        OperatingModeLabel.ForeColor = Color.DarkOrange
                        OperatingModeLED.Image = AmberOn24.Image
                    ElseIf CheckBitParameter(6, 8) Then
                        OperatingModeLabel.Text = "Off (Chiller)"
                        OperatingModeLED.Image = BlueOff24.Image
                    End If
                    If obj(Module2.T_Y3A).BoolValue Then
                        If Unit_Model = 8 Then
                            OperatingModeLabel.Text = "Pool Auxiliary"
                        Else
                            OperatingModeLabel.Text = "Hydronic Auxiliary"
                        End If
                        OperatingModeLabel.ForeColor = Color.DarkOrange
                        OperatingModeLED.Image = AmberOn24.Image
                    End If

                    ' Suspension captions work as in case 2, with dark red set after either
                    ' branch. The outdoor-too-cold check runs last and, when set, wins with dark
                    ' blue.
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        If (eepromparameters(PARAM_OP_MODE) = 1) Or (eepromparameters(PARAM_OP_MODE) = 15) Then
                            SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                        Else
                            SystemModeGroup.Text = "SYSTEM SUSPENDED"
                            Stage1Group.Text = "S1-" & "INDOOR LOOP TOO HOT"
                        End If
                        SystemModeGroup.ForeColor = Color.DarkRed
                    End If
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_LOW_O_OUT) Then
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                    End If
                    DefrostGroup.Enabled = True
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 10, 12
                    ' Cases 10 and 12 show the off state on the cooling side. The first four EV1
                    ' limit bits form a single ElseIf chain, so only the first one set is
                    ' reported, in this order: too hot outside, indoor too cold, outdoor too hot,
                    ' indoor too hot. Stage 2's too-hot bit is checked separately.
                    OperatingModeLabel.Text = "Off (Cooling)"
                    OperatingModeLabel.ForeColor = Color.Black
                    OperatingModeLED.Image = BlueOff24.Image
                    EEV1PositionGroup.ForeColor = Color.Black
                    EEV2PositionGroup.ForeColor = Color.Black

                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE1_OFF_TOO_HOT) Then
                        Stage1Group.Text = "S1-TOO HOT OUTSIDE"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    ElseIf Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_LOW_I_OUT) Then
                        Stage1Group.Text = "S1-" & "INDOOR LOOP TOO COLD"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkBlue
                    ElseIf Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_O_OUT) Then
                        Stage1Group.Text = "S1-OUTDOOR LOOP TOO HOT"
                        SystemModeGroup.Text = "SYSTEM SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    ElseIf Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        If (eepromparameters(PARAM_OP_MODE) = 1) Or (eepromparameters(PARAM_OP_MODE) = 15) Then
                            SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                        Else
                            SystemModeGroup.Text = "SYSTEM SUSPENDED"
                            Stage1Group.Text = "S1-" & "INDOOR LOOP TOO HOT"
                        End If
                        SystemModeGroup.ForeColor = Color.DarkRed

                    End If
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, STAGE2_OFF_TOO_HOT) Then
                        Stage2Group.Text = "S2-TOO HOT OUTSIDE"
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 13

                Case 14

                Case 15
                    ' With T_W3 on, the off text becomes auxiliary heat with an amber LED. The
                    ' suspension caption here reads pool heat whatever the operating-mode
                    ' parameter.
                    OperatingModeLabel.Text = "Off"
                    OperatingModeLabel.ForeColor = Color.Black
                    OperatingModeLED.Image = GrnOff24.Image

                    If obj(Module2.T_W3).BoolValue Then
                        OperatingModeLabel.Text = "Auxiliary Heat"
                        OperatingModeLED.Image = AmberOn24.Image
                        OperatingModeLabel.ForeColor = Color.DarkOrange
                    End If

                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.Text = "POOL HEAT SUSPENDED"
                        SystemModeGroup.ForeColor = Color.DarkRed
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True


                Case 16
                    ' Case 16 shows off with a red-off LED and makes the limit label visible while
                    ' EV1's OFF_HIGH_I_OUT bit is set. That overrides the visibility chosen near
                    ' the top of the method.
                    OperatingModeLabel.Text = "Off"
                    OperatingModeLabel.ForeColor = Color.Black
                    OperatingModeLED.Image = RedOff24.Image
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        HydronicControlsGroup.Text = "Pool Water Controls SUSPENDED"
                        HydLimitsLabel.Visible = True
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

                Case 17
                    ' Case 17 uses the same disabled stage captions as case 8, but shows off with
                    ' an amber-off LED.
                    Stage1Group.Text = "STAGE1 DISABLED-AUX ONLY"
                    Stage2Group.Text = "STAGE2 DISABLED-AUX ONLY"
                    OperatingModeLabel.Text = "Off (AUX ONLY)"
                    OperatingModeLabel.ForeColor = Color.Black
                    OperatingModeLED.Image = AmberOff24.Image
                    DefrostGroup.Enabled = True
                    DisableDefrostLed.Visible = False

                Case 25
                    ' Case 25 shows combined air cooling and hydronic heating in purple, with EEV2
                    ' highlighted purple.
                    OperatingModeLabel.Text = "Air Cool / Hyd Heat"
                    OperatingModeLabel.ForeColor = Color.Purple
                    OperatingModeLED.Image = PurpleOn24.Image
                    EEV1PositionGroup.ForeColor = Color.Black
                    EEV2PositionGroup.ForeColor = Color.Purple
                    If Module2.CheckBit(obj(Module2.EV1).IntValue, OFF_HIGH_I_OUT) Then
                        SystemModeGroup.ForeColor = Color.DarkRed
                        SystemModeGroup.Text = "HYD HEAT SUSPENDED"
                    End If
                    DefrostGroup.Enabled = False
                    ForceDefrostButton.Enabled = False
                    DisableDefrostLed.Visible = True

            End Select
        End If

        'if Stage1  or Stage2 is in switiching modes
        If Module2.CheckBit(obj(Module2.AR_REV).status, SWITCHING_MODES) Then
            ' Runs after the mode select, so switching-modes text replaces any case wording.
            ' Defrost text still takes precedence, and the LED keeps the image chosen above.
            OperatingModeLabel.Text = "Switching Modes"
            If AT_In_Defrost Then
                OperatingModeLabel.Text = "Defrost"
            End If
        End If

        '*********************************** SENSOR FAULTS  ***********************************************
        If Module2.CheckTSFault(Module2.TS_FAULTS_E.I_IN_FAULT) Then
            ' Each fault check overwrites the captions independently. When several sensors fail,
            ' the last one checked in this block is the one shown. The TS1 fault is the only one
            ' here that sets a black system caption.
            Stage1Group.Text = "S1-CHECK I_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.O_IN_FAULT) Then
            Stage1Group.Text = "S1-CHECK O_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If


        If Module2.CheckTSFault(Module2.TS_FAULTS_E.O_OUT_FAULT) Then
            Stage1Group.Text = "S1-CHECK O_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.TS1_FAULT) Then
            Stage1Group.Text = "S1-CHECK TS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.Black
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.HTS_FAULT) Then
            Stage1Group.Text = "S1-CHECK ODTS SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.CTS_FAULT) Then
            Stage1Group.Text = "S1-CHECK CAL(CTS) SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If Module2.CheckBitParameter(6, 6) Then   'COMPARATOR USED TO CONTROL AUX
            ' The AI5 and AI4 tank-sensor checks apply only while parameter bit 6/6 is set. The
            ' AI5 fault also retitles the hydronic aux group, which was reset near the top of the
            ' method.
            If Module2.CheckTSFault(Module2.TS_FAULTS_E.HOT_TANK_FAULT) Then
                Stage1Group.Text = "S1-CHECK AI5 (HOT) SENSOR"
                HydAuxGroup.Text = "AUX-CHECK AI5 (HOT) SENSOR"
                SystemModeGroup.Text = "SYSTEM FAULT"
                SystemModeGroup.ForeColor = Color.DarkRed
            End If

            If Module2.CheckTSFault(Module2.TS_FAULTS_E.COLD_TANK_FAULT) Then
                Stage1Group.Text = "S1-CHECK AI4 (COLD) SENSOR"
                SystemModeGroup.Text = "SYSTEM FAULT"
                SystemModeGroup.ForeColor = Color.DarkRed
            End If
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.I_OUT_FAULT) Then
            ' The I_OUT fault is checked after the tank sensors, so it replaces their captions,
            ' including the hydronic-aux one.
            Stage1Group.Text = "S1-CHECK I_OUT SENSOR"
            HydAuxGroup.Text = "AUX-CHECK I_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' The pressure sensors use IsFault instead of the temperature-sensor fault list. As the
        ' last fault checks, they take precedence over every sensor message above; the low-side
        ' fault uses a dark-blue caption.
        If Module2.IsFault(Module2.T_LPS1) Then
            Stage1Group.Text = "S1-CHECK LPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkBlue
        End If

        If Module2.IsFault(Module2.T_HPS1) Then
            Stage1Group.Text = "S1-CHECK HPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        '*********************************** PERMANENT ALARMS  ***********************************************


        If Module2.IsAlarm(Module2.C_DRAIN) Then
            ' A C_DRAIN alarm forces the mode text to OFF with the white-off LED, replacing any
            ' mode, switching or fault wording written earlier.
            OperatingModeLabel.Text = "OFF"
            SystemModeGroup.Text = "CONDENSATE ALARM"
            Stage1Group.Text = "S1-CHECK CONDENSATE DRAIN"
            SystemModeGroup.ForeColor = Color.DarkRed
            OperatingModeLabel.ForeColor = Color.Black
            OperatingModeLED.Image = WhiteOff24.Image
        End If

        ' Any positive SYSTEM_ALARMS value shows the permanent-alarm caption and then reports
        ' which backup outputs are on. The pairs are checked before the single outputs, so T_Y3B
        ' together with T_Y3A gives the combined wording rather than "Air Emergency".
        If obj(Module2.SYSTEM_ALARMS).IntValue > 0 Then
            SystemModeGroup.Text = "PERMANENT ALARM"
            SystemModeGroup.ForeColor = Color.DarkRed
            If obj(Module2.T_Y3B).BoolValue And obj(Module2.T_Y3A).BoolValue Then
                OperatingModeLabel.Text = "Air Emer / Hyd AUX"
                OperatingModeLabel.ForeColor = Color.Red
                OperatingModeLED.Image = RedOn24.Image
            ElseIf obj(Module2.T_W3).BoolValue And obj(Module2.T_Y3A).BoolValue Then
                OperatingModeLabel.Text = "Air and Hyd AUX"
                OperatingModeLabel.ForeColor = Color.DarkOrange
                OperatingModeLED.Image = AmberOn24.Image
            ElseIf obj(Module2.T_Y3B).BoolValue Then
                OperatingModeLabel.Text = "Air Emergency"
                OperatingModeLabel.ForeColor = Color.Red
                OperatingModeLED.Image = RedOn24.Image
            ElseIf obj(Module2.T_W3).BoolValue Then
                OperatingModeLabel.Text = "Air Auxilliary"
                OperatingModeLabel.ForeColor = Color.DarkOrange
                OperatingModeLED.Image = AmberOn24.Image
            ElseIf obj(Module2.T_Y3A).BoolValue Then
                OperatingModeLabel.Text = "Hydronic Auxiliary"
                OperatingModeLabel.ForeColor = Color.DarkOrange
                OperatingModeLED.Image = AmberOn24.Image
            Else
                OperatingModeLabel.Text = "OFF"
                OperatingModeLabel.ForeColor = Color.Black
                OperatingModeLED.Image = WhiteOff24.Image
            End If
        End If

        '*********************************** EOS***********************************************************
        If Not CheckBitParameter(7, 8) Then
            ' With bit 7/8 clear, both stages show as disabled. The mode text asks for PC or menu
            ' action unless the mode value is 8 or T_W3 is on, so running aux keeps its wording.
            ' The system caption reads disabled either way.
            Stage1Group.Text = "STAGE1 DISABLED"
            Stage2Group.Text = "STAGE2 DISABLED"
            If obj(Module2.AR_REV).IntValue <> 8 And Not obj(Module2.T_W3).BoolValue Then
                OperatingModeLabel.Text = "Use PC or Menu"
                OperatingModeLabel.ForeColor = Color.DarkRed
                OperatingModeLED.Image = RedOff24.Image
                SystemModeGroup.ForeColor = Color.DarkRed
            End If
            SystemModeGroup.Text = "SYSTEM DISABLED"
        End If

        If obj(Module2.AR_REV).IntValue = 1022 Then
            ' Written after every other mode-text rule, so a mode value of 1022 always shows this
            ' text in the mode label.
            OperatingModeLabel.Text = "Power On Reset"
        End If
        ''*********************************** SET CONTROL SWITCHES *****************************************
        'START SHOWING THE CURRENT STATE OF THE CONTROL BUTTONS, AND LEDS
        ''*********************************************************************************************************
        '------operating modes---------
        If Module2.IsOutOfService(Module2.AT_LINE_TEMP) Then
            ' Auto/Man buttons mirror IsOutOfService: out of service shows Man with a blue-off
            ' image, otherwise Auto with blue-on. A_LINE_TEMP's Checked state is read further down
            ' to decide whether the vapour-line reading is refreshed.
            A_LINE_TEMP.Checked = False
            A_LINE_TEMP.Image = BlueOff16.Image
            A_LINE_TEMP.Text = "Man"
        Else
            A_LINE_TEMP.Checked = True
            A_LINE_TEMP.Image = BlueOn16.Image
            A_LINE_TEMP.Text = "Auto"
        End If
        '--------------------------------------------G (Y1) , Y2, w2, Y3, O, O Hyd-------------------------------------------------------------------------

        If Module2.obj(Module2.T_Y1).BoolValue Then                'y1
            ' Input LEDs follow their object's BoolValue. T_Y1 and T_Y2 also drive the hot- and
            ' cold-zone LEDs in the zone circulator group.
            Y1Led.Image = GrnOn16.Image
            HotZoneLed.Image = GrnOn16.Image
        Else
            Y1Led.Image = GrnOff16.Image
            HotZoneLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_Y2).BoolValue Then                'y2
            Y2Led.Image = GrnOn16.Image
            ColdZoneLed.Image = GrnOn16.Image
        Else
            Y2Led.Image = GrnOff16.Image
            ColdZoneLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_G).BoolValue Then                 'G
            GLed.Image = GrnOn16.Image
        Else
            GLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_O).BoolValue Then               'O
            OLed.Image = GrnOn16.Image
        Else
            OLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_DH).BoolValue Then                'dh
            DHLed.Image = GrnOn16.Image
        Else
            DHLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_W3).BoolValue Then              'w2
            W2Led.Image = AmberOn16.Image
        Else
            W2Led.Image = AmberOff16.Image
        End If

        If Module2.obj(Module2.T_Y3B).BoolValue Then             'y3
            ELed.Image = RedOn16.Image
        Else
            ELed.Image = RedOff16.Image
        End If


        If Module2.obj(Module2.T_O).BoolValue Then               'O
            OLed.Image = GrnOn16.Image
        Else
            OLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.S1_Y1).BoolValue Then             'Y1A
            Y1ALed.Image = GrnOn16.Image
        Else
            Y1ALed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.S2_Y2).BoolValue Then             'Y2A
            Y2ALed.Image = GrnOn16.Image
        Else
            Y2ALed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_O).BoolValue Then               'O  -HYD
            OLed.Image = GrnOn16.Image
            O_HYDLed.Image = GrnOn16.Image
        Else
            OLed.Image = GrnOff16.Image
            O_HYDLed.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.T_Y3A).BoolValue Then           'Y3A
            HydAuxLed.Image = AmberOn16.Image
        Else
            HydAuxLed.Image = AmberOff16.Image
        End If
        '--------------------------------------------S1, S2, RV1, RV2, SOL1, PWM 1, PWM 2, CLS, CH, DH, EEV1, EEV2 -------------------------------------------------------------------------
        If Module2.obj(Module2.AR1).BoolValue Then               'State S1
            ' While AR1 is on, the stage-1 LED turns red with "ON (ALARM)" if AR1 is in alarm or
            ' the EV9 not-pumping alarm event is active. Otherwise it is green with "ON".
            If Module2.IsAlarm(Module2.AR1) Or Module2.CheckAlarmEvent(Module2.PERMANENT_ALARM_E.EV9_S1NotPumping) Then
                Stage1LED.Image = RedOn16.Image
                S1_OnAlarm_Label.Text = "ON (ALARM)"
                S1_OnAlarm_Label.ForeColor = Color.Red
            Else
                Stage1LED.Image = GrnOn16.Image
                S1_OnAlarm_Label.Text = "ON"
                S1_OnAlarm_Label.ForeColor = Color.Black
            End If

        Else
            ' With AR1 off, the LED shows red "ALARM" when the EV0 permanent alarm event is set or
            ' S1_ALARMS is positive, and shows off otherwise. Stage1Started is cleared in both
            ' branches, so it reads false whenever AR1 is off after a refresh.
            If Module2.CheckPermAlarmEvent(Module2.PERMANENT_ALARM_E.EV0_S1Master) Or obj(Module2.S1_ALARMS).IntValue > 0 Then
                Stage1LED.Image = RedOn16.Image
                S1_OnAlarm_Label.Text = "ALARM"
                S1_OnAlarm_Label.ForeColor = Color.Red
                Stage1Started = False
            Else
                Stage1LED.Image = GrnOff16.Image
                S1_OnAlarm_Label.Text = "OFF"
                S1_OnAlarm_Label.ForeColor = Color.Black
                Stage1Started = False
            End If
        End If

        ' Stage 2 is read from obj(18) by index. Unlike stage 1, there is no alarm wording or
        ' colour.
        If Module2.obj(18).BoolValue Then                 'State S2
            Stage2LED.Image = GrnOn16.Image
            S2_OnAlarm_Label.Text = "ON"
        Else
            Stage2LED.Image = GrnOff16.Image
            S2_OnAlarm_Label.Text = "OFF"
        End If
        If Module2.obj(Module2.RV1).BoolValue Then                 'State RV1
            RV1Led.Image = GrnOn16.Image
        Else
            RV1Led.Image = GrnOff16.Image
        End If
        If Module2.obj(Module2.RV2).BoolValue Then                 'State RV2
            RV2Led.Image = GrnOn16.Image
        Else
            RV2Led.Image = GrnOff16.Image
        End If
        If Module2.obj(Module2.T_SOL).BoolValue Then                'State SOL1
            SOL1Led.Image = GrnOn16.Image
        Else
            SOL1Led.Image = GrnOff16.Image
        End If

        If Module2.obj(Module2.PHS1).BoolValue Then             'CCH1
            PHS1Led.Image = AmberOn16.Image
        Else
            PHS1Led.Image = AmberOff16.Image
        End If
        If Module2.obj(Module2.PHS2).BoolValue Then             'DCH1
            PHS2Led.Image = AmberOn16.Image
        Else
            PHS2Led.Image = AmberOff16.Image
        End If
        ' While the DH1_DELAY timer runs, its remaining time is shown and the flash timer is
        ' started once. SC1Flashing stops later passes from re-enabling it. At zero both are
        ' switched off and the group caption returns to black.
        If SysTimers(DH1_DELAY) = 0 Then
            SC_Timer1.Text = "0:00"
            SC1TimerFlash.Enabled = False
            SC1Flashing = False
            SCTimer1Group.ForeColor = Color.Black
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(DH1_DELAY))
            If Not SC1Flashing Then
                SC1TimerFlash.Enabled = True
                SC1Flashing = True
            End If
        End If

        ' Stage-2 timer styling is reset to a black "Run Time" first. The RV2_DELAY branch below
        ' turns it into a red "On In:" countdown, so the colours never stick once that delay ends.
        Stage2Timer.ForeColor = Color.Black
        S2Label1.ForeColor = Color.Black
        S2Label2.ForeColor = Color.Black
        S2Label1.Text = "Run"
        S2Label2.Text = "Time"

        If SysTimers(RV1_DELAY) = 0 Then
            ' Zero shows a literal 0:00:00 instead of calling TimeToStrHours.
            Stage1Timer.Text = "0:00:00"
        Else
            Stage1Timer.Text = TimeToStrHours(SysTimers(RV1_DELAY))
        End If


        ' The stage-2 readout shows RV2_DELAY while it runs, otherwise DH2_DELAY, otherwise zero.
        ' Only the RV2 countdown is drawn in red.
        If SysTimers(RV2_DELAY) = 0 Then
            If SysTimers(DH2_DELAY) = 0 Then
                Stage2Timer.Text = "0:00:00"
            Else

                Stage2Timer.Text = TimeToStrHours(SysTimers(DH2_DELAY))
            End If
        Else
            Stage2Timer.Text = TimeToStrHours(SysTimers(RV2_DELAY))
            Stage2Timer.ForeColor = Color.Red
            S2Label1.ForeColor = Color.Red
            S2Label2.ForeColor = Color.Red
            S2Label1.Text = "On"
            S2Label2.Text = " In:"

        End If
        '--------------------------------------------S1, S2, RV1, RV2, SOL1, PWM 1, PWM 2, CLS, CH, DH, EEV1, EEV2 -------------------------------------------------------------------------

        Select Case obj(Module2.DEFROSTFLG).IntValue   'defrost flag
            Case 0
                ' Each DEFROSTFLG value names which SysTimers entry is shown: 1 uses LOOP_DELAY, 4
                ' uses EQUALIZING, and 5 to 8 use DEFROST_TIME. Values 2 and 3 change only the
                ' label, so the timer text keeps what the previous pass wrote.
                DefrostTimerLabel.Text = "Defrost Off"
                DefrostTimer.Text = "0:00"
            Case 1
                DefrostTimerLabel.Text = "Re-checking low in:"
                If SysTimers(LOOP_DELAY) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(LOOP_DELAY))
                End If
            Case 2
                DefrostTimerLabel.Text = "Defrost Starting."
            Case 3
                DefrostTimerLabel.Text = "Wait for EEV's..."
            Case 4
                DefrostTimerLabel.Text = "Equalizing for:"
                If SysTimers(EQUALIZING) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(EQUALIZING))
                End If
            Case 5, 6, 7
                ' Value 5 counts down active defrosting. Values 6 and 7 use the same timer but are
                ' labelled as exiting.
                If obj(Module2.DEFROSTFLG).IntValue = 5 Then
                    DefrostTimerLabel.Text = "Defrosting for:"
                Else
                    DefrostTimerLabel.Text = "Exiting Defrost:"
                End If
                If SysTimers(DEFROST_TIME) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(DEFROST_TIME))
                End If
            Case 8
                DefrostTimerLabel.Text = "Disabled for:"
                If SysTimers(DEFROST_TIME) = 0 Then
                    DefrostTimer.Text = "0:00"
                Else
                    DefrostTimer.Text = TimeToStrMins(SysTimers(DEFROST_TIME))
                End If
            Case Else
                DefrostTimerLabel.Text = "Defrost Timer:"
                DefrostTimer.Text = "0:00"

        End Select

        ' Bit 6/9 selects metric display. Gauge psi is made absolute by adding 14.7, then
        ' multiplied by 6.89475729 to give kPa. For example, 250 psig gives 264.7 × 6.89475729 =
        ' 1825.04, shown as 1825. The text is refreshed only while A_HPS1 is checked (Auto), so a
        ' manually entered value stays in the box.
        If Module2.CheckBitParameter(6, 9) Then
            If A_HPS1.Checked Then
                If obj(Module2.T_HPS1).SingleValue > 0 Then
                    HPS1.Text = Format((obj(Module2.T_HPS1).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    HPS1.Text = 0
                End If
            End If

        Else
            If A_HPS1.Checked Then
                ' In imperial, readings above 100 drop the decimal and readings from 0 to 100 keep
                ' one. For example, 250.6 shows as 251 and 72.44 as 72.4. Zero or below shows 0.
                If obj(Module2.T_HPS1).SingleValue > 100 Then
                    HPS1.Text = Format(obj(Module2.T_HPS1).SingleValue, "####")
                ElseIf obj(Module2.T_HPS1).SingleValue > 0 Then
                    HPS1.Text = FormatNumber(obj(Module2.T_HPS1).SingleValue, 1)
                Else
                    HPS1.Text = "0"
                End If
            End If
        End If

        ' The low side uses the same absolute-kPa conversion in metric. In imperial it keeps one
        ' decimal at any size.
        If Module2.CheckBitParameter(6, 9) Then
            If A_LPS1.Checked() Then
                If obj(Module2.T_LPS1).SingleValue > 0 Then
                    LPS1.Text = Format((obj(Module2.T_LPS1).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    LPS1.Text = 0
                End If
            End If

        Else
            If A_LPS1.Checked() Then
                If obj(Module2.T_LPS1).SingleValue > 0 Then
                    LPS1.Text = FormatNumber(obj(Module2.T_LPS1).SingleValue, 1)
                Else
                    LPS1.Text = 0.0
                End If
            End If
        End If

        ' The LPS1 alarm LED is blue when T_LPS1 is in alarm. While S1_ALARMS carries the
        ' ignore-low status bit, the LED turns white and the label shows the S1_LPS_IGNORE_DELAY
        ' countdown with an "s" suffix.
        If Module2.IsAlarm(Module2.T_LPS1) = True Then
            LPS1_AlarmLED.Image = BlueOn16.Image
            S1AlarmIgnoreLabel.Text = "Alarm"
        ElseIf Module2.CheckBit(obj(Module2.S1_ALARMS).status, IGNORE_LOW_STAGE1) Then
            LPS1_AlarmLED.Image = WhiteOn16.Image
            S1AlarmIgnoreLabel.Text = "Ignore: " & Str(SysTimers(S1_LPS_IGNORE_DELAY)) & "s "
        Else
            LPS1_AlarmLED.Image = BlueOff16.Image
            S1AlarmIgnoreLabel.Text = "Alarm"
        End If

        ' The HPS1 LED has no ignore state: it is red-on in alarm and red-off otherwise.
        If Module2.IsAlarm(Module2.T_HPS1) = True Then
            HPS1_AlarmLED.Image = RedOn16.Image
        Else
            HPS1_AlarmLED.Image = RedOff16.Image
        End If

        ' The EEV opening is shown as a percentage with one decimal.
        CurrentPosition1.Text = FormatNumber(obj(Module2.EEV1_POS).SingleValue, 1)

        ' Motor steps are the percentage / 100 × PARAM_EEV_MAX, truncated by Int. For example,
        ' 45.5% with a maximum of 500 gives 227.5, shown as 227.
        CurrentSteps1.Text = Format(Int(obj(Module2.EEV1_POS).SingleValue / 100 * eepromparameters(PARAM_EEV_MAX)), "0")

        ' An EEV LED is green only when the valve is in use and parameter bit 7/8 is set, the same
        ' bit whose absence disables both stages.
        If Module2.IsInUse(Module2.EEV1_POS) Then
            If Module2.CheckBitParameter(7, 8) Then
                EEV1Led.Image = GrnOn16.Image
            Else
                EEV1Led.Image = GrnOff16.Image
            End If
        Else
            EEV1Led.Image = GrnOff16.Image
        End If
        If Module2.IsInUse(Module2.EEV2_POS) Then
            If Module2.CheckBitParameter(7, 8) Then
                EEV2Led.Image = GrnOn16.Image
            Else
                EEV2Led.Image = GrnOff16.Image
            End If
        Else
            EEV2Led.Image = GrnOff16.Image
        End If

        ' In Auto the manual-position entry is disabled. A_EEV1's Checked state is set later in
        ' this method, so a change in service state takes effect here on the following pass.
        If A_EEV1.Checked Then
            ManualPosition1.Enabled = False
            ManualPosition1PCTLabel.Enabled = False
        Else
            ManualPosition1.Enabled = True
            ManualPosition1PCTLabel.Enabled = True
        End If

        CurrentPosition2.Text = FormatNumber(obj(Module2.EEV2_POS).SingleValue, 1)
        CurrentSteps2.Text = Format(Int(obj(Module2.EEV2_POS).SingleValue / 100 * eepromparameters(PARAM_EEV_MAX)), "0")

        If A_EEV2.Checked Then
            ManualPosition2.Enabled = False
            ManualPosition2PCTLabel.Enabled = False
        Else
            ManualPosition2.Enabled = True
            ManualPosition2PCTLabel.Enabled = True
        End If

        '--------------------------------------------temperatures-------------------------------------------------------------------------
        If Module2.CheckBitParameter(6, 9) Then
            ' Evaporating temperature and the setpoint field of the same object, shown as
            ' condensing temperature, are absolute temperatures. Metric mode therefore uses the
            ' full (F − 32) × 5 / 9; for example, 40.0F becomes 4.4C.
            EvaporatingTemp1.Text = FormatNumber((obj(Module2.EVAPORATING_TEMP).SingleValue - 32) * 5 / 9, 1)
            CondensingTemp1.Text = FormatNumber((obj(Module2.EVAPORATING_TEMP).setpoint - 32) * 5 / 9, 1)
        Else
            EvaporatingTemp1.Text = FormatNumber(obj(Module2.EVAPORATING_TEMP).SingleValue, 1)
            CondensingTemp1.Text = FormatNumber(obj(Module2.EVAPORATING_TEMP).setpoint, 1)
        End If


        ' The vapour-line reading is refreshed only in Auto. When the TS1 sensor is faulted, "NC"
        ' replaces it in either unit.
        If A_LINE_TEMP.Checked Then
            If Module2.CheckBitParameter(6, 9) Then
                VaporLineTemp1.Text = FormatNumber((obj(Module2.O_LINE_TEMP).SingleValue - 32) * 5 / 9, 1)
            Else
                VaporLineTemp1.Text = FormatNumber(obj(Module2.O_LINE_TEMP).SingleValue, 1)
            End If

            If Module2.CheckTSFault(Module2.TS_FAULTS_E.TS1_FAULT) Then

                VaporLineTemp1.Text = "NC"

            End If

        End If

        ' Mode values 8 through 17 show a superheat setpoint of 0. Superheat is a temperature
        ' difference, so metric mode scales it by 5/9 without subtracting 32; 10F of superheat
        ' shows as 5.6C.
        If obj(Module2.AR_REV).IntValue >= 8 And obj(Module2.AR_REV).IntValue <= 17 Then
            SH_Setpoint.Text = 0
        Else
            If Module2.CheckBitParameter(6, 9) Then
                SH_Setpoint.Text = FormatNumber(obj(Module2.T_SETPOINT).SingleValue * 5 / 9, 1)
            Else
                SH_Setpoint.Text = FormatNumber(obj(Module2.T_SETPOINT).SingleValue, 1)
            End If
        End If
        ' SH_Value is coloured by its distance from the setpoint text. In metric: more than 2
        ' above is red, more than 1 above salmon, more than 2 below blue, more than 1 below royal
        ' blue. Imperial uses 4 and 2. For example, setpoint 10.0 and value 13.0 give red in
        ' metric and salmon in imperial. Both numbers are read back from the displayed text with
        ' Val.
        If Module2.CheckBitParameter(6, 9) Then
            SH_Value.Text = FormatNumber(obj(Module2.O_LINE_TEMP).setpoint * 5 / 9, 1)
            If (Val(SH_Value.Text) > Val(SH_Setpoint.Text) + 2) Then
                SH_Value.ForeColor = Color.Red
            ElseIf Val(SH_Value.Text) > (Val(SH_Setpoint.Text) + 1) Then
                SH_Value.ForeColor = Color.Salmon

            ElseIf Val(SH_Value.Text) < Val(SH_Setpoint.Text) - 2 Then
                SH_Value.ForeColor = Color.Blue
            ElseIf Val(SH_Value.Text) < Val(SH_Setpoint.Text) - 1 Then
                SH_Value.ForeColor = Color.RoyalBlue
            Else
                SH_Value.ForeColor = Color.Black
            End If
        Else
            SH_Value.Text = FormatNumber(obj(Module2.O_LINE_TEMP).setpoint, 1)
            If (Val(SH_Value.Text) > Val(SH_Setpoint.Text) + 4) Then
                SH_Value.ForeColor = Color.Red
            ElseIf Val(SH_Value.Text) > (Val(SH_Setpoint.Text) + 2) Then
                SH_Value.ForeColor = Color.Salmon
            ElseIf Val(SH_Value.Text) < Val(SH_Setpoint.Text) - 4 Then
                SH_Value.ForeColor = Color.Blue
            ElseIf Val(SH_Value.Text) < Val(SH_Setpoint.Text - 2) Then
                SH_Value.ForeColor = Color.RoyalBlue
            Else
                SH_Value.ForeColor = Color.Black
            End If
        End If

        If Module2.CheckBitParameter(6, 9) Then
            ' Liquid-line temperature uses the absolute conversion. A TS2 fault replaces it with
            ' "NC" in either unit.
            LiquidLineTemp1.Text = FormatNumber((obj(Module2.I_LINE_TEMP).SingleValue - 32) * 5 / 9, 1)
        Else
            LiquidLineTemp1.Text = FormatNumber(obj(Module2.I_LINE_TEMP).SingleValue, 1)
        End If

        If Module2.CheckTSFault(Module2.TS_FAULTS_E.TS2_FAULT) Then

            LiquidLineTemp1.Text = "NC"
        End If


        If Module2.CheckBitParameter(6, 9) Then
            ' Subcooling is a difference, so metric mode scales it by 5/9 only, with no offset.
            SC_Value.Text = FormatNumber(obj(Module2.I_LINE_TEMP).setpoint * 5 / 9, 1)
        Else
            SC_Value.Text = FormatNumber(obj(Module2.I_LINE_TEMP).setpoint, 1)
        End If
        ' AI_0 is shown as read, with one decimal and no unit conversion.
        AI_0.Text = FormatNumber(obj(Module2.COMFORT_SENSE_THERMOSTAT).SingleValue, 1)

        ' Each output override button (T_DH, T_G, T_Y1 and the rest) shows the forced state only
        ' while its object is out of service. In automatic the button is drawn unchecked and off
        ' whatever the live value, which appears on the LEDs above.
        If Module2.IsOutOfService(Module2.T_DH) Then
            If Module2.obj(Module2.T_DH).BoolValue Then                'dh
                T_DH.Checked = True
                T_DH.Image = GrnOn16.Image
            Else
                T_DH.Checked = False
                T_DH.Image = GrnOff16.Image
            End If
        Else
            T_DH.Checked = False
            T_DH.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_G) Then
            If Module2.obj(Module2.T_G).BoolValue Then                'G
                T_G.Checked = True
                T_G.Image = GrnOn16.Image
            Else
                T_G.Checked = False
                T_G.Image = GrnOff16.Image
            End If
        Else
            T_G.Checked = False
            T_G.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_Y1) Then
            If Module2.obj(Module2.T_Y1).BoolValue Then                'y1
                T_Y1.Checked = True
                T_Y1.Image = GrnOn16.Image
            Else
                T_Y1.Checked = False
                T_Y1.Image = GrnOff16.Image
            End If
        Else
            T_Y1.Checked = False
            T_Y1.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_Y2) Then
            If Module2.obj(Module2.T_Y2).BoolValue Then           'y2
                T_Y2.Checked = True
                T_Y2.Image = GrnOn16.Image
            Else
                T_Y2.Checked = False
                T_Y2.Image = GrnOff16.Image
            End If
        Else
            T_Y2.Checked = False
            T_Y2.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_W3) Then
            If Module2.obj(Module2.T_W3).BoolValue Then              'w2
                T_W2.Checked = True
                T_W2.Image = AmberOn16.Image
            Else
                T_W2.Checked = False
                T_W2.Image = AmberOff16.Image
            End If
        Else
            T_W2.Checked = False
            T_W2.Image = AmberOff16.Image
        End If

        If Module2.obj(Module2.T_Y3B).BoolValue Then               'E (Y3B)
            ELed.Image = RedOn16.Image
        Else
            ELed.Image = RedOff16.Image
        End If

        If Module2.IsOutOfService(Module2.S1_Y1) Then
            If Module2.obj(Module2.S1_Y1).BoolValue Then           'S1__Y1
                T_Y1A.Checked = True
                T_Y1A.Image = GrnOn16.Image
            Else
                T_Y1A.Checked = False
                T_Y1A.Image = GrnOff16.Image
            End If
        Else
            T_Y1A.Checked = False
            T_Y1A.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.S2_Y2) Then
            If Module2.obj(Module2.S2_Y2).BoolValue Then           'S2__Y2
                T_Y2A.Checked = True
                T_Y2A.Image = GrnOn16.Image
            Else
                T_Y2A.Checked = False
                T_Y2A.Image = GrnOff16.Image
            End If
        Else
            T_Y2A.Checked = False
            T_Y2A.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_Y3A) Then
            If Module2.obj(Module2.T_Y3A).BoolValue Then           'Y3A
                T_Y3A.Checked = True
                T_Y3A.Image = AmberOn16.Image
            Else
                T_Y3A.Checked = False
                T_Y3A.Image = AmberOff16.Image
            End If
        Else
            T_Y3A.Checked = False
            T_Y3A.Image = AmberOff16.Image
        End If

        ' T_O drives two override buttons, the air O and the hydronic O, so both always show the
        ' same state.
        If Module2.IsOutOfService(Module2.T_O) Then
            If Module2.obj(Module2.T_O).BoolValue Then               'O
                T_O.Checked = True
                T_O.Image = GrnOn16.Image
                T_O_HYD.Checked = True
                T_O_HYD.Image = GrnOn16.Image
            Else
                T_O.Checked = False
                T_O.Image = GrnOff16.Image
                T_O_HYD.Checked = False
                T_O_HYD.Image = GrnOff16.Image
            End If
        Else
            T_O.Checked = False
            T_O.Image = GrnOff16.Image
            T_O_HYD.Checked = False
            T_O_HYD.Image = GrnOff16.Image
        End If

        ' Reversing valves and the solenoid pair an Auto/Man button with an override button. Out
        ' of service shows Man plus the forced state; in service shows Auto plus an unchecked
        ' override.
        If Module2.IsOutOfService(Module2.RV1) Then
            A_RV1.Checked = False
            A_RV1.Image = BlueOff16.Image
            A_RV1.Text = "Man"
            If Module2.obj(Module2.RV1).BoolValue Then                 'RV1
                T_RV1.Checked = True
                T_RV1.Image = GrnOn16.Image
            Else
                T_RV1.Checked = False
                T_RV1.Image = GrnOff16.Image
            End If
        Else
            A_RV1.Checked = True
            A_RV1.Image = BlueOn16.Image
            A_RV1.Text = "Auto"
            T_RV1.Checked = False
            T_RV1.Image = GrnOff16.Image
        End If
        If Module2.IsOutOfService(Module2.RV2) Then
            A_RV2.Checked = False
            A_RV2.Image = BlueOff16.Image
            A_RV2.Text = "Man"
            If Module2.obj(Module2.RV2).BoolValue Then                 'RV2
                T_RV2.Checked = True
                T_RV2.Image = GrnOn16.Image
            Else
                T_RV2.Checked = False
                T_RV2.Image = GrnOff16.Image
            End If
        Else
            A_RV2.Checked = True
            A_RV2.Image = BlueOn16.Image
            A_RV2.Text = "Auto"
            T_RV2.Checked = False
            T_RV2.Image = GrnOff16.Image
        End If

        If Module2.IsOutOfService(Module2.T_SOL) Then
            A_SOL1.Checked = False
            A_SOL1.Image = BlueOff16.Image
            A_SOL1.Text = "Man"
            If Module2.obj(Module2.T_SOL).BoolValue Then                'T_SOL
                T_SOL1.Checked = True
                T_SOL1.Image = GrnOn16.Image
            Else
                T_SOL1.Checked = False
                T_SOL1.Image = GrnOff16.Image
            End If
        Else
            A_SOL1.Checked = True
            A_SOL1.Image = BlueOn16.Image
            A_SOL1.Text = "Auto"
            T_SOL1.Checked = False
            T_SOL1.Image = GrnOff16.Image
        End If


        ' A_LPS1 and A_HPS1 are read near the top of this method to decide whether the pressure
        ' text is refreshed. Setting them here takes effect on the next pass.
        If Module2.IsOutOfService(Module2.T_LPS1) Then
            A_LPS1.Checked = False
            A_LPS1.Image = BlueOff16.Image
            A_LPS1.Text = "Man"
        Else
            A_LPS1.Checked = True
            A_LPS1.Image = BlueOn16.Image
            A_LPS1.Text = "Auto"

        End If
        If Module2.IsOutOfService(Module2.T_HPS1) Then
            A_HPS1.Checked = False
            A_HPS1.Image = BlueOff16.Image
            A_HPS1.Text = "Man"
        Else
            A_HPS1.Checked = True
            A_HPS1.Image = BlueOn16.Image
            A_HPS1.Text = "Auto"

        End If
        If Module2.IsOutOfService(Module2.IDF_PWM) Then
            A_FAN.Checked = False
            A_FAN.Image = BlueOff16.Image
            A_FAN.Text = "Man"
        Else
            A_FAN.Checked = True
            A_FAN.Image = BlueOn16.Image
            A_FAN.Text = "Auto"
        End If

        ' A_EEV1 and A_EEV2 control whether the manual-position boxes above are editable on the
        ' next pass.
        If Module2.IsOutOfService(Module2.EEV1_POS) Then
            A_EEV1.Checked = False
            A_EEV1.Image = BlueOff16.Image
            A_EEV1.Text = "Man"
        Else
            A_EEV1.Checked = True
            A_EEV1.Image = BlueOn16.Image
            A_EEV1.Text = "Auto"
        End If

        If Module2.IsOutOfService(Module2.EEV2_POS) Then
            A_EEV2.Checked = False
            A_EEV2.Image = BlueOff16.Image
            A_EEV2.Text = "Man"
        Else
            A_EEV2.Checked = True
            A_EEV2.Image = BlueOn16.Image
            A_EEV2.Text = "Auto"
        End If

        If Module2.IsOutOfService(Module2.AT_OUTDOOR_TEMP) Then
            A_OutdoorTemp.Checked = False
            A_OutdoorTemp.Image = BlueOff16.Image
            A_OutdoorTemp.Text = "Man"
        Else
            A_OutdoorTemp.Checked = True
            A_OutdoorTemp.Image = BlueOn16.Image
            A_OutdoorTemp.Text = "Auto"
        End If

        LPS1_Count.Text = obj(Module2.T_LPS1).Limit_cnt
        HPS1_Count.Text = obj(Module2.T_HPS1).Limit_cnt

        ' CUShort rounds to the nearest whole value. Readings are first held within 0 to 65535,
        ' so a negative reading counts as 0. These raw values, not the displayed text, drive the
        ' color bands below, so the bands behave the same in kPa and PSIG display.
        Dim PressureLPS1 As UShort = CUShort(Math.Min(Math.Max(obj(Module2.T_LPS1).SingleValue, 0), UShort.MaxValue))
        Dim PressureHPS1 As UShort = CUShort(Math.Min(Math.Max(obj(Module2.T_HPS1).SingleValue, 0), UShort.MaxValue))

        Dim LPS1AlarmSetpoint As UShort

        ' Picks the LPS1 colour threshold. Not applies to the comparison before And, so LOZ_SH is
        ' used when the mode value is not 2 and T_O is on. In defrost, Unit_Model 2 also uses
        ' LOZ_SH; everything else uses LOZ_HTG.
        If Not obj(Module2.AR_REV).IntValue = 2 And obj(Module2.T_O).BoolValue Then
            LPS1AlarmSetpoint = eepromparameters(PARAM_LOZ_SH)
        Else
            If AT_In_Defrost Then
                If Unit_Model = 2 Then
                    LPS1AlarmSetpoint = eepromparameters(PARAM_LOZ_SH)
                Else
                    LPS1AlarmSetpoint = eepromparameters(PARAM_LOZ_HTG)
                End If
            Else
                LPS1AlarmSetpoint = eepromparameters(PARAM_LOZ_HTG)
            End If
        End If

        ' Bands above the selected setpoint: less than 3 above is steel blue, less than 6 above is
        ' sky blue. With a setpoint of 40, a reading of 42 is steel blue, 45 is sky blue and 46 is
        ' white.
        If PressureLPS1 < LPS1AlarmSetpoint + 3 Then
            LPS1.BackColor = Color.SteelBlue
        ElseIf PressureLPS1 < LPS1AlarmSetpoint + 6 Then
            LPS1.BackColor = Color.SkyBlue
        Else
            LPS1.BackColor = Color.White
        End If

        ' The high side warns as it approaches PARAM_LOZ_COOL: within 10 is red and within 25 is
        ' dark salmon. With 400, readings above 390 are red and 376 to 390 are salmon.
        If PressureHPS1 > eepromparameters(PARAM_LOZ_COOL) - 10 Then
            HPS1.BackColor = Color.Red
        ElseIf PressureHPS1 > eepromparameters(PARAM_LOZ_COOL) - 25 Then
            HPS1.BackColor = Color.DarkSalmon
        Else
            HPS1.BackColor = Color.White
        End If

        ' The fan-pressure setpoint and the reading it is compared with depend on state. Defrost
        ' uses AIR_DEFROST against the high side, and mode 12 outside mode values 1 and 18 shows
        ' dashes. Values 0, 2, 8 and 17 use HIZ_SC against the low side, and 1, 3 and 18 use
        ' HIZ_SC2 against the high side. Any other value leaves both texts unchanged.
        If AT_In_Defrost Then
            If CheckBitParameter(6, 9) Then
                ' This metric conversion uses 6.89 and truncates with Int. For example, 100 gives
                ' Int(114.7 × 6.89) = Int(790.28) = 790.
                FanPressureSetpoint.Text = Int((obj(Module2.AIR_DEFROST).IntValue + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = Int(obj(Module2.AIR_DEFROST).IntValue)
            End If

            ' Copies the already formatted HPS1 text, so the comparison reading shares its unit
            ' and rounding.
            CurrentPressure.Text = HPS1.Text

        ElseIf (eepromparameters(PARAM_OP_MODE) = 12) And (Not obj(Module2.AR_REV).IntValue = 1) And (Not obj(Module2.AR_REV).IntValue = 18) Then
            FanPressureSetpoint.Text = "------- "
            CurrentPressure.Text = "------- "
        ElseIf obj(Module2.AR_REV).IntValue = 0 Or obj(Module2.AR_REV).IntValue = 2 Or obj(Module2.AR_REV).IntValue = 8 Or obj(Module2.AR_REV).IntValue = 17 Then
            If Module2.CheckBitParameter(6, 9) Then
                FanPressureSetpoint.Text = Int((eepromparameters(PARAM_HIZ_SC) + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = eepromparameters(PARAM_HIZ_SC)
            End If

            CurrentPressure.Text = LPS1.Text

        ElseIf obj(Module2.AR_REV).IntValue = 1 Or obj(Module2.AR_REV).IntValue = 3 Or obj(Module2.AR_REV).IntValue = 18 Then
            If Module2.CheckBitParameter(6, 9) Then
                FanPressureSetpoint.Text = Int((eepromparameters(PARAM_HIZ_SC2) + 14.7) * 6.89)
            Else
                FanPressureSetpoint.Text = eepromparameters(PARAM_HIZ_SC2)
            End If
            CurrentPressure.Text = HPS1.Text


        End If

        If Module2.IsOutOfService(Module2.IDF_PWM) Then  'Indoor fan status
            A_FAN.Checked = False
        Else
            A_FAN.Checked = True
        End If
        ' Fan-speed text is refreshed only in Auto. The progress bar reads the text back with Val,
        ' so in Man it follows whatever the box holds.
        If A_FAN.Checked Then
            IndoorFanSpeed.Text = FormatNumber(Val(obj(Module2.IDF_PWM).SingleValue), 1)
        End If
        IndoorFanTac.Text = obj(Module2.IDF_TACH).SingleValue

        ' Airflow is the fan percentage of PARAM_CFM, truncated, and litres per second is CFM ×
        ' 0.4719474. For example, 60% of 1000 gives 600 CFM and 283 L/s.
        CFM.Text = Int(obj(Module2.IDF_PWM).SingleValue / 100 * eepromparameters(PARAM_CFM))
        AirflowLPS.Text = FormatNumber(Val(CFM.Text * 0.4719474), 0)
        IndoorFanProgressBar.Value = Val(IndoorFanSpeed.Text)
        IndoorRPMProgressBar.Value = CInt(IndoorFanTac.Text)

        ' The outdoor-fan text is refreshed only in Auto, but the progress bar below is set from
        ' the live PWM1 value on each pass.
        If Module2.IsOutOfService(Module2.PWM1) Then
            A_PWM_1.Checked = False
        Else

            A_PWM_1.Checked = True
            OutdoorFanSpeed.Text = FormatNumber(Val(obj(Module2.PWM1).SingleValue), 1)
        End If

        ' The value is capped at 100 before being given to the progress bar.
        Dim tempint As Object = Val(obj(Module2.PWM1).SingleValue)
        If tempint > 100 Then
            tempint = 100
        End If
        PWM1ProgressBar.Value = CInt(tempint)

        If CheckBitParameter(6, 9) Then
            ' The defrost start pressure comes from AIR_DEFROST's Limit_cnt field. It is converted
            ' to kPa the same way as the fan setpoint, with 6.89 and Int.
            DefrostStartPressure.Text = Int((obj(Module2.AIR_DEFROST).Limit_cnt + 14.7) * 6.89)
        Else
            DefrostStartPressure.Text = obj(Module2.AIR_DEFROST).Limit_cnt
        End If

        ' In Auto the outdoor reading is refreshed. An HTS fault shows "NC" in red, and a healthy
        ' sensor is shown in green.
        If A_OutdoorTemp.Checked Then
            OutdoorTemp.Text = FormatNumber(obj(Module2.O_TEMP).SingleValue, 1)
            If Module2.CheckTSFault(Module2.TS_FAULTS_E.HTS_FAULT) Then
                OutdoorTemp.Text = "NC"
                OutdoorTemp.ForeColor = Color.Red
                OutdoorTempC.ForeColor = Color.Red
            Else
                OutdoorTemp.ForeColor = Color.Green
                OutdoorTempC.ForeColor = Color.Green
            End If
        End If

        ' Celsius is derived from the Fahrenheit text, so a manually entered value is converted
        ' too. "NC" is passed through and anything non-numeric shows dashes; for example, 50.0
        ' gives 10.0.
        If OutdoorTemp.Text = ("NC") Then
            OutdoorTempC.Text = "NC"
        ElseIf IsNumeric(OutdoorTemp.Text) Then
            OutdoorTempC.Text = FormatNumber(((Val(OutdoorTemp.Text) - 32) * 5 / 9), 1)
        Else
            OutdoorTempC.Text = "-------"
        End If
        '**********************************************************************************************************************
        If CheckBitParameter(6, 4) Then
            ' Service mode (bit 6/4) greys the form and disables the control groups. Because this
            ' runs after the mode code, it overrides the defrost and stage enables set there.
            InServiceModeLED.Visible = True
            Me.BackColor = Color.Silver
            SystemModeGroup.Enabled = False
            Y2DisableCoolGroup.Enabled = False
            PriorityGroup.Enabled = False
            Service1Button.Enabled = False
            AirControlsGroup.Enabled = False
            HydronicControlsGroup.Enabled = False
            IndoorFanGroup.Enabled = False
            Stage1Group.Enabled = False
            Stage2Group.Enabled = False
            AuxAirGroup.Enabled = False
            HydAuxGroup.Enabled = False
            Pressures1_Group.Enabled = False
            SCTimer1Group.Enabled = False
            CS1Group.Enabled = False
            TemperaturesGroup.Enabled = False
            EEV1PositionGroup.Enabled = False
            EEV2PositionGroup.Enabled = False
            ReversingValve1Group.Enabled = False
            ReversingValve2Group.Enabled = False
            OutdoorTempGroup.Enabled = False
            OutdoorFanGroup.Enabled = False
            DefrostGroup.Enabled = False

            ' The check compares formatted text, so it triggers once both EEV positions display
            ' 100.0 and the warning has not yet been shown. The service pop-up is hidden, and
            ' MsgBox blocks this method until the user closes it. ReadyForService1 then stops the
            ' warning from repeating on later passes.
            If CurrentPosition1.Text = "100.0" And CurrentPosition2.Text = "100.0" And Not (ReadyForService1) Then
                frmServicePopUp.Hide()
                MsgBox("                                        !!!WARNING!!!" & vbCr & "                               UNIT IN SERVICE MODE" & vbCr & "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" & vbCr & vbCr & "*************************IMPORTANT************************" & vbCr & "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" & vbCr & "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" & vbCr & "            HEAT EXCHANGERS TO PREVENT FREEZING AND" & vbCr & "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", MsgBoxStyle.MsgBoxSetForeground Or MsgBoxStyle.Critical, "SERVICE MODE")
                ReadyForService1 = True
                Service1Button.Text = "SERVICE MODE"
            End If

        End If

        '---------------------------------------------- update pressure ratio values ----------------------------------------

        If (obj(Module2.T_HPS1).SingleValue >= obj(Module2.T_LPS1).SingleValue) And (obj(Module2.T_LPS1).SingleValue > 1) Then
            ' Compression ratio uses absolute pressures: (HPS1 + 14.7) / (LPS1 + 14.7). It is
            ' shown only while AR1 runs, the high side is not below the low side, and the low side
            ' is above 1. For example, 250 and 70 give 264.7 / 84.7 = 3.1.
            If obj(Module2.AR1).BoolValue Then
                CompressionRatio1.Text = FormatNumber(((obj(Module2.T_HPS1).SingleValue + 14.7) / (obj(Module2.T_LPS1).SingleValue + 14.7)), 1)
            Else
                CompressionRatio1.Text = 0
            End If
        Else
            CompressionRatio1.Text = 0
        End If

        ' -------------------------------------------------- Update Page Label Labels -------------------------------

        If (eepromparameters(PARAM_OP_MODE) = 12) Then
            ' Group titles are rewritten on each pass, with pool wording in mode 12 and a DISABLED
            ' suffix while the air-disabled alarm is active. This also replaces any title that
            ' case 16 of the mode select wrote earlier.
            If obj(Module2.AIR_DISABLED_ALARM).BoolValue Then
                AirControlsGroup.Text = "Pool Room Controls - DISABLED"
                HydronicControlsGroup.Text = "Pool Water Controls - DISABLED"
            Else
                AirControlsGroup.Text = "Pool Room Controls"
                HydronicControlsGroup.Text = "Pool Water Controls"
            End If
        Else     ' NORMAL MODE
            If obj(Module2.AIR_DISABLED_ALARM).BoolValue Then
                AirControlsGroup.Text = "Air Controls - DISABLED"
                HydronicControlsGroup.Text = "Hydronic Controls - DISABLED"
            Else
                AirControlsGroup.Text = "Air Controls"
                HydronicControlsGroup.Text = "Hydronic Controls"
            End If

        End If


        ' In mode 9 the zone caption follows T_O: cooling in blue when on, heating in red when
        ' off.
        If (eepromparameters(PARAM_OP_MODE) = 9) Then

            If obj(Module2.T_O).BoolValue Then
                HotZoneLabel.Text = "Zones (Cooling)"
                HotZoneLabel.ForeColor = Color.Blue
            Else
                HotZoneLabel.Text = "Zones (Heating)"
                HotZoneLabel.ForeColor = Color.Red
            End If

        End If
        ' Operating modes 8 through 13, 15, 17 and 19 use neutral EEV captions in black. This runs
        ' after the mode select, so it replaces the blue or red highlight chosen there; the other
        ' modes keep the highlight and name the indoor and outdoor units.
        Select Case eepromparameters(PARAM_OP_MODE)
            Case 8, 9, 10, 11, 12, 13, 15, 17, 19
                EEV1PositionGroup.Text = "    EEV1 Position"
                EEV1PositionGroup.ForeColor = Color.Black
                EEV2PositionGroup.Text = "    EEV2 Position"
                EEV2PositionGroup.ForeColor = Color.Black
            Case Else
                EEV1PositionGroup.Text = "    EEV1 (Indoor Unit) - Cooling"
                EEV2PositionGroup.Text = "    EEV2 (Outdoor Unit) - Heating"
        End Select

        '---------------------------------------------------- eeprom-parameters----------------------------
        If OldParameterChanged = ParameterChanged Then
            ' Everything below depends mostly on EEPROM parameters and unit settings. It runs only
            ' when ParameterChanged differs from the copy saved here, so the layout is not rebuilt
            ' on every refresh.
            Exit Sub
        End If

        OldParameterChanged = ParameterChanged


        ' Delay parameters are shown as their raw stored numbers.
        Stage2TimedOn.Text = eepromparameters(PARAM_STAGE21_DELAY)
        AuxStage1Delay.Text = eepromparameters(PARAM_AUXSTG1_DELAY)
        AuxStage2Delay.Text = eepromparameters(PARAM_AUXSTG2_DELAY)

        Select Case eepromparameters(PARAM_OP_MODE)
            ' Mode 12 shows the rejection group, the DH control and pool labels in place of the
            ' emergency and Y2 items. Any other mode restores the standard labels and hides the DH
            ' items.
            Case 12
                PCRejectionModeGroup.Visible = True
                ELed.Visible = False
                ELabel.Visible = False
                T_DH.Visible = True
                DHLed.Visible = True
                PCRejectionModeGroup.Text = " Rejecting To"
                JumperPC_REJECTION_MODE.Visible = False
                RejectingToLabel.Visible = True
                OutdoorFanGroup.Visible = True
                OutdoorFanGroup.Location = New Point(263, 331)
                T_Y2.Visible = False
                Y2Led.Visible = False
                Y2Label.Text = "DH"
                T_Y1.Text = "Room Air"
                T_Y1A.Text = "Pool Heat"

            Case Else
                PCRejectionModeGroup.Visible = False
                ELed.Visible = True
                ELabel.Visible = True
                T_DH.Visible = False
                DHLed.Visible = False
                T_Y2.Visible = True
                Y2Led.Visible = True
                Y2Label.Text = "Y2"
                T_Y1.Text = "Stage 1"
                T_Y1A.Text = "Stage 1"
                OutdoorFanGroup.Location = New Point(6, 423)
        End Select
        ' Parameter 26 is mapped onto the aux-only temperature list: calibrated values −7 to 41 in
        ' steps of 4 give indices 12 down to 0, that is index = (41 − value) / 4. For example, 33
        ' selects index 2. The same value plus 4 is the compressor re-enable temperature shown
        ' near the top.
        Select Case frmCalibration.CalUIntToSingle(eepromparameters(26))
            Case -7
                AuxOnlyTempDropBox.SelectedIndex = 12
            Case -3
                AuxOnlyTempDropBox.SelectedIndex = 11
            Case 1
                AuxOnlyTempDropBox.SelectedIndex = 10
            Case 5
                AuxOnlyTempDropBox.SelectedIndex = 9
            Case 9
                AuxOnlyTempDropBox.SelectedIndex = 8
            Case 13
                AuxOnlyTempDropBox.SelectedIndex = 7
            Case 17
                AuxOnlyTempDropBox.SelectedIndex = 6
            Case 21
                AuxOnlyTempDropBox.SelectedIndex = 5
            Case 25
                AuxOnlyTempDropBox.SelectedIndex = 4
            Case 29
                AuxOnlyTempDropBox.SelectedIndex = 3
            Case 33
                AuxOnlyTempDropBox.SelectedIndex = 2
            Case 37
                AuxOnlyTempDropBox.SelectedIndex = 1
            Case 41
                AuxOnlyTempDropBox.SelectedIndex = 0
            Case Else
                ' Any other value selects the last entry, writes −7 back to parameter 26 and
                ' requests the parameters again. This is skipped when the operating-mode parameter
                ' is 65000 or more.
                If eepromparameters(PARAM_OP_MODE) < 65000 Then
                    AuxOnlyTempDropBox.SelectedIndex = 12
                    ChangeParameterValue(26, -7)
                    SendReadParameters()
                End If
        End Select

        If CheckBitParameter(9, 2) Then        '**************** installer allow detached coil *************
            OutdoorTempGroup.Visible = True
        Else
            OutdoorTempGroup.Visible = False
        End If

        ' Default positions for the lower groups. The operating-mode select below moves and
        ' resizes groups for each layout, and modes whose case is empty keep these defaults along
        ' with whatever visibility earlier passes set.
        EEV1PositionGroup.Location = New Point(6, 259)
        EEV2PositionGroup.Location = New Point(263, 259)

        ReversingValve1Group.Text = "Reversing Valve#1"
        ReversingValve2Group.Text = "Reversing Valve#2"
        ReversingValve1Group.Location = New Point(6, 331)         'default
        ReversingValve2Group.Location = New Point(263, 331)       'default

        OutdoorTempGroup.Location = New Point(6, 377)
        OutdoorFanGroup.Location = New Point(6, 423)
        DefrostGroup.Location = New Point(263, 377)
        AuxOnlyLabel.Location = New Point(265, 490)
        AuxOnlyTempDropBox.Location = New Point(382, 491)

        Select Case eepromparameters(PARAM_OP_MODE)

            Case 0, 3
                ' Modes 0 and 3 use an air-only layout with the hydronic, zone and priority groups
                ' hidden. The lower groups sit 46 pixels higher than the defaults, for example 331
                ' instead of 377.
                Me.Size = New Size(524, 742)
                AirControlsGroup.Visible = True
                AirControlsGroup.Size = New Size(250, 184)
                AuxAirGroup.Visible = True
                HydronicControlsGroup.Visible = False
                HydAuxGroup.Visible = False
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = True
                IndoorFanGroup.Location = New Point(261, 53)
                InfoGroup.Location = New Point(6, 236)
                InfoGroup.Size = New Size(505, 472)
                ReversingValve1Group.Location = New Point(263, 55)
                OutdoorTempGroup.Location = New Point(6, 331)
                OutdoorFanGroup.Location = New Point(6, 377)
                DefrostGroup.Location = New Point(263, 331)
                AuxOnlyLabel.Location = New Point(265, 444)
                AuxOnlyTempDropBox.Location = New Point(382, 445)

                PriorityGroup.Visible = False
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = True
                OutdoorFanGroup.Visible = True
                DefrostGroup.Visible = True


            Case 1                                  '1

                ' Mode 1 shows air and hydronic controls together, with the priority group and
                ' both reversing valves labelled bottom and top. The hydronic O switch is hidden.
                Me.Size = New Size(524, 798)
                AirControlsGroup.Visible = True
                AirControlsGroup.Size = New Size(250, 192)
                AuxAirGroup.Visible = True
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Location = New Point(261, 53)
                HydronicControlsGroup.Size = New Size(250, 92)
                HydAuxGroup.Visible = True
                HydAuxGroup.Enabled = True
                HydAuxDisableLed.Visible = False
                HydAuxGroup.Location = New Point(241, 55)
                HydAuxGroup.Size = New Size(258, 43)
                T_O_HYD.Visible = False
                O_HYDLed.Visible = False
                O_HYDLabel.Visible = False
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = True
                IndoorFanGroup.Location = New Point(261, 146)
                InfoGroup.Location = New Point(6, 244)
                InfoGroup.Size = New Size(505, 518)
                PriorityGroup.Visible = True
                ReversingValve2Group.Visible = True
                EEV2PositionGroup.Visible = True
                ReversingValve1Group.Text = "Reversing Valve#1 (BOT)"
                ReversingValve2Group.Text = "Reversing Valve#2 (TOP)"

                OutdoorFanGroup.Visible = True
                DefrostGroup.Visible = True

            Case 2        '2
                ' Mode 2 is hydronic only: the air groups and indoor fan are hidden, and the
                ' pressure, timer, temperature and EEV groups move up. The hydronic O switch is
                ' shown.
                AirControlsGroup.Visible = False
                AuxAirGroup.Visible = False
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Location = New Point(6, 53)
                HydronicControlsGroup.Size = New Size(238, 124)
                InfoGroup.Location = New Point(6, 176)

                HydAuxGroup.Visible = True
                HydAuxGroup.Enabled = True
                HydAuxDisableLed.Visible = False
                HydAuxGroup.Location = New Point(6, 55)
                HydAuxGroup.Size = New Size(230, 43)
                Me.Size = New Size(524, 682)
                Pressures1_Group.Location = New Point(6, 101)
                SCTimer1Group.Location = New Point(348, 101)
                CS1Group.Location = New Point(348, 141)
                TemperaturesGroup.Location = New Point(6, 182)
                EEV1PositionGroup.Location = New Point(6, 258)
                EEV2PositionGroup.Location = New Point(263, 258)

                InfoGroup.Size = New Size(505, 472)
                ReversingValve1Group.Location = New Point(263, 55)
                OutdoorTempGroup.Location = New Point(6, 331)
                OutdoorFanGroup.Location = New Point(6, 377)
                DefrostGroup.Location = New Point(263, 331)
                AuxOnlyLabel.Location = New Point(265, 444)
                AuxOnlyTempDropBox.Location = New Point(382, 445)

                T_O_HYD.Visible = True
                O_HYDLed.Visible = True
                O_HYDLabel.Visible = True
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = False
                PriorityGroup.Visible = False
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = True
                OutdoorFanGroup.Visible = True
                DefrostGroup.Visible = True

            Case 4, 5, 6, 7

            Case 8, 19                              '8 / 19
                ' Modes 8 and 19 use a heating-coil layout. Parameter 2 equal to 0 or 1 selects
                ' the compact form, 470 high, without the hydronic O switch and reversing valve 1.
                ' Any other value gives the taller 546 form with both.
                AirControlsGroup.Visible = False
                AuxAirGroup.Visible = False
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Location = New Point(6, 53)
                HydAuxGroup.Location = New Point(268, 9)

                'heating coils only
                OutdoorTempGroup.Location = New Point(263, 212)
                Pressures1_Group.Location = New Point(6, 55)
                SCTimer1Group.Location = New Point(348, 55)
                CS1Group.Location = New Point(348, 95)
                TemperaturesGroup.Location = New Point(6, 136)
                HydAuxGroup.Visible = True

                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = False
                PriorityGroup.Visible = False
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = False
                OutdoorFanGroup.Visible = False
                DefrostGroup.Visible = False

                If eepromparameters(2) = 0 Or eepromparameters(2) = 1 Then
                    T_O_HYD.Visible = False
                    O_HYDLed.Visible = False
                    O_HYDLabel.Visible = False
                    HydronicControlsGroup.Size = New Size(238, 94)
                    InfoGroup.Location = New Point(6, 146)
                    ReversingValve1Group.Visible = False
                    EEV1PositionGroup.Location = New Point(6, 212)
                    Me.Size = New Size(524, 470)
                    InfoGroup.Size = New Size(505, 290)
                Else
                    T_O_HYD.Visible = True
                    O_HYDLed.Visible = True
                    O_HYDLabel.Visible = True
                    HydronicControlsGroup.Size = New Size(238, 124)
                    InfoGroup.Location = New Point(6, 176)
                    ReversingValve1Group.Visible = True
                    ReversingValve1Group.Location = New Point(6, 210)
                    EEV1PositionGroup.Location = New Point(6, 260)
                    Me.Size = New Size(524, 546)
                    InfoGroup.Size = New Size(505, 338)
                End If


            Case 9, 10, 11                             ' 9, 10, 11

                'HYDRONIC ONLY SMALL BOARD
                AirControlsGroup.Visible = False
                AuxAirGroup.Visible = False
                IndoorFanGroup.Visible = False
                Me.Size = New Size(524, 552)
                InfoGroup.Size = New Size(505, 338)
                InfoGroup.Location = New Point(6, 180)
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Size = New Size(238, 124)

                HydronicControlsGroup.Location = New Point(6, 55)
                HydAuxGroup.Location = New Point(6, 55)
                HydAuxGroup.Size = New Size(230, 43)
                HydAuxGroup.Enabled = True
                HydAuxGroup.Visible = True
                HydAuxDisableLed.Visible = False

                T_O_HYD.Visible = True
                O_HYDLed.Visible = True
                O_HYDLabel.Visible = True

                ReversingValve1Group.Visible = True
                ZoneCircGroup.Visible = True
                If eepromparameters(PARAM_OP_MODE) = 9 Then
                    ZoneCircGroup.Size = New Size(155, 62)
                    ColdZoneLed.Visible = False
                    ColdZoneLabel.Visible = False
                Else
                    ZoneCircGroup.Size = New Size(155, 90)
                    HotZoneLabel.ForeColor = Color.Red
                    ColdZoneLed.Visible = True
                    ColdZoneLabel.Visible = True
                End If
                PriorityGroup.Visible = False
                ReversingValve1Group.Location = New Point(263, 258)   ' align with y1
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = False

                OutdoorTempGroup.Location = New Point(265, 55)
                OutdoorFanGroup.Visible = False
                DefrostGroup.Visible = False

            Case 12
                ' In mode 12, Unit_Function 5 hides the hydronic groups and reversing valve 2 and
                ' drops the bottom/top labels. The outdoor fan group appears at the top right only
                ' while obj(14) is on, which also hides the rejection-mode jumper.
                Me.Size = New Size(524, 662)
                AirControlsGroup.Visible = True
                AirControlsGroup.Size = New Size(250, 192)
                AuxAirGroup.Visible = True
                If Not (Unit_Function = 5) Then
                    HydronicControlsGroup.Visible = True
                Else
                    HydronicControlsGroup.Visible = False
                End If
                HydronicControlsGroup.Location = New Point(261, 53)
                HydronicControlsGroup.Size = New Size(250, 92)
                If Not (Unit_Function = 5) Then
                    HydAuxGroup.Visible = True
                Else
                    HydAuxGroup.Visible = False
                End If
                T_O_HYD.Visible = False
                O_HYDLed.Visible = False
                O_HYDLabel.Visible = False
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = True
                IndoorFanGroup.Location = New Point(261, 146)
                InfoGroup.Location = New Point(6, 244)
                InfoGroup.Size = New Size(505, 384)
                EEV1PositionGroup.Location = New Point(6, 259)
                EEV2PositionGroup.Visible = False
                ReversingValve1Group.Location = New Point(263, 331)
                ReversingValve2Group.Location = New Point(263, 285)
                ReversingValve2Group.Text = "Reversing Valve#2 (TOP)"
                If (Unit_Function = 5) Then
                    ReversingValve2Group.Visible = False
                    ReversingValve1Group.Text = "Reversing Valve#1"
                Else
                    ReversingValve2Group.Visible = True
                    ReversingValve1Group.Text = "Reversing Valve#1 (BOT)"
                End If

                SolenoidValve1Group.Visible = True
                SolenoidValve1Group.Location = New Point(6, 331)

                PriorityGroup.Visible = False

                'detached coil
                If obj(14).BoolValue Then
                    JumperPC_REJECTION_MODE.Visible = False
                    OutdoorFanGroup.Visible = True
                    OutdoorFanGroup.Location = New Point(263, 9)
                Else
                    OutdoorFanGroup.Visible = False
                End If

                DefrostGroup.Visible = False

            Case 13
                ' Mode 13 is air-only with a single reversing valve and no outdoor fan, defrost or
                ' EEV2 group.
                Me.Size = New Size(528, 618)
                AirControlsGroup.Visible = True
                AirControlsGroup.Size = New Size(250, 192)
                AuxAirGroup.Visible = True
                HydronicControlsGroup.Visible = False
                HydAuxGroup.Visible = False
                T_O_HYD.Visible = False
                O_HYDLed.Visible = False
                O_HYDLabel.Visible = False
                InfoGroup.Location = New Point(6, 244)
                InfoGroup.Size = New Size(509, 338)
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = True
                IndoorFanGroup.Location = New Point(265, 53)
                PriorityGroup.Visible = False
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = False
                ReversingValve1Group.Location = New Point(263, 258)
                OutdoorFanGroup.Visible = False
                DefrostGroup.Visible = False

            Case 14                             '14


            Case 15                         '15
                ' In mode 15, Unit_Function 6 shows both EEVs and places the reversing valves side
                ' by side. Other functions show the solenoid valve and EEV1 only, with valve 2
                ' stacked above valve 1.
                OutdoorTempGroup.Location = New Point(263, 258)
                AirControlsGroup.Visible = True
                AirControlsGroup.Size = New Size(250, 192)
                AuxAirGroup.Visible = True
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Location = New Point(261, 53)
                HydronicControlsGroup.Size = New Size(250, 92)
                HydAuxGroup.Visible = True
                HydAuxGroup.Enabled = True
                HydAuxDisableLed.Visible = False
                HydAuxGroup.Location = New Point(241, 55)
                HydAuxGroup.Size = New Size(258, 43)
                T_O_HYD.Visible = False
                O_HYDLed.Visible = False
                O_HYDLabel.Visible = False
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = True
                IndoorFanGroup.Location = New Point(261, 146)
                InfoGroup.Location = New Point(6, 244)
                InfoGroup.Size = New Size(505, 384)
                Me.Size = New Size(524, 662)
                If Unit_Function = 6 Then

                    SolenoidValve1Group.Visible = False
                    EEV1PositionGroup.Location = New Point(6, 259)
                    EEV2PositionGroup.Visible = True
                    EEV2PositionGroup.Location = New Point(263, 259)
                    ReversingValve1Group.Location = New Point(6, 331)
                    ReversingValve2Group.Location = New Point(263, 331)
                Else
                    SolenoidValve1Group.Visible = True
                    SolenoidValve1Group.Location = New Point(6, 331)
                    EEV1PositionGroup.Location = New Point(6, 259)
                    EEV2PositionGroup.Visible = False
                    ReversingValve1Group.Location = New Point(263, 331)   'swithched sides if solvalve in series
                    ReversingValve2Group.Location = New Point(263, 285)
                End If
                PriorityGroup.Visible = True
                ReversingValve2Group.Visible = True

                ReversingValve1Group.Text = "Reversing Valve#1 (BOT)"
                ReversingValve2Group.Text = "Reversing Valve#2 (TOP)"
                OutdoorFanGroup.Visible = False
                DefrostGroup.Visible = False

            Case 16

            Case 17                       '17

                ' Mode 17 uses the same parameter-2 choice as modes 8 and 19. In the compact form,
                ' the chiller bit 6/8 also hides the hydronic aux group.
                AirControlsGroup.Visible = False
                AuxAirGroup.Visible = False
                HydronicControlsGroup.Visible = True
                HydronicControlsGroup.Location = New Point(6, 53)
                If eepromparameters(2) = 0 Or eepromparameters(2) = 1 Then
                    Me.Size = New Size(524, 516)
                    HydronicControlsGroup.Size = New Size(238, 92)
                    T_O_HYD.Visible = False
                    O_HYDLed.Visible = False
                    O_HYDLabel.Visible = False
                    InfoGroup.Location = New Point(6, 144)
                    InfoGroup.Size = New Size(505, 338)
                    ReversingValve1Group.Visible = False

                    If CheckBitParameter(6, 8) Then 'chiller option enabled
                        HydAuxGroup.Visible = False
                    Else
                        HydAuxGroup.Visible = True
                        HydAuxGroup.Location = New Point(268, 9)
                        HydAuxGroup.Size = New Size(230, 43)
                    End If
                Else
                    Me.Size = New Size(524, 548)
                    HydronicControlsGroup.Size = New Size(238, 124)
                    HydAuxGroup.Visible = True
                    HydAuxGroup.Location = New Point(6, 55)
                    HydAuxGroup.Size = New Size(230, 43)
                    T_O_HYD.Visible = True
                    O_HYDLed.Visible = True
                    O_HYDLabel.Visible = True
                    InfoGroup.Location = New Point(6, 176)
                    InfoGroup.Size = New Size(505, 338)
                    ReversingValve1Group.Visible = True
                End If
                ZoneCircGroup.Visible = False
                IndoorFanGroup.Visible = False
                PriorityGroup.Visible = False
                ReversingValve1Group.Location = New Point(263, 258)   ' align with y1
                ReversingValve2Group.Visible = False
                EEV2PositionGroup.Visible = False

                OutdoorTempGroup.Location = New Point(263, 55)
                OutdoorFanGroup.Visible = False
                DefrostGroup.Visible = False

            Case 18

        End Select

        ' With bit 6/12 set, stage 2 is shown, and its manual switches are enabled only while the
        ' main form's manual override is checked. The cool-disable group stays hidden for
        ' Unit_Model 17, 9, 10 and 11.
        If CheckBitParameter(6, 12) Then        'cool only operation enabled on stage2
            If Unit_Model = 17 Or Unit_Model = 9 Or Unit_Model = 10 Or Unit_Model = 11 Then
                Y2DisableCoolGroup.Visible = False
            Else
                Y2DisableCoolGroup.Visible = True
            End If

            If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
                T_Y2.Enabled = False
                T_Y2A.Enabled = False
            Else
                T_Y2.Enabled = True
                T_Y2A.Enabled = True
            End If
            Stage2Group.Visible = True
            DisableY2Led.Visible = False
            Y2Label.Enabled = True
            T_Y2A.Visible = True
            Y2ALed.Visible = True
            Y2ALabel.Visible = True
            Y2ALabel.Enabled = True
            DisableY2ALed.Visible = False

        Else  'S2 DISABLED
            ' With stage 2 disabled, mode 12 hides the stage-2 switch items. Other modes keep them
            ' visible but greyed, with the disabled LEDs shown.
            Y2DisableCoolGroup.Visible = False
            T_Y2.Enabled = False
            Stage2Group.Visible = False

            If eepromparameters(PARAM_OP_MODE) = 12 Then
                DisableY2Led.Visible = False
                Y2Label.Enabled = True

                T_Y2A.Visible = False
                Y2ALed.Visible = False
                Y2ALabel.Visible = False
            Else
                T_Y2A.Visible = False
                DisableY2Led.Visible = True
                Y2Label.Enabled = False

                T_Y2A.Visible = True
                Y2ALed.Visible = True
                Y2ALabel.Visible = True
                DisableY2ALed.Visible = True
                T_Y2A.Enabled = False
                Y2ALabel.Enabled = False
            End If

        End If

        If CheckBitParameter(6, 14) Then    'jumper enabled
            ' Bit 6/14 set shows the Y2 cool item as Disabled and unchecked; clear shows it as
            ' Enabled.
            JumperY2CoolDisabled.Checked = False
            JumperY2CoolDisabled.Text = "Disabled"
            JumperY2CoolDisabled.Image = GrnOff16.Image

        Else
            JumperY2CoolDisabled.Checked = True
            JumperY2CoolDisabled.Text = "Enabled"
            JumperY2CoolDisabled.Image = GrnOn16.Image
        End If

        If CheckBitParameter(6, 0) Then        'jumper enabled

            ' Bit 6/0 picks the priority shown: set gives hydronic (pool heat in mode 12), clear
            ' gives air (air reheat in mode 12).
            JumperAirHydPriority.Checked = True
            If eepromparameters(PARAM_OP_MODE) = 12 Then
                JumperAirHydPriority.Text = "Pool Heat"
            Else
                JumperAirHydPriority.Text = "Hydronic"
            End If
            JumperAirHydPriority.Image = BlueOn16.Image

        Else
            JumperAirHydPriority.Checked = False
            If eepromparameters(PARAM_OP_MODE) = 12 Then
                JumperAirHydPriority.Text = "Air Reheat"
            Else
                JumperAirHydPriority.Text = "Air"
            End If
            JumperAirHydPriority.Image = GrnOn16.Image
        End If

        If CheckBitParameter(6, 10) Then   'jumper enabled
            ' Bit 6/10 picks the rejection target on the jumper: set shows Pool in steel blue,
            ' clear shows Room in green.
            JumperPC_REJECTION_MODE.Checked = True
            JumperPC_REJECTION_MODE.Text = "Pool"
            JumperPC_REJECTION_MODE.ForeColor = Color.SteelBlue
            JumperPC_REJECTION_MODE.Image = BlueOn16.Image

        Else
            JumperPC_REJECTION_MODE.Checked = False
            JumperPC_REJECTION_MODE.Text = "Room"
            JumperPC_REJECTION_MODE.ForeColor = Color.Green
            JumperPC_REJECTION_MODE.Image = GrnOn16.Image
        End If
        '************************************************ crankcase option enable ******************************************************
        If CheckBitParameter(8, 6) Then        'display crankcase temperature
            ' The crankcase group is shown only while bit 8/6 is set.
            CS1Group.Visible = True
        Else
            CS1Group.Visible = False
        End If

        '***************************** SET THE TITLE BAR DETAIL **************************************************
        Me.Text = Model_Series_Text & " Series - Size " & Model_Size_Text & "    Refrigerant: " & Refrigerant_Text
        '************************************* PRESSURE SWITCH SETTINGS SET BY PARAMS *******************************
        If CheckBitParameter(6, 9) Then
            ' Unit captions follow bit 6/9, the same bit that switches the values. The captions
            ' change only when parameters change, while the values are converted on each pass.
            UnitsLabel1.Text = "kPA"
            UnitsLabel2.Text = "kPA"
            UnitsLabel3.Text = "kPA"
            UnitsLabel4.Text = "kPa"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
            UnitsLabel7.Text = "°C"
            UnitsLabel8.Text = "°C"
            UnitsLabel10.Text = "°C"
        Else
            UnitsLabel1.Text = "PSIG"
            UnitsLabel2.Text = "PSIG"
            UnitsLabel3.Text = "PSIG"
            UnitsLabel4.Text = "PSIG"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
            UnitsLabel7.Text = "°F"
            UnitsLabel8.Text = "°F"
            UnitsLabel10.Text = "°F"

        End If



    End Sub

#End Region

End Class
