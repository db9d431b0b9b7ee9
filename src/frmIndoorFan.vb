''' <summary>
''' Shows and edits indoor fan settings as an MDI child window. UpdateForm is called from elsewhere:
''' it reads live values from the shared obj array and the eepromparameters table to set the speed,
''' tach and airflow readouts, the stage LEDs, the airflow-reduction group and the layout, and
''' reloads the per-stage airflow settings only when the shared ParameterChanged value moves. A
''' typed speed is clamped and sent with SendFloat, and the Auto/Man buttons send the negation of
''' their Checked state with SendBoolean. Stage setting edits go through a timer chain: a 3-second
''' settle, then ChangeParameterValue for all seven settings, then a 1-second lockout before
''' SendReadParameters.
''' </summary>
Public Class frmIndoorFan
    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm acted on; while it still matches, the part of
    ''' UpdateForm below the comparison is skipped.
    ''' </summary>
    Private OldParameterChanged As UShort
    Private DelayObjectUpdateFlag As Boolean

    Private Sub Fan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Docks the window inside the main form; the flag starts cleared so the first UpdateForm
        ' call fills every control.
        MdiParent = frmJALNODEXMain
        DelayObjectUpdateFlag = False
    End Sub

    Private Sub FanSpeed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IndoorFanSpeed.KeyPress
        ' Every keystroke restarts the 3-second pause on UpdateForm refreshes, so refreshes stay
        ' off until the user stops typing.
        DelayObjectUpdate()
        If e.KeyChar = vbCr Then
            e.Handled = True
            ' Enter is swallowed and Validate raises FanSpeed_Validating, which clamps and sends
            ' the value; clearing the flag then lets the next UpdateForm refresh at once instead
            ' of waiting for the timer.
            Me.Validate()
            DelayObjectUpdateFlag = False
        Else
            ' Period and backspace are left unhandled so they reach the box; any other character
            ' that is not a digit is suppressed below.
            If e.KeyChar = "." Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = vbBack Then
                e.KeyChar = e.KeyChar
            Else
                If Not IsNumeric(e.KeyChar) Then e.Handled = True
            End If
        End If
    End Sub

    Private Sub A_FAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_FAN.Click
        ' Sends the opposite of the button's current Checked state; the displayed Auto/Man state
        ' is not changed here but is reset from IsOutOfService(83) on the next UpdateForm.
        Call SendBoolean("OS", "ID_FAN_SPEED", Not (A_FAN.Checked))
    End Sub

    Private Sub FanSpeed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles IndoorFanSpeed.Validating
        ' In Auto mode typed speeds are neither clamped nor sent, and UpdateForm keeps writing the
        ' live value into the box.
        If A_FAN.Checked = True Then Exit Sub
        ' Clamps to 0..100: "150" becomes 100, "-5" becomes 0, and non-numeric text gives Val 0
        ' and becomes 0.
        If Val(IndoorFanSpeed.Text) > 100 Then
            IndoorFanSpeed.Text = 100
        ElseIf Val(IndoorFanSpeed.Text) <= 0 Then
            IndoorFanSpeed.Text = 0
        End If
        If ((Val(IndoorFanSpeed.Text) <= 100) Or (Val(IndoorFanSpeed.Text) >= 0)) Then
            Call SendFloat("OP", "ID_FAN_SPEED", IndoorFanSpeed.Text)
            ' Mirrors the sent speed on the residential series form with one decimal, so "42"
            ' shows there as "42.0".
            frmSeries_Residential.IndoorFanSpeed.Text = FormatNumber(IndoorFanSpeed.Text, 1)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub FHS_G_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_G.MouseUp
        ' Each release restarts the 3-second settle timer, so several drags in quick succession
        ' lead to one write of all settings.
        DelayChangeReadParameters()
    End Sub
    Private Sub FHS_Y1_HEAT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_Y1_HEAT.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub FHS_Y2_HEAT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_Y2_HEAT.MouseUp
        DelayChangeReadParameters()
    End Sub
    ''' <summary>
    ''' Wired to Click rather than MouseUp, but it feeds the same settle timer as the other stage
    ''' settings.
    ''' </summary>
    Private Sub FHS_W2_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FHS_W2.Click
        DelayChangeReadParameters()
    End Sub
    Private Sub FHS_Y1_COOL_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_Y1_COOL.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub FHS_Y2_COOL_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_Y2_COOL.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub A_SYSTEM_AR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SYSTEM_AR.Click
        ' Same pattern as A_FAN_Click: sends the negation of Checked, and UpdateForm later resets
        ' the button from IsOutOfService(6).
        Call SendBoolean("OS", "SYSTEM_AR", Not (A_SYSTEM_AR.Checked))
    End Sub
    Private Sub SYSTEM_AR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYSTEM_AR.Click
        ' In Auto mode the click is undone by flipping Checked back, so the value cannot be
        ' changed by hand; in Man mode the new Checked state is sent.
        If A_SYSTEM_AR.Checked = True Then SYSTEM_AR.Checked = Not SYSTEM_AR.Checked Else Call SendBoolean("OP", "SYSTEM_AR", SYSTEM_AR.Checked)
    End Sub
    Private Sub FHS_AR_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles FHS_AR.MouseUp
        DelayChangeReadParameters()
    End Sub
    'Object Update
    Public Sub UpdateForm()
        ' Skips the whole refresh, layout included, while the user is typing a speed.
        If DelayObjectUpdateFlag = True Then Exit Sub
        'Indoor Fan
        If IsOutOfService(83) Then
            A_FAN.Checked = False
            A_FAN.Image = BlueOff16.Image
            A_FAN.Text = "Man"
        Else
            A_FAN.Checked = True
            A_FAN.Image = BlueOn16.Image
            A_FAN.Text = "Auto"
        End If
        ' The speed box is overwritten with the live value only in Auto mode; in Man mode it keeps
        ' the user's last entry.
        If A_FAN.Checked = True Then IndoorFanSpeed.Text = FormatNumber(Val(obj(83).SingleValue), 1)
        IndoorFanTac.Text = obj(55).SingleValue
        If obj(4).BoolValue = True Then
            CFM.Text = "---"
            LPS.Text = "---"
        Else
            ' Airflow is the speed percentage times the full-scale figure in parameter 73: speed
            ' 50 with parameter 73 at 1200 gives Int(600) = 600 CFM, and 600 × 0.4719474 ≈ 283
            ' L/s.
            CFM.Text = Int(obj(83).SingleValue / 100 * eepromparameters(73))
            LPS.Text = Format(Val(CFM.Text * 0.4719474), 0)
        End If
        'Indoor Fan LED
        If obj(0).BoolValue = True Then
            FHS_GLed.Image = GrnOn16.Image
            ' The G LED is lit only while the fan speed in obj(83) is nonzero.
            If obj(83).SingleValue = 0 Then FHS_GLed.Image = GrnOff16.Image Else FHS_GLed.Image = GrnOn16.Image
            FHS_Y1_HEATLed.Image = GrnOff16.Image
            FHS_Y2_HEATLed.Image = GrnOff16.Image
            FHS_W2Led.Image = AmberOff16.Image
            FHS_Y1_COOLLed.Image = GrnOff16.Image
            FHS_Y2_COOLLed.Image = GrnOff16.Image
        Else
            FHS_GLed.Image = GrnOff16.Image
        End If
        'Y1_HEAT_LED
        If obj(17).BoolValue = True Then
            FHS_GLed.Image = GrnOff16.Image
            FHS_Y2_HEATLed.Image = GrnOff16.Image
            FHS_W2Led.Image = AmberOff16.Image
            FHS_Y2_COOLLed.Image = GrnOff16.Image
            ' obj(5) picks which LED of the pair lights: False lights the heat LED, True lights
            ' the cool LED.
            If obj(5).BoolValue = False Then
                FHS_Y1_HEATLed.Image = GrnOn16.Image
                FHS_Y1_COOLLed.Image = GrnOff16.Image
            Else
                FHS_Y1_HEATLed.Image = GrnOff16.Image
                FHS_Y1_COOLLed.Image = GrnOn16.Image
            End If
        Else
            FHS_Y1_HEATLed.Image = GrnOff16.Image
            FHS_Y1_COOLLed.Image = GrnOff16.Image
        End If
        'Y2_HEAT_LED
        If obj(18).BoolValue = True Or (obj(17).BoolValue = True And CheckBitParameter(6, 12) = False) Then
            FHS_GLed.Image = GrnOff16.Image
            FHS_Y1_HEATLed.Image = GrnOff16.Image
            FHS_W2Led.Image = AmberOff16.Image
            FHS_Y1_COOLLed.Image = GrnOff16.Image
            If obj(5).BoolValue = True Then
                FHS_Y2_HEATLed.Image = GrnOff16.Image
                ' A Y2 LED lights only if the fan speed is nonzero, so a call with the fan stopped
                ' shows all LEDs off.
                If obj(83).SingleValue = 0 Then
                    FHS_Y2_COOLLed.Image = GrnOff16.Image
                Else
                    FHS_Y2_COOLLed.Image = GrnOn16.Image
                End If
            Else
                If obj(83).SingleValue = 0 Then
                    FHS_Y2_HEATLed.Image = GrnOff16.Image
                Else
                    FHS_Y2_HEATLed.Image = GrnOn16.Image
                End If
                FHS_Y2_COOLLed.Image = GrnOff16.Image
            End If

        Else
            ' With parameter 0 equal to 12 and obj(5) set, the Y2 cool LED is lit even though
            ' neither Y2 call condition holds.
            If eepromparameters(0) = 12 And obj(5).BoolValue = True Then
                If obj(5).BoolValue = True Then
                    FHS_Y2_HEATLed.Image = GrnOff16.Image
                    FHS_Y2_COOLLed.Image = GrnOn16.Image
                Else
                    FHS_Y2_HEATLed.Image = GrnOn16.Image
                    FHS_Y2_COOLLed.Image = GrnOff16.Image
                End If
            Else
                FHS_Y2_HEATLed.Image = GrnOff16.Image
                FHS_Y2_COOLLed.Image = GrnOff16.Image
            End If
        End If
        ' When obj(84) is 2, the G-block result is applied again, which overrides anything the Y1
        ' and Y2 blocks set.
        If obj(84).IntValue = 2 Then
            If obj(0).BoolValue = True Then
                If obj(83).SingleValue = 0 Then FHS_GLed.Image = GrnOff16.Image Else FHS_GLed.Image = GrnOn16.Image
                FHS_Y1_HEATLed.Image = GrnOff16.Image
                FHS_Y2_HEATLed.Image = GrnOff16.Image
                FHS_W2Led.Image = AmberOff16.Image
                FHS_Y1_COOLLed.Image = GrnOff16.Image
                FHS_Y2_COOLLed.Image = GrnOff16.Image
            Else
                FHS_GLed.Image = GrnOff16.Image
            End If
        End If
        'W2 (AUX)
        If obj(35).BoolValue = True Then
            FHS_GLed.Image = GrnOff16.Image
            FHS_Y1_HEATLed.Image = GrnOff16.Image
            FHS_Y2_HEATLed.Image = GrnOff16.Image
            FHS_W2Led.Image = AmberOn16.Image
            FHS_Y1_COOLLed.Image = GrnOff16.Image
            FHS_Y2_COOLLed.Image = GrnOff16.Image
        Else
            FHS_W2Led.Image = AmberOff16.Image
        End If
        'RPM
        FanProgressBar.Value = Math.Min(Math.Max(Val(IndoorFanSpeed.Text), FanProgressBar.Minimum), FanProgressBar.Maximum)
        IndoorRPMProgressBar.Value = IndoorFanTac.Text
        'EMERGENCY BYPASS
        If obj(4).BoolValue = True Then FHS_ELed.Image = RedOn16.Image Else FHS_ELed.Image = RedOff16.Image
        If IsOutOfService(6) Then
            A_SYSTEM_AR.Checked = False
            A_SYSTEM_AR.Image = BlueOff16.Image
            A_SYSTEM_AR.Text = "Man"
        Else
            A_SYSTEM_AR.Checked = True
            A_SYSTEM_AR.Image = BlueOn16.Image
            A_SYSTEM_AR.Text = "Auto"
        End If
        ' Airflow reduction reduces each stage's setting by the percentage in parameter 80: a
        ' setting of 800 with parameter 80 at 20 gives 800 × 0.8 = 640 CFM, and 640 × 0.4719474 ≈
        ' 302 L/s.
        If obj(6).BoolValue = True Then
            SYSTEM_AR.Checked = True
            SYSTEM_AR.Image = GrnOn16.Image
            AR_GOUP.Visible = True
            FHS_G_AR.Text = Format((Val(eepromparameters(74)) * (Val((100 - eepromparameters(80)) / 100))), 0)
            FHS_G_LPS_AR.Text = Format(Val(FHS_G_AR.Text * 0.4719474), 0)
            FHS_Y1_HEAT_AR.Text = Format(Val(eepromparameters(75)) * Val((100 - eepromparameters(80)) / 100), 0)
            FHS_Y1_HEAT_LPS_AR.Text = Format(Val(FHS_Y1_HEAT_AR.Text * 0.4719474), 0)
            FHS_Y2_HEAT_AR.Text = Format(Val(eepromparameters(76)) * Val((100 - eepromparameters(80)) / 100), 0)
            FHS_Y2_HEAT_LPS_AR.Text = Format(Val(FHS_Y2_HEAT_AR.Text * 0.4719474), 0)
            FHS_W2_AR.Text = Format(Val(eepromparameters(77)) * Val((100 - eepromparameters(80)) / 100), 0)
            FHS_W2_LPS_AR.Text = Format(Val(FHS_W2_AR.Text * 0.4719474), 0)
            FHS_Y1_COOL_AR.Text = Format(Val(eepromparameters(78)) * Val((100 - eepromparameters(80)) / 100), 0)
            FHS_Y1_COOL_LPS_AR.Text = Format(Val(FHS_Y1_COOL_AR.Text * 0.4719474), 0)
            FHS_Y2_COOL_AR.Text = Format(Val(eepromparameters(79)) * Val((100 - eepromparameters(80)) / 100), 0)
            FHS_Y2_COOL_LPS_AR.Text = Format(Val(FHS_Y2_COOL_AR.Text * 0.4719474), 0)
        Else
            SYSTEM_AR.Checked = False
            SYSTEM_AR.Image = GrnOff16.Image
            AR_GOUP.Visible = False
        End If
        ' Bit 12 of parameter 6 selects the two-stage layout: the Y1 rows are shown, the Y2 rows
        ' are labelled "Stage 2", and the rows below are shifted down to make room.
        If CheckBitParameter(6, 12) Then
            FHS_Y1_HEATLabel.Visible = True
            FHS_Y1_HEATLed.Visible = True
            FHS_Y1_HEAT.Visible = True
            FHS_Y1_HEAT_LPS.Visible = True
            FHS_Y1_HEAT_AR.Visible = True
            FHS_Y1_HEAT_LPS_AR.Visible = True
            FHS_Y2_HEATLabel.Text = "Stage 2"
            FHS_Y1_COOLLabel.Visible = True
            FHS_Y1_COOLLed.Visible = True
            FHS_Y1_COOL.Visible = True
            FHS_Y1_COOL_LPS.Visible = True
            FHS_Y1_COOL_AR.Visible = True
            FHS_Y1_COOL_LPS_AR.Visible = True
            FHS_Y2_COOLLabel.Text = "Stage 2"
            FHS_Y2_HEATLabel.Location = New System.Drawing.Point(40, 188)
            FHS_Y2_HEATLed.Location = New System.Drawing.Point(104, 187)
            FHS_Y2_HEAT.Location = New System.Drawing.Point(128, 187)
            FHS_Y2_HEAT_LPS.Location = New System.Drawing.Point(194, 187)
            FHS_Y2_HEAT_AR.Location = New System.Drawing.Point(8, 114)
            FHS_Y2_HEAT_LPS_AR.Location = New System.Drawing.Point(69, 114)
            FHS_W2Label.Location = New System.Drawing.Point(30, 218)
            FHS_W2Led.Location = New System.Drawing.Point(104, 216)
            FHS_W2.Location = New System.Drawing.Point(128, 215)
            FHS_W2_LPS.Location = New System.Drawing.Point(194, 215)
            FHS_W2_AR.Location = New System.Drawing.Point(8, 142)
            FHS_W2_LPS_AR.Location = New System.Drawing.Point(69, 142)
            FHS_Y2_COOLLabel.Location = New System.Drawing.Point(40, 274)
            FHS_Y2_COOLLed.Location = New System.Drawing.Point(104, 273)
            FHS_Y2_COOL.Location = New System.Drawing.Point(128, 272)
            FHS_Y2_COOL_LPS.Location = New System.Drawing.Point(194, 272)
            FHS_Y2_COOL_AR.Location = New System.Drawing.Point(8, 199)
            FHS_Y2_COOL_LPS_AR.Location = New System.Drawing.Point(69, 199)
            FHS_ELabel.Location = New System.Drawing.Point(15, 300)
            FHS_ELed.Location = New System.Drawing.Point(104, 300)
            FHS_E.Location = New System.Drawing.Point(128, 300)
            FHS_E_LPS.Location = New System.Drawing.Point(194, 300)
            A_SYSTEM_AR.Location = New System.Drawing.Point(6, 326)
            SYSTEM_AR.Location = New System.Drawing.Point(62, 326)
            FHS_AR.Location = New System.Drawing.Point(128, 329)
            ARUnitsLabel.Location = New System.Drawing.Point(190, 332)

            ' When airflow reduction is on, the group and form are made wider (412 rather than
            ' 278) so the reduced-airflow group fits beside the main column; the form is 60 px
            ' taller in the two-stage layout.
            If obj(6).BoolValue = True Then
                IndoorFanGroup.Size = New System.Drawing.Size(394, 360)
                AR_GOUP.Size = New System.Drawing.Size(132, 228)
                Me.Size = New System.Drawing.Size(412, 394)
            Else
                IndoorFanGroup.Size = New System.Drawing.Size(260, 360)
                AR_GOUP.Size = New System.Drawing.Size(132, 228)
                Me.Size = New System.Drawing.Size(278, 394)
            End If
        Else
            ' The single-stage layout hides the Y1 rows, relabels the Y2 rows "Stage 1" and moves
            ' the rows below up to close the gap.
            FHS_Y1_HEATLabel.Visible = False
            FHS_Y1_HEATLed.Visible = False
            FHS_Y1_HEAT.Visible = False
            FHS_Y1_HEAT_LPS.Visible = False
            FHS_Y1_HEAT_AR.Visible = False
            FHS_Y1_HEAT_LPS_AR.Visible = False
            FHS_Y2_HEATLabel.Text = "Stage 1"
            FHS_Y1_COOLLabel.Visible = False
            FHS_Y1_COOLLed.Visible = False
            FHS_Y1_COOL.Visible = False
            FHS_Y1_COOL_LPS.Visible = False
            FHS_Y1_COOL_AR.Visible = False
            FHS_Y1_COOL_LPS_AR.Visible = False
            FHS_Y2_COOLLabel.Text = "Stage 1"
            FHS_Y2_HEATLabel.Location = New System.Drawing.Point(40, 158)
            FHS_Y2_HEATLed.Location = New System.Drawing.Point(104, 157)
            FHS_Y2_HEAT.Location = New System.Drawing.Point(128, 157)
            FHS_Y2_HEAT_LPS.Location = New System.Drawing.Point(194, 157)
            FHS_Y2_HEAT_AR.Location = New System.Drawing.Point(8, 84)
            FHS_Y2_HEAT_LPS_AR.Location = New System.Drawing.Point(69, 84)
            FHS_W2Label.Location = New System.Drawing.Point(30, 188)
            FHS_W2Led.Location = New System.Drawing.Point(104, 186)
            FHS_W2.Location = New System.Drawing.Point(128, 185)
            FHS_W2_LPS.Location = New System.Drawing.Point(194, 185)
            FHS_W2_AR.Location = New System.Drawing.Point(8, 112)
            FHS_W2_LPS_AR.Location = New System.Drawing.Point(69, 112)
            FHS_Y2_COOLLabel.Location = New System.Drawing.Point(40, 214)
            FHS_Y2_COOLLed.Location = New System.Drawing.Point(104, 213)
            FHS_Y2_COOL.Location = New System.Drawing.Point(128, 212)
            FHS_Y2_COOL_LPS.Location = New System.Drawing.Point(194, 212)
            FHS_Y2_COOL_AR.Location = New System.Drawing.Point(8, 139)
            FHS_Y2_COOL_LPS_AR.Location = New System.Drawing.Point(69, 139)
            FHS_ELabel.Location = New System.Drawing.Point(15, 240)
            FHS_ELed.Location = New System.Drawing.Point(104, 240)
            FHS_E.Location = New System.Drawing.Point(128, 240)
            FHS_E_LPS.Location = New System.Drawing.Point(194, 240)
            A_SYSTEM_AR.Location = New System.Drawing.Point(6, 266)
            SYSTEM_AR.Location = New System.Drawing.Point(62, 266)
            FHS_AR.Location = New System.Drawing.Point(128, 269)
            ARUnitsLabel.Location = New System.Drawing.Point(190, 272)
            If obj(6).BoolValue = True Then
                IndoorFanGroup.Size = New System.Drawing.Size(394, 300)
                AR_GOUP.Size = New System.Drawing.Size(132, 168)
                Me.Size = New System.Drawing.Size(412, 334)
            Else
                IndoorFanGroup.Size = New System.Drawing.Size(260, 300)
                AR_GOUP.Size = New System.Drawing.Size(132, 168)
                Me.Size = New System.Drawing.Size(278, 334)
            End If
        End If
        'Display That Only Changes When ParameterChanged
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        'Emergency Display
        If eepromparameters(0) = 12 Then
            FHS_ELabel.Visible = False
            FHS_ELed.Visible = False
            FHS_E.Visible = False
            FHS_E_LPS.Visible = False
        Else
            FHS_ELabel.Visible = True
            FHS_ELed.Visible = True
            FHS_E.Visible = True
            FHS_E_LPS.Visible = True
        End If
        ' Parameter 1 selects the allowed range of each stage setting and the fixed emergency
        ' airflow; the listed emergency figures match the conversion, since 1200 × 0.4719474 ≈ 566
        ' and 2000 × 0.4719474 ≈ 944. Any other value leaves the previous ranges in place.
        Select Case eepromparameters(1)
            Case 4
                FHS_G.Minimum = 325
                FHS_G.Maximum = 525
                FHS_Y1_HEAT.Minimum = 500
                FHS_Y1_HEAT.Maximum = 700
                FHS_Y1_COOL.Minimum = 500
                FHS_Y1_COOL.Maximum = 700
                FHS_Y2_HEAT.Minimum = 600
                FHS_Y2_HEAT.Maximum = 900
                FHS_Y2_COOL.Minimum = 600
                FHS_Y2_COOL.Maximum = 900
                FHS_W2.Minimum = 600
                FHS_W2.Maximum = 900
                FHS_E.Text = 1200
                FHS_E_LPS.Text = 566
            Case 6
                FHS_G.Minimum = 500
                FHS_G.Maximum = 800
                FHS_Y1_HEAT.Minimum = 700
                FHS_Y1_HEAT.Maximum = 1100
                FHS_Y1_COOL.Minimum = 700
                FHS_Y1_COOL.Maximum = 1100
                FHS_Y2_HEAT.Minimum = 900
                FHS_Y2_HEAT.Maximum = 1400
                FHS_Y2_COOL.Minimum = 900
                FHS_Y2_COOL.Maximum = 1400
                FHS_W2.Minimum = 900
                FHS_W2.Maximum = 1400
                FHS_E.Text = 1200
                FHS_E_LPS.Text = 566
            Case 7
                FHS_G.Minimum = 700
                FHS_G.Maximum = 1000
                FHS_Y1_HEAT.Minimum = 950
                FHS_Y1_HEAT.Maximum = 1450
                FHS_Y1_COOL.Minimum = 950
                FHS_Y1_COOL.Maximum = 1450
                FHS_Y2_HEAT.Minimum = 1200
                FHS_Y2_HEAT.Maximum = 1800
                FHS_Y2_COOL.Minimum = 1200
                FHS_Y2_COOL.Maximum = 1800
                FHS_W2.Minimum = 1200
                FHS_W2.Maximum = 1800
                FHS_E.Text = 2000
                FHS_E_LPS.Text = 944
            Case 8
                FHS_G.Minimum = 900
                FHS_G.Maximum = 1300
                FHS_Y1_HEAT.Minimum = 1200
                FHS_Y1_HEAT.Maximum = 1800
                FHS_Y1_COOL.Minimum = 1200
                FHS_Y1_COOL.Maximum = 1800
                FHS_Y2_HEAT.Minimum = 1500
                FHS_Y2_HEAT.Maximum = 2300
                FHS_Y2_COOL.Minimum = 1500
                FHS_Y2_COOL.Maximum = 2300
                FHS_W2.Minimum = 1700
                FHS_W2.Maximum = 2300
                FHS_E.Text = 2000
                FHS_E_LPS.Text = 944
            Case 9
                FHS_G.Minimum = 1000
                FHS_G.Maximum = 1500
                FHS_Y1_HEAT.Minimum = 1400
                FHS_Y1_HEAT.Maximum = 2100
                FHS_Y1_COOL.Minimum = 1400
                FHS_Y1_COOL.Maximum = 2100
                FHS_Y2_HEAT.Minimum = 1750
                FHS_Y2_HEAT.Maximum = 2500
                FHS_Y2_COOL.Minimum = 1750
                FHS_Y2_COOL.Maximum = 2500
                FHS_W2.Minimum = 2000
                FHS_W2.Maximum = 2500
                FHS_E.Text = 2000
                FHS_E_LPS.Text = 944
            Case 10
                FHS_G.Minimum = 1050
                FHS_G.Maximum = 1550
                FHS_Y1_HEAT.Minimum = 1500
                FHS_Y1_HEAT.Maximum = 2200
                FHS_Y1_COOL.Minimum = 1500
                FHS_Y1_COOL.Maximum = 2200
                FHS_Y2_HEAT.Minimum = 1850
                FHS_Y2_HEAT.Maximum = 2500
                FHS_Y2_COOL.Minimum = 1850
                FHS_Y2_COOL.Maximum = 2500
                FHS_W2.Minimum = 2100
                FHS_W2.Maximum = 2500
                FHS_E.Text = 2000
                FHS_E_LPS.Text = 944
        End Select
        ' Loads the stored settings from parameters 74 to 80; the L/s figures are then derived
        ' from the text just written, so these lines must stay above them.
        FHS_G.Text = Val(eepromparameters(74))
        FHS_Y1_HEAT.Text = Val(eepromparameters(75))
        FHS_Y2_HEAT.Text = Val(eepromparameters(76))
        FHS_W2.Text = Val(eepromparameters(77))
        FHS_Y1_COOL.Text = Val(eepromparameters(78))
        FHS_Y2_COOL.Text = Val(eepromparameters(79))
        FHS_AR.Text = Val(eepromparameters(80))
        FHS_G_LPS.Text = Format(Val(FHS_G.Text * 0.4719474), 0)
        FHS_Y1_HEAT_LPS.Text = Format(Val(FHS_Y1_HEAT.Text * 0.4719474), 0)
        FHS_Y2_HEAT_LPS.Text = Format(Val(FHS_Y2_HEAT.Text * 0.4719474), 0)
        FHS_W2_LPS.Text = Format(Val(FHS_W2.Text * 0.4719474), 0)
        FHS_Y1_COOL_LPS.Text = Format(Val(FHS_Y1_COOL.Text * 0.4719474), 0)
        FHS_Y2_COOL_LPS.Text = Format(Val(FHS_Y2_COOL.Text * 0.4719474), 0)
    End Sub
    Private Sub DelayChangeReadParameters()
        ' Turning the timer off and on again restarts the 3-second countdown rather than letting
        ' an earlier one finish.
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub
    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ' Writes all seven settings, not only the one that moved; CShort throws if any box holds
        ' text that is not a number or is outside the Short range.
        ChangeParameterValue(74, CShort(FHS_G.Text))
        ChangeParameterValue(75, CShort(FHS_Y1_HEAT.Text))
        ChangeParameterValue(76, CShort(FHS_Y2_HEAT.Text))
        ChangeParameterValue(77, CShort(FHS_W2.Text))
        ChangeParameterValue(78, CShort(FHS_Y1_COOL.Text))
        ChangeParameterValue(79, CShort(FHS_Y2_COOL.Text))
        ChangeParameterValue(80, CShort(FHS_AR.Text))
        ' Stops this timer so it fires once per settle period, then hands off to the 1-second send
        ' delay.
        DelayChangeReadParametersTimer.Enabled = False
        DelaySendReadParameters()
    End Sub
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 1000
        DelaySendReadParametersTimer.Enabled = True
        ' The caption and disabled state block further edits until the send timer restores them.
        MyBase.Text = "Updating Control Board..."
        Me.Enabled = False
    End Sub
    Private Sub DelaySendReapParametersTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick
        ' Runs after the 1-second gap that follows the parameter writes; afterwards the caption
        ' and input are restored.
        SendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        MyBase.Text = "Indoor Fan"
        Me.Enabled = True
    End Sub
    Private Sub DelayObjectUpdate()
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateTimer.Interval = 3000
        DelayObjectUpdateTimer.Enabled = True
        ' Sets the flag that UpdateForm checks; the timer clears it after 3 seconds without
        ' another keystroke.
        DelayObjectUpdateFlag = True
    End Sub

    Private Sub DelayObjectUpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayObjectUpdateTimer.Tick
        ' Ends the typing pause, so the next UpdateForm call refreshes everything again.
        DelayObjectUpdateFlag = False
        DelayObjectUpdateTimer.Enabled = False
    End Sub
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' Clicking the form brings it in front of the other child windows, and double-clicking
        ' sends it behind them.
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Me.SendToBack()
    End Sub
End Class
