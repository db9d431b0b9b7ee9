' Refreshes the form's controls from shared state: the obj array of live readings and setpoints,
' the eepromparameters table, the SysTimers countdowns, and the bit tests CheckBit,
' CheckBitParameter, CheckTSFault, IsFault and IsAlarm. UpdateForm runs top to bottom. Live values
' come first. Status headers follow in a fixed order, and a later write to the same Text replaces
' an earlier one, so mode text yields to sensor faults, then permanent alarms, disabled stages and
' power-on reset. It ends with a layout pass (sizes, positions, visibility, unit labels, title)
' that runs only when ParameterChanged differs from the value saved on the previous run.
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    Public Sub UpdateForm()

        ' temp1 and temp2 receive obj(51) and obj(53); suctiontemp1 and suctiontemp2 receive
        ' obj(52) and obj(54). These four feed only the LPS and HPS background colour bands.
        ' suctioncomptemp1 later holds the formatted compression ratio for both stages in turn.
        Dim temp1 As Integer
        Dim temp2 As Integer
        Dim suctiontemp1 As Integer
        Dim suctiontemp2 As Integer
        Dim suctioncomptemp1 As Decimal
        Dim suctioncomptemp2 As Decimal


        ' The placeholder text "HP#" is drawn in SystemColors.Control, the default control colour.
        ' Any other identifier is shown in light sea green.
        If HP_ID.Text = "HP#" Then
            HP_ID.ForeColor = System.Drawing.SystemColors.Control
        Else
            HP_ID.ForeColor = System.Drawing.Color.LightSeaGreen
        End If


        ' The countdown is written before the early exit below, so it keeps changing on screen
        ' while object updates are held off. The same text is written again further down, together
        ' with the flash handling.
        If SysTimers(0) = 0 Then
            SC_Timer1.Text = "0:00"
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(0))
        End If

        ' Leaving here skips everything below, including the layout pass. Because
        ' OldParameterChanged is not updated on this path, a pending layout change still runs on
        ' the first call after the flag clears.
        If DelayObjectUpdateFlag = True Then
            Exit Sub
        End If


        ' Both differences are shown with no decimals. For example, obj(52) 250.4 and obj(51)
        ' 100.2 give "150". dP2 does the same with obj(54) minus obj(53).
        dP1.Text = FormatNumber(obj(52).SingleValue - obj(51).SingleValue, 0, , , )
        dP2.Text = FormatNumber(obj(54).SingleValue - obj(53).SingleValue, 0, , , )

        ' define EEV targets for each Stage
        If obj(5).BoolValue = True Then
            ' obj(5) true is the branch that labels T_O "COOL" further down. The evaporator delta
            ' is obj(41) minus the obj(68) reading. The condenser approach uses obj(68).setpoint,
            ' the figure shown as CondensingTemp1, minus obj(44).
            EVAP_DELTA1.Text = FormatNumber(obj(41).SingleValue - obj(68).SingleValue, 1, , , )
            EVAP_DELTA2.Text = FormatNumber(obj(41).SingleValue - obj(69).SingleValue, 1, , , )
            COND_APP1.Text = FormatNumber(obj(68).setpoint - obj(44).SingleValue, 1, , , )
            COND_APP2.Text = FormatNumber(obj(69).setpoint - obj(44).SingleValue, 1, , , )
        Else
            ' On the heating side both deltas measure against obj(43) and the approaches against
            ' obj(42). On ACE2_V2 the stage 2 delta instead takes stage 1's setpoint,
            ' obj(68).setpoint, minus the obj(69) reading.
            EVAP_DELTA1.Text = FormatNumber(obj(43).SingleValue - obj(68).SingleValue, 1, , , )
            ' This test reads Gen2_Objects.Unit_Model, while most later model tests read
            ' eepromparameters(0) against the same enumeration.
            If Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
                EVAP_DELTA2.Text = FormatNumber(obj(68).setpoint - obj(69).SingleValue, 1, , , )
            Else
                EVAP_DELTA2.Text = FormatNumber(obj(43).SingleValue - obj(69).SingleValue, 1, , , )
            End If
            COND_APP1.Text = FormatNumber(obj(68).setpoint - obj(42).SingleValue, 1, , , )
            COND_APP2.Text = FormatNumber(obj(69).setpoint - obj(42).SingleValue, 1, , , )
        End If

        ' Update Compressor Control Group headers based on calling module data

        If obj(15).BoolValue = True Then
            ' obj(15) true wins over every other state: the group is greyed out and no starting
            ' message is shown, even if the starting bit is set.
            Compressor1Group.Text = "Compressor Control - DISABLED"
            Compressor1Group.Enabled = False
        ElseIf CheckBit(obj(17).status, Gen2_Objects.STAGE1_STARTING) = True Then
            ' While stage 1 is starting and SysTimers(29) is above zero, the header shows that
            ' countdown. Once it reaches zero, the header reads "Starting - Please wait..." until
            ' the STAGE1_STARTING bit in obj(17).status clears.
            If SysTimers(29) > 0 Then
                Compressor1Group.Text = "Stage1 - Waiting for Water Valves: " & TimeToStrMins(SysTimers(29))
            Else
                Compressor1Group.Text = "Stage1 Starting - Please wait..."
            End If
            Compressor1Group.Enabled = True
        Else
            Compressor1Group.Text = "Compressor Control"
            Compressor1Group.Enabled = True
        End If

        If obj(15).BoolValue = True Then
            Compressor2Group.Text = "Compressor Control - DISABLED"
            Compressor2Group.Enabled = False
        ElseIf CheckBit(obj(18).status, Gen2_Objects.STAGE2_STARTING) = True Then
            ' Stage 2 reads the same SysTimers(29) as stage 1, so when both stages are starting,
            ' both headers show the same wait time.
            If SysTimers(29) > 0 Then
                Compressor2Group.Text = "Stage2 - Waiting for Water Valves: " & TimeToStrMins(SysTimers(29))
            Else
                Compressor2Group.Text = "Stage2 Starting - Please wait..."
            End If
            Compressor2Group.Enabled = True
        Else
            Compressor2Group.Text = "Compressor Control"
            Compressor2Group.Enabled = True
        End If


        ' Check V.T. status and update graphics

        If obj(7).BoolValue = True Then
            ' This checked state is overwritten later in the same call by the IsOutOfService(7)
            ' block. The final value is true only when that test passes and obj(7) is true; the
            ' same holds for T_Y2A with index 8.
            T_Y1A.Checked = True
        Else
            T_Y1A.Checked = False
        End If

        If obj(8).BoolValue = True Then
            T_Y2A.Checked = True
        Else
            T_Y2A.Checked = False
        End If


        ' High & Low Pressure Switch Status and Set Point


        temp1 = obj(51).SingleValue
        ' These Integer copies are rounded to whole numbers for the band tests below. A reading
        ' outside the Integer range raises OverflowException at this conversion.
        temp2 = obj(53).SingleValue
        suctiontemp1 = obj(52).SingleValue
        suctiontemp2 = obj(54).SingleValue


        If obj(5).BoolValue = True Then
            ' T_O mirrors obj(5): checked, blue and "COOL" when it is true; unchecked, red and
            ' "HEAT" otherwise.
            T_O.Checked = True
            T_O.ForeColor = Color.Blue
            T_O.Text = "COOL"

            ' we are cooling

            If temp1 < (eepromparameters(56) + 3) Then
                ' Low-side band against eepromparameters(56): below +3 gives steel blue, below +6
                ' gives sky blue, otherwise white. With a parameter of 30, temp1 values of 32, 34
                ' and 36 give steel blue, sky blue and white. The test uses the rounded Integer,
                ' so a reading of 32.6 counts as 33.
                LPS1.BackColor = Color.SteelBlue
            ElseIf temp1 < (eepromparameters(56) + 6) Then
                LPS1.BackColor = Color.SkyBlue
            Else
                LPS1.BackColor = Color.White                    ' normal
            End If

            If suctiontemp1 > (eepromparameters(64) - 10) Then
                ' High-side band against eepromparameters(64): above −10 is red, above −25 is
                ' salmon. With 400, suctiontemp1 values of 395, 380 and 370 give red, salmon and
                ' white. Exactly 390 is not greater than 390, so it falls to salmon.
                HPS1.BackColor = Color.Red                ' red
            ElseIf suctiontemp1 > (eepromparameters(64) - 25) Then
                HPS1.BackColor = Color.DarkSalmon                 ' salmon
            Else
                HPS1.BackColor = Color.White                    ' normal
            End If

            If temp2 < (eepromparameters(56) + 3) Then
                ' Stage 2 in cooling uses the same two parameters as stage 1, so both LPS boxes
                ' change colour at identical pressures.
                LPS2.BackColor = Color.SteelBlue
            ElseIf temp2 < (eepromparameters(56) + 6) Then
                LPS2.BackColor = Color.SkyBlue
            Else
                LPS2.BackColor = Color.White                    ' normal
            End If

            If suctiontemp2 > (eepromparameters(64) - 10) Then
                HPS2.BackColor = Color.Red                ' red
            ElseIf suctiontemp2 > (eepromparameters(64) - 25) Then
                HPS2.BackColor = Color.DarkSalmon                 ' salmon
            Else
                HPS2.BackColor = Color.White                    ' normal
            End If

        Else
            ' we are heating
            T_O.Checked = False
            T_O.ForeColor = Color.Red
            T_O.Text = "HEAT"

            ' Heating moves the low-side reference to eepromparameters(55) with the same +3 and +6
            ' steps. The high-side limit stays eepromparameters(64).
            If temp1 < (eepromparameters(55) + 3) Then
                LPS1.BackColor = Color.SteelBlue
            ElseIf temp1 < (eepromparameters(55) + 6) Then
                LPS1.BackColor = Color.SkyBlue
            Else
                LPS1.BackColor = Color.White                    ' normal
            End If

            If suctiontemp1 > (eepromparameters(64) - 10) Then
                HPS1.BackColor = Color.Red
            ElseIf suctiontemp1 > (eepromparameters(64) - 25) Then
                HPS1.BackColor = Color.DarkSalmon                  ' salmon
            Else
                HPS1.BackColor = Color.White                    ' normal
            End If

            ' On ACE2_V2, stage 2 keeps the cooling low limit eepromparameters(56) and uses
            ' eepromparameters(65) for its high side. Other models give stage 2 the same heating
            ' thresholds as stage 1.
            If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
                If temp2 < (eepromparameters(56) + 3) Then
                    LPS2.BackColor = Color.SteelBlue
                ElseIf temp2 < (eepromparameters(56) + 6) Then
                    LPS2.BackColor = Color.SkyBlue
                Else
                    LPS2.BackColor = Color.White                    ' normal
                End If

                If suctiontemp2 > (eepromparameters(65) - 10) Then
                    HPS2.BackColor = Color.Red                ' red
                ElseIf suctiontemp2 > (eepromparameters(65) - 25) Then
                    HPS2.BackColor = Color.DarkSalmon                 ' salmon
                Else
                    HPS2.BackColor = Color.White                    ' normal
                End If
            Else
                If temp2 < (eepromparameters(55) + 3) Then
                    LPS2.BackColor = Color.SteelBlue
                ElseIf temp2 < (eepromparameters(55) + 6) Then
                    LPS2.BackColor = Color.SkyBlue
                Else
                    LPS2.BackColor = Color.White                    ' normal
                End If

                If suctiontemp2 > (eepromparameters(64) - 10) Then
                    HPS2.BackColor = Color.Red
                ElseIf suctiontemp2 > (eepromparameters(64) - 25) Then
                    HPS2.BackColor = Color.DarkSalmon
                Else
                    HPS2.BackColor = Color.White                    ' normal
                End If

            End If
        End If

        'Group the three critical parameters together (operating mode, Outside Loop Temp, and Indoor Loop Temp).

        SystemModeGroup.Text = "SYSTEM MODE"
        ' Header text and colours are reset every pass, so a suspend or fault message disappears
        ' once its condition clears. OperatingModeLabel.Text is not reset: for obj(84) values not
        ' matched below, including 4, the label keeps whatever the previous call wrote.
        OperatingModeLabel.ForeColor = Color.Black
        SystemModeGroup.ForeColor = Color.Black

        ' The setpoint boxes are set back to white on every call; nothing else in this method
        ' changes their background.
        SH_Setpoint.BackColor = Color.White
        SH_SetpointCopy.BackColor = Color.White

        ' These default stage titles are kept only when no suspend, fault, cross-alarm or disabled
        ' message later overwrites them.
        If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
            Stage1Group.Text = "STAGE1 - R410a"
            Stage2Group.Text = "STAGE2 - R134a"
        Else
            Stage1Group.Text = "STAGE1"
            Stage2Group.Text = "STAGE2"
        End If

        Select Case obj(84).IntValue

            ' The value 4 makes no change, leaving the defaults written just above.
            Case 4

            Case 2                                                                      ' heating mode
                ' High indoor outlet is tested before low outdoor outlet. If both bits are set in
                ' obj(77), only the "TOO HOT" text appears.
                If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkRed
                    Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                    Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                ElseIf CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkBlue
                    Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                    Stage2Group.Text = "S2-OUTDOOR LOOP TOO COLD"
                End If

                ' CheckBitParameter(6, 8) takes priority over obj(33). When it is set, the label
                ' reads Chiller Mode with a blue LED, even if the auxiliary output is on.
                If CheckBitParameter(6, 8) = True Then 'chiller only mode
                    OperatingModeLabel.Text = "Chiller Mode"
                    OperatingModeLabel.ForeColor = Color.Blue
                    OperatingModeLED.Image = BlueOn24.Image
                ElseIf obj(33).BoolValue = True Then            'check T_Y3A status for 3rd heat
                    OperatingModeLabel.Text = "Hyd. Heating / Auxiliary"
                    OperatingModeLabel.ForeColor = Color.DarkOrange
                    OperatingModeLED.Image = AmberOn24.Image
                Else
                    OperatingModeLabel.Text = "Hydronic Heating"
                    OperatingModeLabel.ForeColor = Color.Red
                    OperatingModeLED.Image = RedOn24.Image
                End If

            Case 3                                                                          ' cooling mode
                ' In cooling the LED is set before the suspend test. A suspend changes only the
                ' group headers; the label still reads "Hydronic Cooling" in blue.
                OperatingModeLED.Image = BlueOn24.Image
                If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkBlue
                    Stage1Group.Text = "S1-INDOOR LOOP TOO COLD"
                    Stage2Group.Text = "S2-INDOOR LOOP TOO COLD"
                End If
                OperatingModeLabel.Text = "Hydronic Cooling"
                OperatingModeLabel.ForeColor = Color.Blue

            Case 11                                                                         'system off in heating mode
                ' This mirrors the heating case with "off" wording. The chiller and plain-off
                ' branches leave the label black from the reset above, while an active obj(33)
                ' still shows amber "Auxiliary Hydronic Heat".
                If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkRed
                    Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                    Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                ElseIf CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkBlue
                    Stage1Group.Text = "S1-OUTDOOR LOOP TOO COLD"
                    Stage2Group.Text = "S2-OUTDOOR LOOP TOO COLD"
                End If

                If CheckBitParameter(6, 8) = True Then 'chiller only mode
                    OperatingModeLabel.Text = "Off (Chiller)"
                    OperatingModeLED.Image = BlueOff24.Image
                ElseIf obj(33).BoolValue = True Then            'check T_Y3A status for 3rd heat
                    OperatingModeLabel.Text = "Auxiliary Hydronic Heat"
                    OperatingModeLabel.ForeColor = Color.DarkOrange
                    OperatingModeLED.Image = AmberOn24.Image
                Else
                    OperatingModeLabel.Text = "Off (Heating)"
                    OperatingModeLED.Image = RedOff24.Image
                End If

            Case 12                                                                      ' system off in cooling mode

                ' The LED is blue-off whether or not the low indoor suspend bit is set; only the
                ' headers change when it is.
                OperatingModeLED.Image = BlueOff24.Image
                If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkBlue
                    Stage1Group.Text = "S1-INDOOR LOOP TOO COLD"
                    Stage2Group.Text = "S2-INDOOR LOOP TOO COLD"
                End If
                OperatingModeLabel.Text = "Off (Cooling)"
                OperatingModeLabel.ForeColor = Color.Black

            Case 5                                                                      ' heating & cooling mode

                ' Heating and cooling checks only the high indoor bit. When it is set, the label
                ' text itself becomes "INDOOR TOO HOT", but it stays purple along with the purple
                ' LED.
                OperatingModeLabel.Text = "Heating & Cooling"

                ' also check for indoor loop too hot
                If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) Then
                    Stage1Group.Text = "S1-INDOOR LOOP TOO HOT"
                    Stage2Group.Text = "S2-INDOOR LOOP TOO HOT"
                    OperatingModeLabel.Text = "INDOOR TOO HOT"
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If

                OperatingModeLabel.ForeColor = Color.Purple
                OperatingModeLED.Image = PurpleOn24.Image

        End Select

        'Update the Common Fault Checks


        If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) = True Then
            ' Sensor fault tests follow the mode logic so they override it. Each later matching
            ' test overwrites the last one, so with several faults the final one in this sequence
            ' sets the headers. For example, I_IN and O_OUT together leave "S1-CHECK O_OUT
            ' SENSOR".
            Stage1Group.Text = "S1-CHECK I_IN SENSOR"
            Stage2Group.Text = "S2-CHECK I_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If


        If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) = True Then
            Stage1Group.Text = "S1-CHECK O_IN SENSOR"
            Stage2Group.Text = "S2-CHECK O_IN SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) = True Then
            Stage1Group.Text = "S1-CHECK O_OUT SENSOR"
            Stage2Group.Text = "S2-CHECK O_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) = True Then
            ' The TS1 and TS2 faults each touch only their own stage header, so the other stage
            ' keeps any earlier text.
            Stage1Group.Text = "S1-CHECK TS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) = True Then
            Stage2Group.Text = "S2-CHECK TS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) = True Then
            Stage1Group.Text = "S1-CHECK I_OUT SENSOR"
            Stage2Group.Text = "S2-CHECK I_OUT SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' ODT24 V2.0 - don't change Group 1 text if HydAux is in use.

        If eepromparameters(11) = 2 Then
            ' Applies only when eepromparameters(11) is 2 and bit 6.6 is clear. The Else branch of
            ' the block further down tests the same conditions and writes its own SystemModeGroup
            ' text afterwards.
            If CheckBitParameter(6, 6) = False Then             ' no 3rd heat mode
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) = True Then
                    SystemModeGroup.Text = "SYSTEM SUSPENDED"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
            End If
        End If

        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) = True Then      ' HiTempThrm(Open)
            ' An open high-temperature thermistor reports the ODTS sensor on both stages.
            Stage1Group.Text = "S1-CHECK ODTS SENSOR"
            Stage2Group.Text = "S2-CHECK ODTS SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If CheckTSFault(TS_FAULTS_E.CTS_FAULT) = True Then
            Stage1Group.Text = "S1-CHECK CAL(CTS) SENSOR"
            Stage2Group.Text = "S2-CHECK CAL(CTS) SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If eepromparameters(11) = 2 Then         'check Unit PCB type for BWH compatibility
            If CheckBitParameter(6, 6) = True Then           'aux_enable = 1, 3rd heat enabled
                ' With bit 6.6 set, the tank sensors are checked. Only the hot-tank fault also
                ' writes HydAuxGroup. The cold test runs after it, so with both faults the stage
                ' headers show the AI4 text.
                If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) Then
                    Stage1Group.Text = "S1-CHECK AI5 (HOT) SENSOR"
                    Stage2Group.Text = "S2-CHECK AI5 (HOT) SENSOR"
                    HydAuxGroup.Text = "AUX-CHECK AI5 (HOT) SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
                If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) Then
                    Stage1Group.Text = "S1-CHECK AI4 (COLD) SENSOR"
                    Stage2Group.Text = "S2-CHECK AI4 (COLD) SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
            Else
                ' Without bit 6.6, an I_OUT fault also marks HydAuxGroup. This is the text that
                ' remains in SystemModeGroup for that case, unless a later check overwrites it.
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) = True Then
                    Stage1Group.Text = "S1-CHECK I_OUT SENSOR"
                    Stage2Group.Text = "S2-CHECK I_OUT SENSOR"
                    HydAuxGroup.Text = "AUX-CHECK I_OUT SENSOR"
                    SystemModeGroup.Text = "SYSTEM FAULT"
                    SystemModeGroup.ForeColor = Color.DarkRed
                End If
            End If
        End If

        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) = True Then
            ' The ODTS test is repeated after the tank and I_OUT checks, so when both apply, the
            ' ODTS text is the one left in the headers.
            Stage1Group.Text = "S1-CHECK ODTS SENSOR"
            Stage2Group.Text = "S2-CHECK ODTS SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If IsFault(51) Then              ' = LPS1_CH
            ' IsFault uses the same indices as the pressure objects. Low-side faults colour the
            ' system header dark blue and high-side faults dark red. Because HPS1 is tested after
            ' LPS1, it decides the stage 1 header and colour when both fail.
            Stage1Group.Text = "S1-CHECK LPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkBlue
        End If

        If IsFault(52) Then              ' HPS1_CH
            Stage1Group.Text = "S1-CHECK HPS1 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        If IsFault(53) Then                              ' = LPS2_CH
            Stage2Group.Text = "S2-CHECK LPS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkBlue
        End If
        If IsFault(54) Then                              ' = HPS2_CH
            Stage2Group.Text = "S2-CHECK HPS2 SENSOR"
            SystemModeGroup.Text = "SYSTEM FAULT"
            SystemModeGroup.ForeColor = Color.DarkRed
        End If

        ' check for permanent alarm OFF - only when both S1 and S2 are in alarm
        If eepromparameters(0) = 20 Then
            ' Model 20 needs both obj(79) and obj(81) above zero; every other model needs only
            ' obj(79). VB's And evaluates both operands. This text overrides any fault text
            ' written above in SystemModeGroup and OperatingModeLabel.
            If obj(79).IntValue > 0 And _
               obj(81).IntValue > 0 Then
                OperatingModeLabel.Text = "OFF"
                SystemModeGroup.Text = "PERMANENT ALARM"
                SystemModeGroup.ForeColor = Color.DarkRed
                OperatingModeLabel.ForeColor = Color.Black
                OperatingModeLED.Image = WhiteOff24.Image
            End If
        Else
            If obj(79).IntValue > 0 Then
                OperatingModeLabel.Text = "OFF"
                SystemModeGroup.Text = "PERMANENT ALARM"
                SystemModeGroup.ForeColor = Color.DarkRed
                OperatingModeLabel.ForeColor = Color.Black
                OperatingModeLED.Image = WhiteOff24.Image
            End If
        End If

        'check and display if User has disabled BOTH compressors off
        If Not CheckBitParameter(7, 8) And _
           Not CheckBitParameter(7, 9) Then
            ' With both compressor enable bits 7.8 and 7.9 clear, this overrides even the
            ' permanent-alarm text, because it is written afterwards.
            SystemModeGroup.Text = "SYSTEM DISABLED"
            SystemModeGroup.ForeColor = Color.DarkRed
            OperatingModeLabel.Text = "Use PC or Menu"
            OperatingModeLabel.ForeColor = Color.DarkRed
            OperatingModeLED.Image = RedOff24.Image
        End If

        If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
            ' On ACE2_V2 the cross-alarm bit in obj(77) takes precedence over the user disable
            ' bit. The empty Else leaves whatever header text was set above.
            If CheckBit(obj(77).IntValue, Gen2_Objects.STAGE1_OFF_S2_ALARM) = True Then
                Stage1Group.Text = "STAGE1 DISABLED DUE TO STAGE2 ALARM"
            ElseIf Not CheckBitParameter(7, 8) Then
                Stage1Group.Text = "STAGE1 - R410a DISABLED"
            Else
            End If

            If CheckBit(obj(77).IntValue, Gen2_Objects.STAGE2_OFF_S1_ALARM) = True Then
                Stage2Group.Text = "STAGE2 DISABLED DUE TO STAGE1 ALARM"
            ElseIf Not CheckBitParameter(7, 9) Then
                Stage2Group.Text = "STAGE2 - R134a DISABLED"
            Else
            End If
        Else
            ' On other models only the disable bits are checked, giving plain "STAGE1 DISABLED"
            ' and "STAGE2 DISABLED" headers.
            If Not CheckBitParameter(7, 8) Then          ' User (parameter) DISABLED S1 Compressor
                Stage1Group.Text = "STAGE1 DISABLED"
            Else
            End If

            If Not CheckBitParameter(7, 9) Then          ' User (parameter) DISABLED S2 Compressor
                Stage2Group.Text = "STAGE2 DISABLED"
            Else
            End If
        End If


        ' Check the mode and override the display in case of power on reset

        If obj(84).IntValue = 1022 Then
            ' Power-on reset replaces only the label text; the colour and LED set by earlier steps
            ' remain.
            OperatingModeLabel.Text = "Power On Reset"
        End If

        ' Update the timers and timer headers


        If SysTimers(0) = 0 Then
            ' A zero countdown stops SC1TimerFlash and returns the timer, its label and the
            ' override button to black. While it runs, the SC1Flashing flag makes sure the flash
            ' timer is enabled only once, on the transition, not again on every call.
            SC_Timer1.Text = "0:00"
            SC1TimerFlash.Enabled = False
            SC1Flashing = False
            SC_Timer1.ForeColor = Color.Black
            SC_Timer1Label.ForeColor = Color.Black
            SC1_OverrideButton.ForeColor = Color.Black
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(0))
            If SC1Flashing = False Then                   ' Timer is running
                SC1TimerFlash.Enabled = True
                SC1Flashing = True
            End If
        End If

        If SysTimers(1) = 0 Then
            ' Stage 2's countdown follows the same pattern, using SysTimers(1), SC2TimerFlash and
            ' SC2Flashing.
            SC_Timer2.Text = "0:00"
            SC2TimerFlash.Enabled = False
            SC2Flashing = False
            SC_Timer2.ForeColor = Color.Black
            SC_Timer2Label.ForeColor = Color.Black
            SC2_OverrideButton.ForeColor = Color.Black
        Else
            SC_Timer2.Text = TimeToStrMins(SysTimers(1))
            If SC2Flashing = False Then
                SC2TimerFlash.Enabled = True
                SC2Flashing = True
            End If
        End If

        If SysTimers(2) = 0 Then
            ' The stage run timers use the hours format. A zero value is written as "0:00:00"
            ' directly instead of being formatted.
            Stage1Timer.Text = "0:00:00"
        Else
            Stage1Timer.Text = TimeToStrHours(SysTimers(2))
        End If

        If SysTimers(3) = 0 Then
            Stage2Timer.Text = "0:00:00"
        Else
            Stage2Timer.Text = TimeToStrHours(SysTimers(3))
        End If


        ' Check V.T. status and update graphics

        If obj(7).BoolValue = True Then     ' must be checked AFTER LPS ignore and other feature detection
            ' LEDY1A mirrors obj(7) on every model.
            LEDY1A.Image = GrnOn24.Image
        Else
            LEDY1A.Image = GrnOff24.Image
        End If

        If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
            ' On ACE2_V2, LEDY2A also mirrors obj(7), not obj(8), so the two LEDs always match on
            ' that model.
            If obj(7).BoolValue = True Then
                LEDY2A.Image = GrnOn24.Image
            Else
                LEDY2A.Image = GrnOff24.Image
            End If
        Else
            If obj(8).BoolValue = True Then
                LEDY2A.Image = GrnOn24.Image
            Else
                LEDY2A.Image = GrnOff24.Image
            End If
        End If

        If obj(17).BoolValue = True Then        ' must be checked AFTER LPS ignore and other feature detection
            ' obj(17) true means stage 1 is on. It shows red with "ON (ALARM)" when IsAlarm(17)
            ' reports an alarm or the EV9 alarm event is present, and green "ON" otherwise.
            If IsAlarm(17) Or CheckAlarmEvent(PERMANENT_ALARM_E.EV9_S1NotPumping) Then
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "ON" & vbCr & "(ALARM)"
                S1_OnAlarm_Label.ForeColor = Color.Red
            Else
                LedStage1.Image = GrnOn24.Image
                S1_OnAlarm_Label.Text = "ON"
                S1_OnAlarm_Label.ForeColor = Color.Black
            End If
        Else
            ' When stage 1 is off, the priority is: permanent EV0 event first, then obj(78) above
            ' zero, then plain OFF. Every off branch clears Stage1Started.
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) Then
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "PERM" & vbCr & "ALARM"
                S1_OnAlarm_Label.ForeColor = Color.Red
                Stage1Started = False
            ElseIf obj(78).IntValue > 0 Then                ' Unit is in FaultCodes
                LedStage1.Image = RedOn24.Image
                S1_OnAlarm_Label.Text = "ALARM"
                S1_OnAlarm_Label.ForeColor = Color.Red
                Stage1Started = False
            Else
                LedStage1.Image = GrnOff24.Image
                S1_OnAlarm_Label.Text = "OFF"
                S1_OnAlarm_Label.ForeColor = Color.Black
                Stage1Started = False
            End If
        End If

        If obj(18).BoolValue = True Then
            ' Stage 2 follows the same rules, using obj(18), EV25, EV16_S2_Master and obj(80), and
            ' clears Stage2Started.
            If IsAlarm(18) Or CheckAlarmEvent(PERMANENT_ALARM_E.EV25_S2NotPumping) Then
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "ON" & vbCr & "(ALARM)"
                S2_OnAlarm_Label.ForeColor = Color.Red
            Else
                LedStage2.Image = GrnOn24.Image
                S2_OnAlarm_Label.Text = "ON"
                S2_OnAlarm_Label.ForeColor = Color.Black
            End If
        Else
            If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) Then
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "PERM" & vbCr & "ALARM"
                S2_OnAlarm_Label.ForeColor = Color.Red
                Stage2Started = False
            ElseIf obj(80).IntValue > 0 Then                'Unit is in FaultCodes AND Reached Fault Count
                LedStage2.Image = RedOn24.Image
                S2_OnAlarm_Label.Text = "ALARM"
                S2_OnAlarm_Label.ForeColor = Color.Red
                Stage2Started = False
            Else
                LedStage2.Image = GrnOff24.Image
                S2_OnAlarm_Label.Text = "OFF"
                S2_OnAlarm_Label.ForeColor = Color.Black
                Stage2Started = False
            End If
        End If


        If CheckBitParameter(7, 1) = True Then
            ' The DHW enable LEDs read parameter 7 bits 1 and 2. The T_DHW enable toggles in the
            ' layout pass read parameter 6 bits 1 and 2 instead. The active LEDs follow obj(23)
            ' and obj(24).
            LedDHW1_EN.Image = GrnOn24.Image
        Else
            LedDHW1_EN.Image = GrnOff24.Image
        End If

        If CheckBitParameter(7, 2) = True Then
            LedDHW2_EN.Image = GrnOn24.Image
        Else
            LedDHW2_EN.Image = GrnOff24.Image
        End If

        If obj(23).BoolValue = True Then                'bit 10 - DHWActive
            LedDHW1.Image = GrnOn24.Image
        Else
            LedDHW1.Image = GrnOff24.Image
        End If

        If obj(24).BoolValue = True Then                'bit 10 - DHWActive
            LedDHW2.Image = GrnOn24.Image
        Else
            LedDHW2.Image = GrnOff24.Image
        End If

        If obj(19).BoolValue = True Then
            ' The reversing valve LEDs mirror obj(19) and obj(20) directly, independent of the
            ' Auto/Man toggles handled later.
            LedRV1.Image = GrnOn24.Image
        Else
            LedRV1.Image = GrnOff24.Image
        End If

        If obj(20).BoolValue = True Then
            LedRV2.Image = GrnOn24.Image
        Else
            LedRV2.Image = GrnOff24.Image
        End If


        ' change parameter from psig to kpa and °F to °C

        If CheckBitParameter(6, 9) = True Then

            ' A_HPS1.Checked was last set by the IsOutOfService(52) block near the end of this
            ' method on the previous call. The box is written only in Auto, so a manually entered
            ' value stays untouched.
            If A_HPS1.Checked Then
                If obj(52).SingleValue > 0 Then
                    ' SI display converts gauge psi to absolute kPa: add 14.7, then multiply by
                    ' 6.89475729. For example, 100 psig gives 114.7 × 6.894757 ≈ 790.8, shown as
                    ' "791". Readings of zero or below show "0" rather than atmospheric pressure.
                    HPS1.Text = Format((obj(52).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    HPS1.Text = "0"
                End If
            End If

            If A_HPS2.Checked Then
                If obj(54).SingleValue > 0 Then
                    HPS2.Text = Format((obj(54).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    HPS2.Text = "0"
                End If
            End If
        Else
            If A_HPS1.Checked Then
                ' Imperial display drops decimals above 100 and keeps one decimal above 0. For
                ' example, 123.4 shows "123" and 45.67 shows "45.7". Zero or negative readings
                ' show "0".
                If obj(52).SingleValue > 100 Then
                    HPS1.Text = Format(obj(52).SingleValue, "####")
                ElseIf obj(52).SingleValue > 0 Then
                    HPS1.Text = FormatNumber(obj(52).SingleValue, 1, , , )
                Else
                    HPS1.Text = "0"
                End If
            End If

            If A_HPS2.Checked Then
                If obj(54).SingleValue > 100 Then
                    HPS2.Text = Format(obj(54).SingleValue, "####")
                ElseIf obj(54).SingleValue > 0 Then
                    HPS2.Text = FormatNumber(obj(54).SingleValue, 1, , , )
                Else
                    HPS2.Text = "0"
                End If
            End If
        End If

        If CheckBitParameter(6, 9) = True Then
            If A_LPS1.Checked Then
                ' The low-side SI conversion is identical to the high side, including the "0" for
                ' non-positive readings.
                If obj(51).SingleValue > 0 Then
                    LPS1.Text = Format((obj(51).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    LPS1.Text = "0"
                End If
            End If
            If A_LPS2.Checked Then
                If obj(53).SingleValue > 0 Then
                    LPS2.Text = Format((obj(53).SingleValue + 14.7) * 6.89475729, "####")
                Else
                    LPS2.Text = "0"
                End If
            End If
        Else
            If A_LPS1.Checked Then
                ' Imperial low-side values always keep one decimal, with no split at 100. The
                ' numeric 0 assigned to Text becomes "0" through implicit conversion.
                If obj(51).SingleValue > 0 Then
                    LPS1.Text = FormatNumber(obj(51).SingleValue, 1, , , )
                Else
                    LPS1.Text = 0
                End If
            End If
            If A_LPS2.Checked Then
                If obj(53).SingleValue > 0 Then
                    LPS2.Text = FormatNumber(obj(53).SingleValue, 1, , , )
                Else
                    LPS2.Text = 0
                End If
            End If
        End If

        If IsAlarm(51) Then
            ' An LPS1 alarm wins and lights blue. Otherwise the ignore bit in obj(78).status
            ' lights white and shows SysTimers(14) seconds. Str gives non-negative numbers a
            ' leading space, so 45 reads "Ignore:  45s ".
            LPS1_AlarmLED.Image = BlueOn24.Image
            S1AlarmIgnoreLabel.Text = "Alarm"
        ElseIf CheckBit(obj(78).status, IGNORE_LOW_STAGE1) = True Then
            LPS1_AlarmLED.Image = WhiteOn24.Image
            S1AlarmIgnoreLabel.Text = "Ignore: " & Str(SysTimers(14)) & "s "
        Else
            LPS1_AlarmLED.Image = BlueOff24.Image
            S1AlarmIgnoreLabel.Text = "Alarm"
        End If

        If IsAlarm(52) Then
            ' The high-pressure alarm LEDs have only on and off states, with no ignore period.
            HPS1_AlarmLED.Image = RedOn24.Image
        Else
            HPS1_AlarmLED.Image = RedOff24.Image
        End If

        If IsAlarm(53) Then
            LPS2_AlarmLED.Image = BlueOn24.Image
            S2AlarmIgnoreLabel.Text = "Alarm"
        ElseIf CheckBit(obj(80).status, IGNORE_LOW_STAGE2) = True Then
            ' Stage 2's ignore state comes from obj(80).status, and its remaining time comes from
            ' SysTimers(15).
            LPS2_AlarmLED.Image = WhiteOn24.Image
            S2AlarmIgnoreLabel.Text = "Ignore: " & Str(SysTimers(15)) & "s "
        Else
            LPS2_AlarmLED.Image = BlueOff24.Image
            S2AlarmIgnoreLabel.Text = "Alarm"
        End If

        If IsAlarm(54) Then
            HPS2_AlarmLED.Image = RedOn24.Image
        Else
            HPS2_AlarmLED.Image = RedOff24.Image
        End If


        ' EEV1 Numeric Drive Position. - 04/18/2012 add steps added - 3/4/13
        ' and mode for superheat control

        CurrentPosition1.Text = FormatNumber(obj(70).SingleValue, 1, , , )
        ' CurrentPosition1 shows obj(70) with one decimal, and the service-mode popup below
        ' compares that text to "100.0". The step count scales the percentage by
        ' eepromparameters(156): 25.0 with 480 gives 120, rounded by the "0" format.
        CurrentSteps1.Text = Format(obj(70).SingleValue / 100 * eepromparameters(156), "0")
        ' The EEV1 LED is green only when channel 70 is in use and the stage 1 compressor enable
        ' bit 7.8 is set. EEV2 uses channel 71 and bit 7.9.
        If IsInUse(70) Then                                                  ' EEV1_CH
            If CheckBitParameter(7, 8) Then
                EEV1Led.Image = GrnOn16.Image
            Else
                EEV1Led.Image = GrnOff16.Image
            End If
        Else
            EEV1Led.Image = GrnOff16.Image
        End If


        If IsInUse(71) Then                                                  '= EEV2_CH
            If CheckBitParameter(7, 9) Then
                EEV2Led.Image = GrnOn16.Image
            Else
                EEV2Led.Image = GrnOff16.Image
            End If
        Else
            EEV2Led.Image = GrnOff16.Image
        End If

        If A_EEV1.Checked = True Then       ' change to automatic needs to disable manual controls
            ' A_EEV1.Checked comes from the IsOutOfService(70) block on the previous call. Auto
            ' greys out the manual position entry, and Man enables it.
            ManualPosition1.Enabled = False
            ManualPosition1PCTLabel.Enabled = False
        Else
            ManualPosition1.Enabled = True
            ManualPosition1PCTLabel.Enabled = True
        End If

        ' EEV2 Numeric Drive Position.

        CurrentPosition2.Text = FormatNumber(obj(71).SingleValue, 1, , , )
        ' EEV2 repeats the EEV1 position, step and manual-entry logic, using obj(71) and A_EEV2.
        CurrentSteps2.Text = Format(obj(71).SingleValue / 100 * eepromparameters(156), "0")
        If A_EEV2.Checked = True Then       ' change to automatic needs to disable manual controls
            ManualPosition2.Enabled = False
            ManualPosition2PCTLabel.Enabled = False
        Else
            ManualPosition2.Enabled = True
            ManualPosition2PCTLabel.Enabled = True
        End If

        'set evaporator and condensing temperature and set points for each EEV, convert if necessary
        If CheckBitParameter(6, 9) = True Then          ' 9 = Unit is SI or IP 
            ' In SI, Fahrenheit becomes Celsius with (F − 32) × 5/9; 41 °F shows 5.0. The obj(68)
            ' reading fills the evaporating box and its setpoint fills the condensing box.
            EvaporatingTemp1.Text = FormatNumber((obj(68).SingleValue - 32) * 5 / 9, 1, , , )
            CondensingTemp1.Text = FormatNumber((obj(68).setpoint - 32) * 5 / 9, 1, , , )
        Else
            EvaporatingTemp1.Text = FormatNumber(obj(68).SingleValue, 1, , , )
            CondensingTemp1.Text = FormatNumber(obj(68).setpoint, 1, , , )
        End If

        'if using automatic vapor temperature sensors, update LCD with values from slave unit
        'else manually enter by maunal temperature set point for vapor
        'Manual entry for S2 should only be used for SIMM Series Dual Stage units

        If A_LINE_TEMP.Checked = True Then
            ' The vapour line box is written only in Auto. A TS1 sensor fault replaces the
            ' converted value with "NC", because that test comes after the conversion.
            If CheckBitParameter(6, 9) = True Then          ' 9 = Unit is SI or IP
                VaporLineTemp1.Text = FormatNumber((obj(37).SingleValue - 32) * 5 / 9, 1, , , )
            Else
                VaporLineTemp1.Text = FormatNumber(obj(37).SingleValue, 1, , , )
            End If
            If CheckTSFault(TS_FAULTS_E.TS1_FAULT) = True Then
                VaporLineTemp1.Text = "NC"
            End If
        End If

        'if in one of the System Modes, zero all superheat values to hide unused data
        'else unit is actively controlling superheat.

        If obj(84).IntValue = 10 Or obj(84).IntValue = 9 Or _
           obj(84).IntValue = 15 Or obj(84).IntValue = 12 Or _
           obj(84).IntValue = 11 Or obj(84).IntValue = 16 _
            Then

            ' In the listed obj(84) modes, both superheat setpoint boxes read "0". The SH colour
            ' bands below then compare the measured superheat against 0.
            SH_Setpoint.Text = 0
            SH_SetpointCopy.Text = 0

        Else
            'if SI/IP units, convert superheat temperature to least significant digit setting
            'else, display superheat temperature

            If CheckBitParameter(6, 9) = True Then
                ' Superheat is a temperature difference, so SI conversion only scales by 5/9 with
                ' no −32 offset; 9 °F shows 5.0.
                SH_Setpoint.Text = FormatNumber(obj(85).SingleValue * 5 / 9, 1, , , )
            Else
                SH_Setpoint.Text = FormatNumber(obj(85).SingleValue, 1, , , )
            End If

            'update superheat copy on home screen of PC menu

            If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
                If CheckBitParameter(6, 9) = True Then          ' convert to celsius
                    ' On ACE2_V2 the copy comes from eepromparameters(5), converted the same way.
                    ' Other models re-read SH_Setpoint's text with Val, so both boxes show the
                    ' same figure.
                    SH_SetpointCopy.Text = FormatNumber((eepromparameters(5) * 5) / 9, 1, , , )
                Else
                    SH_SetpointCopy.Text = FormatNumber(eepromparameters(5), 1, , , )
                End If
            Else
                SH_SetpointCopy.Text = FormatNumber(Val(SH_Setpoint.Text), 1, , , )
            End If
        End If

        ' set values for superheat 1 and 2 on all units

        If CheckBitParameter(6, 9) = True Then          ' 9 = Unit is SI or IP
            ' The displayed superheat values come from the setpoint fields of obj(37) and obj(38),
            ' while their SingleValue fields feed the vapour line boxes.
            SH1_Value.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1, , , )         'obj(37 S1 superheat
            SH2_Value.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1, , , )          ' S2 superheat
        Else
            SH1_Value.Text = FormatNumber(obj(37).setpoint, 1, , , )
            SH2_Value.Text = FormatNumber(obj(38).setpoint, 1, , , )
        End If


        'determine superheat condition and update LED against superheat setpoint

        If CheckBitParameter(6, 9) = True Then
            ' Stage 1 bands are ±1 and ±2 in SI, ±2 and ±4 in imperial, checked from the outside
            ' in. With an imperial setpoint of 10: 15 is red, 13 salmon, 7 royal blue, 5 blue, and
            ' 8 through 12 stay black. Values are read back from the formatted text with Val.
            If Val(SH1_Value.Text) > Val(SH_Setpoint.Text) + 2 Then
                SH1_Value.ForeColor = Color.Red
            ElseIf Val(SH1_Value.Text) > Val(SH_Setpoint.Text) + 1 Then
                SH1_Value.ForeColor = Color.Salmon
            ElseIf Val(SH1_Value.Text) < Val(SH_Setpoint.Text) - 2 Then
                SH1_Value.ForeColor = Color.Blue
            ElseIf Val(SH1_Value.Text) < Val(SH_Setpoint.Text) - 1 Then
                SH1_Value.ForeColor = Color.RoyalBlue
            Else
                SH1_Value.ForeColor = Color.Black
            End If
        Else
            If Val(SH1_Value.Text) > Val(SH_Setpoint.Text) + 4 Then
                SH1_Value.ForeColor = Color.Red
            ElseIf Val(SH1_Value.Text) > Val(SH_Setpoint.Text) + 2 Then
                SH1_Value.ForeColor = Color.Salmon
            ElseIf Val(SH1_Value.Text) < Val(SH_Setpoint.Text) - 4 Then
                SH1_Value.ForeColor = Color.Blue
            ElseIf Val(SH1_Value.Text) < Val(SH_Setpoint.Text) - 2 Then
                SH1_Value.ForeColor = Color.RoyalBlue
            Else
                SH1_Value.ForeColor = Color.Black
            End If
        End If

        'switch temperature units as necessary

        If CheckBitParameter(6, 9) = True Then          ' 9 = Unit is SI or IP
            ' Stage 2 evaporating and condensing temperatures use obj(69) and the same conversion
            ' as stage 1.
            EvaporatingTemp2.Text = FormatNumber((obj(69).SingleValue - 32) * 5 / 9, 1, , , )
            CondensingTemp2.Text = FormatNumber((obj(69).setpoint - 32) * 5 / 9, 1, , , )
        Else
            EvaporatingTemp2.Text = FormatNumber(obj(69).SingleValue, 1, , , )
            CondensingTemp2.Text = FormatNumber(obj(69).setpoint, 1, , , )
        End If

        'if using automatic vapor temperature sensors, update LCD with values from slave unit
        'else manually enter by maunal temperature set point for vapor
        'Manual entry for S2 should only be used for SIMM Series Dual Stage units

        If A_LINE_TEMP2.Checked = True Then
            ' Stage 2 vapour line follows A_LINE_TEMP2 and shows "NC" on a TS2
            ' fault.
            If CheckBitParameter(6, 9) = True Then
                VaporLineTemp2.Text = FormatNumber((obj(38).SingleValue - 32) * 5 / 9, 1, , , )
            Else
                VaporLineTemp2.Text = FormatNumber(obj(38).SingleValue, 1, , , )
            End If
            If CheckTSFault(TS_FAULTS_E.TS2_FAULT) = True Then
                VaporLineTemp2.Text = "NC"
            End If
        End If

        If CheckBitParameter(6, 9) = True Then
            ' Stage 2 bands are half as wide: ±0.5 and ±1 in SI, ±1 and ±2 in imperial. With an
            ' imperial setpoint of 10, 12.5 is red and 11.5 is salmon.
            If Val(SH2_Value.Text) > Val(SH_Setpoint.Text) + 1 Then
                SH2_Value.ForeColor = Color.Red
            ElseIf Val(SH2_Value.Text) > Val(SH_Setpoint.Text) + 0.5 Then
                SH2_Value.ForeColor = Color.Salmon
            ElseIf Val(SH2_Value.Text) < Val(SH_Setpoint.Text) - 1 Then
                SH2_Value.ForeColor = Color.Blue
            ElseIf Val(SH2_Value.Text) < Val(SH_Setpoint.Text) - 0.5 Then
                SH2_Value.ForeColor = Color.RoyalBlue
            Else
                SH2_Value.ForeColor = Color.Black
            End If
        Else
            If Val(SH2_Value.Text) > Val(SH_Setpoint.Text) + 2 Then
                SH2_Value.ForeColor = Color.Red
            ElseIf Val(SH2_Value.Text) > Val(SH_Setpoint.Text) + 1 Then
                SH2_Value.ForeColor = Color.Salmon
            ElseIf Val(SH2_Value.Text) < Val(SH_Setpoint.Text) - 2 Then
                SH2_Value.ForeColor = Color.Blue
            ElseIf Val(SH2_Value.Text) < Val(SH_Setpoint.Text) - 1 Then
                SH2_Value.ForeColor = Color.RoyalBlue
            Else
                SH2_Value.ForeColor = Color.Black
            End If
        End If

        ' Display results from Analog Input ports (A/D converter)

        AI_0.Text = FormatNumber(obj(56).SingleValue, 1, , , )
        ' AI_0 and AI_1 are refreshed every call, but whether they are visible is decided only in
        ' the layout pass, by parameter 8 bits 6 and 7.
        AI_1.Text = FormatNumber(obj(57).SingleValue, 1, , , )

        ' Compressor 1y1 display if Out of service with 1y1  7.22.2013

        If Module2.IsOutOfService(7) Then
            ' This overrides the T_Y1A state set at the top. Outside out-of-service the toggle is
            ' forced off with the off image, so it reflects obj(7) only while IsOutOfService(7)
            ' holds.
            If obj(7).BoolValue = True Then
                T_Y1A.Checked = True
                T_Y1A.Image = GrnOn24.Image

            Else
                T_Y1A.Checked = False
                T_Y1A.Image = GrnOff24.Image

            End If
        Else
            T_Y1A.Checked = False
            T_Y1A.Image = GrnOff24.Image

        End If

        ' Compressor 2y1 display if Out of service with 2y1   7.22.2013

        If Module2.IsOutOfService(8) Then
            If obj(8).BoolValue = True Then
                T_Y2A.Checked = True
                T_Y2A.Image = GrnOn24.Image

            Else
                T_Y2A.Checked = False
                T_Y2A.Image = GrnOff24.Image

            End If
        Else
            T_Y2A.Checked = False
            T_Y2A.Image = GrnOff24.Image

        End If


        ' ODT24 Compressor 3y3 amber display if Out of service with 3y3   7.22.2013

        If Module2.IsOutOfService(33) Then
            ' T_Y3A follows the same rule for obj(33), but uses the 16-pixel amber images instead
            ' of the green ones.
            If obj(33).BoolValue = True Then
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

        ' Reversing Valve 1 display if Out of service with RV1   7.22.2013

        If Module2.IsOutOfService(19) Then
            ' When out of service, the A_RV1 toggle reads "Man" and T_RV1 mirrors obj(19).
            ' Otherwise A_RV1 reads "Auto" and T_RV1 is forced off. RV2 repeats this with index
            ' 20.
            A_RV1.Checked = False
            A_RV1.Image = BlueOff16.Image
            A_RV1.Text = "Man"

            If obj(19).BoolValue = True Then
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

        ' Reversing Valve 2 display if Out of service with RV2      7.22.2013

        If Module2.IsOutOfService(20) Then

            A_RV2.Checked = False
            A_RV2.Image = BlueOff16.Image
            A_RV2.Text = "Man"

            If obj(20).BoolValue = True Then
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

        If Module2.IsOutOfService(51) Then
            ' These Auto/Man toggles are the ones the display blocks above test on the next call.
            ' An out-of-service object shows "Man", which stops its live value from being written
            ' over the manual entry.
            A_LPS1.Checked = False
            A_LPS1.Image = BlueOff16.Image
            A_LPS1.Text = "Man"
        Else
            A_LPS1.Checked = True
            A_LPS1.Image = BlueOn16.Image
            A_LPS1.Text = "Auto"
        End If


        If Module2.IsOutOfService(52) Then
            A_HPS1.Checked = False
            A_HPS1.Image = BlueOff16.Image
            A_HPS1.Text = "Man"
        Else
            A_HPS1.Checked = True
            A_HPS1.Image = BlueOn16.Image
            A_HPS1.Text = "Auto"
        End If


        If Module2.IsOutOfService(53) Then
            A_LPS2.Checked = False
            A_LPS2.Image = BlueOff16.Image
            A_LPS2.Text = "Man"
        Else
            A_LPS2.Checked = True
            A_LPS2.Image = BlueOn16.Image
            A_LPS2.Text = "Auto"
        End If

        If Module2.IsOutOfService(54) Then
            A_HPS2.Checked = False
            A_HPS2.Image = BlueOff16.Image
            A_HPS2.Text = "Man"

        Else
            A_HPS2.Checked = True
            A_HPS2.Image = BlueOn16.Image
            A_HPS2.Text = "Auto"
        End If

        If Module2.IsOutOfService(37) Then
            A_LINE_TEMP.Checked = False
            A_LINE_TEMP.Image = BlueOff16.Image
            A_LINE_TEMP.Text = "Man"
        Else
            A_LINE_TEMP.Checked = True
            A_LINE_TEMP.Image = BlueOn16.Image
            A_LINE_TEMP.Text = "Auto"
        End If


        If Module2.IsOutOfService(70) Then
            A_EEV1.Checked = False
            A_EEV1.Image = BlueOff16.Image
            A_EEV1.Text = "Man"
        Else
            A_EEV1.Checked = True
            A_EEV1.Image = BlueOn16.Image
            A_EEV1.Text = "Auto"
        End If

        If Module2.IsOutOfService(38) Then
            A_LINE_TEMP2.Checked = False
            A_LINE_TEMP2.Image = BlueOff16.Image
            A_LINE_TEMP2.Text = "Man"
        Else
            A_LINE_TEMP2.Checked = True
            A_LINE_TEMP2.Image = BlueOn16.Image
            A_LINE_TEMP2.Text = "Auto"
        End If


        If Module2.IsOutOfService(71) Then
            A_EEV2.Checked = False
            A_EEV2.Image = BlueOff16.Image
            A_EEV2.Text = "Man"
        Else
            A_EEV2.Checked = True
            A_EEV2.Image = BlueOn16.Image
            A_EEV2.Text = "Auto"
        End If

        ' The limit counters are assigned straight to Text through implicit conversion. Each HPS
        ' count comes from obj(52) or obj(54), and each LPS count from obj(51) or obj(53).
        LPS1_Count.Text = obj(51).Limit_cnt
        LPS2_Count.Text = obj(53).Limit_cnt
        HPS1_Count.Text = obj(52).Limit_cnt
        HPS2_Count.Text = obj(54).Limit_cnt

        If Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Or _
           Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 Then             ' special case for ACE2_V2 and ACE2_V2_1

            ' On ACE2_V2 and ACE2_V2_1, bit 6.4 puts the whole unit into service mode: both stage
            ' groups and the system group are disabled and turned silver, and the service button
            ' is greyed out.
            If CheckBitParameter(6, 4) = True Then          ' service mode check and disable Stages 1 and 2

                InServiceMode1LED.Visible = True
                Stage1Group.Enabled = False
                Stage1Group.BackColor = Color.Silver

                Stage2Group.Enabled = False
                Stage2Group.BackColor = Color.Silver

                SystemModeGroup.Enabled = False

                Service1Button.Enabled = False

                ' The warning appears only once both position boxes read "100.0" and
                ' ReadyForService1 is still false. MsgBox is modal, so UpdateForm waits until it
                ' is dismissed. The flags set afterwards stop the warning from repeating on later
                ' calls.
                If CurrentPosition1.Text = "100.0" And _
                   CurrentPosition2.Text = "100.0" And Not _
                   ReadyForService1 Then
                    frmServicePopUp.Hide()
                    MsgBox("                                        !!!WARNING!!!" & vbCr & _
                           "                               UNIT IN SERVICE MODE" & vbCr & _
                           "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" & _
                           vbCr & vbCr & _
                           "*************************IMPORTANT************************" & _
                           vbCr & "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" & vbCr & _
                           "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" & vbCr & _
                           "            HEAT EXCHANGERS TO PREVENT FREEZING AND" & vbCr & _
                           "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", _
                           MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                    ReadyForService1 = True
                    ReadyForService2 = True

                    Service1Button.Text = "SERVICE MODE"
                End If
            End If

        Else
            ' Other models handle each stage separately: bit 6.4 with CurrentPosition1 and
            ' ReadyForService1 for stage 1, and bit 6.5 with CurrentPosition2 and ReadyForService2
            ' for stage 2.
            If CheckBitParameter(6, 4) = True Then
                InServiceMode1LED.Visible = True
                Stage1Group.Enabled = False
                Stage1Group.BackColor = Color.Silver

                If CurrentPosition1.Text = "100.0" And _
                   ReadyForService1 = False Then
                    frmServicePopUp.Hide()
                    MsgBox("                                        !!!WARNING!!!" & vbCr & _
                           "                   STAGE 1 (BOTTOM) IN SERVICE MODE" & vbCr & _
                           "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" & _
                           vbCr & vbCr & _
                           "*************************IMPORTANT************************" & _
                           vbCr & "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" & vbCr & _
                           "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" & vbCr & _
                           "            HEAT EXCHANGERS TO PREVENT FREEZING AND" & vbCr & _
                           "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", _
                           MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                    ReadyForService1 = True
                    Service1Button.Text = "SERVICE MODE"
                End If
            End If

            If CheckBitParameter(6, 5) = True Then
                InServiceMode2LED.Visible = True
                Stage2Group.Enabled = False
                Stage2Group.BackColor = Color.Silver

                If CurrentPosition2.Text = "100.0" And _
                   ReadyForService2 = False Then
                    frmServicePopUp.Hide()
                    MsgBox("                                        !!!WARNING!!!" & vbCr & _
                           "                      STAGE 2 (TOP) IN SERVICE MODE" & vbCr & _
                           "       DISCONNECT ELECTRICAL POWER BEFORE SERVICING" & _
                           vbCr & vbCr & _
                           "*************************IMPORTANT************************" & _
                           vbCr & "IF PUMPING DOWN THE REFRIGERANT CIRCUIT DO SO PRIOR" & vbCr & _
                           "   TO DISCONNECTING POWER TO ENSURE FLOW THROUGH" & vbCr & _
                           "            HEAT EXCHANGERS TO PREVENT FREEZING AND" & vbCr & _
                           "            POSSIBLE RUPTURE - VOIDING THE WARRANTY", _
                           MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxSetForeground, "SERVICE MODE")

                    ReadyForService2 = True

                    Service2Button.Text = "SERVICE MODE"
                End If
            End If
        End If


        ' The compression ratio is absolute discharge over absolute suction, each plus 14.7. For
        ' example, 250 and 100 give 264.7 / 114.7 ≈ 2.31, shown as 2.3. The box reads 0 unless
        ' suction is above 1, discharge is not below suction, and obj(17) shows the stage running.
        If (obj(52).SingleValue >= obj(51).SingleValue) And (obj(51).SingleValue > 1) Then
            ' FormatNumber returns a string that is converted to the Decimal variable and then
            ' back to text for the label, so the one-decimal rounding carries through.
            suctioncomptemp1 = FormatNumber((obj(52).SingleValue + 14.7) / (obj(51).SingleValue + 14.7), 1, , , )
            If obj(17).BoolValue Then
                CompressionRatio1.Text = suctioncomptemp1
            Else
                CompressionRatio1.Text = 0
            End If
        Else
            CompressionRatio1.Text = 0
        End If

        If (obj(54).SingleValue >= obj(53).SingleValue) And (obj(53).SingleValue > 1) Then
            ' Stage 2 reuses suctioncomptemp1 with obj(54), obj(53) and obj(18).
            suctioncomptemp1 = FormatNumber((obj(54).SingleValue + 14.7) / (obj(53).SingleValue + 14.7), 1, , , )
            If obj(18).BoolValue Then
                CompressionRatio2.Text = suctioncomptemp1
            Else
                CompressionRatio2.Text = 0
            End If
        Else
            CompressionRatio2.Text = 0
        End If

        ' Everything after this point is layout. It runs only when ParameterChanged has changed
        ' since the last completed pass, and the new value is stored first so the layout does not
        ' repeat on the next call.
        If OldParameterChanged = ParameterChanged Then Exit Sub

        OldParameterChanged = ParameterChanged

        '------------------------------------------------------------------------------------------
        ' Display Stage2 column and adjust Group sizes
        '------------------------------------------------------------------------------------------

        If eepromparameters(0) = 20 And _
            CheckBitParameter(6, 12) = True Then

            ' Model 20 or ACE2_V2_1 with bit 6.12 set, and ACE2_V2 always, get the wide two-column
            ' form. ACE2_V2_1 without the bit gets a tall single column, and other models a narrow
            ' one. For PCB versions 0 to 3, the heights set here are replaced further down.
            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 628)

        ElseIf eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 And _
        CheckBitParameter(6, 12) = True Then

            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 628)

        ElseIf eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 And _
          CheckBitParameter(6, 12) = False Then

            Stage2Group.Visible = False
            Me.Size = New System.Drawing.Size(360, 690)

        ElseIf eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then
            Stage2Group.Visible = True
            Me.Size = New System.Drawing.Size(708, 628)
        Else
            Stage2Group.Visible = False
            Me.Size = New System.Drawing.Size(370, 628)
        End If

        ' Enable 2nd EEV for separate cooling and heating

        EEV1_Position_Group.ForeColor = Color.Black
        ' Both EEV headers return to black first, so on ACE2_V2_1 only the active one is coloured.
        ' This runs only on a parameter change, so the highlight does not follow obj(5) between
        ' changes.
        EEV2_Position_Group.ForeColor = Color.Black

        If Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 Then
            EEV1_Position_Group.Text = "     EEV1 (Heating) Position"
            EEV2_Position_Group.Text = "     EEV2 (Cooling) Position"

            If obj(5).BoolValue = True Then             '(cooling mode)
                EEV2_Position_Group.ForeColor = Color.Blue
            Else
                EEV1_Position_Group.ForeColor = Color.Red           '(heating mode)
            End If
        Else
            EEV1_Position_Group.Text = "     EEV1 Position"
            EEV2_Position_Group.Text = "     EEV2 Position"
        End If

        ' Move service button if necessary
        ' change color of Service Mode buttons

        If Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2 Then

            ' Changing Parent moves the control into another container, and Location is then
            ' measured from that container's corner. On ACE2_V2, the button and LED sit on the
            ' form itself, and the second service button is hidden.
            Service1Button.Parent = Me
            Service1Button.Location = New System.Drawing.Point(597, 14)
            Service1Button.SendToBack()
            InServiceMode1LED.Parent = Me
            InServiceMode1LED.Location = New System.Drawing.Point(665, 21)

            Service2Button.Visible = False
            Stage1Group.ForeColor = Color.HotPink
            Stage2Group.ForeColor = Color.SkyBlue
            T_Y2A.Visible = False

        Else
            ' Other models put the service button and LED back inside the EEV1 group. ACE2_V2_1
            ' also hides the second button and LED, because it has one service flow covering both
            ' stages.
            Service1Button.Parent = EEV1_Position_Group
            Service1Button.Location = New System.Drawing.Point(8, 24)

            InServiceMode1LED.Parent = EEV1_Position_Group
            InServiceMode1LED.Location = New System.Drawing.Point(76, 31)
            If Gen2_Objects.Unit_Model = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 Then
                Service2Button.Visible = False
                InServiceMode2LED.Visible = False
            Else
                Service2Button.Visible = True
            End If

            Stage1Group.ForeColor = Color.Black
            Stage2Group.ForeColor = Color.Black
            T_Y2A.Visible = True
        End If

        '==============================================================================================
        ' Show Analog Inputs for Current
        '==============================================================================================

        If CheckBitParameter(8, 6) Then                         ' ML_CS1_EN
            ' Each current display appears only when its enable bit in parameter 8 is set. The
            ' label, units and value are shown or hidden together.
            Current1Label.Visible = True
            Current1UnitsLabel.Visible = True
            AI_0.Visible = True
        Else
            Current1Label.Visible = False
            Current1UnitsLabel.Visible = False
            AI_0.Visible = False
        End If

        If CheckBitParameter(8, 7) Then                         ' ML_CS2_EN
            Current2Label.Visible = True
            Current2UnitsLabel.Visible = True
            AI_1.Visible = True
        Else
            Current2Label.Visible = False
            Current2UnitsLabel.Visible = False
            AI_1.Visible = False
        End If

        ' PCB Compatibility Checking

        Select Case eepromparameters(2)                         ' Checking PCB_Ver Parameter #2

            Case 0, 1      ' DXD01 - V1 PCB Only

                ' PCB versions 0 and 1 hide the heat/cool toggle, DHW and reversing valve groups,
                ' and move the remaining groups up. eepromparameters(2) values other than 0 to 3
                ' leave the layout as it was.
                T_O.Visible = False
                HeatLabel.Visible = False
                SlashLabel.Visible = False
                CoolLabel.Visible = False

                DHW1_Group.Visible = False
                ReversingValve1_Group.Visible = False

                Pressures1_Group.Location = New System.Drawing.Point(8, 127)
                Temperatures1_Group.Location = New System.Drawing.Point(8, 216)
                EEV1_Position_Group.Location = New System.Drawing.Point(8, 352)

                If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 Then
                    ' ACE2_V2_1 hides the EEV2 group. Other models move it back into Stage2Group
                    ' at the same height as EEV1, so the two columns line up.
                    EEV2_Position_Group.Visible = False             ' Hide EEV2 Position since 2 EEVs in 1 module
                    Stage1Group.Height = 430
                    Me.Height = 528
                Else
                    EEV2_Position_Group.Parent = Stage2Group                         ' Move EEV2 back to Stage2
                    EEV2_Position_Group.Location = New System.Drawing.Point(8, 352)
                    EEV2_Position_Group.Visible = True
                    Stage1Group.Height = 432
                    Me.Height = 538
                End If

                DHW2_Group.Visible = False
                ReversingValve2_Group.Visible = False
                Pressures2_Group.Location = New System.Drawing.Point(8, 127)
                Temperatures2_Group.Location = New System.Drawing.Point(8, 216)
                Stage2Group.Height = 432

            Case 2, 3      ' ODT24 V2 and 16 EP PCB

                ' PCB versions 2 and 3 show the reversing valve groups at the top and move
                ' pressures, temperatures and EEV about 50 pixels lower than on versions 0 and 1.
                T_O.Visible = True
                HeatLabel.Visible = True
                SlashLabel.Visible = True
                CoolLabel.Visible = True

                DHW1_Group.Visible = False
                ReversingValve1_Group.Visible = True
                ReversingValve1_Group.Location = New System.Drawing.Point(8, 127)

                Pressures1_Group.Location = New System.Drawing.Point(8, 178)
                Temperatures1_Group.Location = New System.Drawing.Point(8, 266)
                EEV1_Position_Group.Location = New System.Drawing.Point(8, 402)

                If eepromparameters(0) = Gen2_Objects.MODEL_SERIES_E.ACE2_V2_1 Then
                    ' On ACE2_V2_1 the EEV2 group moves into Stage1Group below EEV1, from 402 to
                    ' 478. Stage1Group grows to 556 and the form to 654 to make room for it.
                    EEV2_Position_Group.Parent = Stage1Group                          ' Move EEV2 to Stage1
                    EEV2_Position_Group.Location = New System.Drawing.Point(8, 478)
                    Stage1Group.Height = 556
                    Me.Height = 654
                Else
                    EEV2_Position_Group.Parent = Stage2Group                          ' Move EEV2 back to Stage2
                    EEV2_Position_Group.Location = New System.Drawing.Point(8, 402)
                    Stage1Group.Height = 482
                    Me.Height = 588
                End If

                DHW2_Group.Visible = False
                ReversingValve2_Group.Visible = True
                ReversingValve2_Group.Location = New System.Drawing.Point(8, 127)
                Pressures2_Group.Location = New System.Drawing.Point(8, 178)
                Temperatures2_Group.Location = New System.Drawing.Point(8, 266)
                Stage2Group.Height = 482
        End Select

        ' Detect Options Enabled and Present / connected


        If CheckBitParameter(6, 1) = True Then        ' DHW1_EN
            ' The DHW enable toggles mirror parameter 6 bits 1 and 2 and are refreshed only on a
            ' parameter change.
            T_DHW1_EN.Checked = True
            T_DHW1_EN.Image = GrnOn16.Image
        Else
            T_DHW1_EN.Checked = False
            T_DHW1_EN.Image = GrnOff16.Image
        End If

        If CheckBitParameter(6, 2) = True Then        'DHW2_EN
            T_DHW2_EN.Checked = True
            T_DHW2_EN.Image = GrnOn16.Image
        Else
            T_DHW2_EN.Checked = False
            T_DHW2_EN.Image = GrnOff16.Image
        End If

        If CheckBitParameter(6, 9) = True Then
            ' Bit 6.9 is the same flag that picks the SI conversions above. The values switch
            ' units on every call, but these labels change only during the layout pass.
            UnitsLabel1.Text = "kPA"
            UnitsLabel2.Text = "kPA"
            UnitsLabel3.Text = "kPA"
            UnitsLabel4.Text = "kPA"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
            UnitsLabel7.Text = "°C"
            UnitsLabel8.Text = "°C"
            UnitsLabel9.Text = "°C"
            UnitsLabel10.Text = "°C"
            UnitsLabel11.Text = "°C"
            UnitsLabel12.Text = "°C"
            UnitsLabel13.Text = "°C"
            UnitsLabel14.Text = "°C"
        Else
            UnitsLabel1.Text = "PSIG"
            UnitsLabel2.Text = "PSIG"
            UnitsLabel3.Text = "PSIG"
            UnitsLabel4.Text = "PSIG"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
            UnitsLabel7.Text = "°F"
            UnitsLabel8.Text = "°F"
            UnitsLabel9.Text = "°F"
            UnitsLabel10.Text = "°F"
            UnitsLabel11.Text = "°F"
            UnitsLabel12.Text = "°F"
            UnitsLabel13.Text = "°F"
            UnitsLabel14.Text = "°F"
        End If

        ' Display PC ID 

        Me.Text = Model_Series_Text & "-" & Model_Size_Text & Model_Function_Text & "    " & Refrigerant_Text

    End Sub

End Class
