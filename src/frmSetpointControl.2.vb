' Edits tank temperature setpoints, staged heating and cooling setpoints, and several parameter
' bits for a control board, and pushes each change out through SendBoolean, SendFloat, PushComd
' and ChangeParameterValue. Tank text boxes send their value when they are validated. Spinner
' releases instead restart a 3 s timer whose tick writes every spinner value at once and then
' hands off to a 1 s timer. That second timer keeps the form disabled and retitled until it calls
' SendReadParameters, so the bit-changing check boxes and the spinner path end in the same
' read-back. A third timer keeps DelayObjectUpdateFlag raised for 3 s after each key typed in a
' tank box.
Partial Public Class frmSetpointControl
    Inherits System.Windows.Forms.Form


#Region "Page 1"

    ''' <summary>
    ''' Runs as the form opens: makes it an MDI child of the main window, lowers the hold flag and
    ''' fills the controls through UpdateForm.
    ''' </summary>
    Private Sub Setpoints_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = My.Forms.frmJALNODEXMain
        ' S3H_Delay accepts 0 to 90, and the timer tick writes this number to CONFIG206 without
        ' any unit conversion.
        S3H_Delay.Maximum = 90
        S3H_Delay.Minimum = 0
        ' With this box checked, typed values go out unconverted unless a firmware-units bit is
        ' set; unchecked, they are converted with * 9 / 5 first, plus 32 for setpoints.
        SetpointsUnitsButton.Checked = True
        DelayObjectUpdateFlag = False
        ' Puts OldParameterChanged two above ParameterChanged so the pair differ when UpdateForm
        ' runs just below.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub
#End Region

#Region "Page 2"
    ''' <summary>
    ''' Handles keys in both tank boxes; each key first restarts the 3 s hold window through
    ''' DelayObjectUpdate.
    ''' </summary>
    Private Sub Setpoints_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ColdTank.KeyPress, HotTank.KeyPress
        DelayObjectUpdate()
        ' Enter is swallowed and triggers Validate, which runs the focused box's Validating
        ' handler and sends the value now; the hold flag is then dropped at once instead of
        ' waiting out the timer.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Me.Validate()
            DelayObjectUpdateFlag = False
        Else
            ' Space is turned into an underscore, and Delete, Backspace and Insert are assigned to
            ' themselves so they pass untouched. Any other key passes only if IsNumeric accepts
            ' it, so '7' goes in and 'a' is dropped.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Space) Then
                e.KeyChar = "_"
            ElseIf e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Delete) Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Insert) Then
                e.KeyChar = e.KeyChar
            ElseIf (Not IsNumeric(e.KeyChar)) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the ICR sampling form to screen point (600, 100) and shows it without blocking this
    ''' form.
    ''' </summary>
    Private Sub SetICRButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetICRButton.Click
        frmSetICRSampling.Location = New Point(600, 100)
        frmSetICRSampling.Show()
    End Sub

    ''' <summary>
    ''' The board receives the opposite of the check state, so ticking the box sends False. The
    ''' HA_HOT_TANK bit of parameter 6 picks the targets: Hot_Tank(HTS) and AI5 when it is set,
    ''' otherwise I_IN for Unit_Model 8 and I_OUT for any other model.
    ''' </summary>
    Private Sub A_HotTank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_HotTank.Click
        If CheckBitParameter(6, ParameterBit.HA_HOT_TANK) Then
            SendBoolean("OS", "Hot_Tank(HTS)", Not A_HotTank.Checked)
            SendBoolean("OS", "AI5", Not A_HotTank.Checked)
        ElseIf Unit_Model = 8 Then
            ' this is for old model with  HA_Tank_Temps = 0
            SendBoolean("OS", "I_IN", Not A_HotTank.Checked)
        Else
            ' this is for old model with  HA_Tank_Temps = 0
            SendBoolean("OS", "I_OUT", Not A_HotTank.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Sends a typed hot tank setpoint when the box is validated; e.Cancel is never set, so focus
    ''' moves on even after a refused value.
    ''' </summary>
    Private Sub HotTank_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HotTank.Validating
        'If the tank is Autofill, we shouldn't be here, the field should be greyed out
        Dim hotTankSetpointCelsiusDegrees As Double
        Dim hotTankSetpointFahrenheitDegrees As Double
        ' With the auto box checked the text is ignored and nothing is sent.
        If A_HotTank.Checked = True Then
            Exit Sub
        End If
        If HotTank.Text = "NC" Then 'Added to allow NC value for prompt for Flash of PiC.
            Exit Sub
        End If
        ' Val reads the leading number of the text, so "75abc" counts as 75 and an empty box as 0.
        ' A value above 180 or below 0 is refused, the box gets LastHotTankValue back, and nothing
        ' is sent.
        If Val(HotTank.Text) > 180 Then
            MsgBox("Value out of Range(180 max)")
            HotTank.Text = LastHotTankValue
            Exit Sub
        ElseIf Val(HotTank.Text) < 0 Then
            MsgBox("Value out of Range(0 min)")
            HotTank.Text = LastHotTankValue
            Exit Sub
        ElseIf Val(HotTank.Text) <= 180 Or Val(HotTank.Text) >= 0.0 Then
            ' When this test holds, the value sent is text * 9 / 5 + 32, so 60 goes out as 140;
            ' otherwise the number is sent as typed.
            If (SetpointsUnitsButton.Checked = False) Or (CheckBitParameter(6, ParameterBit.HA_SET_FIRMWARE_UNITS)) Then
                'We are in Celsius Degree Mode OR Fahrenheit Degree Mode and the imposed on Firmware (PIC) Celsius Degree.
                hotTankSetpointCelsiusDegrees = Val((Val(HotTank.Text) * 9 / 5) + 32)
            Else
                ' We are in Fahrenheit Degree Mode and the imposed on Firmware is the Fahrenheit Degree.
                hotTankSetpointCelsiusDegrees = Val(HotTank.Text)
            End If


            '----------------------------------------------------------------------
            If CheckBitParameter(6, ParameterBit.HA_SET_FIRMWARE_UNITS) = True Then
                ' The figure shown on frmWater_Lines is the typed number when the firmware-units
                ' bit is set, so 60 is sent as 140 but shown as 60.0; without that bit it matches
                ' the sent value.
                hotTankSetpointFahrenheitDegrees = Val(HotTank.Text)
            Else
                If SetpointsUnitsButton.Checked = False Then
                    'We are in Celcius Degree Mode
                    hotTankSetpointFahrenheitDegrees = Val((Val(HotTank.Text) * 9 / 5) + 32)
                Else
                    'We are in Fahrenheit Degree Mode
                    hotTankSetpointFahrenheitDegrees = Val(HotTank.Text)
                End If
            End If

            ' Uses the same target choice as A_HotTank_Click; the Hot_Tank(HTS) and AI5 path
            ' updates no other form.
            If CheckBitParameter(6, ParameterBit.HA_HOT_TANK) Then
                SendFloat("OP", "Hot_Tank(HTS)", CStr(hotTankSetpointCelsiusDegrees))
                SendFloat("OP", "AI5", CStr(hotTankSetpointCelsiusDegrees))
            ElseIf Unit_Model = 8 Then
                ' this is for old model with  HA_Tank_Temps = 0
                SendFloat("OP", "I_IN", CStr(hotTankSetpointCelsiusDegrees))
                ' FormatNumber keeps one decimal, so 140 shows as "140.0" in the I_IN box of the
                ' water lines form.
                frmWater_Lines.I_IN.Text = FormatNumber(hotTankSetpointFahrenheitDegrees, 1)

            Else
                ' this is for old model with  HA_Tank_Temps = 0
                SendFloat("OP", "I_OUT", CStr(hotTankSetpointCelsiusDegrees))
                frmWater_Lines.I_OUT.Text = FormatNumber(hotTankSetpointFahrenheitDegrees, 1)
            End If

            '--------------------------------------------------------------------
        Else
            ' Restores the last accepted text if none of the range branches above took the value.
            HotTank.Text = LastHotTankValue
        End If
    End Sub

    ''' <summary>
    ''' Uses the same inversion as A_HotTank_Click, but with the HA_HOT_TANK bit clear only O_OUT is
    ''' sent, whatever the model.
    ''' </summary>
    Private Sub A_ColdTank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_ColdTank.Click
        If CheckBitParameter(6, ParameterBit.HA_HOT_TANK) Then
            SendBoolean("OS", "Cold_Tank(CTS)", Not A_ColdTank.Checked)
            SendBoolean("OS", "AI4", Not A_ColdTank.Checked)
        Else
            SendBoolean("OS", "O_OUT", Not A_ColdTank.Checked)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors HotTank_Validating with the same 0 to 180 range and conversions. Only the targets
    ''' differ: O_OUT and the water lines O_OUT box are used when the HA_HOT_TANK bit is clear.
    ''' </summary>
    Private Sub ColdTank_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ColdTank.Validating
        Dim coldTankSetpointCelsiusDegrees As Double
        Dim coldTankSetpointFahrenheitDegrees As Double
        If A_ColdTank.Checked = True Then
            Exit Sub
        End If

        If ColdTank.Text = "NC" Then 'Added to allow NC value for prompt for Flash of PiC.
            Exit Sub
        End If
        ' Out-of-range input, such as 200, brings back LastColdTankValue and sends nothing.
        If Val(ColdTank.Text) > 180 Then
            MsgBox("Value out of Range(180 max)")
            ColdTank.Text = LastColdTankValue
            Exit Sub
        ElseIf Val(ColdTank.Text) < 0 Then
            MsgBox("Value out of Range(0 min)")
            ColdTank.Text = LastColdTankValue
            Exit Sub
        ElseIf Val(ColdTank.Text) <= 180 Or Val(ColdTank.Text) >= 0.0 Then

            ' When this test holds, 20 typed here goes out as 20 * 9 / 5 + 32 = 68.
            If (SetpointsUnitsButton.Checked = False) Or (CheckBitParameter(6, ParameterBit.HA_SET_FIRMWARE_UNITS)) Then
                'We are in Celsius Degree Mode OR Fahrenheit Degree Mode and the imposed on Firmware (PIC) Celsius Degree.
                coldTankSetpointCelsiusDegrees = Val((Val(ColdTank.Text) * 9 / 5) + 32)
            Else
                ' We are in Fahrenheit Degree Mode and the imposed on Firmware is the Fahrenheit Degree.
                coldTankSetpointCelsiusDegrees = Val(ColdTank.Text)
            End If


            '----------------------------------------------------------------------
            If CheckBitParameter(6, ParameterBit.HA_SET_FIRMWARE_UNITS) = True Then
                coldTankSetpointFahrenheitDegrees = Val(ColdTank.Text)
            Else
                If SetpointsUnitsButton.Checked = False Then
                    'We are in Celcius Degree Mode
                    coldTankSetpointFahrenheitDegrees = Val((Val(ColdTank.Text) * 9 / 5) + 32)
                Else
                    'We are in Fahrenheit Degree Mode
                    coldTankSetpointFahrenheitDegrees = Val(ColdTank.Text)
                End If
            End If

            If CheckBitParameter(6, ParameterBit.HA_HOT_TANK) Then
                SendFloat("OP", "Cold_Tank(CTS)", CStr(coldTankSetpointCelsiusDegrees))
                SendFloat("OP", "AI4", CStr(coldTankSetpointCelsiusDegrees))
            Else
                SendFloat("OP", "O_OUT", CStr(coldTankSetpointCelsiusDegrees))
                ' Shows one decimal, so 68 appears as "68.0".
                frmWater_Lines.O_OUT.Text = FormatNumber(coldTankSetpointFahrenheitDegrees, 1)
            End If
        Else
            ColdTank.Text = LastColdTankValue
        End If
    End Sub

    ''' <summary>
    ''' This and the following MouseUp handlers only restart the shared 3 s timer. No value leaves
    ''' the form until its tick, which writes every spinner, not just the one released.
    ''' </summary>
    Private Sub S1H_Setpoint_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1H_Setpoint.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S1H_delta_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1H_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S2H_Setpoint_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S2H_Setpoint.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S2H_Delta_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S2H_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S3H_Setpoint_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3H_Setpoint.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S3H_Delta_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3H_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' The delay spinner shares the timer, so its value reaches CONFIG206 in the same batch as the
    ''' setpoints.
    ''' </summary>
    Private Sub S3H_Delay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S3H_Delay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S1C_Setpoint_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1C_Setpoint.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S1C_Delta_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S1C_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S2C_Setpoint_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2C_Setpoint.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub S2C_Delta_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2C_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' Besides deferring the write, this sends a WT command at once. Str pads a non-negative number
    ''' with a leading space, so an enum value of 3 would give "WT 3 5".
    ''' </summary>
    Private Sub OutdoorResetHeat_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorResetFactorHeat.MouseUp
        PushComd("WT", "WT " & Str(STIMERS_E.OUTDOOR_RESET_TIMER) & " 5")
        DelayChangeReadParameters()
    End Sub

    ''' <summary>
    ''' Ticking sets HA_OUT_RESET in parameter 6 and HA_NC_RESET in parameter 9; unticking clears
    ''' only the parameter-6 bit and leaves parameter 9 as it is. Each SetBitParameter or
    ''' ClearBitParameter result is the new word handed to ChangeParameterValue.
    ''' </summary>
    Private Sub OutdoorResetButton_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdoorResetButton.Click
        Dim ParameterData As UShort
        If OutdoorResetButton.Checked = True Then
            ParameterData = SetBitParameter(6, ParameterBit.HA_OUT_RESET)
            ChangeParameterValue(6, ParameterData)
            ParameterData = SetBitParameter(9, ParameterBit2.HA_NC_RESET)
            ChangeParameterValue(9, ParameterData)
        Else
            ParameterData = ClearBitParameter(6, ParameterBit.HA_OUT_RESET)
            ChangeParameterValue(6, ParameterData)
        End If
        ' Holds the form disabled for 1 s, then reads all parameters back.
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Sets or clears HA_HOT_PRIORITY in parameter 6 to follow the check box.
    ''' </summary>
    Private Sub JumperHotColdPriority_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumperHotColdPriority.Click
        Dim ParameterData As UShort
        If JumperHotColdPriority.Checked = True Then
            ParameterData = SetBitParameter(6, ParameterBit.HA_HOT_PRIORITY)
            ChangeParameterValue(6, ParameterData)
        Else
            ParameterData = ClearBitParameter(6, ParameterBit.HA_HOT_PRIORITY)
            ChangeParameterValue(6, ParameterData)
        End If
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Two-tank auto and hot priority are kept opposite: ticking sets HA_TWO_TANK and clears
    ''' HA_HOT_PRIORITY, and unticking does the reverse. Either way, both tank-enable bits of
    ''' parameter 7 end up set.
    ''' </summary>
    Private Sub JumperTwoTankAuto_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumperTwoTankAuto.Click
        If JumperTwoTankAuto.Checked = True Then
            SetBitParameter(6, ParameterBit.HA_TWO_TANK)
            ClearBitParameter(6, ParameterBit.HA_HOT_PRIORITY)
            ' The bit helpers' return values are not used here; what gets written is the content
            ' of eepromparameters(6) after both bit calls.
            ChangeParameterValue(6, eepromparameters(6))
        Else
            ClearBitParameter(6, ParameterBit.HA_TWO_TANK)
            SetBitParameter(6, ParameterBit.HA_HOT_PRIORITY)
            ChangeParameterValue(6, eepromparameters(6))
        End If
        SetBitParameter(7, ParameterBit2.HA_HOT_TANK_ENALBLE)
        SetBitParameter(7, ParameterBit2.HA_COLD_TANK_ENABLE)
        ChangeParameterValue(7, eepromparameters(7))
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Sets or clears the hot tank enable bit of parameter 7 and writes the resulting word before
    ''' the delayed read-back.
    ''' </summary>
    Private Sub JumperHotTankEnable_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumperHotTankEnable.Click
        Dim ParameterData As UShort
        If JumperHotTankEnable.Checked = True Then
            ParameterData = SetBitParameter(7, ParameterBit2.HA_HOT_TANK_ENALBLE)
        Else
            ParameterData = ClearBitParameter(7, ParameterBit2.HA_HOT_TANK_ENALBLE)
        End If
        ChangeParameterValue(7, ParameterData)
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Does the same as the hot tank handler, for the cold tank enable bit of parameter 7.
    ''' </summary>
    Private Sub JumperColdTankEnable_Checked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumperColdTankEnable.Click
        Dim ParameterData As UShort
        If JumperColdTankEnable.Checked = True Then
            ParameterData = SetBitParameter(7, ParameterBit2.HA_COLD_TANK_ENABLE)
        Else
            ParameterData = ClearBitParameter(7, ParameterBit2.HA_COLD_TANK_ENABLE)
        End If
        ChangeParameterValue(7, ParameterData)
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Changing units writes no parameter; it only starts the delayed read-back, so the form goes
    ''' disabled for 1 s.
    ''' </summary>
    Private Sub SetpointUnitsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetpointsUnitsButton.Click
        DelaySendReadParameters()
    End Sub

    '---------------------------------
    Private Sub S1TopUpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs
                                    ) Handles S1TopUpButton.Click
        Dim ParameterData As UInt16
        ' Enabling top-up needs the user to confirm a warning, while disabling clears HA_S1_TOP_UP
        ' in parameter 7 with no prompt.
        If S1TopUpButton.Checked = True Then
            Dim S1TopUpWarningMessage As String =
                "WARNING:  Ensure Auxiliary System is connected and " +
                "functioning before enabling the S1 Top Up feature" + Microsoft.VisualBasic.Constants.vbCr +
                "Failure to do so will cause the heat pump to " +
                "remain off as the Top Up setpoint will not be reached."
            Dim S1TopUpWarningTitle As String = "Top Up S1 Option"
            Dim S1TopUpMsgBoxStyle As Microsoft.VisualBasic.MsgBoxStyle =
                Microsoft.VisualBasic.MsgBoxStyle.OkCancel Or
                Microsoft.VisualBasic.MsgBoxStyle.Critical Or
                Microsoft.VisualBasic.MsgBoxStyle.Question Or
                Microsoft.VisualBasic.MsgBoxStyle.MsgBoxSetForeground
            Dim S1TopUpUserResponse As Microsoft.VisualBasic.MsgBoxResult =
                MsgBox(
                    S1TopUpWarningMessage, S1TopUpMsgBoxStyle, S1TopUpWarningTitle
                )
            ' On Cancel the box is unticked and the handler leaves before any write or read-back.
            ' Setting Checked from code doesn't raise Click, so this handler isn't entered again.
            If S1TopUpUserResponse = Microsoft.VisualBasic.MsgBoxResult.Cancel Then
                S1TopUpButton.Checked = False
                Exit Sub
            End If
            ParameterData = SetBitParameter(7, ParameterBit2.HA_S1_TOP_UP)
            ChangeParameterValue(7, ParameterData)
        Else
            ParameterData = ClearBitParameter(7, ParameterBit2.HA_S1_TOP_UP)
            ChangeParameterValue(7, ParameterData)
        End If
        DelaySendReadParameters()
    End Sub
#End Region

#Region "Delayed writes"
    ''' <summary>
    ''' Only schedules the work; DelayChangeReadParametersTimer_Tick does the writing and then hands
    ''' off to DelaySendReadParameters.
    ''' </summary>
    Private Sub DelayChangeReadParameters()
        ' Restarting the timer means a burst of clicks writes once, 3 s after the last one.
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub
    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ' Each spinner goes back to the parameter UpdateForm loads it from. The board keeps °F, so
        ' metric setpoints take * 9 / 5 + 32 and deltas and the reset factor only * 9 / 5.
        If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
            ' In the converting branch, S1H_Setpoint 21 gives 21 * 9 / 5 + 32 = 69.8, and CShort
            ' rounds it to 70; S1H_Delta 3 gives 5.4, stored as 5.
            ChangeParameterValue(CONFIG200, CShort(Val(S1H_Setpoint.Text) * 9 / 5 + 32))
            ChangeParameterValue(CONFIG201, CShort(Val(S1H_Delta.Text) * 9 / 5))
            ChangeParameterValue(CONFIG202, CShort(Val(S2H_Setpoint.Text) * 9 / 5 + 32))
            ChangeParameterValue(CONFIG203, CShort(Val(S2H_Delta.Text) * 9 / 5))
            ChangeParameterValue(CONFIG204, CShort(Val(S3H_Setpoint.Text) * 9 / 5 + 32))
            ChangeParameterValue(CONFIG205, CShort(Val(S3H_Delta.Text) * 9 / 5))
            ChangeParameterValue(CAL135, CShort(Val(S1C_Setpoint.Text) * 9 / 5 + 32))
            ChangeParameterValue(CAL136, CShort(Val(S1C_Delta.Text) * 9 / 5))
            ChangeParameterValue(CAL137, CShort(Val(S2C_Setpoint.Text) * 9 / 5 + 32))
            ChangeParameterValue(CAL138, CShort(Val(S2C_Delta.Text) * 9 / 5))
            ChangeParameterValue(CAL143, CShort(Val(OutdoorResetFactorHeat.Text) * 9 / 5))
        Else
            ChangeParameterValue(CONFIG200, CShort(Val(S1H_Setpoint.Text)))
            ChangeParameterValue(CONFIG201, CShort(Val(S1H_Delta.Text)))
            ChangeParameterValue(CONFIG202, CShort(Val(S2H_Setpoint.Text)))
            ChangeParameterValue(CONFIG203, CShort(Val(S2H_Delta.Text)))
            ChangeParameterValue(CONFIG204, CShort(Val(S3H_Setpoint.Text)))
            ChangeParameterValue(CONFIG205, CShort(Val(S3H_Delta.Text)))
            ChangeParameterValue(CAL135, CShort(Val(S1C_Setpoint.Text)))
            ChangeParameterValue(CAL136, CShort(Val(S1C_Delta.Text)))
            ChangeParameterValue(CAL137, CShort(Val(S2C_Setpoint.Text)))
            ChangeParameterValue(CAL138, CShort(Val(S2C_Delta.Text)))
            ChangeParameterValue(CAL143, CShort(Val(OutdoorResetFactorHeat.Text)))
        End If
        ' The stage 3 delay is in minutes in both unit systems.
        ChangeParameterValue(CONFIG206, CShort(Val(S3H_Delay.Text)))
        ' Stopping the timer makes each burst of releases produce exactly one batch of writes.
        DelayChangeReadParametersTimer.Enabled = False
        DelaySendReadParameters()
    End Sub
    ''' <summary>
    ''' Each call restarts the 1 s wait, so several changes within that second share one read-back.
    ''' The form is disabled and retitled meanwhile, so no user input arrives mid-update.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 1000
        DelaySendReadParametersTimer.Enabled = True
        Me.Text = "Updating Control Board..."
        Me.Enabled = False
    End Sub
    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick
        ' UpdateForm puts the title back on its next pass.
        SendReadParameters()
        ' Stopped after the first tick so the read happens once per request; the form is
        ' re-enabled only after SendReadParameters returns.
        DelaySendReadParametersTimer.Enabled = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Each key typed in a tank box restarts the 3 s window in which UpdateForm leaves the form alone.
    ''' </summary>
    Private Sub DelayObjectUpdate()
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateTimer.Interval = 3000
        DelayObjectUpdateTimer.Enabled = True
        ' The flag stays True until DelayObjectUpdateTimer_Tick or an Enter key in a tank box
        ' clears it.
        DelayObjectUpdateFlag = True
    End Sub
    ''' <summary>
    ''' Fires 3 s after the last key in a tank box, lowers the hold flag and stops, so it fires only
    ''' once.
    ''' </summary>
    Private Sub DelayObjectUpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayObjectUpdateTimer.Tick
        DelayObjectUpdateFlag = False
        DelayObjectUpdateTimer.Enabled = False
    End Sub
#End Region

End Class
