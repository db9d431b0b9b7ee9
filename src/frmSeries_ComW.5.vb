' Front-panel handlers for a two-stage unit's sensor, valve and service controls. They turn user
' input into named commands sent through SendBoolean, SendFloat, PushComd and
' ChangeParameterValue. Each sensor or valve has a paired check control and a text box. The check
' control's Click sends an "OS" flag, and the text box's Validating handler range-checks the entry
' and sends it with "OP" or "OT", but only while that check control is unchecked. When
' CheckBitParameter(6, 9) is true, pressures and temperatures are converted before sending.
' Service-mode routines write bits into shared parameters, request a parameter read and lock the
' stage controls on frmDigitalOutputs, while timer handlers give delayed reads, a five-second
' update hold and flashing warning colours.
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

#Region "SUBROUTINES"


#Region "GIT_SUBROUTINES"
    ''' <summary>
    ''' Sends the inverse of A_LPS1.Checked, as read inside the Click handler, as the "OS" flag for
    ''' LPS1; the same pattern repeats for each sensor and valve below.
    ''' </summary>
    Private Sub A_LPS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_LPS1.Click
        SendBoolean("OS", "LPS1", Not A_LPS1.Checked)
    End Sub

    ''' <summary>
    ''' Sends nothing while A_LPS1 is checked. Out-of-range text only raises a message box; e.Cancel
    ''' is never set, so focus still leaves the box. Val reads only the leading number, so empty or
    ''' non-numeric text gives 0 and is accepted.
    ''' </summary>
    Private Sub LPS1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LPS1.Validating
        If A_LPS1.Checked = False Then
            ' With this bit set the limit is 2000 and the entry is scaled before sending;
            ' otherwise the limit is 300 and the text goes out as typed.
            If CheckBitParameter(6, 9) Then
                If Val(LPS1.Text) > 2000 Then
                    MsgBox("Value out of Range(2000 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(LPS1.Text) <= 2000 Or Val(LPS1.Text) >= 0 Then
                    ' Divides by 6.89, subtracts 14.7, floors at zero, then rounds into a UInt16:
                    ' 2000 gives 290.28 - 14.7 = 275.58, sent as "276"; any entry up to about 101
                    ' gives 0.
                    Dim temp As UInt16 = Math.Max(0.0, (Val(LPS1.Text) / 6.89) - 14.7)
                    SendFloat("OP", "LPS1", CStr(temp))
                Else
                End If
            Else
                ' On success in this path the original text, not the parsed number, is passed to
                ' SendFloat.
                If Val(LPS1.Text) > 300 Then
                    MsgBox("Value out of Range(300 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(LPS1.Text) <= 300 Or Val(LPS1.Text) >= 0 Then
                    SendFloat("OP", "LPS1", LPS1.Text)
                Else
                End If
            End If

        End If
    End Sub

    Private Sub A_HPS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_HPS1.Click
        SendBoolean("OS", "HPS1", Not A_HPS1.Checked)
    End Sub

    ''' <summary>
    ''' Same flow as LPS1 with wider limits: 4200 when CheckBitParameter(6, 9) is true, otherwise
    ''' 600.
    ''' </summary>
    Private Sub HPS1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HPS1.Validating
        If A_HPS1.Checked = False Then
            If CheckBitParameter(6, 9) Then
                If Val(HPS1.Text) > 4200 Then
                    MsgBox("Value out of Range(4200 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(HPS1.Text) <= 4200 Or Val(HPS1.Text) >= 0 Then
                    ' Same scaling as LPS1: 4200 / 6.89 = 609.58, minus 14.7 gives 594.88, sent as
                    ' "595".
                    Dim temp As UInt16 = Math.Max(0.0, (Val(HPS1.Text) / 6.89) - 14.7)
                    SendFloat("OP", "HPS1", CStr(temp))
                Else
                End If
            Else
                If Val(HPS1.Text) > 600 Then
                    MsgBox("Value out of Range(600 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(HPS1.Text) <= 600 Or Val(HPS1.Text) >= 0 Then
                    SendFloat("OP", "HPS1", HPS1.Text)
                Else
                End If
            End If
        End If
    End Sub

    Private Sub A_LPS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_LPS2.Click
        SendBoolean("OS", "LPS2", Not A_LPS2.Checked)
    End Sub


    ''' <summary>
    ''' Same flow, limits and scaling as LPS1, writing to the LPS2 tag.
    ''' </summary>
    Private Sub LPS2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LPS2.Validating
        If A_LPS2.Checked = False Then
            If CheckBitParameter(6, 9) Then
                If Val(LPS2.Text) > 2000 Then
                    MsgBox("Value out of Range(2000 max)")
                ElseIf Val(LPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(LPS2.Text) <= 2000 And Val(LPS2.Text) >= 0 Then
                    Dim temp As UInt16 = Math.Max(0.0, (Val(LPS2.Text) / 6.89) - 14.7)
                    SendFloat("OP", "LPS2", CStr(temp))
                Else
                End If
            Else
                If Val(LPS2.Text) > 300 Then
                    MsgBox("Value out of Range(300 max)")
                ElseIf Val(LPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(LPS2.Text) <= 300 And Val(LPS2.Text) >= 0 Then
                    SendFloat("OP", "LPS2", LPS2.Text)
                Else
                End If
            End If

        End If
    End Sub

    Private Sub A_HPS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_HPS2.Click
        SendBoolean("OS", "HPS2", Not A_HPS2.Checked)
    End Sub

    ''' <summary>
    ''' Same flow, limits and scaling as HPS1, writing to the HPS2 tag.
    ''' </summary>
    Private Sub HPS2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HPS2.Validating
        If A_HPS2.Checked = False Then
            If CheckBitParameter(6, 9) Then
                If Val(HPS2.Text) > 4200 Then
                    MsgBox("Value out of Range(4200 max)")
                ElseIf Val(HPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(HPS2.Text) <= 4200 And Val(HPS2.Text) >= 0 Then
                    Dim temp As UInt16 = Math.Max(0.0, (Val(HPS2.Text) / 6.89) - 14.7)
                    SendFloat("OP", "HPS2", CStr(temp))
                Else
                End If
            Else
                If Val(HPS2.Text) > 600 Then
                    MsgBox("Value out of Range(600 max)")
                ElseIf Val(HPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf Val(HPS2.Text) <= 600 And Val(HPS2.Text) >= 0 Then
                    SendFloat("OP", "HPS2", HPS2.Text)
                Else
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Toggles the "OS" flag for TS1, the tag that VaporLineTemp1 writes.
    ''' </summary>
    Private Sub A_TEMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_LINE_TEMP.Click
        SendBoolean("OS", "TS1", Not A_LINE_TEMP.Checked)
    End Sub

    ''' <summary>
    ''' Unlike the pressures, the -250 to 250 range is checked before the bit test, so both paths
    ''' share the same limits.
    ''' </summary>
    Private Sub VaporLineTemp1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VaporLineTemp1.Validating
        If A_LINE_TEMP.Checked = False Then
            If Val(VaporLineTemp1.Text) > 250 Then
                MsgBox("Value out of Range(250 max)")
            ElseIf Val(VaporLineTemp1.Text) < -250 Then
                MsgBox("Value out of Range(-250 min)")
            ElseIf Val(VaporLineTemp1.Text) <= 250 And Val(VaporLineTemp1.Text) >= -250 Then
                If CheckBitParameter(6, 9) Then
                    ' Applies the Celsius-to-Fahrenheit formula: 25 becomes 25 * 9 / 5 + 32 = 77,
                    ' and -40 stays -40; kept as Single so fractions survive.
                    Dim temp As Single = ((Val(VaporLineTemp1.Text) * 9 / 5) + 32)
                    SendFloat("OP", "TS1", CStr(temp))
                Else
                    SendFloat("OP", "TS1", VaporLineTemp1.Text)
                End If
            Else
            End If
        End If
    End Sub

    Private Sub A_TEMP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_LINE_TEMP2.Click
        SendBoolean("OS", "TS2", Not A_LINE_TEMP2.Checked)
    End Sub

    ''' <summary>
    ''' Same as VaporLineTemp1, for TS2 and A_LINE_TEMP2.
    ''' </summary>
    Private Sub VaporLineTemp2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VaporLineTemp2.Validating
        If A_LINE_TEMP2.Checked = False Then
            If Val(VaporLineTemp2.Text) > 250 Then
                MsgBox("Value out of Range(250 max)")
            ElseIf Val(VaporLineTemp2.Text) < -250 Then
                MsgBox("Value out of Range(-250 min)")
            ElseIf Val(VaporLineTemp2.Text) <= 250 And Val(VaporLineTemp2.Text) >= -250 Then
                If CheckBitParameter(6, 9) Then
                    Dim temp As Single = ((Val(VaporLineTemp2.Text) * 9 / 5) + 32)
                    SendFloat("OP", "TS2", CStr(temp))
                Else
                    SendFloat("OP", "TS2", VaporLineTemp2.Text)
                End If
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Besides toggling the EEV1_POS flag, refreshes the manual position box: when unchecked it
    ''' loads obj(70).SingleValue rounded to a whole number, when checked it shows 0.
    ''' </summary>
    Private Sub A_VALVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_EEV1.Click
        SendBoolean("OS", "EEV1_POS", Not A_EEV1.Checked)
        If A_EEV1.Checked = False Then
            ManualPosition1.Text = FormatNumber(obj(70).SingleValue, 0)
        Else
            ManualPosition1.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts -1 through 100 inclusive; out-of-range text only warns. The trimmed text goes out on
    ''' the "OT" key, not "OP", and only while A_EEV1 is unchecked.
    ''' </summary>
    Private Sub ManualPosition1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ManualPosition1.Validating
        If Val(ManualPosition1.Text) > 100 Then ' dont want user entering values past 10Vdc
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ManualPosition1.Text) < -1 Then ' dont want user entering values past 0
            MsgBox("Value out of Range(-1 min)")
        ElseIf A_EEV1.Checked = False Then
            SendFloat("OT", "EEV1_POS", Trim(ManualPosition1.Text))
        End If
    End Sub

    ''' <summary>
    ''' Mirrors A_VALVE_Click for EEV2, reading obj(71).
    ''' </summary>
    Private Sub A_VALVE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_EEV2.Click
        SendBoolean("OS", "EEV2_POS", Not A_EEV2.Checked)
        If A_EEV2.Checked = False Then
            ManualPosition2.Text = FormatNumber(obj(71).SingleValue, 0)
        Else
            ManualPosition2.Text = 0
        End If
    End Sub
    Private Sub ManualPosition2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ManualPosition2.Validating
        If Val(ManualPosition2.Text) > 100 Then ' dont want user entering values past 10Vdc
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ManualPosition2.Text) < -1 Then ' dont want user entering values past 0
            MsgBox("Value out of Range(-1 min)")
        ElseIf A_EEV2.Checked = False Then
            SendFloat("OT", "EEV2_POS", Trim(ManualPosition2.Text))
        End If
    End Sub

    Private Sub Service1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service1Button.Click
        Service1_Mode()
    End Sub

    ''' <summary>
    ''' Public, so it can be run from outside the form. Cancel only unchecks the button; OK shows
    ''' frmServicePopUp, writes the service bits, requests a parameter read and disables the stage
    ''' controls on frmDigitalOutputs.
    ''' </summary>
    Public Sub Service1_Mode()
        Dim sMessage As String = "Are you sure you want to enter service mode?"
        Dim sTitle As String = "Service Mode"
        Dim style As MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground
        Dim response As MsgBoxResult

        response = MsgBox(sMessage, style, sTitle)
        If response = MsgBoxResult.Cancel Then
            Service1Button.Checked = False
            Exit Sub
        End If
        ' GASBOY9 and RS_DIG models put both stages into service together; every other model puts
        ' only stage 1 in here, leaving stage 2 to Service2_Mode.
        If (Unit_Model = module9.UnitModelLookEnum.GASBOY9) Or (Unit_Model = module9.UnitModelLookEnum.RS_DIG) Then

            frmServicePopUp.ServiceMessage.Text = "Please wait, unit entering service mode... "
            frmServicePopUp.Show()

            ' Each write pairs a set bit on STAGE1_SERVICE_SWITCH with a cleared bit on
            ' PLC_INPUT1: bits 4 and 8 for stage 1, bits 5 and 9 for stage 2, the same pairs used
            ' in the other branch and in Service2_Mode.
            ChangeParameterValue(module9.STagNamesEnum.STAGE1_SERVICE_SWITCH, SetBitParameter(6, 4))
            ChangeParameterValue(module9.STagNamesEnum.PLC_INPUT1, ClearBitParameter(7, 8))
            ChangeParameterValue(module9.STagNamesEnum.STAGE1_SERVICE_SWITCH, SetBitParameter(6, 5))
            ChangeParameterValue(module9.STagNamesEnum.PLC_INPUT1, ClearBitParameter(7, 9))
            SendReadParameters()
            Service1Button.Checked = False
            Service2Button.Checked = False
            frmDigitalOutputs.A_Stage1.Enabled = False
            frmDigitalOutputs.Stage1.Enabled = False
            frmDigitalOutputs.A_Stage2.Enabled = False
            frmDigitalOutputs.Stage2.Enabled = False
            ' Assigning the text does not raise Validating, so 100 is shown but not sent. Each
            ' SYSTEM output then gets "OP" False followed by "OS" True, the same pair order used
            ' in every service routine.
            ManualPosition1.Text = "100"
            ManualPosition2.Text = "100"
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            ReadyForService1 = False
            ReadyForService2 = False
        Else
            frmServicePopUp.ServiceMessage.Text = "Please wait, Stage1 entering service mode... "
            frmServicePopUp.Show()

            ChangeParameterValue(module9.STagNamesEnum.STAGE1_SERVICE_SWITCH, SetBitParameter(6, 4))
            ChangeParameterValue(module9.STagNamesEnum.PLC_INPUT1, ClearBitParameter(7, 8))
            SendReadParameters()
            Service1Button.Checked = False
            frmDigitalOutputs.A_Stage1.Enabled = False
            frmDigitalOutputs.Stage1.Enabled = False
            ManualPosition1.Text = "100"
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            ' Both ready flags are cleared even though only stage 1 entered service in this
            ' branch.
            ReadyForService1 = False
            ReadyForService2 = False
        End If
    End Sub

    Private Sub Service2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Service2Button.Click
        Service2_Mode()
    End Sub
    ''' <summary>
    ''' Stage-2-only counterpart of Service1_Mode, run for any model; it leaves ReadyForService1 and
    ''' the stage 1 controls untouched.
    ''' </summary>
    Public Sub Service2_Mode()

        Dim sMessage As String = "Are you sure you want to enter service mode?"
        Dim sTitle As String = "Service Mode"
        Dim style As MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground
        Dim response As MsgBoxResult

        response = MsgBox(sMessage, style, sTitle)
        If response = MsgBoxResult.Cancel Then
            Service2Button.Checked = False
            Exit Sub
        End If

        frmServicePopUp.ServiceMessage.Text = "Please wait, Stage2 entering service mode... "
        frmServicePopUp.Show()

        ChangeParameterValue(module9.STagNamesEnum.STAGE1_SERVICE_SWITCH, SetBitParameter(6, 5))
        ChangeParameterValue(module9.STagNamesEnum.PLC_INPUT1, ClearBitParameter(7, 9))
        SendReadParameters()
        Service2Button.Checked = False
        frmDigitalOutputs.A_Stage2.Enabled = False
        frmDigitalOutputs.Stage2.Enabled = False
        SendBoolean("OP", "SYSTEM_Y2A", False)
        SendBoolean("OS", "SYSTEM_Y2A", True)

        ManualPosition2.Text = "100"
        ReadyForService2 = False
    End Sub

    ''' <summary>
    ''' Clears SkipUpdateForm whenever this tick runs.
    ''' </summary>
    Private Sub SkipUpdateTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        SkipUpdateForm = False
    End Sub
    ''' <summary>
    ''' Disabling before enabling resets the 5-second countdown, so repeated calls push the read
    ''' further out and only one read follows the last call.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 5000
        DelaySendReadParametersTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' One-shot: sends a single read, then disables itself.
    ''' </summary>
    Private Sub DelaySendReapParametersTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DelaySendReadParametersTimer.Tick
        SendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
    End Sub


    ''' <summary>
    ''' Raises DelayObjectUpdateFlag for five seconds; a call while the hold is active restarts the
    ''' full five seconds.
    ''' </summary>
    Private Sub DelayObjectUpdate()
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateTimer.Interval = 5000
        DelayObjectUpdateTimer.Enabled = True
        DelayObjectUpdateFlag = True
    End Sub
    Private Sub DelayObjectUpdateTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DelayObjectUpdateTimer.Tick
        DelayObjectUpdateFlag = False
        DelayObjectUpdateTimer.Enabled = False
        ' Ending the hold also cancels any delayed read still pending from
        ' DelaySendReadParameters.
        DelaySendReadParametersTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Alternates the SC1 timer text, its label and the override button between red and black on
    ''' each tick, with the timer paused while the colours change. A starting colour other than red
    ''' or black matches neither branch, so it never changes.
    ''' </summary>
    Private Sub SC1TimerFlash_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles SC1TimerFlash.Tick
        SC1TimerFlash.Enabled = False

        If SC_Timer1.ForeColor = Color.Red Then
            SC_Timer1.ForeColor = Color.Black
            SC_Timer1Label.ForeColor = Color.Black
            SC1_OverrideButton.ForeColor = Color.Black
        ElseIf SC_Timer1.ForeColor = Color.Black Then
            SC_Timer1.ForeColor = Color.Red
            SC_Timer1Label.ForeColor = Color.Red
            SC1_OverrideButton.ForeColor = Color.Red
        End If
        SC1TimerFlash.Enabled = True
    End Sub
    ''' <summary>
    ''' Shared by both LEDs, and acts only while the water valve delay timer still has time left.
    ''' </summary>
    Private Sub LEDY1A_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LEDY1A.DoubleClick, LEDY2A.DoubleClick
        If SysTimers(STimerIndex.Water_Valve_Delay_Timer) > 0 Then
            ' Str adds a leading space to non-negative numbers, so the command has two spaces
            ' after WT, e.g. "WT  5 6" for an enum value of 5.
            PushComd("WT", "WT " & Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) & " 6")
        End If
    End Sub
    ''' <summary>
    ''' Only reveals the override button; clicking it sends the same WT command without the timer
    ''' check and hides it again.
    ''' </summary>
    Private Sub OperatingModeLED_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingModeLED.DoubleClick
        WV_OverrideButton.Visible = True
    End Sub
    Private Sub WV_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WV_OverrideButton.Click
        PushComd("WT", "WT " & Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) & " 6")
        WV_OverrideButton.Visible = False
    End Sub
    Private Sub SC2TimerFlash_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles SC2TimerFlash.Tick
        SC2TimerFlash.Enabled = False

        If SC_Timer2.ForeColor = Color.Red Then
            SC_Timer2.ForeColor = Color.Black
            SC_Timer2Label.ForeColor = Color.Black
            SC2_OverrideButton.ForeColor = Color.Black
        ElseIf SC_Timer2.ForeColor = Color.Black Then
            SC_Timer2.ForeColor = Color.Red
            SC_Timer2Label.ForeColor = Color.Red
            SC2_OverrideButton.ForeColor = Color.Red
        End If
        SC2TimerFlash.Enabled = True
    End Sub
    ''' <summary>
    ''' A single click raises the form above others; a double click sends it behind them.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Me.BringToFront()
    End Sub
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Me.SendToBack()
    End Sub

#End Region

#End Region

#Region "VARIABLES"

#End Region
End Class
