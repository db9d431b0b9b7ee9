' Refreshes a two-valve EEV status form from live values in the shared obj array and configuration
' values in eepromparameters. UpdateForm works in two phases. The live position, reference,
' temperature and superheat labels are rewritten on every call. The layout, captions and tuning
' boxes are rewritten only when ParameterChanged differs from the copy kept in
' OldParameterChanged. A mouse-up on any tuning or delay box restarts one shared 3-second timer
' through DelayChangeReadParameters, so a burst of clicks leaves a single pending tick after the
' last one.
Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call fully recomputes the live labels, but the configuration section at the end runs
    ''' only once per change of ParameterChanged, so the caption and visibility settings it makes
    ''' persist between calls.
    ''' </summary>
    Public Sub UpdateForm()
        Me.Text = "EEV Parameters      " & FormatDateTime(Now, DateFormat.GeneralDate)

        ' Treats SingleValue as a percentage of eepromparameters(&H9C) and rounds it to a whole
        ' count, e.g. 50 with a parameter of 480 gives 50/100*480 = 240.
        EEV1_Position.Text = Format(obj(70).SingleValue / 100 * eepromparameters(&H9C), 0)
        EEV1_PositionPCT.Text = FormatNumber(obj(70).SingleValue, 1)

        EEV1_Reference.Text = obj(70).setpoint
        ' Does the reverse for the setpoint, turning a count back into a percentage, e.g.
        ' 120*100/480 = 25.0.
        EEV1_ReferencePCT.Text = FormatNumber((obj(70).setpoint * 100) / eepromparameters(&H9C), 1)

        'EEV difference prompt
        EEV1_Difference.Text = CDbl(EEV1_Position.Text) - CDbl(EEV1_Reference.Text)
        ' Both differences are parsed back from the label text written just above, so they use the
        ' rounded display values (whole counts and one-decimal percents), e.g. 240 - 120 = 120 and
        ' 50.0 - 25.0 = 25.0.
        EEV1_DifferencePCT.Text = FormatNumber(CDbl(EEV1_PositionPCT.Text) - CDbl(EEV1_ReferencePCT.Text), 1)

        ' The sign of the count difference alone sets the colour of both labels: green above zero,
        ' black at exactly zero, red below.
        If CDbl(EEV1_Difference.Text) > 0 Then
            EEV1_Difference.ForeColor = Color.Green
            EEV1_DifferencePCT.ForeColor = Color.Green
        ElseIf CDbl(EEV1_Difference.Text) = 0 Then
            EEV1_Difference.ForeColor = Color.Black
            EEV1_DifferencePCT.ForeColor = Color.Black
        Else
            EEV1_Difference.ForeColor = Color.Red
            EEV1_DifferencePCT.ForeColor = Color.Red
        End If

        ' Same calculation for the second valve, using obj(71) with the same &H9C scale.
        EEV2_Position.Text = Format(obj(71).SingleValue / 100 * eepromparameters(&H9C), 0)
        EEV2_PositionPCT.Text = FormatNumber(obj(71).SingleValue, 1)

        EEV2_Reference.Text = obj(71).setpoint
        EEV2_ReferencePCT.Text = FormatNumber((obj(71).setpoint * 100) / eepromparameters(&H9C), 1)

        'EEV difference prompt
        EEV2_Difference.Text = CDbl(EEV2_Position.Text) - CDbl(EEV2_Reference.Text)
        EEV2_DifferencePCT.Text = FormatNumber(CDbl(EEV2_PositionPCT.Text) - CDbl(EEV2_ReferencePCT.Text), 1)

        If CDbl(EEV2_Difference.Text) > 0 Then
            EEV2_Difference.ForeColor = Color.Green
            EEV2_DifferencePCT.ForeColor = Color.Green
        ElseIf CDbl(EEV2_Difference.Text) = 0 Then
            EEV2_Difference.ForeColor = Color.Black
            EEV2_DifferencePCT.ForeColor = Color.Black
        Else
            EEV2_Difference.ForeColor = Color.Red
            EEV2_DifferencePCT.ForeColor = Color.Red
        End If

        ' When obj(84).IntValue is 8 or more, only the two SH error labels are zeroed;
        ' temperature, SH and derivative labels keep whatever text they last had.
        If obj(84).IntValue >= 8 Then
            EEV1_SHerror.Text = "0.0"
            EEV2_SHerror.Text = "0.0"
        Else

            ' A value of 0, 1 or 2 in eepromparameters(0) means one sensor, obj(37), serves
            ' whichever valve is in use. Any other value gives each valve its own sensor.
            Select Case eepromparameters(0)

                Case 0, 1, 2

                    ' This block dashes out the other valve's labels and the EEV1 difference text
                    ' computed above, leaving the colour already set. The obj(71) block runs after
                    ' it, so when both are in use the EEV1 labels end up dashed.
                    If IsInUse(70) Then
                        'one Vapor line temperature
                        VaporLine2Temp.Text = "-------- "
                        SH2.Text = "-------- "
                        EEV2_SHerror.Text = "-------- "
                        EEV2_SH_Derror.Text = "-------- "
                        EEV1_Difference.Text = "-------- "
                        EEV1_DifferencePCT.Text = "-------- "

                        ' With bit 9 of parameter 6 set, the readings are shown in Celsius. The
                        ' absolute temperature uses (F - 32) * 5/9, e.g. 50 -> 10.0. The setpoint
                        ' and errors are scaled by 5/9 only, e.g. 9 -> 5.0.
                        If CheckBitParameter(6, 9) Then
                            VaporLine1Temp.Text = FormatNumber((obj(37).SingleValue - 32) * 5 / 9, 1)
                            SH1.Text = FormatNumber((obj(37).setpoint) * 5 / 9, 1)
                            EEV1_SHerror.Text = FormatNumber(((obj(37).setpoint - obj(85).SingleValue) * 5 / 9), 1)
                            ' The derivative-error label reads obj(101).SingleValue here, while
                            ' the EEV2 labels below read obj(101).setpoint.
                            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue * 5 / 9, 1)

                        Else
                            VaporLine1Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                            SH1.Text = FormatNumber((obj(37).setpoint), 1)
                            EEV1_SHerror.Text = FormatNumber(((obj(37).setpoint - obj(85).SingleValue)), 1)
                            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue, 1)

                        End If
                    End If
                    If IsInUse(71) Then
                        'one Vapor line temperature
                        VaporLine1Temp.Text = "-------- "
                        SH1.Text = "-------- "
                        EEV1_SHerror.Text = "-------- "
                        EEV1_SH_Derror.Text = "-------- "
                        EEV2_Difference.Text = "-------- "
                        EEV2_DifferencePCT.Text = "-------- "

                        If CheckBitParameter(6, 9) Then
                            VaporLine2Temp.Text = FormatNumber(((obj(37).SingleValue - 32) * 5 / 9), 1)
                            SH2.Text = FormatNumber((obj(37).setpoint * 5 / 9), 1)
                            EEV2_SHerror.Text = FormatNumber(((obj(37).setpoint - obj(85).SingleValue) * 5 / 9), 1)
                            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint * 5 / 9, 1)

                        Else
                            VaporLine2Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                            SH2.Text = FormatNumber(obj(37).setpoint, 1)
                            EEV2_SHerror.Text = FormatNumber(((obj(37).setpoint - obj(85).SingleValue)), 1)
                            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint, 1)

                        End If

                    End If

                ' Two-sensor case: EEV1 uses obj(37) and EEV2 uses obj(38). Each error is that
                ' setpoint minus obj(85).SingleValue, e.g. setpoint 10 and value 7 give 3.0.
                Case Else

                    If CheckBitParameter(6, 9) Then
                        VaporLine1Temp.Text = FormatNumber((obj(37).SingleValue - 32) * 5 / 9, 1)
                        SH1.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
                        VaporLine2Temp.Text = FormatNumber((obj(38).SingleValue - 32) * 5 / 9, 1)
                        SH2.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1)
                        EEV1_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                        EEV2_SHerror.Text = FormatNumber((obj(38).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                        EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue * 5 / 9, 1)
                        EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint * 5 / 9, 1)
                    Else
                        VaporLine1Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                        SH1.Text = FormatNumber(obj(37).setpoint, 1)
                        VaporLine2Temp.Text = FormatNumber(obj(38).SingleValue, 1)
                        SH2.Text = FormatNumber(obj(38).setpoint, 1)
                        EEV1_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                        EEV2_SHerror.Text = FormatNumber(obj(38).setpoint - obj(85).SingleValue, 1)
                        EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue, 1)
                        EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint, 1)
                    End If

            End Select
        End If

        ' Copying ParameterChanged first makes this section run once per change instead of on
        ' every refresh.
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            ' Picks a one-column (280 wide) or two-column (560 wide) layout. Model 21 is narrow
            ' only when eepromparameters(2) is 0 or 1. The height set here is overwritten by the
            ' show/hide block at the end, so only the width survives.
            Select Case Unit_Model

                Case 8, 9, 12, 13, 15, 17, 19
                    Me.Size = New Size(280, 815)
                    StartDelaysGroup.Size = New Size(261, 210)

                Case 21
                    If eepromparameters(&H2) = 0 Or eepromparameters(&H2) = 1 Then
                        Me.Size = New Size(280, 815)
                        StartDelaysGroup.Size = New Size(262, 210)
                    Else
                        Me.Size = New Size(560, 815)
                        StartDelaysGroup.Size = New Size(541, 210)

                    End If

                Case Else
                    Me.Size = New Size(560, 815)
                    StartDelaysGroup.Size = New Size(541, 210)

            End Select
            ' Model 18 labels the valves by refrigerant. Models 0 to 3 label them cooling and
            ' heating. All other models get plain names, and every non-18 model resets the heating
            ' and cooling captions.
            If Unit_Model = 18 Then
                EEV1Group.Text = "EEV1 - R410a"
                EEV1Group.ForeColor = Color.HotPink
                EEV2Group.Text = "EEV2 - R134a"
                EEV2Group.ForeColor = Color.SkyBlue
                HeatingLabel.ForeColor = Color.HotPink
                HeatingLabel.Text = "R410a"
                CoolingLabel.ForeColor = Color.SkyBlue
                CoolingLabel.Text = "R134a"
            Else
                If Unit_Model = 3 Or Unit_Model = 0 Or Unit_Model = 1 Or Unit_Model = 2 Then
                    EEV1Group.Text = "EEV1 - COOLING (Local)"
                    EEV2Group.Text = "EEV2 - HEATING (Remote)"
                    EEV1Group.ForeColor = Color.Blue
                    EEV2Group.ForeColor = Color.Red
                Else
                    EEV1Group.Text = "EEV1"
                    EEV2Group.Text = "EEV2"
                    EEV1Group.ForeColor = Color.Black
                    EEV2Group.ForeColor = Color.Black
                End If

                HeatingLabel.ForeColor = Color.Red
                HeatingLabel.Text = "HEATING"
                CoolingLabel.ForeColor = Color.Blue
                CoolingLabel.Text = "COOLING"
            End If

            ' Hides the cooling column for model 13 running function 4. The Else branch makes
            ' those controls visible again, since a visibility setting would otherwise persist
            ' from an earlier configuration.
            If Unit_Model = 13 And Unit_Function = 4 Then 'Air to air heat recovery 
                CoolingLabel.Visible = False
                SH_Setpoint_Cool.Visible = False
                CompDelayCool.Visible = False
                EEVStartDelayCool.Visible = False
                EEVStartPosCool.Visible = False
                EEVS2BoostCool.Visible = False

                HeatingLabel.ForeColor = Color.Green
                HeatingLabel.Text = "Air Heat Recovery"
            Else
                CoolingLabel.Visible = True
                SH_Setpoint_Cool.Visible = True
                CompDelayCool.Visible = True
                EEVStartDelayCool.Visible = True
                EEVStartPosCool.Visible = True
                EEVS2BoostCool.Visible = True

            End If
            ' Values above 100 are shown divided by 100, e.g. 250 -> 2.5 and 101 -> 1.01. Values
            ' of 100 or less are shown unchanged, so 100 displays as 100.
            If eepromparameters(132) > 100 Then
                EEV1_P.Text = eepromparameters(132) / 100
            Else
                EEV1_P.Text = eepromparameters(132)
            End If

            EEV1_I.Text = eepromparameters(133)
            EEV1_D.Text = eepromparameters(134)
            ' The positive-side indices run backwards (171, 170, 169) while the negative side runs
            ' forward (172 to 174). EEV2 below uses 166, 165, 164 and 177 to 179, so changing one
            ' mapping does not imply the other.
            EEV1_P_pos.Text = eepromparameters(171)
            EEV1_Pexp_pos.Text = eepromparameters(170)
            EEV1_D_pos.Text = eepromparameters(169)
            EEV1_P_neg.Text = eepromparameters(172)
            EEV1_Pexp_neg.Text = eepromparameters(173)
            EEV1_D_neg.Text = eepromparameters(174)

            If eepromparameters(135) > 100 Then
                EEV2_P.Text = eepromparameters(135) / 100
            Else
                EEV2_P.Text = eepromparameters(135)
            End If

            EEV2_I.Text = eepromparameters(136)
            EEV2_D.Text = eepromparameters(137)
            EEV2_P_pos.Text = eepromparameters(166)
            EEV2_Pexp_pos.Text = eepromparameters(165)
            EEV2_D_pos.Text = eepromparameters(164)
            EEV2_P_neg.Text = eepromparameters(177)
            EEV2_Pexp_neg.Text = eepromparameters(178)
            EEV2_D_neg.Text = eepromparameters(179)

            SH_Setpoint_Heat.Text = eepromparameters(4)
            SH_Setpoint_Cool.Text = eepromparameters(5)


            CompDelayHeat.Text = eepromparameters(89)
            EEVStartDelayHeat.Text = eepromparameters(91)
            ' Start positions, boosts and positions are stored in tenths and shown with one
            ' decimal, e.g. 125 -> 12.5. &H5D is 93 and &H60 is 96, which sit alongside indices 94
            ' and 95.
            EEVStartPosHeat.Text = eepromparameters(&H5D) / 10
            EEVS2BoostHeat.Text = eepromparameters(95) / 10

            CompDelayCool.Text = eepromparameters(90)
            EEVStartDelayCool.Text = eepromparameters(92)
            EEVStartPosCool.Text = eepromparameters(94) / 10
            EEVS2BoostCool.Text = eepromparameters(&H60) / 10

            ' The minimum position (98) and shutdown position (97) use the same tenths scaling.
            EEVMinPosition.Text = eepromparameters(98) / 10
            EEVShutdownPosition.Text = eepromparameters(97) / 10


            ' When checked, the temperature and position groups are hidden. The timing and
            ' movement groups move up, both valve groups shrink to 312 high, and the form height
            ' becomes 580. Within UpdateForm this layout is applied only when parameters have
            ' changed.
            If chkShowHide.Checked Then
                chkShowHide.Text = "Show EEV Data"
                chkShowHide.ForeColor = Color.RoyalBlue
                EEV1TempGroup.Visible = False
                EEV1PositionGroup.Visible = False
                EEV1TimingGroup.Location = New Point(10, 15)
                EEV1MovementGroup.Location = New Point(10, 120)
                EEV1Group.Size = New Size(260, 312)
                EEV2TempGroup.Visible = False
                EEV2PositionGroup.Visible = False
                EEV2TimingGroup.Location = New Point(10, 15)
                EEV2MovementGroup.Location = New Point(10, 120)
                EEV2Group.Size = New Size(260, 312)

                StartDelaysGroup.Location = New Point(6, 334)
                Me.Height = 580
            Else
                ' Restores the full layout: groups 548 high, start delays at y = 570 and form
                ' height 815, matching the height set by the model switch above.
                chkShowHide.Text = "Hide EEV Data"
                chkShowHide.ForeColor = Color.DarkSlateGray
                EEV1TempGroup.Visible = True
                EEV1PositionGroup.Visible = True
                EEV1TimingGroup.Location = New Point(10, 250)
                EEV1MovementGroup.Location = New Point(10, 355)
                EEV1Group.Size = New Size(260, 548)
                EEV2TempGroup.Visible = True
                EEV2PositionGroup.Visible = True
                EEV2TimingGroup.Location = New Point(10, 250)
                EEV2MovementGroup.Location = New Point(10, 355)
                EEV2Group.Size = New Size(260, 548)
                StartDelaysGroup.Location = New Point(6, 570)
                Me.Height = 815
            End If
        End If

    End Sub

    ''' <summary>
    ''' Twelve start, delay, position and setpoint boxes share this handler, and each mouse-up only
    ''' restarts the pending-read timer.
    ''' </summary>
    Private Sub Start_MouseUp(sender As Object, e As System.EventArgs) Handles EEVStartPosHeat.MouseUp, EEVStartDelayHeat.MouseUp, CompDelayHeat.MouseUp, CompDelayCool.MouseUp, EEVStartDelayCool.MouseUp, EEVStartPosCool.MouseUp, EEVS2BoostHeat.MouseUp, EEVS2BoostCool.MouseUp, EEVMinPosition.MouseUp, EEVShutdownPosition.MouseUp, SH_Setpoint_Heat.MouseUp, SH_Setpoint_Cool.MouseUp


        DelayChangeReadParameters()


    End Sub


    ''' <summary>
    ''' Each PID box for EEV1 has its own handler, but all of them do the same thing as
    ''' Start_MouseUp.
    ''' </summary>
    Private Sub EEV1_I_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_I.MouseUp
        DelayChangeReadParameters()
    End Sub


    Private Sub EEV1_P_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_P.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV1_D_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_D.MouseUp
        DelayChangeReadParameters()

    End Sub


    Private Sub P_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_P_pos.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub Pexp_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_Pexp_pos.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub D_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_D_pos.MouseUp
        DelayChangeReadParameters()

    End Sub


    Private Sub P_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_P_neg.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub Pexp_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_Pexp_neg.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub D_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV1_D_neg.MouseUp
        DelayChangeReadParameters()

    End Sub


    ''' <summary>
    ''' The EEV2 PID handlers mirror the EEV1 ones and restart the same shared timer.
    ''' </summary>
    Private Sub EEV2_I_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_I.MouseUp
        DelayChangeReadParameters()

    End Sub


    Private Sub EEV2_P_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_P.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_D_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_D.MouseUp
        DelayChangeReadParameters()

    End Sub


    Private Sub EEV2_P_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_P_pos.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_Pexp_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_Pexp_pos.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_D_pos_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_D_pos.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_P_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_P_neg.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_Pexp_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_Pexp_neg.MouseUp
        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_D_neg_MouseUp(sender As Object, e As System.EventArgs) Handles EEV2_D_neg.MouseUp
        DelayChangeReadParameters()

    End Sub

    ''' <summary>
    ''' Disabling before re-enabling restarts the countdown even if the timer is already running.
    ''' The Tick therefore fires 3000 ms after the last mouse-up, however many clicks came before
    ''' it.
    ''' </summary>
    Private Sub DelayChangeReadParameters()
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub

End Class
