''' <summary>
''' Shows live pressure and temperature readings beside converted values, and lets the user edit
''' per-sensor calibration offsets that are stored as numbered parameters. UpdateForm reads readings
''' from obj(n).SingleValue and shows "NC" for faulted or disabled sensors. Only when
''' ParameterChanged has moved does it redo the layout and reload the offset boxes from
''' eepromparameters. Editing a box and releasing the mouse passes its value to
''' ChangeParameterValue, with temperatures scaled by 10. The edit then restarts a 5-second timer
''' whose tick calls SendReadParameters once. A separate RTD helper turns a typed temperature into a
''' resistance.
''' </summary>
Public Class frmCalibration
    Dim SkipUpdateForm As Boolean
    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm acted on; while it matches, the layout and
    ''' offset boxes are left untouched.
    ''' </summary>
    Dim OldParameterChanged As UShort
    Dim xtemp As UShort
    Private Sub Calibration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        UpdateForm()
        ' Reset after the first UpdateForm, so the next UpdateForm reloads layout and offsets
        ' again unless ParameterChanged happens to be 0.
        OldParameterChanged = 0
        ' Index 0 is handled as Fahrenheit by RTD_Temp_TextChanged, so 32 gives 0 degrees Celsius
        ' and 100.0 ohms at start; the handler is called directly because setting Text here does
        ' not raise Validated.
        RTDunit.SelectedIndex = 0
        RTD_Temp.Text = 32
        RTD_Temp_TextChanged(RTD_Temp, e)
    End Sub
    Private Sub KeyPresses(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles I_INCalibration.KeyPress, O_OUTCalibration.KeyPress, HTSCalibration.KeyPress, I_OUTCalibration.KeyPress, CTSCalibration.KeyPress, O_INCalibration.KeyPress, VaporLineTemp2Calibration.KeyPress, LPS2Calibration.KeyPress, HPS2Calibration.KeyPress, VaporLineTemp1Calibration.KeyPress, HPS1Calibration.KeyPress, LPS1Calibration.KeyPress, RTD_Temp.KeyPress
        ' Enter is swallowed, then Validate raises Validated on the focused control (recomputing
        ' RTD ohms when that is RTD_Temp), and the delayed send restarts.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Me.Validate()
            DelaySendReadParameters()
        ElseIf e.KeyChar = "." Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = Chr(Keys.Back) Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ("-") Then
            e.KeyChar = e.KeyChar
        Else
            ' Digits, '.', '-' and backspace fall through unchanged; any other character is
            ' dropped by marking it handled.
            If Not IsNumeric(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub LPS1Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPS1Calibration.MouseUp
        ' Pressure offsets are sent exactly as typed, with no scaling.
        ChangeParameterValue(183, LPS1Calibration.Text)
        DelaySendReadParameters()
    End Sub

    Private Sub HPS1Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPS1Calibration.MouseUp
        ChangeParameterValue(184, HPS1Calibration.Text)
        DelaySendReadParameters()
    End Sub

    Private Sub LPS2Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPS2Calibration.MouseUp
        ChangeParameterValue(186, LPS2Calibration.Text)
        DelaySendReadParameters()
    End Sub

    Private Sub HPS2Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPS2Calibration.MouseUp
        ChangeParameterValue(187, HPS2Calibration.Text)
        DelaySendReadParameters()
    End Sub

    Private Sub VaporLineTemp1Calibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaporLineTemp1Calibration.MouseUp
        ' Temperature offsets are sent in tenths: typing 1.5 sends 15, which UpdateForm divides by
        ' 10 again when reloading the box.
        ChangeParameterValue(185, VaporLineTemp1Calibration.Text * 10)
        DelaySendReadParameters()
    End Sub

    Private Sub VaporLineTemp2Calibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaporLineTemp2Calibration.MouseUp
        ChangeParameterValue(188, VaporLineTemp2Calibration.Text * 10)
        DelaySendReadParameters()
    End Sub

    Private Sub HTSCalibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTSCalibration.MouseUp
        ChangeParameterValue(189, HTSCalibration.Text * 10)
        DelaySendReadParameters()
    End Sub

    Private Sub O_INCalibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles O_INCalibration.MouseUp
        ChangeParameterValue(191, O_INCalibration.Text * 10)
        DelaySendReadParameters()
    End Sub

    Private Sub O_OUTCalibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles O_OUTCalibration.MouseUp
        ChangeParameterValue(192, O_OUTCalibration.Text * 10)
        DelaySendReadParameters()
    End Sub

    Private Sub I_INCalibration__MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles I_INCalibration.MouseUp
        ChangeParameterValue(193, I_INCalibration.Text * 10)
        DelaySendReadParameters()
    End Sub
    Private Sub I_OUTCalibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles I_OUTCalibration.MouseUp
        ChangeParameterValue(194, I_OUTCalibration.Text * 10)
        DelaySendReadParameters()
    End Sub
    Private Sub CTSAI4Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CTSAI4Calibration.MouseUp
        ' Parameters 121 and 124 are the offsets for the AI4 and AI5 inputs that UpdateForm gates
        ' with bits 8 and 9 of parameter 9.
        ChangeParameterValue(121, CTSAI4Calibration.Text * 10)
        DelaySendReadParameters()
    End Sub
    Private Sub HTSAI5Calibration_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTSAI5Calibration.MouseUp
        ChangeParameterValue(124, HTSAI5Calibration.Text * 10)
        DelaySendReadParameters()
    End Sub
    Private Sub ResetCalibrationButton_Click(sender As Object, e As EventArgs) Handles ResetCalibrationButton.Click
        Dim MSG As String, STYLE As MsgBoxStyle, TITLE As String, RESPONSE As MsgBoxResult
        MSG = "Reset all Calibrations to 0?"    ' Define message.
        STYLE = vbOKCancel + vbAbortRetryIgnore + vbCritical + vbQuestion + vbMsgBoxSetForeground
        TITLE = "Reset Calibration"    ' Define title.
        ' Only a vbYes result writes any zeros; every other result reports that nothing changed.
        RESPONSE = MsgBox(MSG, STYLE, TITLE)
        If RESPONSE = vbYes Then    ' User chose Yes.

            ChangeParameterValue(183, 0)
            ChangeParameterValue(186, 0)

            ChangeParameterValue(184, 0)
            ChangeParameterValue(187, 0)


            ChangeParameterValue(185, 0)
            ChangeParameterValue(188, 0)

            ChangeParameterValue(189, 0)
            ChangeParameterValue(193, 0)
            ChangeParameterValue(194, 0)
            ChangeParameterValue(191, 0)
            ChangeParameterValue(192, 0)
            ' These two offsets are zeroed only when bits 8 and 9 of parameter 9 are set.
            If CheckBitParameter(9, 8) Then ChangeParameterValue(121, 0)
            If CheckBitParameter(9, 9) Then ChangeParameterValue(124, 0)
            ' The reset sends at once instead of going through the 5-second timer.
            SendReadParameters()
            MsgBox("All Calibrations Reset to 0", vbMsgBoxSetForeground + vbInformation, TITLE)

        Else    ' User chose No or Cancel.
            MsgBox("Calibrations Unchanged.", vbMsgBoxSetForeground + vbInformation, TITLE)
        End If
    End Sub
    ''' <summary>
    ''' Every call refreshes the readings; the layout and offset-box section after the
    ''' ParameterChanged check runs only when that counter has changed.
    ''' </summary>
    Public Sub UpdateForm()
        LPS1.Text = FormatNumber(obj(51).SingleValue, 1)
        HPS1.Text = FormatNumber(obj(52).SingleValue, 0)
        LPS2.Text = FormatNumber(obj(53).SingleValue, 1)
        HPS2.Text = FormatNumber(obj(54).SingleValue, 0)

        ' Adds 14.7 to the displayed text and scales by 6.89, truncating: LPS1 of 50.0 gives
        ' Int(64.7 * 6.89) = Int(445.783) = 445.
        LPS1C.Text = Int((LPS1.Text + 14.7) * 6.89)
        HPS1C.Text = Int((HPS1.Text + 14.7) * 6.89)
        LPS2C.Text = Int((LPS2.Text + 14.7) * 6.89)
        HPS2C.Text = Int((HPS2.Text + 14.7) * 6.89)

        VaporLineTemp1.Text = FormatNumber(obj(37).SingleValue, 1)
        ' A sensor fault shows "NC" unless DebugManualTemps is set; the Celsius box then copies
        ' "NC" instead of converting.
        If CheckTSFault(TS_FAULTS_E.TS1_FAULT) And (DebugManualTemps = False) Then VaporLineTemp1.Text = "NC"
        If VaporLineTemp1.Text = "NC" Then
            VaporLineTemp1C.Text = "NC"
        Else
            ' Fahrenheit to Celsius: 212.0 becomes (212 - 32) * 5 / 9 = 100.0.
            VaporLineTemp1C.Text = FormatNumber((VaporLineTemp1.Text - 32) * 5 / 9, 1)
        End If
        VaporLineTemp2.Text = FormatNumber(obj(38).SingleValue, 1)
        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) And (DebugManualTemps = False) Then VaporLineTemp2.Text = "NC"
        ' Readings above 490 also show "NC" for this sensor and for HTS; Val("NC") is 0, so an
        ' earlier "NC" passes this test unchanged.
        If Val(VaporLineTemp2.Text) > 490 Then VaporLineTemp2.Text = "NC"
        If VaporLineTemp2.Text = "NC" Then
            VaporLineTemp2C.Text = "NC"
        Else
            VaporLineTemp2C.Text = FormatNumber((VaporLineTemp2.Text - 32) * 5 / 9, 1)
        End If

        HTS.Text = FormatNumber(obj(39).SingleValue, 1)
        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) And (DebugManualTemps = False) Then HTS.Text = "NC"
        If Val(HTS.Text) > 490 Then HTS.Text = "NC"
        If HTS.Text = "NC" Then
            HTSC.Text = "NC"
        Else
            HTSC.Text = FormatNumber((HTS.Text - 32) * 5 / 9, 1)
        End If

        ' Bit 9 of parameter 6 selects Celsius for CTS, making the auto-calibration target 0
        ' instead of 32. The offset is target minus reading: 30.5°F gives 1.5, so the corrected
        ' value is 32.0.
        If CheckBitParameter(6, 9) Then
            CTS.Text = FormatNumber((obj(40).SingleValue - 32) * 5 / 9, 1)
            ' On a CTS fault the offset is forced to 0.0 and no corrected value is shown.
            If CheckTSFault(TS_FAULTS_E.CTS_FAULT) Then
                AutoOffset.Text = "0.0"
                AutoCorrected.Text = "------- "
            Else
                AutoOffset.Text = FormatNumber(0 - CTS.Text, 1)
                AutoCorrected.Text = FormatNumber(Val(CTS.Text) + Val(AutoOffset.Text), 1)
            End If
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "0°C"
        Else
            CTS.Text = FormatNumber(obj(40).SingleValue, 1)
            If CheckTSFault(TS_FAULTS_E.CTS_FAULT) Then
                AutoOffset.Text = "0.0"
                AutoCorrected.Text = "------- "
            Else
                AutoOffset.Text = FormatNumber(32 - CTS.Text, 1)
                AutoCorrected.Text = FormatNumber(Val(CTS.Text) + Val(AutoOffset.Text), 1)
            End If
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "32°F"
        End If


        If CheckTSFault(TS_FAULTS_E.CTS_FAULT) Then
            AutoCalLabel.Text = "Auto Calibration - CTS FAULT"
            AutoCalLabel.ForeColor = Color.Red
        Else
            AutoCalLabel.Text = "Auto Calibration"
            AutoCalLabel.ForeColor = Color.Blue
        End If

        O_IN.Text = FormatNumber(obj(43).SingleValue, 1)
        ' Bits 4 to 7 of parameter 9 must be set for I_IN, I_OUT, O_IN and O_OUT, or they show
        ' "NC"; DebugManualTemps overrides both that and the fault.
        If (CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Or CheckBitParameter(9, 6) = False) And (DebugManualTemps = False) Then O_IN.Text = "NC"
        If O_IN.Text = "NC" Then
            O_INC.Text = "NC"
        Else
            O_INC.Text = FormatNumber((O_IN.Text - 32) * 5 / 9, 1)
        End If

        O_OUT.Text = FormatNumber(obj(44).SingleValue, 1)
        If (CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Or CheckBitParameter(9, 7) = False) And (DebugManualTemps = False) Then O_OUT.Text = "NC"
        If O_OUT.Text = "NC" Then
            O_OUTC.Text = "NC"
        Else
            O_OUTC.Text = FormatNumber((O_OUT.Text - 32) * 5 / 9, 1)
        End If

        I_IN.Text = FormatNumber(obj(41).SingleValue, 1)
        If (CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or CheckBitParameter(9, 4) = False) And (DebugManualTemps = False) Then I_IN.Text = "NC"
        If I_IN.Text = "NC" Then
            I_INC.Text = "NC"
        Else
            I_INC.Text = FormatNumber((I_IN.Text - 32) * 5 / 9, 1)
        End If

        I_OUT.Text = FormatNumber(obj(42).SingleValue, 1)
        If (CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or CheckBitParameter(9, 5) = False) And (DebugManualTemps = False) Then I_OUT.Text = "NC"
        If I_OUT.Text = "NC" Then
            I_OUTC.Text = "NC"
        Else
            I_OUTC.Text = FormatNumber((I_OUT.Text - 32) * 5 / 9, 1)
        End If

        AI4.Text = FormatNumber(obj(60).SingleValue, 1)
        ' Unlike the sensors above, AI4 and AI5 show "NC" on a fault or cleared bit even when
        ' DebugManualTemps is set.
        If CheckTSFault(TS_FAULTS_E.COLD_TANK_FAULT) Or CheckBitParameter(9, 8) = False Then AI4.Text = "NC"
        If AI4.Text = "NC" Then AI4C.Text = "NC" Else AI4C.Text = FormatNumber((AI4.Text - 32) * 5 / 9, 1)

        AI5.Text = FormatNumber(obj(61).SingleValue, 1)
        If CheckTSFault(TS_FAULTS_E.HOT_TANK_FAULT) Or CheckBitParameter(9, 9) = False Then AI5.Text = "NC"
        If AI5.Text = "NC" Then AI5C.Text = "NC" Else AI5C.Text = FormatNumber((AI5.Text - 32) * 5 / 9, 1)

        ' Stopping here keeps a value the user is still typing in an offset box from being
        ' overwritten on every refresh.
        If (OldParameterChanged = ParameterChanged) Then Exit Sub
        OldParameterChanged = ParameterChanged 'update viewed parameters if changed recently

        ' The stage-2 layout shows the extra group and grows the form from 504 to 608 pixels high,
        ' shifting the lower groups and the reset button down to match.
        If (Unit_Model = 20 And CheckBitParameter(6, 12)) Or (Unit_Model = 18) Or (DebugManualTemps = True) Then
            Stage2CalibrationGroup.Visible = True
            TemperaturesGroup.Location = New Point(6, 214)
            CalibrationGroup.Size = New Size(338, 520)
            HTSCTSGroup.Location = New Point(6, 214 + 202)
            RTDCheckGroup.Location = New Point(6, 534)
            Me.Size = New Size(358, 608)
            ResetCalibrationButton.Location = New Point(58, 384 + 106)

        Else
            Stage2CalibrationGroup.Visible = False
            TemperaturesGroup.Location = New Point(6, 118)
            HTSCTSGroup.Location = New Point(6, 320)
            CalibrationGroup.Size = New Size(338, 418)
            RTDCheckGroup.Location = New Point(6, 430)
            Me.Size = New Size(358, 504)
            ResetCalibrationButton.Location = New Point(58, 384 + 8)
        End If

        LPS1Calibration.Text = CalUIntToSingle(eepromparameters(183))
        HPS1Calibration.Text = CalUIntToSingle(eepromparameters(184))
        LPS2Calibration.Text = CalUIntToSingle(eepromparameters(186))
        HPS2Calibration.Text = CalUIntToSingle(eepromparameters(187))

        ' Dividing by 10 undoes the tenths scaling: a stored 65531 becomes -5 and is shown as
        ' -0.5.
        VaporLineTemp1Calibration.Text = CalUIntToSingle(eepromparameters(185)) / 10
        VaporLineTemp2Calibration.Text = CalUIntToSingle(eepromparameters(188)) / 10
        HTSCalibration.Text = CalUIntToSingle(eepromparameters(189)) / 10
        CTSCalibration.Text = CalUIntToSingle(eepromparameters(190)) / 10
        O_INCalibration.Text = CalUIntToSingle(eepromparameters(191)) / 10
        O_OUTCalibration.Text = CalUIntToSingle(eepromparameters(192)) / 10
        I_INCalibration.Text = CalUIntToSingle(eepromparameters(193)) / 10
        I_OUTCalibration.Text = CalUIntToSingle(eepromparameters(194)) / 10
        CTSAI4Calibration.Text = CalUIntToSingle(eepromparameters(121)) / 10
        HTSAI5Calibration.Text = CalUIntToSingle(eepromparameters(124)) / 10

    End Sub


    ''' <summary>
    ''' Returns a whole signed number; the Single only carries the value between the Int16 and the
    ''' return type.
    ''' </summary>
    Function CalUIntToSingle(ByVal CalValue As UInt16) As Int16
        Dim SignedCalValue As Int16
        Dim SingleCalValue As Single


        ' Raw offsets above 32767 are read as negative 16-bit values, so 65531 becomes 65531 - 65536
        ' = -5. Values of 0 to 32767 pass through as they are.
        If CalValue > 32767 Then
            ' CInt widens before subtracting, so the arithmetic cannot overflow UInt16, and every
            ' result from -32768 to -1 fits in Int16.
            SignedCalValue = CInt(CalValue) - 65536
            SingleCalValue = SignedCalValue
        Else
            SignedCalValue = CalValue
            SingleCalValue = SignedCalValue
        End If

        CalUIntToSingle = SingleCalValue
    End Function
    Private Sub DelaySendReadParameters()
        ' Disabling first restarts the countdown, so a burst of edits leads to a single send 5
        ' seconds after the last one.
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 5000
        DelaySendReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelaySendReadParametersTimer_Tick(sender As Object, e As EventArgs) Handles DelaySendReadParametersTimer.Tick
        SendReadParameters()
        ' Disabled after the send so the timer fires only once per restart.
        DelaySendReadParametersTimer.Enabled = False
    End Sub


    ''' <summary>
    ''' Runs when RTD_Temp is validated, not on every keystroke; non-numeric text leaves the
    ''' previous ohms value shown.
    ''' </summary>
    Private Sub RTD_Temp_TextChanged(sender As Object, e As EventArgs) Handles RTD_Temp.Validated
        Dim Temp As Single
        If Not (IsNumeric(RTD_Temp.Text)) Then Exit Sub

        If (RTDunit.SelectedIndex = 0) Then
            Temp = (RTD_Temp.Text - 32) * 5 / 9
        Else
            Temp = RTD_Temp.Text
        End If
        ' Resistance is 100 * (1 + 0.00385 * Celsius): 212°F becomes 100°C, giving 138.5.
        RTDohms.Text = FormatNumber(100 * (1 + 0.00385 * Temp), 1)
    End Sub

    Private Sub RTDunit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RTDunit.SelectedIndexChanged
        RTDunit.ForeColor = System.Drawing.SystemColors.HotTrack
        ' Recomputes with the new unit: 32 read as Celsius gives 100 * (1 + 0.1232) = 112.3.
        RTD_Temp_TextChanged(RTD_Temp, e)
    End Sub
End Class
