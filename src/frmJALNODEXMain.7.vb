' Refreshes the main monitoring window and the alarm window from the controller data held in
' shared state: the object table obj(), the eepromparameters() array and module-level flags.
' UpdateForms runs in two halves. The first half runs on every call and repaints LEDs, labels and
' menu states. It adds an alarm or fault to the list only when that alarm or fault first appears,
' and pushes updates to whichever MDI child forms are open. The second half runs only when
' ParameterChanged has moved since the previous call. It re-reads model, size, function and
' refrigerant and rebuilds the model texts and the menu and group visibility. The first half reads
' Unit_Model and AT_Model, which only the second half sets, so each repaint uses the values from
' the most recent parameter pass.
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the main form and frmAlarms from the current obj() and eepromparameters() values.
    ''' It is meant to be called repeatedly, and the method keeps no timer of its own. Each alarm
    ''' block pairs an LED image with a Recorded flag, so a list entry is written once when a
    ''' condition rises and the flag rearms only when the condition clears. Everything after the
    ''' ParameterChanged test is skipped unless parameters have changed since the previous call.
    ''' </summary>
    Sub UpdateForms()

        'If the form is displayed, update it, otherwise just wait...

        Select Case Unit_Model
            ' Unit_Model here is the value stored by the previous parameter pass further down, not
            ' a fresh read of eepromparameters(0).
            Case 20 'Commercial W Chiller
                Stage1ServiceToolStripMenuItem.Text = "Stage 1 Service Mode"
                ' Bit 12 of parameter 6 decides whether the second stage service item is offered
                ' on model 20. Every other model hides it and renames the stage 1 item to cover
                ' the whole system.
                If CheckBitParameter(6, 12) = True Then
                    Stage2ServiceToolStripMenuItem.Visible = True
                Else
                    Stage2ServiceToolStripMenuItem.Visible = False
                End If

            Case Else ' All other models
                Stage1ServiceToolStripMenuItem.Text = "System Service Mode"
                Stage2ServiceToolStripMenuItem.Visible = False
        End Select

        'Menu Change, READ ALL PARAMETERS
        If CheckBit(obj(84).status, LCD_MENU_CHANGE) = True Then
            ' Reacts to the LCD_MENU_CHANGE bit in the status of object 84 only on its rising
            ' edge. LCDChangeDone stops SendReadParameters from being called again on every pass
            ' while the bit stays set. The flag rearms only once the bit has been seen clear, so a
            ' bit that stays set for ten passes triggers exactly one full parameter read.
            If LCDChangeDone = False Then
                SendReadParameters()
                LCDChangeDone = True
            End If
        Else
            LCDChangeDone = False
        End If

        WaterLineFluids()

        ' Builds the BACnet instance number from two stored words, low and high. The high word is
        ' capped at 14 before use. Example: low 100 and high 2 give 2 * 65536 + 100 = 131172. A
        ' stored high word of 20 is treated as 14, giving 917504 + low.
        InstanceNoLow = eepromparameters(129)
        InstanceNoHigh = eepromparameters(130)
        If InstanceNoHigh > 14 Then InstanceNoHigh = 14
        ' When the high word is 0, the instance is just the low word. The multiply in the Else
        ' branch would give the same value for 0.
        If InstanceNoHigh = 0 Then
            InstanceNo = InstanceNoLow
        Else
            InstanceNo = (InstanceNoHigh * 65536) + InstanceNoLow
        End If

        ' The AT units are in defrost whenever object 88 holds any value other than 0, 1 or 8. For
        ' example, a value of 3 sets AT_In_Defrost, while 8 clears it. Non-AT units are always
        ' reported as not in defrost. AT_Model comes from the parameter section below, so on the
        ' very first call it still holds whatever value it started with.
        If AT_Model = True Then
            If obj(88).IntValue <> 0 And obj(88).IntValue <> 1 And obj(88).IntValue <> 8 Then
                AT_In_Defrost = True
            Else
                AT_In_Defrost = False
            End If
        Else
            AT_In_Defrost = False
        End If

        ' Str() puts a leading space before non-negative numbers, which gives the gap after "MAC:"
        ' and "Instance:". SysTimers(43) is formatted in minutes by TimeToStrMins.
        BACnetInfo.Text = "BACnet Info - MAC: " & Str(eepromparameters(127)) & "  Instance: " & Str(InstanceNo) & "  Timeout: " & TimeToStrMins(SysTimers(43))
        ObjectsStatus.Text = "Read " & ObjectsRead.Text & " of " & NumberOfObjects.Text & " Objects"
        ' The object read counter and the debug label are shown only while DebugManualTemps is
        ' set.
        If DebugManualTemps = True Then
            DebugLabel.Visible = True
            ObjectsStatus.Visible = True
        Else
            DebugLabel.Visible = False
            ObjectsStatus.Visible = False
        End If


        'AUTO DISPLAY ALARM SCREEN
        If obj(78).IntValue > 0 Or obj(80).IntValue > 0 Or obj(79).IntValue > 0 Then
            ' The three auto-display blocks share AlarmFormDisplayed. Whichever block fires first
            ' in a pass picks the tab, and the later blocks see the flag already set and do
            ' nothing. If objects 78 and 77 are both non-zero, the alarms tab (page 0) wins over
            ' page 2. Nothing in this method clears the flag, so within this method the window is
            ' popped up only once.
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                frmAlarms.AlarmsTab.BringToFront()
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(0)
                AlarmFormDisplayed = True
            End If
        End If

        If obj(77).IntValue > 0 Then
            ' A non-zero object 77 (the limit bits tested below) opens the alarm window on tab
            ' page 2, unless an earlier block in this pass already opened it.
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(2)
                AlarmFormDisplayed = True
            End If
        End If

        ' Objects 89 and 82, or any of the pressure faults 51 to 54, open the alarm window on tab
        ' page 3. Objects 51 to 54 are tested through IsFault, the same calls used by the fault
        ' LEDs further down.
        If obj(89).IntValue > 0 Or obj(82).IntValue > 0 Or IsFault(51) Or IsFault(52) Or IsFault(53) Or IsFault(54) Then
            If AlarmFormDisplayed = False Then
                frmAlarms.Show()
                frmAlarms.BringToFront()
                frmAlarms.AlarmsTabControl.SelectedTab = frmAlarms.AlarmsTabControl.TabPages(3)
                AlarmFormDisplayed = True
            End If
        End If

        'LIMITS
        If CheckBit(obj(77).IntValue, OFF_LOW_I_OUT) = True Then
            ' Each limit is one bit of object 77's IntValue, so several limits can show at once.
            ' The LED always tracks the bit. The list line, stamped with the current date and
            ' time, is added only while the LimitRecorded flag is clear. If the bit is set for
            ' many passes, it logs once. If it clears and sets again, it logs a second entry.
            frmAlarms.LowIOutLED.Image = BlueOn16.Image
            If LimitRecordedLowIOut = False Then
                ' The vbTab count differs between messages so that the timestamps line up in the
                ' list for message texts of different lengths.
                JALNODEXMainAlarmsList.Items.Add("Indoor OUT Too Cold " & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedLowIOut = True
            End If
        Else
            frmAlarms.LowIOutLED.Image = BlueOff16.Image
            LimitRecordedLowIOut = False
        End If

        If CheckBit(obj(77).IntValue, OFF_HIGH_I_OUT) = True Then
            ' The high limits use the red image set and the low limits use the blue set, so hot
            ' and cold conditions are told apart by colour.
            frmAlarms.HighIOutLED.Image = RedOn16.Image
            If LimitRecordedHighIOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Indoor OUT Too Hot  " & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedHighIOut = True
            End If
        Else
            frmAlarms.HighIOutLED.Image = RedOff16.Image
            LimitRecordedHighIOut = False
        End If

        If CheckBit(obj(77).IntValue, OFF_LOW_O_OUT) = True Then
            frmAlarms.LowOOutLED.Image = BlueOn16.Image
            If LimitRecordedLowOOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor OUT Too Cold" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedLowOOut = True
            End If
        Else
            frmAlarms.LowOOutLED.Image = BlueOff16.Image
            LimitRecordedLowOOut = False
        End If

        If CheckBit(obj(77).IntValue, OFF_HIGH_O_OUT) = True Then
            frmAlarms.HighOOutLED.Image = RedOn16.Image
            If LimitRecordedHighOOut = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor OUT Too Hot " & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedHighOOut = True
            End If
        Else
            frmAlarms.HighOOutLED.Image = RedOff16.Image
            LimitRecordedHighOOut = False
        End If

        If CheckBit(obj(77).IntValue, STAGE1_OFF_TOO_HOT) = True Then
            ' The stage 1 and stage 2 "off, too hot" bits follow the same latch pattern as the
            ' outlet limits, with one tab fewer because their texts are longer.
            frmAlarms.Stage1_Off_Too_Hot_LED.Image = RedOn16.Image
            If LimitRecordedS1TooHot = False Then
                JALNODEXMainAlarmsList.Items.Add("S1 Off-Outside Too Hot (Cooling)" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedS1TooHot = True
            End If
        Else
            frmAlarms.Stage1_Off_Too_Hot_LED.Image = RedOff16.Image
            LimitRecordedS1TooHot = False
        End If

        If CheckBit(obj(77).IntValue, STAGE2_OFF_TOO_HOT) = True Then
            frmAlarms.Stage2_Off_Too_Hot_LED.Image = RedOn16.Image
            If LimitRecordedS2TooHot = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Off-Outside Too Hot (Cooling)" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedS2TooHot = True
            End If
        Else
            frmAlarms.Stage2_Off_Too_Hot_LED.Image = RedOff16.Image
            LimitRecordedS2TooHot = False
        End If


        'PERM ALARMS

        If CheckAlarmEvent(PERMANENT_ALARM_E.EV1_S1LPSHeat) = True Then
            ' Three events share the stage 1 low pressure LED, tested in a fixed order: heat, then
            ' cool, then hydronic. Only the first true one is handled in a pass. The refrigerant
            ' events use AlarmRecordedLPS1 and the hydronic event uses AlarmRecordedLPS1_HYD. Each
            ' branch clears the other flag, so a switch from a heat alarm to a hydronic alarm adds
            ' a new entry.
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1 = False Then
                ' Models 20 and 18 prefix the text with "S1", because those models have a second
                ' stage that logs its own pressure alarms. Every pressure alarm text includes the
                ' Limit_cnt of the matching object, 51 for stage 1 low pressure.
                If Unit_Model = 20 Or Unit_Model = 18 Then
                    JALNODEXMainAlarmsList.Items.Add("S1 Low Pressure HEAT Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("Low Pressure HEAT Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                End If
                AlarmRecordedLPS1 = True
            End If
            AlarmRecordedLPS1_HYD = False
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV2_S1LPSCool) = True Then
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1 = False Then
                If Unit_Model = 20 Or Unit_Model = 18 Then
                    JALNODEXMainAlarmsList.Items.Add("S1 Low Pressure COOL Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("Low Pressure COOL Alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                End If
                AlarmRecordedLPS1 = True
            End If
            AlarmRecordedLPS1_HYD = False
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV12_TF_HYD_LPS_HEAT) = True Then
            frmAlarms.LedLPS1_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS1_HYD = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Pressure HYD alarm [" & Str(obj(51).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLPS1_HYD = True
            End If
            AlarmRecordedLPS1 = False
        Else
            ' When no stage 1 low pressure event is active but the IGNORE_LOW_STAGE1 bit in object
            ' 78's status is set, the LED shows white. Both Recorded flags are left as they are.
            ' So if an alarm clears and comes back while ignoring is on, no new list entry is
            ' written. The flags rearm only when ignoring is off.
            If CheckBit(obj(78).status, IGNORE_LOW_STAGE1) = True Then
                frmAlarms.LedLPS1_Alarm.Image = WhiteOn16.Image
            Else
                frmAlarms.LedLPS1_Alarm.Image = BlueOff16.Image
                AlarmRecordedLPS1 = False
                AlarmRecordedLPS1_HYD = False
            End If
        End If

        ' The permanent LED is driven by CheckPermAlarmEvent, separately from the active LED
        ' above, so the two can differ. For example, a permanent event may stay lit after the
        ' active event has cleared. This LED never writes to the list.
        If (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV1_S1LPSHeat) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV2_S1LPSCool) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV12_TF_HYD_LPS_HEAT) = True) Then
            frmAlarms.LedLPS1_Permanent.Image = BlueOn16.Image
        Else
            frmAlarms.LedLPS1_Permanent.Image = BlueOff16.Image
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV3_S1HPSHeat) = True Then
            ' The stage 1 high pressure LED follows the same three-way order as the low pressure
            ' block, using object 52's Limit_cnt. Here the Else branch has no ignore bit and
            ' always clears both flags.
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1 = False Then
                If Unit_Model = 20 Or Unit_Model = 18 Then
                    JALNODEXMainAlarmsList.Items.Add("S1 High Pressure HEAT Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("High Pressure HEAT Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                End If
                AlarmRecordedHPS1 = True
            End If
            AlarmRecordedHPS1_HYD = False
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV4_S1HPSCool) = True Then
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1 = False Then
                If Unit_Model = 20 Or Unit_Model = 18 Then
                    JALNODEXMainAlarmsList.Items.Add("High Pressure S1 COOL Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("High Pressure COOL Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                End If
                AlarmRecordedHPS1 = True
            End If
            AlarmRecordedHPS1_HYD = False
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV13_TF_HYD_HPS_HEAT) = True Then
            frmAlarms.LedHPS1_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS1_HYD = False Then
                JALNODEXMainAlarmsList.Items.Add("High Pressure HYD Alarm [" & Str(obj(52).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedHPS1_HYD = True
            End If
            AlarmRecordedHPS1 = False
        Else
            frmAlarms.LedHPS1_Alarm.Image = RedOff16.Image
            AlarmRecordedHPS1 = False
            AlarmRecordedHPS1_HYD = False
        End If

        If (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV3_S1HPSHeat) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV4_S1HPSCool) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV13_TF_HYD_HPS_HEAT) = True) Then
            frmAlarms.LedHPS1_Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedHPS1_Permanent.Image = RedOff16.Image
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV17_S2LPSHeat) = True Then
            ' The stage 2 pressure LEDs have heat and cool events only, with no hydronic variant,
            ' so each needs a single Recorded flag. The counts come from objects 53 and 54.
            frmAlarms.LedLPS2_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Low Pressure HEAT Alarm [" & Str(obj(53).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLPS2 = True
            End If
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV18_S2LPSCool) = True Then
            frmAlarms.LedLPS2_Alarm.Image = BlueOn16.Image
            If AlarmRecordedLPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Low Pressure COOL Alarm [" & Str(obj(53).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLPS2 = True
            End If
        Else
            ' Stage 2 low pressure has its own ignore bit, IGNORE_LOW_STAGE2, in object 80's
            ' status. It keeps the latch set in the same way as stage 1.
            If CheckBit(obj(80).status, IGNORE_LOW_STAGE2) = True Then
                frmAlarms.LedLPS2_Alarm.Image = WhiteOn16.Image
            Else
                frmAlarms.LedLPS2_Alarm.Image = BlueOff16.Image
                AlarmRecordedLPS2 = False
            End If
        End If

        If (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV17_S2LPSHeat) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV18_S2LPSCool) = True) Then
            frmAlarms.LedLPS2_Permanent.Image = BlueOn16.Image
        Else
            frmAlarms.LedLPS2_Permanent.Image = BlueOff16.Image
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV19_S2_HPSHeat) = True Then
            frmAlarms.LedHPS2_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 High Pressure HEAT Alarm [" & Str(obj(54).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedHPS2 = True
            End If
        ElseIf CheckAlarmEvent(PERMANENT_ALARM_E.EV20_S2_HPSCool) = True Then
            frmAlarms.LedHPS2_Alarm.Image = RedOn16.Image
            If AlarmRecordedHPS2 = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 High Pressure COOL Alarm [" & Str(obj(54).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedHPS2 = True
            End If
        Else
            frmAlarms.LedHPS2_Alarm.Image = RedOff16.Image
            AlarmRecordedHPS2 = False
        End If

        If (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV19_S2_HPSHeat) = True) Or (CheckPermAlarmEvent(PERMANENT_ALARM_E.EV20_S2_HPSCool) = True) Then
            frmAlarms.LedHPS2_Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedHPS2_Permanent.Image = RedOff16.Image
        End If


        If IsAlarm(13) = True Then
            ' IsAlarm takes an object index, and the text shows the Limit_cnt of that same object.
            ' For example, IsAlarm(13) is paired with obj(13).Limit_cnt. Keep the two indices
            ' equal when adding a similar block.
            frmAlarms.LedCM1_Alarm.Image = RedOn16.Image
            If AlarmRecordedCM1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor Monitor#1 Alarm [" & Str(obj(13).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedCM1 = True
            End If
        Else
            frmAlarms.LedCM1_Alarm.Image = RedOff16.Image
            AlarmRecordedCM1 = False
        End If


        If IsAlarm(14) = True Then
            frmAlarms.LedCM2_Alarm.Image = RedOn16.Image
            If AlarmRecordedCM2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor Monitor#2 Alarm [" & Str(obj(14).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedCM2 = True
            End If
        Else
            frmAlarms.LedCM2_Alarm.Image = RedOff16.Image
            AlarmRecordedCM2 = False
        End If


        If IsAlarm(56) = True Then
            ' The compressor status blocks for objects 56 and 57 repeat the latch pattern with
            ' their own Recorded flags. Reusing another block's flag would stop one of the two
            ' from logging.
            frmAlarms.LedC1Status_Alarm.Image = RedOn16.Image
            If AlarmRecordedC1Status = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor#1 Status Alarm [" & Str(obj(56).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedC1Status = True
            End If
        Else
            frmAlarms.LedC1Status_Alarm.Image = RedOff16.Image
            AlarmRecordedC1Status = False
        End If


        If IsAlarm(57) = True Then
            frmAlarms.LedC2Status_Alarm.Image = RedOn16.Image
            If AlarmRecordedC2Status = False Then
                JALNODEXMainAlarmsList.Items.Add("Compressor#2 Status Alarm [" & Str(obj(57).Limit_cnt) & " ]" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedC2Status = True
            End If
        Else
            frmAlarms.LedC2Status_Alarm.Image = RedOff16.Image
            AlarmRecordedC2Status = False
        End If


        If IsAlarm(11) = True Then
            ' The phase monitor alarms for objects 11 and 12 use two tabs, because their texts are
            ' shorter than the compressor texts.
            frmAlarms.LedPM1_Alarm.Image = RedOn16.Image
            If AlarmRecordedPM_1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Phase Monitor#1 Alarm [" & Str(obj(11).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedPM_1 = True
            End If
        Else
            frmAlarms.LedPM1_Alarm.Image = RedOff16.Image
            AlarmRecordedPM_1 = False
        End If


        If IsAlarm(12) = True Then
            frmAlarms.LedPM2_Alarm.Image = RedOn16.Image
            If AlarmRecordedPM_2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Phase Monitor#2 Alarm [" & Str(obj(12).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedPM_2 = True
            End If
        Else
            frmAlarms.LedPM2_Alarm.Image = RedOff16.Image
            AlarmRecordedPM_2 = False
        End If


        If IsAlarm(9) = True Then
            ' The flow alarms for objects 9 and 10 follow the same pattern. Only the outdoor and
            ' indoor flags keep them from suppressing each other's entries.
            frmAlarms.LedODFLO_Alarm.Image = RedOn16.Image
            If AlarmRecordedODFLO = False Then
                JALNODEXMainAlarmsList.Items.Add("Outdoor Flow Alarm [" & Str(obj(9).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedODFLO = True
            End If
        Else
            frmAlarms.LedODFLO_Alarm.Image = RedOff16.Image
            AlarmRecordedODFLO = False
        End If


        If IsAlarm(10) = True Then
            frmAlarms.LedIDFLO_Alarm.Image = RedOn16.Image
            If AlarmRecordedIDFLO = False Then
                JALNODEXMainAlarmsList.Items.Add("Indoor Flow Alarm [" & Str(obj(10).Limit_cnt) & " ]" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedIDFLO = True
            End If
        Else
            frmAlarms.LedIDFLO_Alarm.Image = RedOff16.Image
            AlarmRecordedIDFLO = False
        End If


        If IsAlarm(58) = True Then
            ' The condensate text (object 58) has no Limit_cnt, so it takes three tabs to reach
            ' the timestamp column.
            frmAlarms.LedCondensate.Image = RedOn16.Image
            If AlarmRecordedCondensate = False Then
                JALNODEXMainAlarmsList.Items.Add("Condensate Alarm" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedCondensate = True
            End If
        Else
            frmAlarms.LedCondensate.Image = RedOff16.Image
            AlarmRecordedCondensate = False
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV5_S1LOC) = True Then
            ' The low charge event is shown twice. This block covers the active event and writes
            ' one list line, and the next block covers the permanent event and writes a different
            ' line. If both are true in the same pass, two entries are added.
            frmAlarms.LedLowCharge1.Image = RedOn16.Image
            If AlarmRecordedLowCharge1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Charge/EEV #1 Alarm" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLowCharge1 = True
            End If
        Else
            frmAlarms.LedLowCharge1.Image = RedOff16.Image
            AlarmRecordedLowCharge1 = False
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV5_S1LOC) = True Then
            ' The permanent loss of charge LED has its own AlarmRecordedLOC1 latch. The entry is
            ' written when the permanent state first appears, whether or not the active entry
            ' above was already logged.
            frmAlarms.LedLOC1_Permanent.Image = RedOn16.Image
            If AlarmRecordedLOC1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Loss of Charge#1 Alarm" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLOC1 = True
            End If
        Else
            frmAlarms.LedLOC1_Permanent.Image = RedOff16.Image
            AlarmRecordedLOC1 = False
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV6_S1PM) = True Then
            ' The phase monitor and condensate permanent LEDs only change their images. They add
            ' no list entries, so they need no Recorded flags.
            frmAlarms.LedPM1Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedPM1Permanent.Image = RedOff16.Image
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV10_CONDENSATE) = True Then
            frmAlarms.LedCondensatePermanent.Image = RedOn16.Image
        Else
            frmAlarms.LedCondensatePermanent.Image = RedOff16.Image
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV11_MULT_DEFROST) = True Then
            ' The multiple defrost condition is read only from the permanent event set, and it is
            ' logged once per appearance.
            frmAlarms.LedMultDefrost.Image = RedOn16.Image
            If AlarmRecordedMultDefrost = False Then
                JALNODEXMainAlarmsList.Items.Add("Multiple Defrosts Alarm" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedMultDefrost = True
            End If
        Else
            frmAlarms.LedMultDefrost.Image = RedOff16.Image
            AlarmRecordedMultDefrost = False
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV9_S1NotPumping) = True Then
            ' The not-pumping events for stage 1 (EV9) and stage 2 (EV25) are active alarms with
            ' separate latches.
            frmAlarms.LedS1NotPumpingAlarm.Image = RedOn16.Image
            If AlarmRecordedS1NotPumping = False Then
                JALNODEXMainAlarmsList.Items.Add("S1 Not Pumping/MAN / HP Alarm" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedS1NotPumping = True
            End If
        Else
            frmAlarms.LedS1NotPumpingAlarm.Image = RedOff16.Image
            AlarmRecordedS1NotPumping = False
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV25_S2NotPumping) = True Then
            frmAlarms.LedS2NotPumpingAlarm.Image = RedOn16.Image
            If AlarmRecordedS2NotPumping = False Then
                JALNODEXMainAlarmsList.Items.Add("S2 Not Pumping / MAN HP Alarm" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedS2NotPumping = True
            End If
        Else
            frmAlarms.LedS2NotPumpingAlarm.Image = RedOff16.Image
            AlarmRecordedS2NotPumping = False
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) = True Then
            ' The master permanent LEDs use the 24-pixel images, so they stand out from the
            ' 16-pixel LEDs. On models 20 and 18 the stage 1 text carries "#1" so it can be told
            ' apart from the stage 2 master below.
            frmAlarms.LedMaster1Permanent.Image = RedOn24.Image
            If AlarmRecordedPERM1 = False Then
                If Unit_Model = 20 Or Unit_Model = 18 Then
                    JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM#1" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                Else
                    JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                End If
                AlarmRecordedPERM1 = True
            End If
        Else
            frmAlarms.LedMaster1Permanent.Image = RedOff24.Image
            AlarmRecordedPERM1 = False
        End If


        If CheckAlarmEvent(PERMANENT_ALARM_E.EV21_S2LOC) = True Then
            ' The stage 2 low charge blocks mirror the stage 1 pair above: an active entry and a
            ' permanent entry, each with its own latch.
            frmAlarms.LedLowCharge2.Image = RedOn16.Image
            If AlarmRecordedLowCharge2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Charge/EEV #2 alarm" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLowCharge2 = True
            End If
        Else
            frmAlarms.LedLowCharge2.Image = RedOff16.Image
            AlarmRecordedLowCharge2 = False
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV21_S2LOC) = True Then
            frmAlarms.LedLOC2_Permanent.Image = RedOn16.Image
            If AlarmRecordedLOC2 = False Then
                JALNODEXMainAlarmsList.Items.Add("Loss of Charge#2 alarm" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedLOC2 = True
            End If
        Else
            frmAlarms.LedLOC2_Permanent.Image = RedOff16.Image
            AlarmRecordedLOC2 = False
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV22_S2PM) = True Then
            frmAlarms.LedPM2Permanent.Image = RedOn16.Image
        Else
            frmAlarms.LedPM2Permanent.Image = RedOff16.Image
        End If


        If CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) = True Then
            frmAlarms.LedMaster2Permanent.Image = RedOn24.Image
            If AlarmRecordedPERM2 = False Then
                JALNODEXMainAlarmsList.Items.Add("PERMANENT ALARM#2" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                AlarmRecordedPERM2 = True
            End If
        Else
            frmAlarms.LedMaster2Permanent.Image = RedOff24.Image
            AlarmRecordedPERM2 = False
        End If


        If CheckBit(obj(77).IntValue, STAGE1_OFF_S2_ALARM) = True Then
            ' The two cross-stage shutdown bits in object 77 log when one stage is held off
            ' because of the other stage's alarm.
            frmAlarms.S1offS2AlarmLED.Image = RedOn16.Image
            If LimitRecordedS1offS2Alarm = False Then
                JALNODEXMainAlarmsList.Items.Add("Stage 1 Off due to Stage 2 Alarm" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedS1offS2Alarm = True
            End If
        Else
            frmAlarms.S1offS2AlarmLED.Image = RedOff16.Image
            LimitRecordedS1offS2Alarm = False
        End If

        If CheckBit(obj(77).IntValue, STAGE2_OFF_S1_ALARM) = True Then
            frmAlarms.S2offS1AlarmLED.Image = RedOn16.Image
            If LimitRecordedS2offS1Alarm = False Then
                JALNODEXMainAlarmsList.Items.Add("Stage 2 Off due to Stage 1 Alarm" & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                LimitRecordedS2offS1Alarm = True
            End If
        Else
            frmAlarms.S2offS1AlarmLED.Image = RedOff16.Image
            LimitRecordedS2offS1Alarm = False
        End If


        If IsFault(51) = True Then
            ' For faults, the LED idle state is green rather than an off image, so a cleared
            ' pressure fault shows as healthy instead of dark.
            frmAlarms.LPS1FaultLED.Image = RedOn16.Image
            If FaultRecordedLPS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("Low Pressure S1 Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedLPS1 = True
            End If
        Else
            frmAlarms.LPS1FaultLED.Image = GrnOn16.Image
            FaultRecordedLPS1 = False
        End If

        If IsFault(52) = True Then
            frmAlarms.HPS1FaultLED.Image = RedOn16.Image
            If FaultRecordedHPS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("High Pressure S1 Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedHPS1 = True
            End If
        Else
            frmAlarms.HPS1FaultLED.Image = GrnOn16.Image
            FaultRecordedHPS1 = False
        End If

        ' The stage 2 pressure fault rows apply only to models 20 and 18. On other models the
        ' labels are disabled and the LEDs show white-off. FaultRecordedLPS2 and FaultRecordedHPS2
        ' are left untouched there, so they keep their last values until the model changes back.
        If Unit_Model = 20 Or Unit_Model = 18 Then
            frmAlarms.LPS2FaultLabel.Enabled = True
            frmAlarms.HPS2FaultLabel.Enabled = True
            If IsFault(53) = True Then
                frmAlarms.LPS2FaultLED.Image = RedOn16.Image
                If FaultRecordedLPS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("Low Pressure S2 Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedLPS2 = True
                End If
            Else
                frmAlarms.LPS2FaultLED.Image = GrnOn16.Image
                FaultRecordedLPS2 = False
            End If


            If IsFault(54) = True Then
                frmAlarms.HPS2FaultLED.Image = RedOn16.Image
                If FaultRecordedHPS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("High Pressure S2 Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedHPS2 = True
                End If
            Else
                frmAlarms.HPS2FaultLED.Image = GrnOn16.Image
                FaultRecordedHPS2 = False
            End If
        Else
            frmAlarms.LPS2FaultLabel.Enabled = False
            frmAlarms.LPS2FaultLED.Image = WhiteOff16.Image
            frmAlarms.HPS2FaultLabel.Enabled = False
            frmAlarms.HPS2FaultLED.Image = WhiteOff16.Image
        End If


        ' TS1 and CTS are always checked. The other sensor rows are checked only when their bit in
        ' parameter 9 is set: bit 1 for TS2, 2 for HTS, 4 to 7 for the I/O sensors, 8 and 9 for
        ' the tanks.
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) = True Then
            frmAlarms.TS1FaultLED.Image = RedOn16.Image
            If FaultRecordedTS1 = False Then
                JALNODEXMainAlarmsList.Items.Add("TS1 Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedTS1 = True
            End If
        Else
            frmAlarms.TS1FaultLED.Image = GrnOn16.Image
            FaultRecordedTS1 = False
        End If


        ' When the parameter 9 bit is clear, the sensor row is greyed and shows white-off, and its
        ' Recorded flag is not reset. If the sensor is enabled again while its last fault was
        ' logged and never seen clear, it will not log again until the fault clears once.
        If CheckBitParameter(9, 1) = True Then
            frmAlarms.TS2FaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.TS2_FAULT) = True Then
                frmAlarms.TS2FaultLED.Image = RedOn16.Image
                If FaultRecordedTS2 = False Then
                    JALNODEXMainAlarmsList.Items.Add("TS2 Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedTS2 = True
                End If
            Else
                frmAlarms.TS2FaultLED.Image = GrnOn16.Image
                FaultRecordedTS2 = False
            End If
        Else
            frmAlarms.TS2FaultLabel.Enabled = False
            frmAlarms.TS2FaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 2) = True Then
            frmAlarms.HTSFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.HTS_FAULT) = True Then
                frmAlarms.HTSFaultLED.Image = RedOn16.Image
                If FaultRecordedHTS = False Then
                    JALNODEXMainAlarmsList.Items.Add("HTS(ODTS) Fault" & vbTab & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedHTS = True
                End If
            Else
                frmAlarms.HTSFaultLED.Image = GrnOn16.Image
                FaultRecordedHTS = False
            End If
        Else
            frmAlarms.HTSFaultLabel.Enabled = False
            frmAlarms.HTSFaultLED.Image = WhiteOff16.Image
        End If


        If CheckTSFault(TS_FAULTS_E.CTS_FAULT) = True Then
            frmAlarms.CTSFaultLED.Image = RedOn16.Image
            If FaultRecordedCTS = False Then
                JALNODEXMainAlarmsList.Items.Add("CTS (Calibration) Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedCTS = True
            End If
        Else
            frmAlarms.CTSFaultLED.Image = GrnOn16.Image
            FaultRecordedCTS = False
        End If


        If CheckBitParameter(9, 4) = True Then
            frmAlarms.I_INFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) = True Then
                frmAlarms.I_INFaultLED.Image = RedOn16.Image
                If FaultRecordedI_IN = False Then
                    JALNODEXMainAlarmsList.Items.Add("I_IN Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedI_IN = True
                End If
            Else
                frmAlarms.I_INFaultLED.Image = GrnOn16.Image
                FaultRecordedI_IN = False
            End If
        Else
            frmAlarms.I_INFaultLabel.Enabled = False
            frmAlarms.I_INFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 5) = True Then
            frmAlarms.I_OUTFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) = True Then
                frmAlarms.I_OUTFaultLED.Image = RedOn16.Image
                If FaultRecordedI_OUT = False Then
                    JALNODEXMainAlarmsList.Items.Add("I_OUT Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedI_OUT = True
                End If
            Else
                frmAlarms.I_OUTFaultLED.Image = GrnOn16.Image
                FaultRecordedI_OUT = False
            End If
        Else
            frmAlarms.I_OUTFaultLabel.Enabled = False
            frmAlarms.I_OUTFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 6) = True Then
            frmAlarms.O_INFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) = True Then
                frmAlarms.O_INFaultLED.Image = RedOn16.Image
                If FaultRecordedO_IN = False Then
                    JALNODEXMainAlarmsList.Items.Add("O_IN Sensor Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedO_IN = True
                End If
            Else
                frmAlarms.O_INFaultLED.Image = GrnOn16.Image
                FaultRecordedO_IN = False
            End If
        Else
            frmAlarms.O_INFaultLabel.Enabled = False
            frmAlarms.O_INFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 7) = True Then
            frmAlarms.O_OUTFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) = True Then
                frmAlarms.O_OUTFaultLED.Image = RedOn16.Image
                If FaultRecordedO_OUT = False Then
                    JALNODEXMainAlarmsList.Items.Add("O_OUT Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedO_OUT = True
                End If
            Else
                frmAlarms.O_OUTFaultLED.Image = GrnOn16.Image
                FaultRecordedO_OUT = False
            End If
        Else
            frmAlarms.O_OUTFaultLabel.Enabled = False
            frmAlarms.O_OUTFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 8) = True Then
            frmAlarms.ColdTankFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) = True Then
                frmAlarms.ColdTankFaultLED.Image = RedOn16.Image
                If FaultRecordedCOLD_TANK = False Then
                    JALNODEXMainAlarmsList.Items.Add("Cold Tank (AI4) Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedCOLD_TANK = True
                End If
            Else
                frmAlarms.ColdTankFaultLED.Image = GrnOn16.Image
                FaultRecordedCOLD_TANK = False
            End If
        Else
            frmAlarms.ColdTankFaultLabel.Enabled = False
            frmAlarms.ColdTankFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBitParameter(9, 9) = True Then
            frmAlarms.HotTankFaultLabel.Enabled = True
            If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) = True Then
                frmAlarms.HotTankFaultLED.Image = RedOn16.Image
                If FaultRecordedHOT_TANK = False Then
                    JALNODEXMainAlarmsList.Items.Add("Hot Tank (AI5) Sensor Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedHOT_TANK = True
                End If
            Else
                frmAlarms.HotTankFaultLED.Image = GrnOn16.Image
                FaultRecordedHOT_TANK = False
            End If
        Else
            frmAlarms.HotTankFaultLabel.Enabled = False
            frmAlarms.HotTankFaultLED.Image = WhiteOff16.Image
        End If


        If CheckBit(obj(89).IntValue, 5) = True Then
            ' Bits 0 to 7 and 12 to 13 of object 89's IntValue each drive one board fault LED. For
            ' example, bit 5 drives the flash LED and bit 7 drives the LCD LED. Any non-zero value
            ' in object 89 has already opened the alarm window on tab 3 above.
            frmAlarms.Flash_FaultLED.Image = RedOn16.Image
            ' The flash label text and colour switch on whether eepromparameters(0) is above 22.
            ' The label is set only while the flash bit is on, so it keeps its last text after the
            ' fault clears.
            If eepromparameters(0) > 22 Then
                frmAlarms.FlashLabel.Text = "Flash Memory FFFF"
                frmAlarms.FlashLabel.ForeColor = System.Drawing.Color.Red
            Else
                frmAlarms.FlashLabel.Text = "Flash Memory"
                frmAlarms.FlashLabel.ForeColor = System.Drawing.Color.Black
            End If
            If FaultRecordedFlash = False Then
                JALNODEXMainAlarmsList.Items.Add("Flash Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedFlash = True
            End If
        Else
            frmAlarms.Flash_FaultLED.Image = GrnOn16.Image
            FaultRecordedFlash = False
        End If


        If CheckBit(obj(89).IntValue, 7) = True Then
            frmAlarms.LCD_FaultLED.Image = RedOn16.Image
            If FaultRecordedLCD = False Then
                JALNODEXMainAlarmsList.Items.Add("LCD Display Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedLCD = True
            End If
        Else
            frmAlarms.LCD_FaultLED.Image = GrnOn16.Image
            FaultRecordedLCD = False
        End If


        If CheckBit(obj(89).IntValue, 4) = True Then
            frmAlarms.RTC_FaultLED.Image = RedOn16.Image
            If FaultRecordedRTC = False Then
                JALNODEXMainAlarmsList.Items.Add("Real Time Clock Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedRTC = True
            End If
        Else
            frmAlarms.RTC_FaultLED.Image = GrnOn16.Image
            FaultRecordedRTC = False
        End If


        If CheckBit(obj(89).IntValue, 0) = True Then
            frmAlarms.DI_FaultLED.Image = RedOn16.Image
            If FaultRecordedDI = False Then
                JALNODEXMainAlarmsList.Items.Add("Digital Inputs Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedDI = True
            End If
        Else
            frmAlarms.DI_FaultLED.Image = GrnOn16.Image
            FaultRecordedDI = False
        End If


        If CheckBit(obj(89).IntValue, 1) = True Then
            frmAlarms.DO_FaultLED.Image = RedOn16.Image
            If FaultRecordedDO = False Then
                JALNODEXMainAlarmsList.Items.Add("Digital Outputs Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedDO = True
            End If
        Else
            frmAlarms.DO_FaultLED.Image = GrnOn16.Image
            FaultRecordedDO = False
        End If


        If CheckBit(obj(89).IntValue, 2) = True Then
            frmAlarms.PWM_FaultLED.Image = RedOn16.Image
            If FaultRecordedPWM = False Then
                JALNODEXMainAlarmsList.Items.Add("PWM Outputs Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedPWM = True
            End If
        Else
            frmAlarms.PWM_FaultLED.Image = GrnOn16.Image
            FaultRecordedPWM = False
        End If


        If CheckBit(obj(89).IntValue, 3) = True Then
            frmAlarms.CBAtoD_FaultLED.Image = RedOn16.Image
            If FaultRecordedCBAtoD = False Then
                JALNODEXMainAlarmsList.Items.Add("Analog Inputs Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedCBAtoD = True
            End If
        Else
            frmAlarms.CBAtoD_FaultLED.Image = GrnOn16.Image
            FaultRecordedCBAtoD = False
        End If


        If CheckBit(obj(89).IntValue, 6) = True Then
            frmAlarms.Keyboard_FaultLED.Image = RedOn16.Image
            If FaultRecordedKeyboard = False Then
                JALNODEXMainAlarmsList.Items.Add("Menu Buttons Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedKeyboard = True
            End If
        Else
            frmAlarms.Keyboard_FaultLED.Image = GrnOn16.Image
            FaultRecordedKeyboard = False
        End If


        If CheckBit(obj(89).IntValue, 13) = True Then
            frmAlarms.BACnet_FaultLED.Image = RedOn16.Image
            If FaultRecordedBACNet = False Then
                JALNODEXMainAlarmsList.Items.Add("BACNet Fault" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                FaultRecordedBACNet = True
            End If
        Else
            frmAlarms.BACnet_FaultLED.Image = GrnOn16.Image
            FaultRecordedBACNet = False
        End If


        If CheckBitParameter(7, 6) = False Then
            ' Bit 6 of parameter 7 enables the Modbus comms rows. When it is clear, the Modbus LED
            ' shows white-off with a red "DISABLED" label. FaultRecordedMODBUS is cleared there,
            ' so re-enabling with the fault still present logs it again.
            FaultRecordedMODBUS = False
            frmAlarms.MODBUS_FaultLED.Image = WhiteOff16.Image
            frmAlarms.ModbusCommsLabel.Text = " DISABLED !!!"
            frmAlarms.ModbusCommsLabel.ForeColor = Color.Red
        Else
            frmAlarms.ModbusCommsLabel.Text = "Main Comms"
            frmAlarms.ModbusCommsLabel.ForeColor = Color.Purple
            ' With Modbus enabled, bit 12 of object 89 gives the Modbus fault, and the label goes
            ' back to the purple "Main Comms" text.
            If CheckBit(obj(89).IntValue, 12) = True Then
                frmAlarms.MODBUS_FaultLED.Image = RedOn16.Image
                If FaultRecordedMODBUS = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault" & vbTab & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedMODBUS = True
                End If
            Else
                frmAlarms.MODBUS_FaultLED.Image = GrnOn16.Image
                FaultRecordedMODBUS = False
            End If
        End If

        If CheckBitParameter(7, 6) = False Then
            ' The BAPISTAT row uses the same enable bit. Its fault comes from bit MBfaultBAPISTAT
            ' of object 92's setpoint, converted with CUShort. That conversion rounds fractions
            ' and raises OverflowException for values outside 0 to 65535.
            FaultRecordedBAPISTAT = False
            frmAlarms.BAPISTAT_FaultLED.Image = WhiteOff16.Image
        Else
            If CheckBit(CUShort(obj(92).setpoint), MBfaultBAPISTAT) = True Then
                frmAlarms.BAPISTAT_FaultLED.Image = RedOn16.Image
                If FaultRecordedBAPISTAT = False Then
                    JALNODEXMainAlarmsList.Items.Add("MODBUS Fault - BAPISTAT" & vbTab & vbTab & FormatDateTime(Now, DateFormat.GeneralDate))
                    FaultRecordedBAPISTAT = True
                End If
            Else
                frmAlarms.BAPISTAT_FaultLED.Image = GrnOn16.Image
                FaultRecordedBAPISTAT = False
            End If
        End If

        'manual override
        If ManualOverrideButton.Checked = True Then
            ' While the manual override button is checked, both control source rows show their
            ' disable LEDs and greyed labels. The source texts below are not refreshed until the
            ' override is released.
            LedDisableAir.Visible = True
            ControlSourceAirLabel.Enabled = False
            LedDisableHyd.Visible = True
            ControlSourceHydLabel.Enabled = False
        Else
            LedDisableAir.Visible = False
            ControlSourceAirLabel.Enabled = True
            LedDisableHyd.Visible = False
            ControlSourceHydLabel.Enabled = True

            ' Parameter 10 selects the air control source: 0 BACnet (blue), 1 signals (yellow), 2
            ' Modbus (purple). Any other value leaves the LED and text from the previous pass. The
            ' BACnet text names pool/room for model 12, and air/hydronic for models 1 and 15.
            If eepromparameters(10) = 0 Then
                LedControlSourceAir.Image = BlueOn16.Image
                If Unit_Model = 12 Then
                    ControlSourceAirLabel.Text = "Room / Pool Control: BACnet"
                ElseIf Unit_Model = 1 Or Unit_Model = 15 Then
                    ControlSourceAirLabel.Text = "AIR / HYD Control: BACnet"
                Else
                    ControlSourceAirLabel.Text = "AIR Control: BACnet"
                End If
            ElseIf eepromparameters(10) = 1 Then
                LedControlSourceAir.Image = YelOn16.Image
                ControlSourceAirLabel.Text = "Air Control: SIGNALS"
            ElseIf eepromparameters(10) = 2 Then
                LedControlSourceAir.Image = PurpleOn16.Image
                ControlSourceAirLabel.Text = "Room Control: MODBUS"
            End If

            ' Parameter 11 selects the hydronic source in the same way, with 2 meaning setpoints
            ' (green). Model 12 words that case as pool control.
            If eepromparameters(11) = 0 Then
                LedControlSourcehyd.Image = BlueOn16.Image
                ControlSourceHydLabel.Text = "Hydronic Control: BACnet"
            ElseIf eepromparameters(11) = 1 Then
                LedControlSourcehyd.Image = YelOn16.Image
                ControlSourceHydLabel.Text = "Hydronic Control: SIGNALS"
            ElseIf eepromparameters(11) = 2 Then
                LedControlSourcehyd.Image = GrnOn16.Image
                If Unit_Model = 12 Then
                    ControlSourceHydLabel.Text = "Pool Control: SETPOINTS"
                Else
                    ControlSourceHydLabel.Text = "Hydronic Control: SETPOINTS"
                End If
            End If
        End If

        'UNITS TYPE
        If CheckBitParameter(6, 9) = True Then
            ' Bit 9 of parameter 6 chooses metric units. The button caption shows the units
            ' currently in force.
            UnitsButton.Text = "METRIC"
        Else
            UnitsButton.Text = "STANDARD"
        End If


        ' Only forms currently open as MDI children are updated. Each one is matched by its Name,
        ' and UpdateForm is then called on the form's default instance. A new child form needs a
        ' line here, with a Name that matches exactly, or it will not refresh.
        For Each ChildForm As Form In Me.MdiChildren
            If ChildForm.Name = "frmSeries_Residential" Then frmSeries_Residential.UpdateForm()
            If ChildForm.Name = "frmSeries_ComW" Then frmSeries_ComW.UpdateForm()
            If ChildForm.Name = "frmDigitalInputs" Then frmDigitalInputs.UpdateForm()
            If ChildForm.Name = "frmDigitalOutputs" Then frmDigitalOutputs.UpdateForm()
            If ChildForm.Name = "frmIndoorFan" Then frmIndoorFan.UpdateForm()
            If ChildForm.Name = "frmJumpers" Then frmJumpers.UpdateForm()
            If ChildForm.Name = "frmAnalogInputs" Then frmAnalogInputs.UpdateForm()
            If ChildForm.Name = "frmPWMChannels" Then frmPWMChannels.UpdateForm()
            If ChildForm.Name = "frmEEVParameters" Then frmEEVParameters.UpdateForm()
            If ChildForm.Name = "frmWater_Lines" Then frmWater_Lines.UpdateForm()
            If ChildForm.Name = "frmAlarms" Then frmAlarms.UpdateForm()
            If ChildForm.Name = "frmDefrostHistory" Then frmDefrostHistory.UpdateForm()
            If ChildForm.Name = "frmSetpointControl" Then frmSetpointControl.UpdateForm()
            If ChildForm.Name = "frmPoolRoomControl" Then frmPoolRoomControl.UpdateForm()
            If ChildForm.Name = "frmViewHP_ComW" Then frmViewHP_ComW.UpdateForm()
            If ChildForm.Name = "frmConfiguration" Then frmConfiguration.UpdateForm()
            If ChildForm.Name = "frmCalibration" Then frmCalibration.UpdateForm()
            If ChildForm.Name = "frmParameters" Then frmParameters.UpdateForm()
            If ChildForm.Name = "frmSystemTimers" Then frmSystemTimers.UpdateForm()
            If ChildForm.Name = "frmDatalog" Then frmDatalog.UpdateForm()
            If ChildForm.Name = "frmSetICRSampling" Then frmSetICRSampling.UpdateForm()
            If ChildForm.Name = "frmSetStage2" Then frmSetStage2.UpdateForm()
            If ChildForm.Name = "frmSetAirAUX" Then frmSetAirAUX.UpdateForm()
            If ChildForm.Name = "frmModbusGeneric" Then frmModbusGeneric.UpdateForm()
            If ChildForm.Name = "frmModbusWattnode" Then frmModbusWattnode.UpdateForm()
            If ChildForm.Name = "frmStageStats" Then frmStageStats.UpdateForm()
            If ChildForm.Name = "frmSelfTest" Then frmSelfTest.UpdateForm()

            ' Graph forms get a fresh "Printed" timestamp on every pass, so a printout always
            ' carries the time of the last refresh, even when the graph itself is not redrawn.
            If ChildForm.Name = "frmGraphEEV" Then frmGraphEEV.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphEEV2" Then frmGraphEEV2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphVaporLines" Then frmGraphVaporLines.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphRefrigerationStage1" Then frmGraphRefrigerationStage1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphRefrigerationStage2" Then frmGraphRefrigerationStage2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphIndoorFan" Then frmGraphIndoorFan.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphOutdoorFan" Then frmGraphOutdoorFan.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphOutdoorTemp" Then frmGraphOutdoorTemp.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphDischargeVsHotTank" Then frmGraphDischargeVsHotTank.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPoolRoomTemperatureHumidity" Then frmGraphPoolRoomTemperatureHumidity.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphInputPower" Then frmGraphInputPower.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphBACnetTimeout" Then frmGraphBACnetTimeout.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphWaterLinesID" Then frmGraphWaterLinesID.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphWaterLinesOD" Then frmGraphWaterLinesOD.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphHTS_CTS" Then frmGraphHTS_CTS.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_0" Then frmGraphAI_0.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_1" Then frmGraphAI_1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_2" Then frmGraphAI_2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_3" Then frmGraphAI_3.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_4" Then frmGraphAI_4.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphAI_5" Then frmGraphAI_5.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPWM_IN" Then frmGraphPWM_IN.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPWM1" Then frmGraphPWM1.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPWM2" Then frmGraphPWM2.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPWM3" Then frmGraphPWM3.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphPWM4" Then frmGraphPWM4.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphControlSignals" Then frmGraphControlSignals.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphOutputSignals" Then frmGraphOutputSignals.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphDigitalInputs" Then frmGraphDigitalInputs.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)
            If ChildForm.Name = "frmGraphOperationMode" Then frmGraphOperationMode.PrintedTimeDateStamp.Text = "Printed: " & FormatDateTime(Now, DateFormat.GeneralDate)

            ' The graph forms redraw only when RefreshGraphs is set. It is tested once per child
            ' inside the loop and cleared after the loop, so a single request redraws every open
            ' graph exactly once.
            If RefreshGraphs = True Then

                If ChildForm.Name = "frmGraphEEV" Then frmGraphEEV.UpdateForm()
                If ChildForm.Name = "frmGraphEEV2" Then frmGraphEEV2.UpdateForm()
                If ChildForm.Name = "frmGraphVaporLines" Then frmGraphVaporLines.UpdateForm()
                If ChildForm.Name = "frmGraphRefrigerationStage1" Then frmGraphRefrigerationStage1.UpdateForm()
                If ChildForm.Name = "frmGraphRefrigerationStage2" Then frmGraphRefrigerationStage2.UpdateForm()
                If ChildForm.Name = "frmGraphIndoorFan" Then frmGraphIndoorFan.UpdateForm()
                If ChildForm.Name = "frmGraphOutdoorFan" Then frmGraphOutdoorFan.UpdateForm()
                If ChildForm.Name = "frmGraphOutdoorTemp" Then frmGraphOutdoorTemp.UpdateForm()
                If ChildForm.Name = "frmGraphDischargeVsHotTank" Then frmGraphDischargeVsHotTank.UpdateForm()
                If ChildForm.Name = "frmGraphPoolRoomTemperatureHumidity" Then frmGraphPoolRoomTemperatureHumidity.UpdateForm()
                If ChildForm.Name = "frmGraphInputPower" Then frmGraphInputPower.UpdateForm()
                If ChildForm.Name = "frmGraphBACnetTimeout" Then frmGraphBACnetTimeout.UpdateForm()
                If ChildForm.Name = "frmGraphWaterLinesID" Then frmGraphWaterLinesID.UpdateForm()
                If ChildForm.Name = "frmGraphWaterLinesOD" Then frmGraphWaterLinesOD.UpdateForm()
                If ChildForm.Name = "frmGraphHTS_CTS" Then frmGraphHTS_CTS.UpdateForm()
                If ChildForm.Name = "frmGraphAI_0" Then frmGraphAI_0.UpdateForm()
                If ChildForm.Name = "frmGraphAI_1" Then frmGraphAI_1.UpdateForm()
                If ChildForm.Name = "frmGraphAI_2" Then frmGraphAI_2.UpdateForm()
                If ChildForm.Name = "frmGraphAI_3" Then frmGraphAI_3.UpdateForm()
                If ChildForm.Name = "frmGraphAI_4" Then frmGraphAI_4.UpdateForm()
                If ChildForm.Name = "frmGraphAI_5" Then frmGraphAI_5.UpdateForm()
                If ChildForm.Name = "frmGraphPWM_IN" Then frmGraphPWM_IN.UpdateForm()
                If ChildForm.Name = "frmGraphPWM1" Then frmGraphPWM1.UpdateForm()
                If ChildForm.Name = "frmGraphPWM2" Then frmGraphPWM2.UpdateForm()
                If ChildForm.Name = "frmGraphPWM3" Then frmGraphPWM3.UpdateForm()
                If ChildForm.Name = "frmGraphPWM4" Then frmGraphPWM4.UpdateForm()
                If ChildForm.Name = "frmGraphControlSignals" Then frmGraphControlSignals.UpdateForm()
                If ChildForm.Name = "frmGraphOutputSignals" Then frmGraphOutputSignals.UpdateForm()
                If ChildForm.Name = "frmGraphDigitalInputs" Then frmGraphDigitalInputs.UpdateForm()
                If ChildForm.Name = "frmGraphOperationMode" Then frmGraphOperationMode.UpdateForm()


            End If
        Next
        RefreshGraphs = False

        ' The firmware version word comes from parameter 126 and is shown as a two-decimal number
        ' in the title below.
        xfirm = eepromparameters(126)

        ' Until the READY_FOR_PC_APP bit appears in object 88's status, the file and edit menus
        ' and the toolbar controls are disabled, and the title carries the initializing notice.
        ' The View, Graphs and Tools menus are only ever switched on in the ready branch.
        If CheckBit(obj(88).status, READY_FOR_PC_APP) = True Then
            PCAPP_Ready = " "
            FileToolStripMenuItem.Enabled = True
            EditToolStripMenuItem.Enabled = True
            ViewToolStripMenuItem.Enabled = True
            GraphsToolStripMenuItem.Enabled = True
            ToolsToolStripMenuItem.Enabled = True
            ManualOverrideButton.Enabled = True
            UnitsButton.Enabled = True
            UpdateParametersButton.Enabled = True
            DatalogRate.Enabled = True
            PrintPreviewToolStripButton.Enabled = True
            PrintToolStripButton.Enabled = True
            OpenToolStripButton.Enabled = True
            SaveToolStripButton.Enabled = True
        Else
            PCAPP_Ready = "        SYSTEM INITIALIZING - PLEASE WAIT..."
            FileToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            ManualOverrideButton.Enabled = False
            UnitsButton.Enabled = False
            UpdateParametersButton.Enabled = False
            DatalogRate.Enabled = False
            PrintPreviewToolStripButton.Enabled = False
            PrintToolStripButton.Enabled = False
            OpenToolStripButton.Enabled = False
            SaveToolStripButton.Enabled = False

        End If

        ' The version word is shown divided by 100. For example, 342 becomes "3.42".
        xfirms = FormatNumber(xfirm / 100, 2)

        Me.Text = originalme_text & "     Control Board Firmware V" & xfirms & "    " & FormatDateTime(Now, DateFormat.LongDate) & "  " & FormatDateTime(Now, DateFormat.LongTime) & PCAPP_Ready
        ' A firmware word of exactly 342 reveals the self test menu and replaces the title with
        ' the self test wording. Nothing in this method hides the menu again.
        If xfirm = 342 Then 'For self test only
            SelfTestToolStripMenuItem.Visible = True

            Me.Text = originalme_text & "     GEN2 Control Board SELF TEST V" & xfirms & "    " & FormatDateTime(Now, DateFormat.LongDate) & "  " & FormatDateTime(Now, DateFormat.LongTime) & PCAPP_Ready

        End If

        ' SS_PM_2 is recomputed on every pass. It is False for models 20 and 12, and otherwise
        ' follows object 12's BoolValue, the same object checked as phase monitor 2 above.
        SS_PM_2 = False
        If Unit_Model <> 20 And Unit_Model <> 12 Then
            If obj(12).BoolValue Then
                SS_PM_2 = True
            End If
        End If

        'PARAMETER CHECKING:
        '-----------------------------------------
        If OldParameterChanged = ParameterChanged Then Exit Sub
        ' Everything below runs only when ParameterChanged differs from the value seen on the last
        ' call. Recording the value first means an exception later in the section would not cause
        ' the section to run again on the next call.
        OldParameterChanged = ParameterChanged


        ' These are the only writes to Unit_Model, Unit_Size and Unit_Function in this method. The
        ' top half of the next call depends on them.
        Unit_Model = eepromparameters(0)
        Unit_Size = eepromparameters(1)
        Unit_Function = eepromparameters(2)

        ' Str() adds a leading space, so Mid from position 3 skips that space and the first digit.
        ' For example, parameter 82 = 1234 gives " 1234", Mid gives "23", Right gives "34". With
        ' parameter 83 = 7, the label reads "7-23-34". Trim removes Str's space from parameter 83.
        Dim Serial As String = Str(eepromparameters(82))

        SerNumLabel.Text = Trim(Str(eepromparameters(83))) & "-" & Mid(Serial, 3, 2) & "-" & Strings.Right(Serial, 2)

        '-----------------------------------------

        If Unit_Model = 1 Or Unit_Model = 15 Then 'ATF
            ' Models 1 and 15 are the ones flagged as triple function, the same pair that get the
            ' combined air/hydronic BACnet wording above.
            IsTripleFunction = True
        Else
            IsTripleFunction = False
        End If

        'This here will set up what SERIES the selected unit model is...

        Select Case Unit_Model
            ' Model codes not listed here have no Case Else, so Model_Series_Text keeps whatever
            ' it held before. This differs from the size, function and refrigerant tables, which
            ' fall back to "Unknown".
            Case 0
                Model_Series_Text = "ATA"
            Case 1
                Model_Series_Text = "ATF"
            Case 2
                Model_Series_Text = "ATW"
            Case 9
                Model_Series_Text = "EMW"
            Case 10
                Model_Series_Text = "EMWT"
            Case 11
                Model_Series_Text = "EMWT"
            Case 12
                Model_Series_Text = "PC"
            Case 13
                Model_Series_Text = "R(H)"
            Case 15
                Model_Series_Text = "TF"
            Case 3
                Model_Series_Text = "Stash M1"
            Case 17 ' Changed from 4 to 17 for new W Series
                Model_Series_Text = "W"
            Case 8
                Model_Series_Text = "WP"
            Case 19
                Model_Series_Text = "WH"
            Case 18
                Model_Series_Text = "Cascade Series: WC"
            Case 21
                Model_Series_Text = "Legacy Com Series: W"
            Case 20
                ' For model 20, parameter 3 is the refrigerant index decoded later in this method.
                ' A value of 3, listed there as R134a, selects the WH wording.
                If eepromparameters(3) = 3 Then
                    Model_Series_Text = "Commercial Series: WH"
                Else
                    Model_Series_Text = "Commercial Series: W"
                End If
        End Select
        '-----------------------------------------


        '-----------------------------------------
        'Determine the proper model numbers from the stored unit variables.

        'Unit Model Size:

        Select Case eepromparameters(1)
            ' Parameter 1 is a size index, not a size. Index 2 reads "16" and index 27 reads
            ' "1000". Indices 0, 1, 3 and 5 are absent, so they show "Unknown Size".
            Case 2
                Model_Size_Text = "16"
            Case 4
                Model_Size_Text = "25"
            Case 6
                Model_Size_Text = "45"
            Case 7
                Model_Size_Text = "55"
            Case 8
                Model_Size_Text = "65"
            Case 9
                Model_Size_Text = "75"
            Case 10
                Model_Size_Text = "80"
            Case 11
                Model_Size_Text = "85"
            Case 12
                Model_Size_Text = "90"
            Case 13
                Model_Size_Text = "100"
            Case 14
                Model_Size_Text = "120"
            Case 15
                Model_Size_Text = "140"
            Case 16
                Model_Size_Text = "150"
            Case 17
                Model_Size_Text = "180"
            Case 18
                Model_Size_Text = "185"
            Case 19
                Model_Size_Text = "235"
            Case 20
                Model_Size_Text = "240"
            Case 21
                Model_Size_Text = "300"
            Case 22
                Model_Size_Text = "400"
            Case 23
                Model_Size_Text = "500"
            Case 24
                Model_Size_Text = "600"
            Case 25
                Model_Size_Text = "800"
            Case 26
                Model_Size_Text = "900"
            Case 27
                Model_Size_Text = "1000"
            Case Else
                Model_Size_Text = "Unknown Size"

        End Select
        '-----------------------------------------


        'Unit Function Type:

        Select Case eepromparameters(2)
            ' Parameter 2 picks the function suffix. Code 5 gives "-X", and elsewhere in this
            ' method that code hides the discharge graph and the setpoints menu.
            Case 0
                Model_Function_Text = "-H"
            Case 1
                Model_Function_Text = "-HW"
            Case 2
                Model_Function_Text = "-HAC"
            Case 3
                Model_Function_Text = "-HACW"
            Case 4
                Model_Function_Text = "-AC"
            Case 6
                Model_Function_Text = "-HSCW"
            Case 5
                Model_Function_Text = "-X"
            Case Else
                Model_Function_Text = "Unknown Function"
        End Select
        '-----------------------------------------


        'Unit REFRIGERANT:

        Select Case eepromparameters(3)
            ' Parameter 3 picks the refrigerant text. Code 5 describes a split with a different
            ' refrigerant for each stage.
            Case 0
                Refrigerant_Text = "R410a"
            Case 1
                Refrigerant_Text = "R407c"
            Case 2
                Refrigerant_Text = "R404a"
            Case 3
                Refrigerant_Text = "R134a"
            Case 4
                Refrigerant_Text = "R22"
            Case 5
                Refrigerant_Text = "Stage1 R410a / Stage2 R134a"
            Case Else
                Refrigerant_Text = "Unknown"
        End Select
        '-----------------------------------------

        'SELECT Stage1 Enable Disable or System Enable Disable
        If Unit_Model = 20 Or Unit_Model = 21 Then
            ' The stage enable items follow models 20 and 21, while the service items at the top
            ' follow model 20 only. Both use bit 12 of parameter 6 to show the stage 2 item.
            Stage1EnableDisableToolStripMenuItem.Text = "Stage 1 Enable/Disable"
            If CheckBitParameter(6, 12) = True Then
                Stage2EnableDisableToolStripMenuItem.Visible = True
            Else
                Stage2EnableDisableToolStripMenuItem.Visible = False
            End If
        Else
            Stage1EnableDisableToolStripMenuItem.Text = "System Enable/Disable"
            Stage2EnableDisableToolStripMenuItem.Visible = False
        End If


        ' AT_Model is true for model codes 0 to 3. The defrost check at the top of the method and
        ' the defrost history menu below both depend on that same set.
        If (eepromparameters(0) = 0 Or eepromparameters(0) = 3 Or eepromparameters(0) = 1 Or eepromparameters(0) = 2) Then
            AT_Model = True
        Else
            AT_Model = False
        End If

        ' The outdoor fan graph is offered on AT models, and on model 12 when object 14's
        ' BoolValue is set.
        If AT_Model = True Then
            OutdoorFanGraphToolStripMenuItem.Visible = True
        ElseIf eepromparameters(0) = 12 And obj(14).BoolValue = True Then
            OutdoorFanGraphToolStripMenuItem.Visible = True
        Else
            OutdoorFanGraphToolStripMenuItem.Visible = False
        End If


        If Unit_Model = 0 Or Unit_Model = 1 Or Unit_Model = 13 Or Unit_Model = 15 Or Unit_Model = 12 Or Unit_Model = 3 Then
            IndoorFanGraphToolStripMenuItem.Visible = True
        Else
            IndoorFanGraphToolStripMenuItem.Visible = False
        End If

        ' The outdoor temperature graph uses the same parameter 9 bit 2 that enables the HTS
        ' sensor row.
        If CheckBitParameter(9, 2) = True Then
            OutdoorTemperatureGraphToolStripMenuItem.Visible = True
        Else
            OutdoorTemperatureGraphToolStripMenuItem.Visible = False
        End If


        ' The discharge graph is hidden for models 0 and 13 and for function code 5. Its separator
        ' is switched with it so the menu has no stray divider.
        If Unit_Model = 0 Or Unit_Model = 13 Or Unit_Function = 5 Then
            DischargeVsHotTankToolStripMenuItem.Visible = False
            ToolStripSeparator11.Visible = False
        Else
            DischargeVsHotTankToolStripMenuItem.Visible = True
            ToolStripSeparator11.Visible = True
        End If

        ' Model 12 relabels the discharge graph and setpoint menus for pool use and swaps the
        ' water lines graph for the pool room graph. Model 8 shares only the graph wording. The
        ' HTS/CTS graph for other models needs bit 1 of parameter 6.
        If Unit_Model = 12 Then
            DischargeVsHotTankToolStripMenuItem.Text = "Pool Water Temperature / Discharge Pressure Graph"
            SetpointsToolStripMenuItem.Text = "Pool Water Setpoints"
            HTSCTSGraphToolStripMenuItem.Visible = False
            PoolRoomTemperatureHumidityGraphToolStripMenuItem.Visible = True
            WaterLinesGraphToolStripMenuItem.Visible = False
        Else
            If Unit_Model = 8 Then
                DischargeVsHotTankToolStripMenuItem.Text = "Pool Water Temperature / Discharge Pressure Graph"
            Else
                DischargeVsHotTankToolStripMenuItem.Text = "Discharge Pressure Vs Hot Tank Graph"
            End If
            PoolRoomTemperatureHumidityGraphToolStripMenuItem.Visible = False
            WaterLinesGraphToolStripMenuItem.Visible = True
            SetpointsToolStripMenuItem.Text = "Setpoint Control"
            If CheckBitParameter(6, 1) = True Then
                HTSCTSGraphToolStripMenuItem.Visible = True
            Else
                HTSCTSGraphToolStripMenuItem.Visible = False
            End If
        End If


        ' The setpoints menu is shown only when the hydronic source (parameter 11) is 2, and never
        ' for function code 5. When the menu is hidden, any open setpoint form is hidden as well,
        ' so it cannot stay on screen without a menu entry.
        If eepromparameters(11) = 2 Then
            If Unit_Function = 5 Then
                SetpointsToolStripMenuItem.Visible = False
                frmSetpointControl.Hide()
            Else
                SetpointsToolStripMenuItem.Visible = True
            End If
        Else
            SetpointsToolStripMenuItem.Visible = False
            frmSetpointControl.Hide()
        End If


        ' The pool/room control menu follows an air source of 2 (parameter 10), and its form is
        ' hidden when that source is no longer selected.
        If eepromparameters(10) = 2 Then
            PoolRoomControlToolStripMenuItem.Visible = True
        Else
            PoolRoomControlToolStripMenuItem.Visible = False
            frmPoolRoomControl.Hide()
        End If


        If eepromparameters(0) = 0 Or eepromparameters(0) = 3 Or eepromparameters(0) = 1 Or eepromparameters(0) = 2 Then
            DefrostHistoryToolStripMenuItem.Visible = True
        Else
            DefrostHistoryToolStripMenuItem.Visible = False
            frmDefrostHistory.Hide()
        End If


        Select Case eepromparameters(0)
            Case 20
                CommercialWOperationToolStripMenuItem.Visible = True
            Case Else
                CommercialWOperationToolStripMenuItem.Visible = False
        End Select

        ' Models 18, 19 and 20 never show the stage 2 delay item. Other models show it when bit 12
        ' of parameter 6 is set. ToolStripSeparator17 is switched only in the second case, so for
        ' models 18 to 20 it keeps its earlier state.
        Select Case eepromparameters(0)
            Case 18, 19, 20
                SetStage2DelayToolStripMenuItem.Visible = False
            Case Else
                If CheckBitParameter(6, 12) Then
                    SetStage2DelayToolStripMenuItem.Visible = True
                    ToolStripSeparator17.Visible = True
                Else
                    SetStage2DelayToolStripMenuItem.Visible = False
                    ToolStripSeparator17.Visible = False
                End If
        End Select

        ' And binds tighter than Or, so this reads as (model 20 and bit 12 of parameter 6) or
        ' model 18. Model 18 always shows the stage 2 refrigeration graph. Model 20 shows it only
        ' with bit 12 set.
        If eepromparameters(0) = 20 And CheckBitParameter(6, 12) Or eepromparameters(0) = 18 Then
            RefrigerationPresTemp2GraphToolStripMenuItem.Visible = True
            RefrigerationPresTemp1GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs (STAGE 1)"
        Else
            RefrigerationPresTemp2GraphToolStripMenuItem.Visible = False
            RefrigerationPresTemp1GraphToolStripMenuItem.Text = "Refrigeration Pressure and Temperature Graphs"
        End If


        ' The indoor fan menu, the auxiliary delays menu and their separator are shown together
        ' for models 0, 1, 3 and 12 to 15.
        Select Case eepromparameters(0)
            Case 0, 1, 3, 12, 13, 14, 15
                IndoorFanToolStripMenuItem.Visible = True
                SetAuxiliaryDelaysToolStripMenuItem.Visible = True
                ToolStripSeparator1.Visible = True
            Case Else
                IndoorFanToolStripMenuItem.Visible = False
                SetAuxiliaryDelaysToolStripMenuItem.Visible = False
                ToolStripSeparator1.Visible = False
        End Select


        Select Case eepromparameters(0)
            Case 0, 12
                Water_LinesToolStripMenuItem.Visible = False
            Case Else
                Water_LinesToolStripMenuItem.Visible = True
        End Select

        ' The control groups depend on the model. Air-only codes show the air group and
        ' hydronic-only codes show the hydronic group. Mixed codes show both unless the air source
        ' is BACnet (parameter 10 = 0). A code in none of the lists, such as 7, leaves both groups
        ' as they were.
        Select Case eepromparameters(0)
            Case 0, 3, 4, 13, 14 'Run on air only model sets
                AirControlGroup.Visible = True
                HydControlGroup.Visible = False
            Case 1, 5, 6, 12, 15, 16 'loop through air/hyd control
                If eepromparameters(10) = 0 Then 'air set to BACnet control
                    AirControlGroup.Visible = True
                    HydControlGroup.Visible = False
                Else
                    AirControlGroup.Visible = True
                    HydControlGroup.Visible = True
                End If
            Case 2, 8, 9, 10, 11, 17, 18, 19, 20, 21  'run on hyd control only models
                AirControlGroup.Visible = False
                HydControlGroup.Visible = True
        End Select

        'This will select the proper "Datalogging Rate" combo box...
        Select Case eepromparameters(201)
            ' Parameter 201 holds the datalog rate in seconds, and each listed value maps to one
            ' combo index. For example, 300 seconds selects index 6 and 3600 selects index 10.
            Case 5
                DatalogRate.SelectedIndex = 0
            Case 10
                DatalogRate.SelectedIndex = 1
            Case 15
                DatalogRate.SelectedIndex = 2
            Case 30
                DatalogRate.SelectedIndex = 3
            Case 60
                DatalogRate.SelectedIndex = 4
            Case 120
                DatalogRate.SelectedIndex = 5
            Case 300
                DatalogRate.SelectedIndex = 6
            Case 600
                DatalogRate.SelectedIndex = 7
            Case 900
                DatalogRate.SelectedIndex = 8
            Case 1800
                DatalogRate.SelectedIndex = 9
            Case 3600
                DatalogRate.SelectedIndex = 10
            Case Else

                ' Any other rate below 65000 is treated as unset. The combo is set to index 5, the
                ' parameter is rewritten to 120, and SendReadParameters reloads the parameters. A
                ' value of 65000 or more leaves the combo unchanged and writes nothing.
                If (eepromparameters(201) < 65000) Then
                    DatalogRate.SelectedIndex = 5 'Default to 120 seconds
                    ChangeParameterValue(201, 120)
                    SendReadParameters()
                End If


        End Select

    End Sub

End Class
