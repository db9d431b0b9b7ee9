''' <summary>
''' Refreshes an MDI child status window from the shared `obj` values, `eepromparameters` and
''' bit-parameter checks. `UpdateForm` is expected to be called repeatedly by outside code. Each
''' call rewrites the mode colours, stage LEDs, pressures, temperatures and the two deltas. Stage-2
''' visibility, picture choice and unit labels are rebuilt only when the shared `ParameterChanged`
''' counter differs from the copy kept in `OldParameterChanged`, and `Datalog_Load` seeds that copy
''' so the first refresh does this rebuild.
''' </summary>
Public Class frmViewHP_ComW
#Region " Security Attributes "
    ''' <summary>
    ''' Last `ParameterChanged` value seen by `UpdateForm`; a mismatch triggers the layout and units
    ''' block at the end of `UpdateForm`.
    ''' </summary>
    Dim OldParameterChanged As UShort
#End Region

#Region " Standard Windows Constructs "
    Private Sub Datalog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' Offsetting by 2 makes the stored copy differ from `ParameterChanged` at load time, so
        ' the first `UpdateForm` call sets stage-2 visibility and unit labels instead of leaving
        ' the designer defaults.
        OldParameterChanged = ParameterChanged + 2
    End Sub
    ''' <summary>
    ''' Must run after load so `OldParameterChanged` is seeded. The order inside matters: numbers
    ''' are written first, then "NC" overrides, then the deltas, which read the already formatted
    ''' text back from the labels.
    ''' </summary>
    Public Sub UpdateForm()
        ' The two colour schemes are mirror images. When `obj(5)` is true, the O_ fields get the
        ' coral/red pair and the I_ fields the blue pair; otherwise the pairs swap.
        If obj(5).BoolValue = True Then
            O_INLabel.ForeColor = Color.LightCoral
            O_IN.ForeColor = Color.LightCoral
            UnitsLabel1.ForeColor = Color.LightCoral
            O_OUTLabel.ForeColor = Color.Red
            O_OUT.ForeColor = Color.Red
            UnitsLabel2.ForeColor = Color.Red
            I_INLabel.ForeColor = Color.RoyalBlue
            I_IN.ForeColor = Color.RoyalBlue
            UnitsLabel4.ForeColor = Color.RoyalBlue
            I_OUTLabel.ForeColor = Color.Blue
            I_OUT.ForeColor = Color.Blue
            UnitsLabel5.ForeColor = Color.Blue
        Else
            O_INLabel.ForeColor = Color.RoyalBlue
            O_IN.ForeColor = Color.RoyalBlue
            UnitsLabel1.ForeColor = Color.RoyalBlue
            O_OUTLabel.ForeColor = Color.Blue
            O_OUT.ForeColor = Color.Blue
            UnitsLabel2.ForeColor = Color.Blue
            I_INLabel.ForeColor = Color.LightCoral
            I_IN.ForeColor = Color.LightCoral
            UnitsLabel4.ForeColor = Color.LightCoral
            I_OUTLabel.ForeColor = Color.Red
            I_OUT.ForeColor = Color.Red
            UnitsLabel5.ForeColor = Color.Red
        End If
        If obj(5).BoolValue = True Then
            SystemModeCoolLabel.Visible = True
            SystemModeHeatLabel.Visible = False
            LEDSystemMode.Image = BlueOn24.Image
        Else
            SystemModeHeatLabel.Visible = True
            SystemModeCoolLabel.Visible = False
            LEDSystemMode.Image = RedOn24.Image
        End If

        ' "ON" wins over an alarm: the permanent-alarm check only decides between "ALARM" and
        ' "OFF" when `obj(17)` is false.
        If obj(17).BoolValue Then
            LedStage1.Image = GrnOn24.Image
            S1_OnAlarm_Label.Text = "ON"
            S1_OnAlarm_Label.ForeColor = Color.Black
        ElseIf CheckPermAlarmEvent(PERMANENT_ALARM_E.EV0_S1Master) Then
            LedStage1.Image = RedOn24.Image
            S1_OnAlarm_Label.Text = "ALARM"
            S1_OnAlarm_Label.ForeColor = Color.Red
        Else
            LedStage1.Image = GrnOff24.Image
            S1_OnAlarm_Label.Text = "OFF"
            S1_OnAlarm_Label.ForeColor = Color.Black
        End If

        ' Same priority as stage 1, using `obj(18)` and its own permanent-alarm event.
        If obj(18).BoolValue Then
            LedStage2.Image = GrnOn24.Image
            S2_OnAlarm_Label.Text = "ON"
            S2_OnAlarm_Label.ForeColor = Color.Black
        ElseIf CheckPermAlarmEvent(PERMANENT_ALARM_E.EV16_S2_Master) Then
            LedStage2.Image = RedOn24.Image
            S2_OnAlarm_Label.Text = "ALARM"
            S2_OnAlarm_Label.ForeColor = Color.Red
        Else
            LedStage2.Image = GrnOff24.Image
            S2_OnAlarm_Label.Text = "OFF"
            S2_OnAlarm_Label.ForeColor = Color.Black
        End If

        ' With this bit set, values are converted for display. Pressures become absolute kPa: for
        ' example, 50 gives (50 + 14.7) × 6.89475729 ≈ 446.1, shown as "446". Non-positive
        ' readings show "0" and are not converted, so they never display as the atmospheric
        ' offset.
        If CheckBitParameter(6, 9) Then

            If obj(51).SingleValue > 0 Then
                LPS1.Text = Format(((obj(51).SingleValue + 14.7) * 6.89475729), "####")
            Else
                LPS1.Text = "0"
            End If

            If obj(53).SingleValue > 0 Then
                LPS2.Text = Format(((obj(53).SingleValue + 14.7) * 6.89475729), "####")
            Else
                LPS2.Text = "0"
            End If

            If obj(52).SingleValue > 0 Then
                HPS1.Text = Format(((obj(52).SingleValue + 14.7) * 6.89475729), "####")
            Else
                HPS1.Text = "0"
            End If

            If obj(54).SingleValue > 0 Then
                HPS2.Text = Format(((obj(54).SingleValue + 14.7) * 6.89475729), "####")
            Else
                HPS2.Text = "0"
            End If

            ' The setpoints are scaled by 5/9 with no −32 offset, as a temperature difference: 10
            ' becomes 5.6. The four readings below use the full (x − 32) × 5/9, so 77 becomes
            ' 25.0.
            SH1_Value.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
            SH2_Value.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1)
            O_IN.Text = FormatNumber((obj(43).SingleValue - 32) * 5 / 9, 1)
            O_OUT.Text = FormatNumber((obj(44).SingleValue - 32) * 5 / 9, 1)
            I_IN.Text = FormatNumber((obj(41).SingleValue - 32) * 5 / 9, 1)
            I_OUT.Text = FormatNumber((obj(42).SingleValue - 32) * 5 / 9, 1)
        Else
            ' Without the conversion bit, raw values are shown: low-side pressures with one
            ' decimal ("0.0" when not positive) and high-side pressures as whole numbers ("0" when
            ' not positive).
            If obj(51).SingleValue > 0 Then
                LPS1.Text = FormatNumber(obj(51).SingleValue, 1)
            Else
                LPS1.Text = "0.0"
            End If

            If obj(53).SingleValue > 0 Then
                LPS2.Text = FormatNumber(obj(53).SingleValue, 1)
            Else
                LPS2.Text = "0.0"
            End If

            If obj(52).SingleValue > 0 Then
                HPS1.Text = Format(obj(52).SingleValue, "####")
            Else
                HPS1.Text = "0"
            End If

            If obj(54).SingleValue > 0 Then
                HPS2.Text = Format(obj(54).SingleValue, "####")
            Else
                HPS2.Text = "0"
            End If
            SH1_Value.Text = FormatNumber(obj(37).setpoint, 1)
            SH2_Value.Text = FormatNumber(obj(38).setpoint, 1)
            O_IN.Text = FormatNumber(obj(43).SingleValue, 1)
            O_OUT.Text = FormatNumber(obj(44).SingleValue, 1)
            I_IN.Text = FormatNumber(obj(41).SingleValue, 1)
            I_OUT.Text = FormatNumber(obj(42).SingleValue, 1)
        End If

        ' A sensor shows "NC" if it reports a fault or its enable bit in parameter 9 is clear.
        ' This overwrites the number already written above.
        If (CheckTSFault(TS_FAULTS_E.O_IN_FAULT) = True Or (CheckBitParameter(9, 6) = False)) Then
            O_IN.Text = "NC"
        End If
        If (CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) = True Or (CheckBitParameter(9, 7) = False)) Then
            O_OUT.Text = "NC"
        End If
        If (CheckTSFault(TS_FAULTS_E.I_IN_FAULT) = True Or (CheckBitParameter(9, 4) = False)) Then
            I_IN.Text = "NC"
        End If
        If (CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) = True Or (CheckBitParameter(9, 5) = False)) Then
            I_OUT.Text = "NC"
        End If

        CurrentPosition1.Text = FormatNumber(obj(70).SingleValue, 1)
        CurrentPosition2.Text = FormatNumber(obj(71).SingleValue, 1)

        AI_1.Text = FormatNumber(obj(57).SingleValue, 1)
        AI_0.Text = FormatNumber(obj(56).SingleValue, 1)

        ' "NC" on either end blocks the subtraction, which would otherwise fail to convert. The
        ' delta is taken from the displayed, rounded text, so it is in whatever unit is shown: OUT
        ' 30.5 and IN 25.0 give 5.5.
        If (O_IN.Text = "NC" Or O_OUT.Text = "NC") Then
            O_DELTA.Text = "---"
        Else
            O_DELTA.Text = FormatNumber(CType(O_OUT.Text, Double) - CType(O_IN.Text, Double), 1)
        End If

        If (I_IN.Text = "NC" Or I_OUT.Text = "NC") Then
            I_DELTA.Text = "---"
        Else
            I_DELTA.Text = FormatNumber(CType(I_OUT.Text, Double) - CType(I_IN.Text, Double), 1)
        End If


        ' This block runs only when the parameter counter moved since the last refresh (or on the
        ' first refresh after load).
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged

            ' Stage-2 controls are shown only when `eepromparameters(0)` is 20 or 21 and bit (6,
            ' 12) is set. Every other case hides the same twelve controls.
            If (eepromparameters(0) = 20 Or eepromparameters(0) = 21) Then
                If CheckBitParameter(6, 12) Then
                    Stage2Group.Visible = True
                    Stage2CompressorImage.Visible = True
                    S2_OnAlarm_Label.Visible = True
                    LedStage2.Visible = True
                    AI_1.Visible = True
                    LPS2.Visible = True
                    HPS2.Visible = True
                    CurrentPosition2.Visible = True
                    UnitsLabel100.Visible = True
                    UnitsLabel9.Visible = True
                    UnitsLabel10.Visible = True
                    UnitsLabel101.Visible = True
                Else
                    Stage2Group.Visible = False
                    Stage2CompressorImage.Visible = False
                    S2_OnAlarm_Label.Visible = False
                    LedStage2.Visible = False
                    AI_1.Visible = False
                    LPS2.Visible = False
                    HPS2.Visible = False
                    CurrentPosition2.Visible = False
                    UnitsLabel100.Visible = False
                    UnitsLabel9.Visible = False
                    UnitsLabel10.Visible = False
                    UnitsLabel101.Visible = False
                End If

            Else
                Stage2Group.Visible = False
                Stage2CompressorImage.Visible = False
                S2_OnAlarm_Label.Visible = False
                LedStage2.Visible = False
                AI_1.Visible = False
                LPS2.Visible = False
                HPS2.Visible = False
                CurrentPosition2.Visible = False
                UnitsLabel100.Visible = False
                UnitsLabel9.Visible = False
                UnitsLabel10.Visible = False
                UnitsLabel101.Visible = False
            End If

            ' Exactly one of the two pictures is visible: the H picture for `eepromparameters(2)`
            ' 0 or 1, the HAC picture for any other value.
            If eepromparameters(2) = 0 Or eepromparameters(2) = 1 Then
                COMW_H_Picture.Visible = True
                COMW_HAC_Picture.Visible = False
            Else
                COMW_H_Picture.Visible = False
                COMW_HAC_Picture.Visible = True
            End If


            ' Uses the same bit that selects the conversions at the top, so the unit texts match
            ' the numbers. They are only refreshed here, however, so a change to that bit without
            ' a `ParameterChanged` change would leave stale units.
            If CheckBitParameter(6, 9) Then
                UnitsLabel1.Text = "°C"
                UnitsLabel2.Text = "°C"
                UnitsLabel3.Text = "°C"
                UnitsLabel4.Text = "°C"
                UnitsLabel5.Text = "°C"
                UnitsLabel6.Text = "°C"
                UnitsLabel7.Text = "kPa"
                UnitsLabel8.Text = "kPa"
                UnitsLabel9.Text = "kPa"
                UnitsLabel10.Text = "kPa"
                UnitsLabel12.Text = "°C"
                UnitsLabel13.Text = "°C"
            Else
                UnitsLabel1.Text = "°F"
                UnitsLabel2.Text = "°F"
                UnitsLabel3.Text = "°F"
                UnitsLabel4.Text = "°F"
                UnitsLabel5.Text = "°F"
                UnitsLabel6.Text = "°F"
                UnitsLabel7.Text = "PSIG"
                UnitsLabel8.Text = "PSIG"
                UnitsLabel9.Text = "PSIG"
                UnitsLabel10.Text = "PSIG"
                UnitsLabel12.Text = "°F"
                UnitsLabel13.Text = "°F"
            End If
        End If

    End Sub
#End Region

#Region " Window Show-Hide Options  "
    ''' <summary>
    ''' Clicking the form raises it above the other MDI children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()

    End Sub

    ''' <summary>
    ''' Double-clicking lowers it behind them.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub
#End Region

End Class
