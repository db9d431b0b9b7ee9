' Refreshes an alarm status window from shared controller state: it mirrors the main window's
' alarm list, formats the system timers, fault counts and their limits, pressure cutouts and stage
' labels, and lights the fault LEDs. All of its inputs are read from state shared with the rest of
' the program (the SysTimers array, the eepromparameters array, the obj point table, flags such as
' Defrosting and Unit_Model, and the main form's alarm list), and nothing on this form writes back
' to them. The single method runs in two phases: live values are refreshed on every call, then the
' layout that depends on unit mode and configuration bits is rebuilt only when ParameterChanged
' differs from the copy this form keeps in OldParameterChanged. Because of that gate, the layout
' half assumes the values shown in the first half are already current.
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Math
Imports System.DateTime
Imports System.Threading
Imports System.Management

Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the form's contents in a fixed order: alarm list, timers, cutouts, counts and
    ''' limits, stage labels and LEDs, then the mode-dependent layout. Everything before the
    ''' ParameterChanged check runs on each call, so repeated calls keep the live values current
    ''' while leaving the layout alone unless a parameter has changed since the last rebuild.
    ''' </summary>
    Public Sub UpdateForm()


        ' The local list is cleared and refilled only when the main list holds at least one entry;
        ' with an empty main list the items already shown here are left in place.
        If frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Count > 0 Then

            AlarmsList.Items.Clear()

            For row_num = 0 To frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Count - 1
                ' Items are added by index in the same order as the main list, so both lists show
                ' the same sequence.
                AlarmsList.Items.Add(frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Item(row_num))
            Next row_num

        End If

        ' The BACnet fault delay is always shown and formatted in minutes, while the count timers
        ' below use the hours format and are hidden whenever their value is zero.
        BACnetFaultTimer.Visible = True
        BACnetFaultTimer.Text = TimeToStrMins(SysTimers(BAC_FAULT_DELAY_TMR))

        ' Each count timer gets its text set even when it is then hidden, so a timer that reaches
        ' zero disappears instead of staying on screen with a stale value.
        LP1_Count_Timer.Text = TimeToStrHours(SysTimers(LOW_PRESS_LIMIT1_CNT_TMR))
        If SysTimers(LOW_PRESS_LIMIT1_CNT_TMR) > 0 Then
            LP1_Count_Timer.Visible = True
        Else
            LP1_Count_Timer.Visible = False
        End If

        HP1_Count_Timer.Text = TimeToStrHours(SysTimers(HIGH_PRESS_LIMIT1_CNT_TMR))
        If SysTimers(HIGH_PRESS_LIMIT1_CNT_TMR) > 0 Then
            HP1_Count_Timer.Visible = True
        Else
            HP1_Count_Timer.Visible = False
        End If

        CM1_Count_Timer.Text = TimeToStrHours(SysTimers(S1_COMP_CNT_TMR))
        If SysTimers(S1_COMP_CNT_TMR) > 0 Then
            CM1_Count_Timer.Visible = True
        Else
            CM1_Count_Timer.Visible = False
        End If

        CS1_Count_Timer.Text = TimeToStrHours(SysTimers(S1_LIMIT_CNT_TMR))
        If SysTimers(S1_LIMIT_CNT_TMR) > 0 Then
            CS1_Count_Timer.Visible = True
        Else
            CS1_Count_Timer.Visible = False
        End If

        PM1_Count_Timer.Text = TimeToStrHours(SysTimers(S1_FAN_CNT_TMR))
        If SysTimers(S1_FAN_CNT_TMR) > 0 Then
            PM1_Count_Timer.Visible = True
        Else
            PM1_Count_Timer.Visible = False
        End If

        ODFLO_Count_Timer.Text = TimeToStrHours(SysTimers(ODFLO_CNT_TMR))
        If SysTimers(ODFLO_CNT_TMR) > 0 Then
            ODFLO_Count_Timer.Visible = True
        Else
            ODFLO_Count_Timer.Visible = False
        End If

        IDFLO_Count_Timer.Text = TimeToStrHours(SysTimers(IDFLO_CNT_TMR))
        If SysTimers(IDFLO_CNT_TMR) > 0 Then
            IDFLO_Count_Timer.Visible = True
        Else
            IDFLO_Count_Timer.Visible = False
        End If

        LP2_Count_Timer.Text = TimeToStrHours(SysTimers(LOW_PRESS_LIMIT2_CNT_TMR))
        If SysTimers(LOW_PRESS_LIMIT2_CNT_TMR) > 0 Then
            LP2_Count_Timer.Visible = True
        Else
            LP2_Count_Timer.Visible = False
        End If

        HP2_Count_Timer.Text = TimeToStrHours(SysTimers(HIGH_PRESS_LIMIT2_CNT_TMR))
        If SysTimers(HIGH_PRESS_LIMIT2_CNT_TMR) > 0 Then
            HP2_Count_Timer.Visible = True
        Else
            HP2_Count_Timer.Visible = False
        End If

        CM2_Count_Timer.Text = TimeToStrHours(SysTimers(S2_COMP_CNT_TMR))
        If SysTimers(S2_COMP_CNT_TMR) > 0 Then
            CM2_Count_Timer.Visible = True
        Else
            CM2_Count_Timer.Visible = False
        End If

        CS2_Count_Timer.Text = TimeToStrHours(SysTimers(S2_LIMIT_CNT_TMR))
        If SysTimers(S2_LIMIT_CNT_TMR) > 0 Then
            CS2_Count_Timer.Visible = True
        Else
            CS2_Count_Timer.Visible = False
        End If

        PM2_Count_Timer.Text = TimeToStrHours(SysTimers(S2_FAN_CNT_TMR))
        If SysTimers(S2_FAN_CNT_TMR) > 0 Then
            PM2_Count_Timer.Visible = True
        Else
            PM2_Count_Timer.Visible = False
        End If

        ' Cutout values are raw parameters unless configuration bit 9 of parameter 6 is set, in
        ' which case each is offset and scaled with the result truncated by Int, matching the kPA
        ' label chosen further down; for example, a stored 60 gives Int((60 + 14.7) * 6.89) =
        ' Int(514.683) = 514.
        If eepromparameters(EE_UNIT_MODE) = 18 Then     ' 410-134 MODE
            If CheckBitParameter(6, 9) = True Then
                LPS1Cutout.Text = Int((eepromparameters(LPC1_CONTACT) + 14.7) * 6.89)
                HPS1Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)

                LPS2Cutout.Text = Int((eepromparameters(LPC2_CONTACT) + 14.7) * 6.89)
                HPS2Cutout.Text = Int((eepromparameters(HPC2_CONTACT) + 14.7) * 6.89)
            Else
                LPS1Cutout.Text = eepromparameters(LPC1_CONTACT)
                HPS1Cutout.Text = eepromparameters(HPC1_CONTACT)

                LPS2Cutout.Text = eepromparameters(LPC2_CONTACT)
                HPS2Cutout.Text = eepromparameters(HPC2_CONTACT)
            End If
        ElseIf eepromparameters(EE_UNIT_MODE) = 12 Then     ' HYDRONIC
            If CheckBitParameter(6, 9) = True Then
                LPS1Cutout.Text = Int((eepromparameters(LPC1_CONTACT) + 14.7) * 6.89)
                HPS1Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)
            Else
                LPS1Cutout.Text = eepromparameters(LPC1_CONTACT)
                HPS1Cutout.Text = eepromparameters(HPC1_CONTACT)
            End If

        Else

            ' Outside modes 18 and 12 the cutouts follow the bypass operating mode: the first
            ' group shows LPC1 and HPC1 on both stages, and the second group shows LPC2 for the
            ' low cutout and HPC1 for the high one on both stages. Any other bypass value leaves
            ' all four cutout labels unchanged.
            Select Case obj(OP_MODE_BYPASS1).IntValue

                Case 0, 2, 9, 11        ' Dual compressor
                    If CheckBitParameter(6, 9) = True Then
                        LPS1Cutout.Text = Int((eepromparameters(LPC1_CONTACT) + 14.7) * 6.89)
                        HPS1Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)
                        LPS2Cutout.Text = Int((eepromparameters(LPC1_CONTACT) + 14.7) * 6.89)
                        HPS2Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)
                    Else
                        LPS1Cutout.Text = eepromparameters(LPC1_CONTACT)
                        HPS1Cutout.Text = eepromparameters(HPC1_CONTACT)
                        LPS2Cutout.Text = eepromparameters(LPC1_CONTACT)
                        HPS2Cutout.Text = eepromparameters(HPC1_CONTACT)
                    End If
                Case 1, 3, 10, 12
                    If CheckBitParameter(6, 9) = True Then
                        LPS1Cutout.Text = Int((eepromparameters(LPC2_CONTACT) + 14.7) * 6.89)
                        HPS1Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)
                        LPS2Cutout.Text = Int((eepromparameters(LPC2_CONTACT) + 14.7) * 6.89)
                        HPS2Cutout.Text = Int((eepromparameters(HPC1_CONTACT) + 14.7) * 6.89)
                    Else
                        LPS1Cutout.Text = eepromparameters(LPC2_CONTACT)
                        HPS1Cutout.Text = eepromparameters(HPC1_CONTACT)
                        LPS2Cutout.Text = eepromparameters(LPC2_CONTACT)
                        HPS2Cutout.Text = eepromparameters(HPC1_CONTACT)
                    End If

            End Select
        End If

        ' ALARM FAULTS

        LPS1_Count.Text = obj(LPS1_LIMIT_CNT).Limit_cnt
        LPS2_Count.Text = obj(LPS2_LIMIT_CNT).Limit_cnt
        HPS1_Count.Text = obj(HPS1_LIMIT_CNT).Limit_cnt
        HPS2_Count.Text = obj(HPS2_LIMIT_CNT).Limit_cnt

        ODFLO_Count.Text = obj(ODFLO1_FILTERED).Limit_cnt
        IDFLO_Count.Text = obj(IDFLO1_FILTERED).Limit_cnt

        CM1_Count.Text = obj(S1_COMPRESSOR_DO).Limit_cnt
        CM2_Count.Text = obj(S2_COMPRESSOR_DO).Limit_cnt
        PM1_Count.Text = obj(S1_CMP_DO_STATUS).Limit_cnt
        PM2_Count.Text = obj(S2_CMP_DO_STATUS).Limit_cnt
        C1StatusCount.Text = obj(C1STATUS).Limit_cnt
        C2StatusCount.Text = obj(C2STATUS).Limit_cnt

        ' Str reserves a leading space for the sign of a non-negative number, so a limit of 5
        ' displays as "OF  5", with two spaces.
        LPSMaxCount.Text = "OF " + Str(eepromparameters(EE_SETP_LPS))
        HPSMaxCount.Text = "OF " + Str(eepromparameters(EE_SETP_HPS))
        PMMaxCount.Text = "OF " + Str(eepromparameters(EE_S1_REARM_LIMIT))
        CMMaxCount.Text = "OF " + Str(eepromparameters(EE_COMP_CYC_LIMIT))
        CSMaxCount.Text = "OF " + Str(eepromparameters(EE_COMP_CYC_LIMIT_TIME))
        ODFLOMaxCount.Text = "OF " + Str(eepromparameters(EE_S1_OFF_DELAY))
        IDFLOMaxCount.Text = "OF " + Str(eepromparameters(EE_S2_OFF_DELAY))
        ' The stage 2 limit labels copy the stage 1 text, so both stages always show the same
        ' limits; the outdoor and indoor flow limits have no stage 2 copy.
        LPSMaxCount_2_1.Text = LPSMaxCount.Text
        HPSMaxCount_2_1.Text = HPSMaxCount.Text
        PMMaxCount_2.Text = PMMaxCount.Text
        CMMaxCount_2.Text = CMMaxCount.Text
        CSMaxCount_2.Text = CSMaxCount.Text


        ' 1st STAGE LOW IS LPS1
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV1_S1LPSHeat) = True Then
            Stage1LowLabel.Text = "HEATING"
            Stage1LowLabel.ForeColor = Color.Red

            If eepromparameters(EE_UNIT_MODE) = 12 Then
                Stage1LowLabel.Text = "RE-HEAT"
            End If

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV12_TF_HYD_LPS_HEAT) = True Then
            Stage1LowLabel.ForeColor = Color.Red
            If Unit_Model = POOL_HEATER Then
                Stage1LowLabel.Text = "POOL HEAT"
            Else
                Stage1LowLabel.Text = "HYD HEAT"
            End If
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV2_S1LPSCool) = True Then
            ' The Defrosting flag is consulted only in the cooling branch, so a heating event
            ' takes priority over defrost on this label.
            If Defrosting = True Then
                Stage1LowLabel.Text = "DEFROST"
                Stage1LowLabel.ForeColor = Color.Yellow
            Else
                Stage1LowLabel.Text = "COOLING"
                Stage1LowLabel.ForeColor = Color.Blue
            End If
        Else
            Stage1LowLabel.Text = ""
        End If

        ' 1ST STATE HIGH IS HPS1

        If CheckAlarmEvent(PERMANENT_ALARM_E.EV3_S1HPSHeat) = True Then
            If Unit_Model = POOL_HEATER Then
                Stage1HighLabel.Text = "POOL HEAT"
            Else
                Stage1HighLabel.Text = "HEATING"
            End If
            Stage1HighLabel.ForeColor = Color.Red
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV13_TF_HYD_HPS_HEAT) = True Then
            Stage1HighLabel.ForeColor = Color.Red
            If Unit_Model = POOL_HEATER Then
                Stage1HighLabel.Text = "POOL HEAT"
            Else
                Stage1HighLabel.Text = "HYD HEAT"
            End If
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV4_S1HPSCool) = True Then
            If Defrosting = True Then
                Stage1HighLabel.Text = "DEFROST"
                Stage1HighLabel.ForeColor = Color.Yellow
            Else
                Stage1HighLabel.Text = "COOLING"
                Stage1HighLabel.ForeColor = Color.Blue
            End If

        Else

            Stage1HighLabel.Text = ""
        End If

        ' S1 status

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV7_S1CM) = True Then
            LedCM1_Permanent.Image = RedOn16.Image
        Else
            LedCM1_Permanent.Image = RedOff16.Image
        End If

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV8_S1Status) = True Then
            LedC1Status_PermAlarm.Image = RedOn16.Image
        Else
            LedC1Status_PermAlarm.Image = RedOff16.Image
        End If


        ' 2nd stage Low is LPS2
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV17_S2LPSHeat) = True Then
            Stage2LowLabel.Text = "HEATING"
            Stage2LowLabel.ForeColor = Color.Red

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV18_S2LPSCool) = True Then
            Stage2LowLabel.Text = "COOLING"
            Stage2LowLabel.ForeColor = Color.Blue

        Else
            LedLPS2_Permanent.Image = BlueOff16.Image
            Stage2LowLabel.Text = ""
        End If

        ' 2nd stage High is HPS2
        If CheckAlarmEvent(PERMANENT_ALARM_E.EV19_S2_HPSHeat) = True Then
            Stage2HighLabel.Text = "HEATING"
            Stage2HighLabel.ForeColor = Color.Red

        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV20_S2_HPSCool) = True Then
            Stage2HighLabel.Text = "COOLING"
            Stage2HighLabel.ForeColor = Color.Blue
        Else

            Stage2HighLabel.Text = ""
        End If

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV23_S2CM) = True Then
            LedCM2_Permanent.Image = RedOn16.Image
        Else
            LedCM2_Permanent.Image = RedOff16.Image
        End If

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV24_S2Status) = True Then
            LedC2Status_PermAlarm.Image = RedOn16.Image
        Else
            LedC2Status_PermAlarm.Image = RedOff16.Image
        End If

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV14_ODFLO) = True Then
            LedODFLO_Permanent.Image = RedOn16.Image
        Else
            LedODFLO_Permanent.Image = RedOff16.Image
        End If

        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV15_IDFLO) = True Then
            LedIDFLO_Permanent.Image = RedOn16.Image
        Else
            LedIDFLO_Permanent.Image = RedOff16.Image
        End If

        ' A zero short-cycle timer shows the literal "0:00" text, so TimeToStrMins is used only
        ' for non-zero values.
        If SysTimers(SHORT_CYCLE_TMR1) = 0 Then
            SC_Timer1.Text = "0:00"
        Else
            SC_Timer1.Text = TimeToStrMins(SysTimers(SHORT_CYCLE_TMR1))
        End If

        If SysTimers(SHORT_CYCLE_TMR2) = 0 Then
            SC_Timer2.Text = "0:00"
        Else
            SC_Timer2.Text = TimeToStrMins(SysTimers(SHORT_CYCLE_TMR2))
        End If

        ' Only the four listed modes show the EEV board group, but the two EEV fault LEDs below
        ' are updated on every call whether or not the group is visible.
        Select Case eepromparameters(EE_UNIT_MODE)
            Case CHILLER_ONLY, AC2_MODE, GEO_1_MODE, GEO_2_MODE
                EEVBoardGroup.Visible = True
            Case Else
                EEVBoardGroup.Visible = False
        End Select

        ' Both EEV faults are individual bits of the S0_DI point's integer value, tested with
        ' CheckBit.
        If CheckBit(obj(S0_DI).IntValue, EEV_RX_BAD_MSG) = True Then
            EEVBoard_FaultLED.Image = RedOn16.Image
        Else
            EEVBoard_FaultLED.Image = RedOff16.Image
        End If

        If CheckBit(obj(S0_DI).IntValue, EEV_HIGH_DISCH_PRESS) = True Then
            EEVAtoD_FaultLED.Image = RedOn16.Image
        Else
            EEVAtoD_FaultLED.Image = RedOff16.Image
        End If


        ' This label compares the unit mode parameter with POOL_HEATER, while the stage labels
        ' above compare Unit_Model with the same constant.
        If eepromparameters(EE_UNIT_MODE) = POOL_HEATER Then
            HotTankFaultLabel.Text = "Pool (AI5)"
        Else
            HotTankFaultLabel.Text = "Hot Tank(AI5)"
        End If


        ' The green LEDs show the live filtered flow inputs, separate from the permanent flow
        ' alarm LEDs above.
        If obj(ODFLO1_FILTERED).BoolValue = True Then
            LedODFLO.Image = GrnOn16.Image
        Else
            LedODFLO.Image = GrnOff16.Image
        End If
        If obj(IDFLO1_FILTERED).BoolValue = True Then
            LedIDFLO.Image = GrnOn16.Image
        Else
            LedIDFLO.Image = GrnOff16.Image
        End If

        ' RESET LED AND TIMER COUNT MESSAGES THAT MAY NOT BE THE SAME FOR ALL UNIT MODES
        If OldParameterChanged = ParameterChanged Then
            Exit Sub
        Else
            OldParameterChanged = ParameterChanged
            ' Optional rows start hidden and the Modbus group starts at its short height, so a
            ' mode switch never leaves a row from the previous mode visible.
            BAPISTATLabel.Visible = False
            BAPISTAT_FaultLED.Visible = False

            LocalEEVBoardLabel.Visible = False
            LocalEEVBoard_FaultLED.Visible = False

            RemoteEEVBoardLabel.Visible = False
            RemoteEEVBoard_FaultLED.Visible = False

            ModbusGroup.Size = New System.Drawing.Size(182, 42)
            Select Case eepromparameters(EE_UNIT_MODE)
                Case JALNODEX_PTHP_MODE
                    BAPISTATLabel.Visible = True
                    BAPISTAT_FaultLED.Visible = True
                    ' The taller height (66 instead of 42) makes room for the BAPISTAT row, which
                    ' only this mode shows.
                    ModbusGroup.Size = New System.Drawing.Size(182, 66)
            End Select

            ' Defaults for every mode are reset here before the mode switch; without this, a
            ' disabled label or hidden group from an earlier mode would persist after a mode
            ' change.
            IndoorGroup.Visible = True
            OutdoorGroup.Visible = True
            WC_Group.Visible = False
            AT_Too_Hot_Group.Location = New System.Drawing.Point(6, 6)
            ' TEST THE UNIT MODE AND GO FROM THERE

            LowIOutLabel.Visible = True
            LowIOutLED.Visible = True
            HighIOutLabel.Text = "Indoor Out Too Hot"

            LowIOutLabel.Enabled = True                 ' STANDARD ENABLE
            LowIOutDisableLED.Visible = False

            'Change these based on the unit mode
            LowOOutLabel.Enabled = True                ' STANDARD ENABLE
            LowOOutDisableLED.Visible = False

            ' LOW OUTSIDE AIR TEMP PROTECTION
            HighOOutLabel.Enabled = True
            HighOOutDisableLED.Visible = False      'THIS MAY NOT BE VISIBLE FOR EVERY UNIT MODE


            ' Modes whose Case has no body keep the defaults set above; the constants in the
            ' comments give the numeric mode each named Case matches.
            Select Case eepromparameters(EE_UNIT_MODE)
                Case JALNODEX_AT_SERIES      '0 Used
                    OutdoorGroup.Visible = False
                    IndoorGroup.Visible = False
                    AT_Too_Hot_Group.Text = "AT-Series Cooling Mode"
                Case JALNODEX_M1_SERIES      '1 Used   M1-SERIES
                    OutdoorGroup.Visible = False            ' DOES NOT EXIST
                    LowIOutLabel.Enabled = False
                    LowIOutDisableLED.Visible = True
                Case JALNODEX_LGE_SERIES     '2 Used
                    OutdoorGroup.Visible = False
                Case JALNODEX_AT_DESUP_SERIES    '3 Used
                    OutdoorGroup.Visible = False
                    IndoorGroup.Visible = False
                    AT_Too_Hot_Group.Text = "M1-Series Cooling Mode"
                Case 4 'DON'T USE 4 ANYMORE
                Case 5
                Case 6
                Case 7
                Case AC2_MODE           '8 Used
                Case JALNODEX_PTHP_MODE     '9 Used
                    ' The indoor-low and outdoor-high protections are disabled only when the
                    ' cooling control type is 0 or 1; other control types keep the defaults.
                    If eepromparameters(EE_COOL_CTRL_TYPE) = 0 Or eepromparameters(EE_COOL_CTRL_TYPE) = 1 _
                        Then ' WSHP MODE PRESSURE HEATING
                        LowIOutLabel.Enabled = False
                        LowIOutDisableLED.Visible = True
                        HighOOutLabel.Enabled = False
                        HighOOutDisableLED.Visible = True

                    End If
                Case Is = 10
                Case Is = 11
                Case POOL_HEATER       '12 Used POOL HEATER GEN2 MODE
                    OutdoorGroup.Visible = False
                    LowIOutLabel.Visible = False
                    LowIOutLED.Visible = False
                    HighIOutLabel.Text = "Pool Water Too Hot"
                    ' In the pool heater mode the indoor group is hidden as well when the unit
                    ' function is heat pump, leaving neither indoor nor outdoor group visible.
                    If Unit_Function = HEAT_PUMP_MODE Then
                        IndoorGroup.Visible = False
                    End If
                Case Is = 13
                Case Is = 14
                Case Is = 15
                    LowIOutLabel.Enabled = False
                    LowIOutDisableLED.Visible = True
                Case Is = 16
                Case Is = 18
                    LowIOutLabel.Enabled = False
                    LowIOutDisableLED.Visible = True
                    HighOOutLabel.Enabled = False
                    HighOOutDisableLED.Visible = True
                    WC_Group.Visible = True
            End Select


            ' Only modes 0 to 3 show the multiple-defrost LED and the AT group; the AT group title
            ' set in the switch above applies only to modes 0 and 3.
            If eepromparameters(EE_UNIT_MODE) = 0 Or eepromparameters(EE_UNIT_MODE) = 3 Or _
               eepromparameters(EE_UNIT_MODE) = 1 Or eepromparameters(EE_UNIT_MODE) = 2 Then
                MultDefrostLabel.Visible = True
                LedMultDefrost.Visible = True
                AT_Too_Hot_Group.Visible = True
            Else
                MultDefrostLabel.Visible = False
                LedMultDefrost.Visible = False
                AT_Too_Hot_Group.Visible = False
            End If

            If eepromparameters(EE_UNIT_MODE) = 18 Then ' 410-134 MODE
                Stage1Group.Text = "STAGE 1 - R410a"
                Stage2Group.Text = "STAGE 2 - R134a"
            Else
                Stage1Group.Text = "STAGE 1"
                Stage2Group.Text = "STAGE 2"
            End If
            ' The unit labels follow the same configuration bit that selects converted or raw
            ' cutout values in the first phase.
            If CheckBitParameter(6, 9) = True Then
                UnitsLabel1.Text = "kPA"
                UnitsLabel2.Text = "kPA"
            Else
                UnitsLabel1.Text = "PSIG"
                UnitsLabel2.Text = "PSIG"
            End If

            ' A set bit keeps outdoor flow monitoring active: its label and count stay enabled and
            ' the three disable LEDs are hidden. A clear bit greys those controls out, shows the
            ' disable LEDs and hides the limit text.
            If CheckBitParameter(EE_DISL_ALM_RLY, ODFLO_OFF_BIT) = True Then
                ODFLOLabel.Enabled = True
                ODFLO_Count.Enabled = True
                LedDisableODFLO.Visible = False
                LedDisableODFLOPerm.Visible = False
                LedDisableODFlow.Visible = False
                ODFLO_Count.Enabled = True
                ODFLOMaxCount.Visible = True
            Else
                ODFLOLabel.Enabled = False
                ODFLO_Count.Enabled = False

                LedDisableODFLO.Visible = True
                LedDisableODFLOPerm.Visible = True
                LedDisableODFlow.Visible = True
                ODFLO_Count.Enabled = False
                ODFLOMaxCount.Visible = False
            End If
            ' The water-valve wording depends on the WVALVE point, which is read only when
            ' parameters change, so the label does not follow later valve changes until the next
            ' layout rebuild.
            If eepromparameters(EE_UNIT_MODE) = 9 Or eepromparameters(EE_UNIT_MODE) = 10 Or eepromparameters(EE_UNIT_MODE) = 19 Or eepromparameters(EE_UNIT_MODE) = 18 Then
                If obj(WVALVE).BoolValue = True Then
                    ODFLOLabel.Text = "Outdoor"
                Else
                    ODFLOLabel.Text = "Outdoor WV"
                End If
            Else
                ODFLOLabel.Text = "Outdoor"
            End If
            ' Indoor flow uses bit 3 of parameter 8 with the same enable and disable pattern as
            ' the outdoor flow block above.
            If CheckBitParameter(8, 3) = True Then
                IDFLOLabel.Enabled = True
                IDFLO_Count.Enabled = True

                LedDisableIDFLO.Visible = False
                LedDisableIDFLOPerm.Visible = False
                LedDisableIDFlow.Visible = False
                IDFLO_Count.Enabled = True
                IDFLOMaxCount.Visible = True
            Else
                IDFLOLabel.Enabled = False
                IDFLO_Count.Enabled = False

                LedDisableIDFLO.Visible = True
                LedDisableIDFLOPerm.Visible = True
                LedDisableIDFlow.Visible = True
                IDFLO_Count.Enabled = False
                IDFLOMaxCount.Visible = False
            End If

            ' The PM1 and PM2 rows are gated by the LPS1 and LPS2 bits of the alarm-relay
            ' parameter; each stage's limit label is hidden when its row is disabled.
            If CheckBitParameter(EE_DISL_ALM_RLY, LPS1_OFF_BIT) = True Then
                PM1Label.Enabled = True
                LedDisablePM1.Visible = False
                PM1_Count.Enabled = True
                LedDisablePM1Perm.Visible = False
                PMMaxCount.Visible = True
            Else
                PM1Label.Enabled = False
                LedDisablePM1.Visible = True
                PM1_Count.Enabled = False
                LedDisablePM1Perm.Visible = True
                PMMaxCount.Visible = False
            End If

            If CheckBitParameter(EE_DISL_ALM_RLY, LPS2_OFF_BIT) = True Then
                PM2Label.Enabled = True
                LedDisablePM2.Visible = False
                PM2_Count.Enabled = True
                LedDisablePM2Perm.Visible = False
                PMMaxCount_2.Visible = True
            Else
                PM2Label.Enabled = False
                LedDisablePM2.Visible = True
                PM2_Count.Enabled = False
                LedDisablePM2Perm.Visible = True
                PMMaxCount_2.Visible = False
            End If

            ' Compressor and compressor-status rows are gated by bits of the expansion alarm-relay
            ' parameter, one bit per stage, using the same pattern.
            If CheckBitParameter(EE_DISC_ALM_RLY_EXP, CM1_OFF_BIT) = True Then
                CM1Label.Enabled = True
                LedDisableCM1.Visible = False
                LedDisableCM1Perm.Visible = False
                CM1_Count.Enabled = True
                CMMaxCount.Visible = True
            Else
                CM1Label.Enabled = False
                LedDisableCM1.Visible = True
                LedDisableCM1Perm.Visible = True
                CM1_Count.Enabled = False
                CMMaxCount.Visible = False
            End If

            If CheckBitParameter(EE_DISC_ALM_RLY_EXP, CM2_OFF_BIT) = True Then
                CM2Label.Enabled = True
                LedDisableCM2.Visible = False
                LedDisableCM2Perm.Visible = False
                CM2_Count.Enabled = True
                CMMaxCount_2.Visible = True
            Else
                CM2Label.Enabled = False
                LedDisableCM2.Visible = True
                LedDisableCM2Perm.Visible = True
                CM2_Count.Enabled = False
                CMMaxCount_2.Visible = False
            End If

            If CheckBitParameter(EE_DISC_ALM_RLY_EXP, C1STATUS_OFF_BIT) = True Then
                Status1Label.Enabled = True
                C1StatusCount.Enabled = True
                LedDisableC1Status.Visible = False
                LedDisableC1StatusPerm.Visible = False
                CSMaxCount.Visible = True
            Else
                Status1Label.Enabled = False
                C1StatusCount.Enabled = False
                LedDisableC1Status.Visible = True
                LedDisableC1StatusPerm.Visible = True
                CSMaxCount.Visible = False
            End If

            If CheckBitParameter(EE_DISC_ALM_RLY_EXP, C2STATUS_OFF_BIT) = True Then
                Status2Label.Enabled = True
                C2StatusCount.Enabled = True
                LedDisableC2Status.Visible = False
                LedDisableC2StatusPerm.Visible = False
                CSMaxCount_2.Visible = True
            Else
                Status2Label.Enabled = False
                C2StatusCount.Enabled = False
                LedDisableC2Status.Visible = True
                LedDisableC2StatusPerm.Visible = True
                CSMaxCount_2.Visible = False
            End If

            ' Condensate has three outcomes: enabled for modes 0, 1 and 3 or DOAS and pool heater
            ' models, shown but disabled with its disable LEDs for VRF models, and hidden entirely
            ' for everything else.
            CondensateLabel.Visible = True
            LedCondensate.Visible = True
            LedCondensatePermanent.Visible = True
            If (eepromparameters(EE_UNIT_MODE) = 0) Or (eepromparameters(EE_UNIT_MODE) = 3) _
            Or (eepromparameters(EE_UNIT_MODE) = 1) Or (Unit_Model = DOAS_MODEL) _
                Or (Unit_Model = POOL_HEATER) Then
                CondensateLabel.Enabled = True
                LedDisableCondensate.Visible = False
                LedDisableCondensatePermanent.Visible = False
            Else
                If Unit_Model = VRF_MODEL Then
                    CondensateLabel.Enabled = False
                    LedDisableCondensate.Visible = True
                    LedDisableCondensatePermanent.Visible = True
                Else
                    CondensateLabel.Visible = False
                    LedCondensate.Visible = False
                    LedCondensatePermanent.Visible = False
                End If
            End If

            ' Stage 2 appears for mode 20 only when bit 7 of the mode select parameter is set, and
            ' always for mode 18. The taller layout grows the list by 238 (326 to 564) and the tab
            ' control and form by 242 each, keeping the form 40 taller than its tab control in
            ' both layouts.
            If (eepromparameters(EE_UNIT_MODE) = 20) And CheckBitParameter(EE_UNIT_MODE_SELECT, 7) = True Then
                Stage2Group.Visible = True
                AlarmsList.Height = 564
                AlarmsTabControl.Height = 652
                Me.Height = 692
            ElseIf (eepromparameters(EE_UNIT_MODE) = 18) Then
                Stage2Group.Visible = True
                AlarmsList.Height = 564
                AlarmsTabControl.Height = 652
                Me.Height = 692
            Else
                Stage2Group.Visible = False
                AlarmsList.Height = 326
                AlarmsTabControl.Height = 410
                Me.Height = 450

            End If

        End If

    End Sub

End Class
