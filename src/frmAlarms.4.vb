' Handles the alarm window's buttons: stage 1 and stage 2 alarm resets, short-cycle timer
' overrides and clearing the alarm list. Each reset gets a restart bit value for the
' RESTART_FAULTS parameter from SetBitParameter and writes it back. It then clears matching
' recorded-alarm, limit and fault flags kept on frmJALNODEXMain, queues "WT" timer commands
' through PushComd, turns manual override off and finishes with SendReadParameters. When the unit
' size parameter equals PUMP_DRIVES.SMD180, either reset button also runs the other stage's reset
' steps. Clicks and double-clicks on the tab control and stage groups raise or lower the window.
Option Explicit On
Imports Microsoft.Win32

Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

#Region "Alarms Form Operation"
    ''' <summary>
    ''' Resets stage 1, and stage 2 as well on SMD180 units.
    ''' </summary>
    Private Sub ResetStage1Button_Click(sender As System.Object, e As System.EventArgs) Handles ResetStage1Button.Click
        ' The freeze warning appears only for the unit sizes listed here; any other size resets
        ' without it, whereas the stage 2 reset always warns. The box offers OK only, so the reset
        ' continues whatever the user does with it.
        Select Case eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE)
            Case 2, 7, 8, 9, 10, 11, 13, 14, 15, 16, 17, 18, 19, 20, 21
                MsgBox("                     ******WARNING******" + vbCr + _
                       "Reapeated RESETS can cause the heat exchanger" + vbCr + _
                       " to freeze and rupture ruining the heat pump" + vbCr + _
                       "                  VOIDING THE WARRANTY", _
                       (MsgBoxStyle.Exclamation Or MsgBoxStyle.MsgBoxSetForeground), "Reset Warning")
        End Select
        ' Stage 1 uses bit 4 of RESTART_FAULTS and stage 2 uses bit 5. The UInt16 that
        ' SetBitParameter returns is passed unchanged to ChangeParameterValue.
        Dim temp As UInt16 = SetBitParameter(EEPROM_TYPE_E.RESTART_FAULTS, 4)
        ChangeParameterValue(EEPROM_TYPE_E.RESTART_FAULTS, temp)
        ' These flags live on the main form, so clearing them here changes state that the main
        ' form reads. Clear_Button_Click clears the same names plus more.
        frmJALNODEXMain.AlarmRecordedLPS1 = False
        frmJALNODEXMain.AlarmRecordedHPS1 = False
        frmJALNODEXMain.AlarmRecordedPM_1 = False
        frmJALNODEXMain.AlarmRecordedODFLO = False
        frmJALNODEXMain.AlarmRecordedIDFLO = False
        frmJALNODEXMain.AlarmRecordedCM1 = False
        frmJALNODEXMain.AlarmRecordedLowCharge1 = False
        frmJALNODEXMain.AlarmRecordedLOC1 = False
        frmJALNODEXMain.AlarmRecordedPERM1 = False
        frmJALNODEXMain.AlarmRecordedS1NotPumping = False
        frmJALNODEXMain.LimitRecordedLowIOut = False
        frmJALNODEXMain.LimitRecordedHighIOut = False
        frmJALNODEXMain.LimitRecordedLowOOut = False
        frmJALNODEXMain.LimitRecordedHighOOut = False
        frmJALNODEXMain.LimitRecordedS1TooHot = False
        frmJALNODEXMain.LimitRecordedS2TooHot = False
        frmJALNODEXMain.FaultRecordedFlash = False
        frmJALNODEXMain.FaultRecordedLCD = False
        frmJALNODEXMain.FaultRecordedDI = False
        frmJALNODEXMain.FaultRecordedDO = False
        frmJALNODEXMain.FaultRecordedPWM = False
        frmJALNODEXMain.FaultRecordedCBAtoD = False
        frmJALNODEXMain.FaultRecordedRTC = False
        frmJALNODEXMain.FaultRecordedKeyboard = False
        frmJALNODEXMain.FaultRecordedMODBUS = False
        frmJALNODEXMain.FaultRecordedBACNet = False
        ' Str puts a leading space before a non-negative number, so a timer value of 3 would build
        ' "WT  3 2" (two spaces before 3). Every reset command sends 2 as the final argument.
        PushComd("WT", "WT " + Str(STIMERS_E.LOW_PRES_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.HIGH_PRES_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CM1_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CS1_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_PM1_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ODFLOW_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.IDFLOW_COUNT_TIMER) + " 2")
        ' On SMD180 units the stage 2 bit, flags and timers are reset too, so one button clears
        ' both stages.
        If eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE) = PUMP_DRIVES.SMD180 Then
            temp = SetBitParameter(EEPROM_TYPE_E.RESTART_FAULTS, 5)
            ChangeParameterValue(EEPROM_TYPE_E.RESTART_FAULTS, temp)
            frmJALNODEXMain.AlarmRecordedLPS2 = False
            frmJALNODEXMain.AlarmRecordedHPS2 = False
            frmJALNODEXMain.AlarmRecordedPM_2 = False
            ' ODFLO and IDFLO are already cleared above; repeating them here has no further
            ' effect.
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM2 = False
            frmJALNODEXMain.AlarmRecordedLowCharge2 = False
            frmJALNODEXMain.AlarmRecordedLOC2 = False
            frmJALNODEXMain.AlarmRecordedPERM2 = False
            ' Only the stage 1 button's SMD180 branch clears these two cross-stage limit flags;
            ' the stage 2 button leaves them set.
            frmJALNODEXMain.LimitRecordedS1offS2Alarm = False
            frmJALNODEXMain.LimitRecordedS2offS1Alarm = False
            frmJALNODEXMain.AlarmRecordedS2NotPumping = False
            PushComd("WT", "WT " + Str(STIMERS_E.LOW_PRES2_COUNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.HIGH_PRES2_COUNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CM2_CNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CS2_CNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_PM2_CNT_TIMER) + " 2")
        End If
        ' The box is unchecked before Manual_Override_Mode runs, so that routine sees override as
        ' off. If override was not on, nothing changes.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If
        ' Runs after all parameter changes and timer commands above, so the parameter read is
        ' requested after them.
        SendReadParameters()
    End Sub
    ''' <summary>
    ''' Mirrors the stage 1 reset with the stages swapped: bit 5 first, stage 2 flags and timers,
    ''' then stage 1 as well on SMD180 units. Unlike stage 1, the warning is shown for every unit
    ''' size.
    ''' </summary>
    Private Sub ResetStage2Button_Click(sender As System.Object, e As System.EventArgs) Handles ResetStage2Button.Click
        MsgBox("                     ******WARNING******" + vbCr + _
               "Reapeated RESETS can cause the heat exchanger" + vbCr + _
               " to freeze and rupture ruining the heat pump" + vbCr + _
               "                  VOIDING THE WARRANTY", _
               (MsgBoxStyle.Exclamation Or MsgBoxStyle.MsgBoxSetForeground), "Reset Warning")
        ' Bit 5 marks the stage 2 restart, matching the bit 5 used in the stage 1 handler's SMD180
        ' branch.
        Dim temp As UInt16 = SetBitParameter(EEPROM_TYPE_E.RESTART_FAULTS, 5)
        ChangeParameterValue(EEPROM_TYPE_E.RESTART_FAULTS, temp)
        frmJALNODEXMain.AlarmRecordedLPS2 = False
        frmJALNODEXMain.AlarmRecordedHPS2 = False
        frmJALNODEXMain.AlarmRecordedPM_2 = False
        frmJALNODEXMain.AlarmRecordedODFLO = False
        frmJALNODEXMain.AlarmRecordedIDFLO = False
        frmJALNODEXMain.AlarmRecordedCM2 = False
        frmJALNODEXMain.AlarmRecordedLowCharge2 = False
        frmJALNODEXMain.AlarmRecordedLOC2 = False
        frmJALNODEXMain.AlarmRecordedPERM2 = False
        frmJALNODEXMain.AlarmRecordedS2NotPumping = False
        frmJALNODEXMain.LimitRecordedLowIOut = False
        frmJALNODEXMain.LimitRecordedHighIOut = False
        frmJALNODEXMain.LimitRecordedLowOOut = False
        frmJALNODEXMain.LimitRecordedHighOOut = False
        frmJALNODEXMain.LimitRecordedS1TooHot = False
        frmJALNODEXMain.LimitRecordedS2TooHot = False
        frmJALNODEXMain.FaultRecordedFlash = False
        frmJALNODEXMain.FaultRecordedLCD = False
        frmJALNODEXMain.FaultRecordedDI = False
        frmJALNODEXMain.FaultRecordedDO = False
        frmJALNODEXMain.FaultRecordedPWM = False
        frmJALNODEXMain.FaultRecordedCBAtoD = False
        frmJALNODEXMain.FaultRecordedRTC = False
        frmJALNODEXMain.FaultRecordedKeyboard = False
        frmJALNODEXMain.FaultRecordedMODBUS = False
        frmJALNODEXMain.FaultRecordedBACNet = False
        ' Stage 2 timers are queued first, then the flow timers that both stages share.
        PushComd("WT", "WT " + Str(STIMERS_E.LOW_PRES2_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.HIGH_PRES2_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CM2_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CS2_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ALARM_PM2_CNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.ODFLOW_COUNT_TIMER) + " 2")
        PushComd("WT", "WT " + Str(STIMERS_E.IDFLOW_COUNT_TIMER) + " 2")
        ' On SMD180 units stage 1 is reset too, using bit 4 and the stage 1 timers, but without
        ' the cross-stage limit flags.
        If eepromparameters(EEPROM_TYPE_E.UNIT_SIZE_EE) = PUMP_DRIVES.SMD180 Then
            temp = SetBitParameter(EEPROM_TYPE_E.RESTART_FAULTS, 4)
            ChangeParameterValue(EEPROM_TYPE_E.RESTART_FAULTS, temp)
            frmJALNODEXMain.AlarmRecordedLPS1 = False
            frmJALNODEXMain.AlarmRecordedHPS1 = False
            frmJALNODEXMain.AlarmRecordedPM_1 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM1 = False
            frmJALNODEXMain.AlarmRecordedLowCharge1 = False
            frmJALNODEXMain.AlarmRecordedLOC1 = False
            frmJALNODEXMain.AlarmRecordedPERM1 = False
            frmJALNODEXMain.AlarmRecordedS1NotPumping = False
            PushComd("WT", "WT " + Str(STIMERS_E.LOW_PRES_COUNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.HIGH_PRES_COUNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CM1_CNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_CS1_CNT_TIMER) + " 2")
            PushComd("WT", "WT " + Str(STIMERS_E.ALARM_PM1_CNT_TIMER) + " 2")
        End If
        ' Same override drop as in the stage 1 reset, done before the final parameter read.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If
        SendReadParameters()
    End Sub
    ''' <summary>
    ''' Writes 10 to the first short-cycle timer through the same "WT" command form as the resets.
    ''' </summary>
    Private Sub SC1_OverrideButton_Click(sender As System.Object, e As System.EventArgs) Handles SC1_OverrideButton.Click
        PushComd("WT", "WT " + Str(STIMERS_E.SHORT_CYCLE_TIMER1) + " 10")
    End Sub
    ''' <summary>
    ''' Same as the stage 1 override, but targets the second short-cycle timer.
    ''' </summary>
    Private Sub SC2_OverrideButton_Click(sender As System.Object, e As System.EventArgs) Handles SC2_OverrideButton.Click
        PushComd("WT", "WT " + Str(STIMERS_E.SHORT_CYCLE_TIMER2) + " 10")
    End Sub
    ''' <summary>
    ''' Clears the alarm lists on this form and on the main form, then resets every recorded flag,
    ''' but only when the user answers Yes.
    ''' </summary>
    Private Sub Clear_Button_Click(sender As System.Object, e As System.EventArgs) Handles ClearButton.Click
        Dim message, title As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult
        message = "Are you sure you want to clear the Alarm List?"
        title = "Clear Alarm List"
        ' MsgBoxStyle values OR together: OkCancel (1) Or AbortRetryIgnore (2) gives 3, the
        ' Yes/No/Cancel button set, so a Yes button is shown. Critical (16) Or Question (32) gives
        ' 48.
        style = MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or _
                MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground
        response = MsgBox(message, style, title)
        ' No or Cancel fall through to the empty Else, leaving both lists and all flags unchanged.
        If response = MsgBoxResult.Yes Then
            ' Both list boxes are emptied so the two windows stay consistent.
            AlarmsList.Items.Clear()
            frmJALNODEXMain.JALNODEXMainAlarmsList.Items.Clear()
            frmJALNODEXMain.AlarmRecordedLPS1 = False
            frmJALNODEXMain.AlarmRecordedHPS1 = False
            frmJALNODEXMain.AlarmRecordedPM_1 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM1 = False
            frmJALNODEXMain.AlarmRecordedLowCharge1 = False
            frmJALNODEXMain.AlarmRecordedLOC1 = False
            frmJALNODEXMain.AlarmRecordedPERM1 = False
            ' The condensate flag and the sensor fault flags from FaultRecordedLPS1 onward are
            ' cleared only here, not by either reset button.
            frmJALNODEXMain.AlarmRecordedCondensate = False
            frmJALNODEXMain.AlarmRecordedS1NotPumping = False
            frmJALNODEXMain.AlarmRecordedLPS2 = False
            frmJALNODEXMain.AlarmRecordedHPS2 = False
            frmJALNODEXMain.AlarmRecordedPM_2 = False
            frmJALNODEXMain.AlarmRecordedODFLO = False
            frmJALNODEXMain.AlarmRecordedIDFLO = False
            frmJALNODEXMain.AlarmRecordedCM2 = False
            frmJALNODEXMain.AlarmRecordedLowCharge2 = False
            frmJALNODEXMain.AlarmRecordedLOC2 = False
            frmJALNODEXMain.AlarmRecordedPERM2 = False
            frmJALNODEXMain.AlarmRecordedS2NotPumping = False
            frmJALNODEXMain.FaultRecordedFlash = False
            frmJALNODEXMain.FaultRecordedLCD = False
            frmJALNODEXMain.FaultRecordedDI = False
            frmJALNODEXMain.FaultRecordedDO = False
            frmJALNODEXMain.FaultRecordedPWM = False
            frmJALNODEXMain.FaultRecordedCBAtoD = False
            frmJALNODEXMain.FaultRecordedRTC = False
            frmJALNODEXMain.FaultRecordedKeyboard = False
            frmJALNODEXMain.FaultRecordedMODBUS = False
            frmJALNODEXMain.FaultRecordedBACNet = False
            frmJALNODEXMain.FaultRecordedLPS1 = False
            frmJALNODEXMain.FaultRecordedHPS1 = False
            frmJALNODEXMain.FaultRecordedLPS2 = False
            frmJALNODEXMain.FaultRecordedHPS2 = False
            frmJALNODEXMain.FaultRecordedTS1 = False
            frmJALNODEXMain.FaultRecordedTS2 = False
            frmJALNODEXMain.FaultRecordedHTS = False
            frmJALNODEXMain.FaultRecordedCTS = False
            frmJALNODEXMain.FaultRecordedI_IN = False
            frmJALNODEXMain.FaultRecordedI_OUT = False
            frmJALNODEXMain.FaultRecordedO_IN = False
            frmJALNODEXMain.FaultRecordedO_OUT = False
            frmJALNODEXMain.FaultRecordedCOLD_TANK = False
            frmJALNODEXMain.FaultRecordedHOT_TANK = False
        Else
        End If
    End Sub
    Private Sub ParameterList_Resize(sender As System.Object, e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' A single click on the tab control or either stage group brings this window in front of the
    ''' others.
    ''' </summary>
    Private Sub Me_Click(sender As System.Object, e As System.EventArgs) _
                        Handles AlarmsTabControl.Click, Stage1Group.Click, Stage2Group.Click
        Me.BringToFront()
    End Sub
    ''' <summary>
    ''' A double click on the same controls sends this window behind the others, the reverse of
    ''' Me_Click.
    ''' </summary>
    Private Sub AlarmsTabControl_DoubleClick(sender As System.Object, e As System.EventArgs) _
                        Handles AlarmsTabControl.DoubleClick, Stage1Group.DoubleClick, Stage2Group.DoubleClick
        Me.SendToBack()
    End Sub
#End Region
End Class
