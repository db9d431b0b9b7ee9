' Refreshes the setpoint control form from controller data each time UpdateForm is called. It
' reads live values through obj(...), stored settings through eepromparameters and
' CheckBitParameter, and timers through SysTimers. The first part runs on every call and fills in
' unit labels, outdoor and tank temperatures, the outdoor-reset table, the actual and activation
' setpoints for the current program state, the LEDs, the indoor circulator panel and the group
' titles. Within one call, colours also act as flags: a later step reads a ForeColor set earlier
' to pick the table colour, so the order of these blocks matters. The rest runs only when
' ParameterChanged differs from OldParameterChanged, and it reloads limits, stored setpoints,
' visibility, positions and the form size.
Partial Public Class frmSetpointControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every result goes straight into controls. The only non-control state it writes is
    ''' OldParameterChanged, HAC_W_2_TANK, LastHotTankValue and LastColdTankValue. Setpoint
    ''' arithmetic works on control Text strings, which Visual Basic converts to numbers when they
    ''' meet - or *. A Text that does not read as a number in any of those controls therefore makes
    ''' the conversion throw, and the rest of the refresh is abandoned for that call.
    ''' </summary>
    Public Sub UpdateForm()
        'This sub is used to update the form using the form's timer (102)  

        Dim ICRLedOn As Boolean
        Dim UnitsChecked As Object
        ' SET_VAL and CAL_VAL are filled only in the change-only section from
        ' frmCalibration.CalUIntToSingle. Being Short, they hold whole numbers only.
        Dim SET_VAL As Short
        Dim CAL_VAL As Short

        ' While DelayObjectUpdateFlag is set, the whole refresh is skipped, including the
        ' change-only section. OldParameterChanged is therefore not advanced, so a pending
        ' ParameterChanged change is still applied on the first call after the flag clears.
        If DelayObjectUpdateFlag Then
            Exit Sub
        End If

        UnitsChecked = SetpointsUnitsButton.Checked

        ' CONFIG3 bit 9 forces the metric view: the units button is unchecked and disabled. Every
        ' later units test reads "Checked = False Or bit 9", so with the bit set all values take
        ' the Celsius path whatever state the button was in.
        If CheckBitParameter(CONFIG3, 9) Then
            SetpointsUnitsButton.Checked = False
            'added 10.07.2011
            SetpointsUnitsButton.Enabled = False
            SetpointsUnitsButton.Text = "METRIC"

        Else
            'added 10.07.2011
            SetpointsUnitsButton.Enabled = True

            ' Without bit 9 the button can be used and its caption follows its own state.
            ' Unchecked shows METRIC and checked shows STANDARD, and the Celsius branches below
            ' are taken when it is unchecked.
            If SetpointsUnitsButton.Checked = False Then
                SetpointsUnitsButton.Text = "METRIC"
            Else
                SetpointsUnitsButton.Text = "STANDARD"
            End If

        End If


        'Main Screen
        If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
            ' obj readings arrive in Fahrenheit and are converted only when the metric test holds.
            ' For example, a SingleValue of 23 gives (23 - 32) * 5 / 9 = -5, shown as -5.0 because
            ' FormatNumber keeps one decimal.
            OutdoorTemp.Text = FormatNumber((obj(OUTSIDE_AIR_TEMP).SingleValue - 32) * 5 / 9, 1)
        Else
            OutdoorTemp.Text = FormatNumber((obj(OUTSIDE_AIR_TEMP).SingleValue), 1)

        End If

        ' A fault on HTS_FAULT replaces whatever was just formatted with NC in red. The number
        ' written above never survives a fault, and the colour returns to green once the fault
        ' clears.
        If CheckTSFault(HTS_FAULT) Then
            OutdoorTemp.Text = "NC"
            OutdoorTemp.ForeColor = Color.Red
        Else
            OutdoorTemp.ForeColor = Color.Green

        End If


        ' Builds the outdoor-reset table: cell n of a column steps down from the stage setpoint by
        ' n times OutdoorResetFactorHeat. With a setpoint of 120 and a factor of 5 the column
        ' reads 120, 115, 110, 105, 100, 95. The Text strings are converted to numbers for the
        ' subtraction and multiplication, and the result is written back as text. All values are
        ' in whatever display units were last loaded into the setpoint controls by the change-only
        ' section.
        Y1A_0.Text = (S1H_Setpoint.Text)
        Y1A_1.Text = (Y1A_0.Text - (OutdoorResetFactorHeat.Text))
        Y1A_2.Text = (Y1A_0.Text - (OutdoorResetFactorHeat.Text * 2))
        Y1A_3.Text = (Y1A_0.Text - (OutdoorResetFactorHeat.Text * 3))
        Y1A_4.Text = (Y1A_0.Text - (OutdoorResetFactorHeat.Text * 4))
        Y1A_5.Text = (Y1A_0.Text - (OutdoorResetFactorHeat.Text * 5))


        ' The second stage uses the same stepping, so its cells stay aligned row for row with the
        ' first stage. These cells are filled even when the change-only section has hidden the
        ' stage 2 column.
        Y2A_0.Text = (S2H_Setpoint.Text)
        Y2A_1.Text = (Y2A_0.Text - (OutdoorResetFactorHeat.Text))
        Y2A_2.Text = (Y2A_0.Text - (OutdoorResetFactorHeat.Text * 2))
        Y2A_3.Text = (Y2A_0.Text - (OutdoorResetFactorHeat.Text * 3))
        Y2A_4.Text = (Y2A_0.Text - (OutdoorResetFactorHeat.Text * 4))
        Y2A_5.Text = (Y2A_0.Text - (OutdoorResetFactorHeat.Text * 5))

        ' The third column uses S3H_Setpoint with the same factor. Unlike the first two columns,
        ' the program-state Select below never writes actual values into this column's text, only
        ' colours.
        Y3A_0.Text = (S3H_Setpoint.Text)
        Y3A_1.Text = (Y3A_0.Text - (OutdoorResetFactorHeat.Text))
        Y3A_2.Text = (Y3A_0.Text - (OutdoorResetFactorHeat.Text * 2))
        Y3A_3.Text = (Y3A_0.Text - (OutdoorResetFactorHeat.Text * 3))
        Y3A_4.Text = (Y3A_0.Text - (OutdoorResetFactorHeat.Text * 4))
        Y3A_5.Text = (Y3A_0.Text - (OutdoorResetFactorHeat.Text * 5))

        'S1H label
        Level0Label.ForeColor = Color.Black
        ' Colours are reset every call: row 0 starts red and rows 1 to 5 black. The Select on
        ' PRG_STATE then recolours only the row for the current state, so a change of state moves
        ' the highlight without leaving the old row coloured.
        Y1A_0.ForeColor = Color.Red
        Y2A_0.ForeColor = Color.Red
        Y3A_0.ForeColor = Color.Red

        Level1Label.ForeColor = Color.Black
        Y1A_1.ForeColor = Color.Black
        Y2A_1.ForeColor = Color.Black
        Y3A_1.ForeColor = Color.Black

        Level2Label.ForeColor = Color.Black
        Y1A_2.ForeColor = Color.Black
        Y2A_2.ForeColor = Color.Black
        Y3A_2.ForeColor = Color.Black

        Level3Label.ForeColor = Color.Black
        Y1A_3.ForeColor = Color.Black
        Y2A_3.ForeColor = Color.Black
        Y3A_3.ForeColor = Color.Black

        Level4Label.ForeColor = Color.Black
        Y1A_4.ForeColor = Color.Black
        Y2A_4.ForeColor = Color.Black
        Y3A_4.ForeColor = Color.Black

        Level5Label.ForeColor = Color.Black
        Y1A_5.ForeColor = Color.Black
        Y2A_5.ForeColor = Color.Black
        Y3A_5.ForeColor = Color.Black

        ' Actual setpoints start each call as copies of the stored setpoints. The state, setback
        ' and special-case blocks below may overwrite them, and the activation values are derived
        ' from whatever actual value remains at the end.
        S1H_Actual.Text = S1H_Setpoint.Text
        S2H_Actual.Text = S2H_Setpoint.Text
        S3H_Actual.Text = S3H_Setpoint.Text

        ' Resets the stage 1 panel to its normal colours and plain "Actual SP" label. Red on
        ' S1H_Actual is read later as a marker: in state 0 the table cell copies red unless the
        ' OD-limited branch has turned the actual steel blue.
        S1H_SetpointLabel.ForeColor = Color.Red
        S1H_Setpoint.ForeColor = Color.Red
        S1H_SetpointUnits.ForeColor = Color.Red
        S1H_ActualLabel.Text = "Actual SP"
        S1H_ActualLabel.ForeColor = Color.Red
        S1H_Actual.ForeColor = Color.Red
        S1H_ActualUnits.ForeColor = Color.Red

        S1H_DeltaLabel.ForeColor = Color.Black
        S1H_Delta.ForeColor = Color.Black
        S1H_DeltaUnits.ForeColor = Color.Black

        S1H_ActivationLabel.ForeColor = Color.LightCoral
        S1H_Activation.ForeColor = Color.LightCoral
        S1H_ActivationUnits.ForeColor = Color.LightCoral


        ' Stages 2 and 3 get the same reset, so OD Limited, OD RESET or Setback styling from a
        ' previous call never lingers once its condition is gone.
        S2H_SetpointLabel.ForeColor = Color.Red
        S2H_Setpoint.ForeColor = Color.Red
        S2H_SetpointUnits.ForeColor = Color.Red
        S2H_ActualLabel.Text = "Actual SP"
        S2H_ActualLabel.ForeColor = Color.Red
        S2H_Actual.ForeColor = Color.Red
        S2H_ActualUnits.ForeColor = Color.Red

        S2H_DeltaLabel.ForeColor = Color.Black
        S2H_Delta.ForeColor = Color.Black
        S2H_DeltaUnits.ForeColor = Color.Black

        S2H_ActivationLabel.ForeColor = Color.LightCoral
        S2H_Activation.ForeColor = Color.LightCoral
        S2H_ActivationUnits.ForeColor = Color.LightCoral

        S3H_SetpointLabel.ForeColor = Color.Red
        S3H_Setpoint.ForeColor = Color.Red
        S3H_SetpointUnits.ForeColor = Color.Red
        S3H_ActualLabel.Text = "Actual SP"
        S3H_ActualLabel.ForeColor = Color.Red
        S3H_Actual.ForeColor = Color.Red
        S3H_ActualUnits.ForeColor = Color.Red

        S3H_DeltaLabel.ForeColor = Color.Black
        S3H_Delta.ForeColor = Color.Black
        S3H_DeltaUnits.ForeColor = Color.Black

        S3H_ActivationLabel.ForeColor = Color.LightCoral
        S3H_Activation.ForeColor = Color.LightCoral
        S3H_ActivationUnits.ForeColor = Color.LightCoral

        ' Delay and timer fields exist only on the stage 3 panel. They return to black here, and
        ' the setback block below turns them grey.
        S3H_DelayLabel.ForeColor = Color.Black
        S3H_Delay.ForeColor = Color.Black

        S3H_TimerLabel.ForeColor = Color.Black
        S3H_Timer.ForeColor = Color.Black

        ' Chooses the reset-table row for the current program state: 0 is the base row and 1 to 5
        ' are the stepped rows. Any other value falls to the empty Case Else, which leaves all
        ' rows black and every actual equal to its setpoint.
        Select Case obj(PRG_STATE).IntValue    'look at current Program State

            ' State 0 applies no outdoor reset. Only the OD limit can change the stage 1 and 2
            ' actual values here.
            Case 0  'STATE_INIT																		    
                'if model is not heat only, show od limited setpoint 

                If Unit_Model = 1 Or Unit_Model = 2 Then

                    'Check to see if system is OD limited
                    If obj(OD_HYSTERESIS).IntValue > 0 Then
                        'system is limited update values

                        If eepromparameters(CONFIG200) > obj(OD_HYSTERESIS).IntValue Then
                            ' The OD limit applies only for Unit_Model 1 or 2, only when
                            ' OD_HYSTERESIS is positive, and only when the stored stage 1 setpoint
                            ' CONFIG200 (raw, Fahrenheit) is higher than it. The actual then shows
                            ' OD_HYSTERESIS instead. Int rounds down, so a value of 115 shows as
                            ' Int(46.1) = 46 °C and 20 as Int(-6.67) = -7 °C.
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S1H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S1H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            ' Chr(13) moves the reason onto a second label line. The steel blue
                            ' set here is what the table update below tests to colour the matching
                            ' cell.
                            S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S1H_ActualLabel.ForeColor = Color.SteelBlue
                            S1H_Actual.ForeColor = Color.SteelBlue
                            S1H_ActualUnits.ForeColor = Color.SteelBlue
                        End If

                        ' Stage 2 compares its own stored setpoint, CONFIG202. Stage 3 has no OD
                        ' limit in any program state.
                        If eepromparameters(CONFIG202) > obj(OD_HYSTERESIS).IntValue Then
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S2H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S2H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S2H_ActualLabel.ForeColor = Color.SteelBlue
                            S2H_Actual.ForeColor = Color.SteelBlue
                            S2H_ActualUnits.ForeColor = Color.SteelBlue

                        End If

                    End If
                End If
                'UPDATE THE TABLE
                Y1A_0.Text = (S1H_Actual.Text)
                ' Row 0 of the table shows the final actual values, so an OD-limited value
                ' replaces the setpoint written into this cell during the table build.
                Y2A_0.Text = (S2H_Actual.Text)
                ' The row 0 label turns purple to mark the current state's row.
                Level0Label.ForeColor = Color.Purple
                ' The cell colour mirrors the actual field: steel blue when OD limited, red when
                ' the actual still has the reset colour, purple otherwise.
                If S1H_Actual.ForeColor = Color.SteelBlue Then
                    Y1A_0.ForeColor = Color.SteelBlue
                Else
                    If S1H_Actual.ForeColor = Color.Red Then
                        Y1A_0.ForeColor = Color.Red
                    Else
                        Y1A_0.ForeColor = Color.Purple
                    End If
                End If

                If S2H_Actual.ForeColor = Color.SteelBlue Then
                    Y2A_0.ForeColor = Color.SteelBlue
                Else
                    If S2H_Actual.ForeColor = Color.Red Then
                        Y2A_0.ForeColor = Color.Red
                    Else
                        Y2A_0.ForeColor = Color.Purple
                    End If
                End If

                'S3H
                If S3H_Actual.ForeColor = Color.Red Then
                    ' Stage 3 has no OD limit, so its cell only follows the red-or-purple test.
                    Y3A_0.ForeColor = Color.Red
                Else
                    Y3A_0.ForeColor = Color.Purple
                End If

                ' Exit Select here and in the other cases only leaves the Select. Visual Basic
                ' cases never fall through, so removing it would not change the flow.
                Exit Select

            Case 1  'STAGE1

                ' In state 1 with outdoor reset enabled, each actual sits one factor below its
                ' setpoint, matching row 1 of the table: for example 120 - 5 = 115. The purple OD
                ' RESET styling replaces the red reset colours. With outdoor reset off, the
                ' actuals keep their setpoint values and red styling.
                If OutdoorResetButton.Checked Then

                    S1H_Actual.Text = (S1H_Setpoint.Text - OutdoorResetFactorHeat.Text)
                    S2H_Actual.Text = (S2H_Setpoint.Text - OutdoorResetFactorHeat.Text)
                    S3H_Actual.Text = (S3H_Setpoint.Text - OutdoorResetFactorHeat.Text)

                    S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S1H_ActualLabel.ForeColor = Color.Purple
                    S1H_Actual.ForeColor = Color.Purple
                    S1H_ActualUnits.ForeColor = Color.Purple

                    S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S2H_ActualLabel.ForeColor = Color.Purple
                    S2H_Actual.ForeColor = Color.Purple
                    S2H_ActualUnits.ForeColor = Color.Purple

                    S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S3H_ActualLabel.ForeColor = Color.Purple
                    S3H_Actual.ForeColor = Color.Purple
                    S3H_ActualUnits.ForeColor = Color.Purple
                End If

                ' The OD limit check runs after the reset. When it fires, it replaces the reset
                ' value with OD_HYSTERESIS whichever of the two is lower, because the comparison
                ' is against the stored setpoint and not the reset value.
                If Unit_Model = 1 Or Unit_Model = 2 Then

                    'Check to see if system is OD limited
                    If obj(OD_HYSTERESIS).IntValue > 0 Then
                        'system is limited update values

                        If eepromparameters(CONFIG200) > obj(OD_HYSTERESIS).IntValue Then
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S1H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S1H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S1H_ActualLabel.ForeColor = Color.SteelBlue
                            S1H_Actual.ForeColor = Color.SteelBlue
                            S1H_ActualUnits.ForeColor = Color.SteelBlue
                        End If

                        If eepromparameters(CONFIG202) > obj(OD_HYSTERESIS).IntValue Then
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S2H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S2H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S2H_ActualLabel.ForeColor = Color.SteelBlue
                            S2H_Actual.ForeColor = Color.SteelBlue
                            S2H_ActualUnits.ForeColor = Color.SteelBlue

                        End If
                    End If
                End If
                'UPDATE THE TABLE
                Y1A_1.Text = (S1H_Actual.Text)
                ' Row 1 cells take the final actual values. A steel blue actual gives a steel blue
                ' cell; anything else gives purple, including an actual left red because outdoor
                ' reset is off.
                Y2A_1.Text = (S2H_Actual.Text)
                Level1Label.ForeColor = Color.Purple
                If S1H_Actual.ForeColor = Color.SteelBlue Then
                    Y1A_1.ForeColor = Color.SteelBlue
                Else
                    Y1A_1.ForeColor = Color.Purple
                End If

                If S2H_Actual.ForeColor = Color.SteelBlue Then
                    Y2A_1.ForeColor = Color.SteelBlue
                Else
                    Y2A_1.ForeColor = Color.Purple
                End If

                ' Stage 3's row 1 cell is always purple here, and its text stays the stepped value
                ' from the table build.
                Y3A_1.ForeColor = Color.Purple

                Exit Select

            Case 2  'STAGE2																			    

                ' State 2 repeats state 1 with twice the factor, for example 120 - 5 * 2 = 110.
                If OutdoorResetButton.Checked Then

                    S1H_Actual.Text = (S1H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 2))         'Update the Actual Setpoints
                    S2H_Actual.Text = (S2H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 2))
                    S3H_Actual.Text = (S3H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 2))

                    S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S1H_ActualLabel.ForeColor = Color.Purple
                    S1H_Actual.ForeColor = Color.Purple
                    S1H_ActualUnits.ForeColor = Color.Purple

                    S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S2H_ActualLabel.ForeColor = Color.Purple
                    S2H_Actual.ForeColor = Color.Purple
                    S2H_ActualUnits.ForeColor = Color.Purple

                    S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S3H_ActualLabel.ForeColor = Color.Purple
                    S3H_Actual.ForeColor = Color.Purple
                    S3H_ActualUnits.ForeColor = Color.Purple

                End If

                ' Same OD limit override as in states 0 and 1. It fires after the reset and uses
                ' the same stored-setpoint comparison.
                If Unit_Model = 1 Or Unit_Model = 2 Then

                    'Check to see if system is OD limited
                    If obj(OD_HYSTERESIS).IntValue > 0 Then
                        'system is limited update values

                        If eepromparameters(CONFIG200) > obj(OD_HYSTERESIS).IntValue Then
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S1H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S1H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S1H_ActualLabel.ForeColor = Color.SteelBlue
                            S1H_Actual.ForeColor = Color.SteelBlue
                            S1H_ActualUnits.ForeColor = Color.SteelBlue
                        End If

                        If eepromparameters(CONFIG202) > obj(OD_HYSTERESIS).IntValue Then
                            If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                                S2H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                            Else
                                S2H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                            End If
                            S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD Limited)"
                            S2H_ActualLabel.ForeColor = Color.SteelBlue
                            S2H_Actual.ForeColor = Color.SteelBlue
                            S2H_ActualUnits.ForeColor = Color.SteelBlue

                        End If
                    End If
                End If

                'UPDATE THE TABLE
                Y1A_2.Text = (S1H_Actual.Text)
                Y2A_2.Text = (S2H_Actual.Text)
                ' Row 2 takes the actual values and the purple highlight, with the same steel-blue
                ' test for each of stages 1 and 2.
                Level2Label.ForeColor = Color.Purple

                If S1H_Actual.ForeColor = Color.SteelBlue Then
                    Y1A_2.ForeColor = Color.SteelBlue
                Else
                    Y1A_2.ForeColor = Color.Purple
                End If

                If S2H_Actual.ForeColor = Color.SteelBlue Then
                    Y2A_2.ForeColor = Color.SteelBlue
                Else
                    Y2A_2.ForeColor = Color.Purple
                End If

                ' The stage 3 cell in row 2 is always purple and keeps its stepped text.
                Y3A_2.ForeColor = Color.Purple
                Exit Select

            Case 3  'STAGE3 

                ' From state 3 on, only the reset is applied. There is no OD limit, and the table
                ' text is not replaced by actual values, so row 3 keeps its stepped setpoints, for
                ' example 120 - 5 * 3 = 105.
                If OutdoorResetButton.Checked Then

                    S1H_Actual.Text = (S1H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 3))
                    S2H_Actual.Text = (S2H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 3))
                    S3H_Actual.Text = (S3H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 3))

                    S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S1H_ActualLabel.ForeColor = Color.Purple
                    S1H_Actual.ForeColor = Color.Purple
                    S1H_ActualUnits.ForeColor = Color.Purple

                    S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S2H_ActualLabel.ForeColor = Color.Purple
                    S2H_Actual.ForeColor = Color.Purple
                    S2H_ActualUnits.ForeColor = Color.Purple

                    S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S3H_ActualLabel.ForeColor = Color.Purple
                    S3H_Actual.ForeColor = Color.Purple
                    S3H_ActualUnits.ForeColor = Color.Purple


                End If

                ' All three row 3 cells and the row label turn purple unconditionally.
                Level3Label.ForeColor = Color.Purple

                Y1A_3.ForeColor = Color.Purple
                Y2A_3.ForeColor = Color.Purple
                Y3A_3.ForeColor = Color.Purple

                Exit Select

            Case 4  'STAGE4  

                ' State 4 subtracts four factors, for example 120 - 20 = 100. Again there is no OD
                ' limit and no table text update.
                If OutdoorResetButton.Checked Then

                    S1H_Actual.Text = (S1H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 4))
                    S2H_Actual.Text = (S2H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 4))
                    S3H_Actual.Text = (S3H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 4))

                    S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S1H_ActualLabel.ForeColor = Color.Purple
                    S1H_Actual.ForeColor = Color.Purple
                    S1H_ActualUnits.ForeColor = Color.Purple

                    S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S2H_ActualLabel.ForeColor = Color.Purple
                    S2H_Actual.ForeColor = Color.Purple
                    S2H_ActualUnits.ForeColor = Color.Purple

                    S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S3H_ActualLabel.ForeColor = Color.Purple
                    S3H_Actual.ForeColor = Color.Purple
                    S3H_ActualUnits.ForeColor = Color.Purple

                End If

                Level4Label.ForeColor = Color.Purple
                Y1A_4.ForeColor = Color.Purple
                Y2A_4.ForeColor = Color.Purple
                Y3A_4.ForeColor = Color.Purple

                Exit Select

            Case 5  'STAGE5   

                ' State 5 is the last stepped row, for example 120 - 25 = 95. Higher state values
                ' reach Case Else.
                If OutdoorResetButton.Checked Then

                    S1H_Actual.Text = (S1H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 5))
                    S2H_Actual.Text = (S2H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 5))
                    S3H_Actual.Text = (S3H_Setpoint.Text - (OutdoorResetFactorHeat.Text * 5))

                    S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S1H_ActualLabel.ForeColor = Color.Purple
                    S1H_Actual.ForeColor = Color.Purple
                    S1H_ActualUnits.ForeColor = Color.Purple

                    S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S2H_ActualLabel.ForeColor = Color.Purple
                    S2H_Actual.ForeColor = Color.Purple
                    S2H_ActualUnits.ForeColor = Color.Purple

                    S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(OD RESET)"
                    S3H_ActualLabel.ForeColor = Color.Purple
                    S3H_Actual.ForeColor = Color.Purple
                    S3H_ActualUnits.ForeColor = Color.Purple

                End If

                Level5Label.ForeColor = Color.Purple
                Y1A_5.ForeColor = Color.Purple
                Y2A_5.ForeColor = Color.Purple
                Y3A_5.ForeColor = Color.Purple
                Exit Select

            ' Unlisted program states change nothing after the defaults written above.
            Case Else

        End Select

        ' Setback runs after the state Select and overrides its result. With CONFIG3 bit 11 or
        ' SS_PM_2 set, the stage 1 and 2 actuals become OD_HYSTERESIS whenever CONFIG200 is higher
        ' than it. The model and positive-value checks used in the state cases are not applied
        ' here.
        If CheckBitParameter(CONFIG3, 11) Or SS_PM_2 Then   '''''UPDATE WHEN IN SETBACK

            If eepromparameters(CONFIG200) > obj(OD_HYSTERESIS).IntValue Then
                If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                    S1H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                    S2H_Actual.Text = Int((obj(OD_HYSTERESIS).IntValue - 32) * 5 / 9)
                Else
                    S1H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                    S2H_Actual.Text = obj(OD_HYSTERESIS).IntValue
                End If

            End If

            'S1H Setback format
            S1H_SetpointLabel.ForeColor = Color.Gray
            ' The setpoints turn grey and the actual fields steel blue with a Setback label even
            ' when no value was replaced, because this styling sits outside the comparison.
            S1H_Setpoint.ForeColor = Color.Gray
            S1H_SetpointUnits.ForeColor = Color.Gray
            S1H_ActualLabel.Text = "Actual SP" & Chr(13) & "(Setback)"
            S1H_ActualLabel.ForeColor = Color.SteelBlue
            S1H_Actual.ForeColor = Color.SteelBlue
            S1H_ActualUnits.ForeColor = Color.SteelBlue
            'S2H Setback format
            S2H_SetpointLabel.ForeColor = Color.Gray
            S2H_Setpoint.ForeColor = Color.Gray
            S2H_SetpointUnits.ForeColor = Color.Gray
            S2H_ActualLabel.Text = "Actual SP" & Chr(13) & "(Setback)"
            S2H_ActualLabel.ForeColor = Color.SteelBlue
            S2H_Actual.ForeColor = Color.SteelBlue
            S2H_ActualUnits.ForeColor = Color.SteelBlue
            'S3H Setback format
            S3H_SetpointLabel.ForeColor = Color.Gray
            ' The whole stage 3 panel is greyed, including delay and timer, and its actual label
            ' loses any OD RESET suffix.
            S3H_Setpoint.ForeColor = Color.Gray
            S3H_SetpointUnits.ForeColor = Color.Gray

            S3H_DeltaLabel.ForeColor = Color.Gray
            S3H_Delta.ForeColor = Color.Gray
            S3H_DeltaUnits.ForeColor = Color.Gray
            S3H_ActualLabel.Text = "Actual SP"
            S3H_ActualLabel.ForeColor = Color.Gray
            S3H_Actual.ForeColor = Color.Gray
            S3H_ActualUnits.ForeColor = Color.Gray

            S3H_ActivationLabel.ForeColor = Color.Gray
            S3H_Activation.ForeColor = Color.Gray
            S3H_ActivationUnits.ForeColor = Color.Gray

            S3H_DelayLabel.ForeColor = Color.Gray
            S3H_Delay.ForeColor = Color.Gray
            S3H_TimerLabel.ForeColor = Color.Gray
            S3H_Timer.ForeColor = Color.Gray

        End If

        ' Activation is derived after every block that can change the actual value. A heating
        ' stage activates one delta below its actual, for example 115 - 10 = 105.
        S1H_Activation.Text = (S1H_Actual.Text - S1H_Delta.Text)
        S2H_Activation.Text = (S2H_Actual.Text - S2H_Delta.Text)

        ' With S1TopUpButton checked and STAGE2CONFIG true, stage 3 shows stage 1's stored
        ' setpoint as its actual. Its activation comes from its own setpoint and delta, and the
        ' gap between the two is shown in S3H_ActualDelta. For example, S1 setpoint 130, S3
        ' setpoint 120 and S3 delta 15 give activation 105 and an actual delta of 25. The delta
        ' label moves left to x 19 to make room for the extra field.
        If S1TopUpButton.Checked And obj(STAGE2CONFIG).BoolValue Then
            S3H_DeltaLabel.Location = New System.Drawing.Point(19, 77)
            S3H_ActualDelta.Visible = True
            S3H_Delta.ForeColor = Color.Gray
            S3H_DeltaLabel.ForeColor = Color.SaddleBrown
            S3H_DeltaUnits.ForeColor = Color.SaddleBrown
            S3H_Actual.Text = S1H_Setpoint.Text
            S3H_Activation.Text = S3H_Setpoint.Text - S3H_Delta.Text
            S3H_ActualDelta.Text = S3H_Actual.Text - S3H_Activation.Text
            S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(S1 Max)"

            S3H_SetpointLabel.ForeColor = Color.Gray
            S3H_Setpoint.ForeColor = Color.Gray
            S3H_SetpointUnits.ForeColor = Color.Gray
        Else
            ' Otherwise stage 3 activation follows the same actual-minus-delta rule, the extra
            ' field is hidden and the label returns to x 49.
            S3H_Activation.Text = (S3H_Actual.Text - S3H_Delta.Text)
            S3H_DeltaLabel.Location = New System.Drawing.Point(49, 77)
            S3H_ActualDelta.Visible = False
        End If

        ' For obj(84) values 8 and 17 this block runs last and replaces the stage 3 values set
        ' just above. Stage 3 follows stage 1: its stored maximum when top-up is checked,
        ' otherwise its actual value, and it always uses stage 1's delta. For example, S1 actual
        ' 115 with delta 10 gives an S3 activation of 105. The stage 1 and 2 panels are greyed
        ' out, leaving the orange stage 3 actual as the highlighted value.
        If obj(84).IntValue = 8 Or obj(84).IntValue = 17 Then
            If S1TopUpButton.Checked = True Then
                S3H_Actual.Text = S1H_Setpoint.Text
                S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(S1 Max)"
            Else
                S3H_Actual.Text = S1H_Actual.Text
                S3H_ActualLabel.Text = "Actual SP" & Chr(13) & "(S1 Actual)"
            End If
            S3H_ActualDelta.Text = S1H_Delta.Text
            S3H_Activation.Text = S3H_Actual.Text - S3H_ActualDelta.Text
            S3H_DeltaLabel.Location = New System.Drawing.Point(19, 77)
            S3H_ActualDelta.Visible = True
            S3H_Delta.ForeColor = Color.Gray
            S3H_DeltaLabel.ForeColor = Color.SaddleBrown
            S3H_DeltaUnits.ForeColor = Color.SaddleBrown

            S3H_SetpointLabel.ForeColor = Color.Gray
            S3H_Setpoint.ForeColor = Color.Gray
            S3H_SetpointUnits.ForeColor = Color.Gray

            S3H_ActualLabel.ForeColor = Color.DarkOrange
            S3H_Actual.ForeColor = Color.DarkOrange
            S3H_ActualUnits.ForeColor = Color.DarkOrange

            'Gray everything else out..............

            S1H_SetpointLabel.ForeColor = Color.Gray
            S1H_Setpoint.ForeColor = Color.Gray
            S1H_SetpointUnits.ForeColor = Color.Gray

            S1H_DeltaLabel.ForeColor = Color.Gray
            S1H_Delta.ForeColor = Color.Gray
            S1H_DeltaUnits.ForeColor = Color.Gray

            S1H_ActualLabel.ForeColor = Color.Gray
            S1H_Actual.ForeColor = Color.Gray
            S1H_ActualUnits.ForeColor = Color.Gray

            S1H_ActivationLabel.ForeColor = Color.Gray
            S1H_Activation.ForeColor = Color.Gray
            S1H_ActivationUnits.ForeColor = Color.Gray

            S2H_SetpointLabel.ForeColor = Color.Gray
            S2H_Setpoint.ForeColor = Color.Gray
            S2H_SetpointUnits.ForeColor = Color.Gray

            S2H_DeltaLabel.ForeColor = Color.Gray
            S2H_Delta.ForeColor = Color.Gray
            S2H_DeltaUnits.ForeColor = Color.Gray

            S2H_ActualLabel.ForeColor = Color.Gray
            S2H_Actual.ForeColor = Color.Gray
            S2H_ActualUnits.ForeColor = Color.Gray

            S2H_ActivationLabel.ForeColor = Color.Gray
            S2H_Activation.ForeColor = Color.Gray
            S2H_ActivationUnits.ForeColor = Color.Gray

        Else
            ' Outside that case the delta label returns to its usual x. Pool models 12 and 8 use
            ' the higher y of 47 because the change-only section removes the actual row from their
            ' layout.
            If Unit_Model = 12 Or Unit_Model = 8 Then
                S3H_DeltaLabel.Location = New System.Drawing.Point(49, 47)
            Else
                S3H_DeltaLabel.Location = New System.Drawing.Point(49, 77)
            End If
            S3H_ActualDelta.Visible = False
        End If

        ' Source of the hot tank reading: CONFIG3 bit 6 selects HOT_TANK_INDEX. Otherwise
        ' Unit_Model 8 reads ISKY_IN_TEMP_INDEX and other models read I_SKY_OUT_INDEX, each with
        ' its own fault check.
        If CheckBitParameter(CONFIG3, 6) Then
            ' An out-of-service point turns the field into manual entry: the toggle shows Man and
            ' the text becomes editable. LastHotTankValue is overwritten with the field's text on
            ' every call, so it tracks what the user types.
            If IsOutOfService(HOT_TANK_INDEX) Then
                A_HotTank.Checked = False
                A_HotTank.Image = BlueOff16.Image
                A_HotTank.Text = "Man"
                HotTank.ReadOnly = False
                LastHotTankValue = HotTank.Text
            Else
                ' While in service, the toggle shows Auto and the field is read-only and refreshed
                ' from the reading in the current display units.
                A_HotTank.Checked = True
                A_HotTank.Image = BlueOn16.Image
                A_HotTank.Text = "Auto"
                HotTank.ReadOnly = True
                If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                    HotTank.Text = FormatNumber((obj(HOT_TANK_INDEX).SingleValue - 32) * 5 / 9, 1)
                Else
                    HotTank.Text = FormatNumber((obj(HOT_TANK_INDEX).SingleValue), 1)
                End If
            End If

            ' A displayed value above 300 is replaced with NC. IsNumeric combined with AndAlso
            ' stops the comparison from running on text that is not a number, such as NC itself.
            ' The limit applies to the displayed figure, so in Celsius the cutoff is 300 °C.
            If IsNumeric(HotTank.Text) AndAlso HotTank.Text > 300 Then
                HotTank.Text = ("NC")
            End If

        Else
            If Unit_Model = 8 Then
                If IsOutOfService(ISKY_IN_TEMP_INDEX) Then
                    A_HotTank.Checked = False
                    A_HotTank.Image = BlueOff16.Image
                    A_HotTank.Text = "Man"
                    HotTank.ReadOnly = False
                    LastHotTankValue = HotTank.Text

                Else
                    A_HotTank.Checked = True
                    A_HotTank.Image = BlueOn16.Image
                    A_HotTank.Text = "Auto"
                    HotTank.ReadOnly = True
                    If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                        HotTank.Text = FormatNumber((obj(ISKY_IN_TEMP_INDEX).SingleValue - 32) * 5 / 9, 1)
                    Else
                        HotTank.Text = FormatNumber((obj(ISKY_IN_TEMP_INDEX).SingleValue), 1)

                    End If
                    ' For this source a fault on I_IN_FAULT shows NC; the 300 limit used for the
                    ' HOT_TANK_INDEX source is not applied.
                    If CheckTSFault(I_IN_FAULT) Then
                        HotTank.Text = "NC"
                    End If
                End If
            Else
                If IsOutOfService(I_SKY_OUT_INDEX) Then
                    A_HotTank.Checked = False
                    A_HotTank.Image = BlueOff16.Image
                    A_HotTank.Text = "Man"
                    HotTank.ReadOnly = False
                    LastHotTankValue = HotTank.Text
                Else
                    A_HotTank.Checked = True
                    A_HotTank.Image = BlueOn16.Image
                    A_HotTank.Text = "Auto"
                    HotTank.ReadOnly = True
                    If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                        HotTank.Text = FormatNumber((obj(I_SKY_OUT_INDEX).SingleValue - 32) * 5 / 9, 1)
                    Else
                        HotTank.Text = FormatNumber((obj(I_SKY_OUT_INDEX).SingleValue), 1)
                    End If
                    ' Same NC rule, driven by I_OUT_FAULT for the I_SKY_OUT_INDEX source.
                    If CheckTSFault(I_OUT_FAULT) Then
                        HotTank.Text = "NC"
                    End If
                End If
            End If
        End If

        ' The cold tank reading follows the same manual/auto pattern. CONFIG3 bit 6 selects
        ' COLD_TANK_INDEX, otherwise COLD_SKY_READ_INDEX is used, and LastColdTankValue tracks the
        ' text while the point is out of service.
        If CheckBitParameter(CONFIG3, 6) Then
            If IsOutOfService(COLD_TANK_INDEX) Then
                A_ColdTank.Checked = False
                A_ColdTank.Image = BlueOff16.Image
                A_ColdTank.Text = "Man"
                ColdTank.ReadOnly = False
                LastColdTankValue = ColdTank.Text
            Else
                A_ColdTank.Checked = True
                A_ColdTank.Image = BlueOn16.Image
                A_ColdTank.Text = "Auto"
                ColdTank.ReadOnly = True
                If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                    ColdTank.Text = FormatNumber((obj(COLD_TANK_INDEX).SingleValue - 32) * 5 / 9, 1)
                Else
                    ColdTank.Text = FormatNumber((obj(COLD_TANK_INDEX).SingleValue), 1)
                End If

                ' Above 300 in display units the field shows NC, the same cutoff as the hot tank.
                If ColdTank.Text > 300 Then
                    ColdTank.Text = ("NC")
                End If

            End If
        Else
            If IsOutOfService(COLD_SKY_READ_INDEX) Then
                A_ColdTank.Checked = False
                A_ColdTank.Image = BlueOff16.Image
                A_ColdTank.Text = "Man"
                ColdTank.ReadOnly = False
                LastColdTankValue = ColdTank.Text
            Else
                A_ColdTank.Checked = True
                A_ColdTank.Image = BlueOn16.Image
                A_ColdTank.Text = "Auto"
                ColdTank.ReadOnly = True
                If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then
                    ColdTank.Text = FormatNumber((obj(COLD_SKY_READ_INDEX).SingleValue - 32) * 5 / 9, 1)
                Else
                    ColdTank.Text = FormatNumber((obj(COLD_SKY_READ_INDEX).SingleValue), 1)
                End If


                If ColdTank.Text > 300 Then
                    ColdTank.Text = ("NC")
                End If

            End If
        End If


        '''''''''''''''''Stage 3 Led
        If obj(STAGE2CONFIG).BoolValue Then
            ' The stage 3 LED follows STAGE2CONFIG. The water-source branch below can turn it back
            ' off in the same call.
            Stage3HLed.Image = AmberOn16.Image
        Else
            Stage3HLed.Image = AmberOff16.Image
        End If

        '''''''''''''''''S1 AND S2 Update
        If obj(84).IntValue = 3 Or obj(84).IntValue = 12 Then 'WATER SOURCE

            ' For obj(84) values 3 and 12 the cool LEDs follow the STAGE1OUT and STAGE2OUT outputs
            ' directly.
            If obj(STAGE1OUT).BoolValue Then
                Stage1CLed.Image = GrnOn16.Image
            Else
                Stage1CLed.Image = GrnOff16.Image
            End If

            If obj(STAGE2OUT).BoolValue Then
                Stage2CLed.Image = GrnOn16.Image
            Else
                Stage2CLed.Image = GrnOff16.Image
            End If

            ' HAC_W_2_TANK is set in the change-only section further down, so this test uses the
            ' value from the last call that reached that section. When true, the heat LEDs show
            ' yellow from the Y1A and Y2A heat status bits. When false, both heat LEDs and the
            ' stage 3 LED are forced off.
            If HAC_W_2_TANK Then
                If CheckBit(obj(STAGE1OUT).status, Y1A_HEAT_STATUS) Then
                    Stage1HLed.Image = YelOn16.Image
                Else
                    Stage1HLed.Image = GrnOff16.Image
                End If
                If CheckBit(obj(STAGE2OUT).status, Y2A_HEAT_STATUS) Then
                    Stage2HLed.Image = YelOn16.Image
                Else
                    Stage2HLed.Image = GrnOff16.Image
                End If
            Else
                Stage1HLed.Image = GrnOff16.Image
                Stage2HLed.Image = GrnOff16.Image
                Stage3HLed.Image = AmberOff16.Image

            End If


        Else
            ' For other values the heat LEDs follow the outputs, and with CONFIG3 bit 8 the cool
            ' LEDs mirror them.
            If obj(STAGE1OUT).BoolValue Then
                Stage1HLed.Image = GrnOn16.Image
                If CheckBitParameter(CONFIG3, 8) Then
                    Stage1CLed.Image = GrnOn16.Image
                End If
            Else
                Stage1HLed.Image = GrnOff16.Image
                If CheckBitParameter(CONFIG3, 8) Then
                    Stage1CLed.Image = GrnOff16.Image
                End If
            End If

            If obj(STAGE2OUT).BoolValue Then
                Stage2HLed.Image = GrnOn16.Image
                If CheckBitParameter(CONFIG3, 8) Then
                    Stage2CLed.Image = GrnOn16.Image
                End If
            Else
                Stage2HLed.Image = GrnOff16.Image
                If CheckBitParameter(CONFIG3, 8) Then
                    Stage2CLed.Image = GrnOff16.Image
                End If
            End If

            ' HAC_W_2_TANK then overrides the cool LEDs with the cool status bits. Without it, and
            ' without bit 8, the cool LEDs are held off.
            If HAC_W_2_TANK Then
                If CheckBit(obj(STAGE1OUT).status, Y1A_COOL_STATUS) Then
                    Stage1CLed.Image = YelOn16.Image
                Else
                    Stage1CLed.Image = GrnOff16.Image
                End If

                If CheckBit(obj(STAGE2OUT).status, Y2A_COOL_STATUS) Then
                    Stage2CLed.Image = YelOn16.Image
                Else
                    Stage2CLed.Image = GrnOff16.Image
                End If
            Else
                If Not CheckBitParameter(CONFIG3, 8) Then
                    Stage1CLed.Image = GrnOff16.Image
                    Stage2CLed.Image = GrnOff16.Image
                End If
            End If


        End If


        'update the ICR Timer
        If SysTimers(DRAIN_IG_TIME) = 0 Then
            ' With SysTimers(DRAIN_IG_TIME) at zero the timer reads 0:00 and the second timer
            ' display is hidden.
            ICRTimer.Text = "0:00"
            OFFTimer.Visible = False
        Else
            ' The same count is shown in minutes form and in days form. OFFTimer appears only from
            ' 3600 upward and is brought to the front so it is drawn over any control it overlaps.
            ICRTimer.Text = TimeToStrMins(SysTimers(DRAIN_IG_TIME))
            OFFTimer.Text = TimeToStrDays(SysTimers(DRAIN_IG_TIME))
            If SysTimers(DRAIN_IG_TIME) >= 3600 Then
                OFFTimer.Visible = True
                OFFTimer.BringToFront()
            Else
                OFFTimer.Visible = False
            End If
        End If

        'update S3 3 Stg timer
        If SysTimers(STG3_DELAY_TIME) = 0 Then
            ' The stage 3 delay countdown shows 0:00 when idle, otherwise its minutes form.
            S3H_Timer.Text = "0:00"
        Else
            S3H_Timer.Text = TimeToStrMins(SysTimers(STG3_DELAY_TIME))
        End If

        ' ICRLedOn is a local that starts False each call, and the case table below only ever sets
        ' it True. Visual Basic Case blocks do not fall through, so the bodiless Case 3, 4, 13 and
        ' 14 leave it False, as does any unlisted function value.
        If obj(ICR_MODE_ON).BoolValue Then
            Select Case eepromparameters(SYS_FUNCTION_CONFIG)
                ' For functions 1, 5, 6, 15 and 16 with obj(84) 0 or 1, the result depends only on
                ' STAGE2CONFIG being off. For other obj(84) values, obj(17) must also be off.
                Case 1, 5, 6, 15, 16
                    If obj(84).IntValue = 0 Or obj(84).IntValue = 1 Then 'Hot Tank, Hot Tank Integrated,
                        If Not obj(STAGE2CONFIG).BoolValue Then
                            ICRLedOn = True
                        Else
                            ICRLedOn = False
                        End If
                    Else
                        If Not obj(17).BoolValue And Not obj(STAGE2CONFIG).BoolValue Then
                            ICRLedOn = True
                        End If
                    End If
                ' These functions require both obj(17) and STAGE2CONFIG to be off.
                Case 2, 7, 8, 9, 10, 11, 17, 18, 19, 21
                    If Not obj(17).BoolValue And Not obj(STAGE2CONFIG).BoolValue Then
                        ICRLedOn = True
                    End If
                Case 3
                Case 4
                ' Function 12 checks STAGE2CONFIG alone for the listed obj(84) values, and obj(17)
                ' as well for the rest.
                Case 12

                    If obj(84).IntValue = 6 Or obj(84).IntValue = 19 Or _
                        obj(84).IntValue = 20 Or obj(84).IntValue = 21 Or _
                        obj(84).IntValue = 1 Or obj(84).IntValue = 18 Then  'Hot/Cold Tank 3 Way Valve

                        If Not obj(STAGE2CONFIG).BoolValue Then
                            ICRLedOn = True
                        Else
                            ICRLedOn = False
                        End If
                    Else
                        If Not obj(17).BoolValue And Not obj(STAGE2CONFIG).BoolValue Then
                            ICRLedOn = True
                        End If
                    End If

                Case 13
                Case 14
                ' Function 20 also requires obj(18) to be off.
                Case 20
                    If Not obj(17).BoolValue And Not obj(18).BoolValue And Not obj(STAGE2CONFIG).BoolValue Then
                        ICRLedOn = True
                    End If
            End Select

            ' The LED is green in both outcomes; they differ in the label and timer. Defrost, a
            ' starting bit on obj(17) or obj(18), or CONFIG3 bit 4 or 5 gives ON with the timer
            ' reset and disabled. With none of these, the label reads SAMPLING and the timer is
            ' enabled.
            If ICRLedOn Then
                ICRLed.Image = GrnOn16.Image
                If AT_In_Defrost Or CheckBit(obj(17).status, STAGE1_STARTING) Or CheckBit(obj(18).status, STAGE2_STARTING) _
                    Or CheckBitParameter(CONFIG3, 4) Or CheckBitParameter(CONFIG3, 5) Then
                    ICROnOffLabel.Text = "ON"
                    ICRTimer.Text = "0:00"
                    ICRTimer.Enabled = False
                Else
                    ICROnOffLabel.Text = "SAMPLING"
                    ICRTimer.Enabled = True
                End If
            Else
                ' When ICR mode is on but the case table left ICRLedOn False, the label reads ON
                ' and the timer is reset to 0:00 and disabled.
                ICRTimer.Text = "0:00"
                ICRTimer.Enabled = False
                ICROnOffLabel.Text = "ON"
                ICRLed.Image = GrnOn16.Image
            End If

        Else
            ' With ICR mode off, the LED is off, the label reads OFF and the timer field stays
            ' enabled with the drain timer text written above.
            ICRLed.Image = GrnOff16.Image
            ICROnOffLabel.Text = "OFF"
            ICRTimer.Enabled = True
        End If

        ' The label colour is set apart from its text: green whenever the ICR_IS_SAMPLING status
        ' bit is set, whatever the label says.
        If CheckBit(obj(ICR_MODE_ON).status, ICR_IS_SAMPLING) Then
            ICROnOffLabel.ForeColor = Color.Green
        Else
            ICROnOffLabel.ForeColor = Color.Black
        End If

        ' Hot temperature colour: CONFIG3 bit 1 forces red. Otherwise functions 8 and 12 use steel
        ' blue, and functions other than 1, 8, 12 and 15 switch to blue while FLOW_FAULT is set.
        If CheckBitParameter(CONFIG3, 1) Then
            Hot_Temp_Group.ForeColor = Color.Red
            HotTank.ForeColor = Color.Red
        Else
            Select Case eepromparameters(SYS_FUNCTION_CONFIG)
                Case 1, 15
                    Hot_Temp_Group.ForeColor = Color.Red
                    HotTank.ForeColor = Color.Red
                Case 8, 12
                    Hot_Temp_Group.ForeColor = Color.SteelBlue
                    HotTank.ForeColor = Color.SteelBlue
                Case Else

                    If obj(FLOW_FAULT).BoolValue Then
                        Hot_Temp_Group.ForeColor = Color.Blue
                        HotTank.ForeColor = Color.Blue
                    Else
                        Hot_Temp_Group.ForeColor = Color.Red
                        HotTank.ForeColor = Color.Red
                    End If
            End Select

        End If

        ' CONFIG4 bit 13 enables the cold tank. The group title then depends on CONFIG3 bit 2,
        ' with bit 8, bit 13 and HAC_W_2_TANK choosing among the remaining titles.
        If CheckBitParameter(CONFIG4, 13) Then
            JumperColdTankEnable.Checked = True
            JumperColdTankEnable.Image = GrnOn16.Image
            JumperColdTankEnable.Text = "Cold Tank Enabled"
            If Not CheckBitParameter(CONFIG3, 2) Then
                If CheckBitParameter(CONFIG3, 8) Then
                    Cold_Temp_Group.Text = "Chilled Tank Temperature"
                Else
                    Cold_Temp_Group.Text = "Cold Tank ('O' PRIORITY )"
                End If
            Else
                If HAC_W_2_TANK And CheckBitParameter(CONFIG3, 13) Then
                    Cold_Temp_Group.Text = "Cold Tank (PRIORITY)"
                Else
                    Cold_Temp_Group.Text = "Cold Tank"
                End If
            End If
        Else
            JumperColdTankEnable.Checked = False
            JumperColdTankEnable.Image = GrnOff16.Image
            JumperColdTankEnable.Text = "Cold Tank Disabled"
            Cold_Temp_Group.Text = "Cold Tank DISABLED"
        End If

        ' CONFIG4 bit 12 sets the hot tank title in the same way. Pool models 12 and 8 read Pool
        ' Water unless bit 2 and HAC_W_2_TANK are both set. In that case the PRIORITY suffix
        ' appears only when CONFIG3 bit 13 is clear, the reverse of the cold title.
        If CheckBitParameter(CONFIG4, 12) Then
            If Not CheckBitParameter(CONFIG3, 2) Then
                If Unit_Model = 12 Or Unit_Model = 8 Then
                    Hot_Temp_Group.Text = "Pool Water Temperature"
                ElseIf eepromparameters(SYS_FUNCTION_CONFIG) = 1 Or eepromparameters(SYS_FUNCTION_CONFIG) = 15 Then
                    Hot_Temp_Group.Text = "Hot Tank Temperature"
                Else
                    If HAC_W_2_TANK Then
                        Hot_Temp_Group.Text = "Hot Tank Temperature"
                    Else
                        Hot_Temp_Group.Text = "Tank Temperature"
                    End If
                End If
            Else
                If HAC_W_2_TANK Then
                    If CheckBitParameter(CONFIG3, 13) Then   'they do it like this beacuse there are cases when both can be enabled
                        Hot_Temp_Group.Text = "Hot Tank Temperature"
                    Else
                        Hot_Temp_Group.Text = "Hot Tank (PRIORITY)"
                    End If

                Else
                    If Unit_Model = 12 Or Unit_Model = 8 Then
                        Hot_Temp_Group.Text = "Pool Water Temperature"
                    ElseIf eepromparameters(SYS_FUNCTION_CONFIG) = 1 Or eepromparameters(SYS_FUNCTION_CONFIG) = 15 Then
                        Hot_Temp_Group.Text = "Hot Tank Temperature"
                    Else
                        Hot_Temp_Group.Text = "Tank Temperature"
                    End If
                End If
            End If
        Else
            Hot_Temp_Group.Text = "Hot Tank DISABLED"
        End If

        ' Pool models 12 and 8 rename the form and the hot group and recolour stage 1. These
        ' colours replace the reset colours applied earlier in the same call.
        If Unit_Model = 12 Or Unit_Model = 8 Then
            Me.Text = "Pool Water"
            Hot_Setpoints_Group.Text = "Pool Water Setpoints"
            Hot_Setpoints_Group.ForeColor = Color.SteelBlue
            S1H_SetpointLabel.ForeColor = Color.LightSeaGreen
            S1H_Setpoint.ForeColor = Color.LightSeaGreen
            S1H_SetpointUnits.ForeColor = Color.LightSeaGreen
            S1H_ActivationLabel.ForeColor = Color.SteelBlue
            S1H_Activation.ForeColor = Color.SteelBlue
            S1H_ActivationUnits.ForeColor = Color.SteelBlue

        Else
            ' Other models take the form title from CONFIG3 bits 1 and 2. The setback test used
            ' above is repeated to retitle the hot setpoints and circulator groups in steel blue.
            If CheckBitParameter(CONFIG3, 1) Then
                If CheckBitParameter(CONFIG3, 2) Then
                    Me.Text = "Setpoint Control - Auto Maintain Hot/Cold Tanks"
                Else
                    Me.Text = "Setpoint Control - O Signal Heat/Cool Control"
                End If

            Else
                Me.Text = "Setpoint Control"
            End If
            If CheckBitParameter(CONFIG3, 8) Then
                Cold_Setpoints_Group.Text = "Chiller Setpoints"
            Else
                Cold_Setpoints_Group.Text = "Cold Setpoints"
            End If
            If CheckBitParameter(CONFIG3, 11) Or SS_PM_2 Then
                Hot_Setpoints_Group.Text = "Hot - SUMMER SETBACK" 'Hot Setpoint
                Hot_Setpoints_Group.ForeColor = Color.SteelBlue
                ICRGroup.Text = "ID Circ. - Summer Setback"
                ICRGroup.ForeColor = Color.SteelBlue
            Else
                Hot_Setpoints_Group.Text = "Hot Setpoints"     'Hot Setpoint
                Hot_Setpoints_Group.ForeColor = Color.Red
                ICRGroup.Text = "Indoor Circulator"
                ICRGroup.ForeColor = Color.Black

            End If


        End If

        ' DISABLE_SYSTEM overrides both setpoint group titles, after the titles chosen above.
        If obj(DISABLE_SYSTEM).BoolValue Then
            Hot_Setpoints_Group.Text = "Controls Disabled"
            Cold_Setpoints_Group.Text = "Controls Disabled"
        End If

        ' The auxiliary stage is called Stage3 when CONFIG3 bit 12 is set and the function is not
        ' 18, otherwise Stage2. The same test decides later whether the stage 2 group is shown.
        If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
            Stage3H_Group.Text = "Stage3 (Auxiliary)"
        Else
            Stage3H_Group.Text = "Stage2 (Auxiliary)"
        End If

        ' The blocks below rewrite that title as AUX DISABLED in three cases, in this order:
        ' obj(84) 3 or 12 without CONFIG3 bit 2, obj(84) 3 with bit 2, and setback. Setback is
        ' tested last, so its steel blue replaces the black set just before it.
        If Not CheckBitParameter(CONFIG3, 2) Then
            If obj(84).IntValue = 3 Or obj(84).IntValue = 12 Then 'WATER SOURCE
                If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
                    Stage3H_Group.Text = "Stage3 AUX DISABLED"
                Else
                    Stage3H_Group.Text = "Stage2 AUX DISABLED"      'STAGE2 IS USED FOR AUX IF NO 3RD STAGE
                End If
            End If
        End If

        If CheckBitParameter(CONFIG3, 2) Then
            If obj(84).IntValue = 3 Then 'WATER SOURCE
                If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
                    Stage3H_Group.Text = "Stage3 AUX DISABLED"
                Else
                    Stage3H_Group.Text = "Stage2 AUX DISABLED"      'STAGE2 IS USED FOR AUX IF NO 3RD STAGE
                End If
            End If
        End If

        ' The stage 3 title colour returns to black each call, and only the setback block below
        ' sets it steel blue.
        Stage3H_Group.ForeColor = Color.Black

        If CheckBitParameter(CONFIG3, 11) Or SS_PM_2 Then
            If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
                Stage3H_Group.Text = "Stage3 AUX DISABLED"
            Else
                Stage3H_Group.Text = "Stage2 AUX DISABLED"      'STAGE2 IS USED FOR AUX IF NO 3RD STAGE
            End If
            Stage3H_Group.ForeColor = Color.SteelBlue
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''UPDATE ONLY ON CHANGE''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If OldParameterChanged = ParameterChanged Then
            ' Everything below runs only when ParameterChanged differs from the value seen last
            ' time. Stored settings and layout are therefore reloaded once per change rather than
            ' on every tick.
            Exit Sub
        End If
        ' The new value is recorded before the reload, so the next call skips this section unless
        ' ParameterChanged moves again.
        OldParameterChanged = ParameterChanged

        ' The jumper toggles mirror CONFIG4 bit 12 and CONFIG3 bit 13. They become clickable only
        ' when CONFIG3 bit 2 is set, below.
        If CheckBitParameter(CONFIG4, 12) Then
            JumperHotTankEnable.Checked = True
            JumperHotTankEnable.Image = GrnOn16.Image
            JumperHotTankEnable.Text = "Hot Tank Enabled"
        Else
            JumperHotTankEnable.Checked = False
            JumperHotTankEnable.Image = GrnOff16.Image
            JumperHotTankEnable.Text = "Hot Tank Disabled"
        End If

        If CheckBitParameter(CONFIG3, 13) Then
            JumperHotColdPriority.Checked = True
            JumperHotColdPriority.Image = BlueOn16.Image
            JumperHotColdPriority.Text = "Cold Tank Priority"
        Else
            JumperHotColdPriority.Checked = False
            JumperHotColdPriority.Image = RedOn16.Image
            JumperHotColdPriority.Text = "Hot Tank Priority"

        End If

        ' With CONFIG3 bit 2 set, the toggle offers the switch to O Signal Control and the three
        ' jumper toggles are enabled. Without it they are disabled and the toggle offers Auto
        ' Maintain.
        If CheckBitParameter(CONFIG3, 2) Then
            JumperTwoTankAuto.Checked = True
            JumperTwoTankAuto.Text = "Switch to O Signal Control"
            JumperHotColdPriority.Enabled = True
            JumperHotTankEnable.Enabled = True
            JumperColdTankEnable.Enabled = True
        Else
            JumperTwoTankAuto.Checked = False
            JumperTwoTankAuto.Text = "Switch to Auto Maintain"
            JumperHotColdPriority.Enabled = False
            JumperHotTankEnable.Enabled = False
            JumperColdTankEnable.Enabled = False
        End If

        ' HAC_W_2_TANK is recomputed only for CONFIG3_1 values 2 and 3, where it copies CONFIG3
        ' bit 1. For other values it keeps whatever it held, and the LED and title code above
        ' reads it on the following calls.
        If eepromparameters(CONFIG3_1) = 2 Or eepromparameters(CONFIG3_1) = 3 Then
            If CheckBitParameter(CONFIG3, 1) Then
                HAC_W_2_TANK = True
            Else
                HAC_W_2_TANK = False
            End If
        End If

        ' Functions 1 and 2 show the top-up control. The stage 3 group grows 20 pixels, from 192
        ' to 212, to fit it, and later form and group sizes add the same 20 when it is visible.
        If eepromparameters(SYS_FUNCTION_CONFIG) = 1 Or eepromparameters(SYS_FUNCTION_CONFIG) = 2 Then

            S1TopUpButton.Visible = True
            S1TopUpLabel.Visible = True
            Stage3H_Group.Size = New System.Drawing.Size(180, 212)
        Else
            S1TopUpButton.Visible = False
            S1TopUpLabel.Visible = False
            Stage3H_Group.Size = New System.Drawing.Size(180, 192)
        End If

        ' Negative calibration results are clamped: SET_VAL to 0 and CAL_VAL to -2. CAL_VAL + 2 is
        ' the cooling setpoint minimum, so a negative reading gives a floor of 0 °F, which the
        ' Celsius branch turns into (0 - 32) * 5 / 9 = -17.8.
        SET_VAL = frmCalibration.CalUIntToSingle(eepromparameters(81))

        If SET_VAL < 0 Then
            SET_VAL = 0
        End If


        CAL_VAL = frmCalibration.CalUIntToSingle(eepromparameters(72))

        If CAL_VAL < 0 Then
            CAL_VAL = -2
        End If

        ' Stored values are in Fahrenheit. The Celsius branch converts absolute values with (x -
        ' 32) * 5 / 9 and differences such as deltas and the reset factor with x * 5 / 9 alone.
        ' For example, a setpoint of 140 becomes 60 and a delta of 9 becomes 5.
        If SetpointsUnitsButton.Checked = False Or CheckBitParameter(CONFIG3, 9) Then

            UnitsLabel1.Text = "°C"
            S1H_SetpointUnits.Text = "°C"
            S1H_ActualUnits.Text = "°C"
            S1H_DeltaUnits.Text = "°C"
            S1H_ActivationUnits.Text = ("°C")

            S2H_SetpointUnits.Text = "°C"
            S2H_ActualUnits.Text = "°C"
            S2H_DeltaUnits.Text = "°C"
            S2H_ActivationUnits.Text = "°C"

            S3H_SetpointUnits.Text = "°C"
            S3H_ActualUnits.Text = "°C"
            S3H_DeltaUnits.Text = "°C"
            S3H_ActivationUnits.Text = "°C"

            UnitsLabel14.Text = "°C"
            UnitsLabel15.Text = "°C"
            UnitsLabel16.Text = "°C"
            UnitsLabel17.Text = "°C"
            UnitsLabel18.Text = "°C"
            UnitsLabel19.Text = "°C"
            UnitsLabel20.Text = "°C"
            UnitsLabel21.Text = "°C"
            UnitsLabel22.Text = "°C"


            ' Reset-table row labels in Celsius, paired row for row with the Fahrenheit labels set
            ' in the other branch.
            Level0Label.Text = "<   " & Chr(13) & "-15°C"
            Level1Label.Text = ">-15°C"
            Level2Label.Text = ">-10°C"
            Level3Label.Text = "> -5°C"
            Level4Label.Text = ">  0°C"
            Level5Label.Text = ">  5°C"

            ' Heating limits here depend on SYS_FUNCTION_CONFIG 18 or 19, while the Fahrenheit
            ' branch picks its ranges by CONFIG7_1 and function 20. A range change therefore has
            ' to be made in both branches.
            If eepromparameters(SYS_FUNCTION_CONFIG) = 19 Or eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
                S1H_Setpoint.Maximum = 71
                S1H_Setpoint.Minimum = 48
                S1H_Delta.Maximum = 22
                S1H_Delta.Minimum = 3

                S2H_Setpoint.Maximum = 71
                S2H_Setpoint.Minimum = 48
                S2H_Delta.Maximum = 22
                S2H_Delta.Minimum = 3

                S3H_Setpoint.Maximum = 71
                S3H_Setpoint.Minimum = 38
                S3H_Delta.Maximum = 28
                S3H_Delta.Minimum = 3

            Else
                S1H_Setpoint.Maximum = 48
                S1H_Setpoint.Minimum = 21
                S1H_Delta.Maximum = 14
                S1H_Delta.Minimum = 3
                'solar has a different set of delta limit (range 1-5C)
                If Unit_Model = 12 Or Unit_Model = 8 Then
                    S1H_Delta.Minimum = 1
                    S3H_Delta.Minimum = 1
                Else
                    S1H_Delta.Minimum = 3
                    S3H_Delta.Minimum = 3
                End If

                S2H_Setpoint.Maximum = 48
                S2H_Setpoint.Minimum = 21
                S2H_Delta.Maximum = 14
                S2H_Delta.Minimum = 3

                ' In this branch the stage 3 minimum delta comes from the model test above.
                S3H_Setpoint.Maximum = 48
                S3H_Setpoint.Minimum = 21
                S3H_Delta.Maximum = 22
            End If

            ' The cooling limits are the same for both heating ranges; only the setpoint minimum
            ' depends on calibration.
            S1C_Setpoint.Maximum = 27
            S1C_Setpoint.Minimum = ((CAL_VAL + 2 - 32) * 5 / 9)

            S1C_Delta.Maximum = ((14))
            S1C_Delta.Minimum = ((3))

            S2C_Setpoint.Maximum = 27
            S2C_Setpoint.Minimum = ((CAL_VAL + 2 - 32) * 5 / 9)

            S2C_Delta.Maximum = ((14))
            S2C_Delta.Minimum = ((3))

            OutdoorResetFactorHeat.Maximum = ((6))

            OutdoorResetFactorHeat.Minimum = (1)

            ' Stored values are written after their limits. For example, a stored 130 gives (130 -
            ' 32) * 5 / 9 = 54.44.
            S1H_Setpoint.Text = ((eepromparameters(CONFIG200) - 32) * 5 / 9)
            S1H_Delta.Text = (eepromparameters(CONFIG201) * 5 / 9)

            S2H_Setpoint.Text = ((eepromparameters(CONFIG202) - 32) * 5 / 9)
            S2H_Delta.Text = (eepromparameters(CONFIG203) * 5 / 9)

            S3H_Setpoint.Text = ((eepromparameters(CONFIG204) - 32) * 5 / 9)
            S3H_Delta.Text = (eepromparameters(CONFIG205) * 5 / 9)
            S3H_Delay.Text = (eepromparameters(CONFIG206))

            S1C_Setpoint.Text = ((eepromparameters(CAL135) - 32) * 5 / 9)
            S1C_Delta.Text = (eepromparameters(CAL136) * 5 / 9)
            ' Cooling activation sits above the setpoint, unlike heating: for example 7 + 5 = 12.
            ' Val reads the leading number of each Text and gives 0 for text that does not start
            ' with one.
            S1C_Activation.Text = (Val(S1C_Setpoint.Text) + Val(S1C_Delta.Text))

            S2C_Setpoint.Text = ((eepromparameters(CAL137) - 32) * 5 / 9)
            S2C_Delta.Text = (eepromparameters(CAL138) * 5 / 9)
            S2C_Activation.Text = (Val(S2C_Setpoint.Text) + Val(S2C_Delta.Text))

            ' The reset factor is a step size, so only the scale factor applies: 9 becomes 5.
            OutdoorResetFactorHeat.Text = (eepromparameters(CAL143) * 5 / 9)

        Else

            ' The Fahrenheit branch writes the stored values unchanged into the same controls.
            UnitsLabel1.Text = "°F"
            S1H_SetpointUnits.Text = "°F"
            S1H_ActualUnits.Text = "°F"
            S1H_DeltaUnits.Text = "°F"
            S1H_ActivationUnits.Text = "°F"

            S2H_SetpointUnits.Text = "°F"
            S2H_ActualUnits.Text = "°F"
            S2H_DeltaUnits.Text = "°F"
            S2H_ActivationUnits.Text = "°F"

            S3H_SetpointUnits.Text = "°F"
            S3H_ActualUnits.Text = "°F"
            S3H_DeltaUnits.Text = "°F"
            S3H_ActivationUnits.Text = "°F"

            UnitsLabel14.Text = "°F"
            UnitsLabel15.Text = "°F"
            UnitsLabel16.Text = "°F"
            UnitsLabel17.Text = "°F"
            UnitsLabel18.Text = "°F"
            UnitsLabel19.Text = "°F"
            UnitsLabel20.Text = "°F"
            UnitsLabel21.Text = "°F"
            UnitsLabel22.Text = "°F"

            ' Fahrenheit row labels step by 10 °F per row, from above 5 in row 1 to above 45 in
            ' row 5.
            Level0Label.Text = "< 5°F"

            Level1Label.Text = "> 5°F"
            Level2Label.Text = ">15°F"
            Level3Label.Text = ">25°F"
            Level4Label.Text = ">35°F"
            Level5Label.Text = ">45°F"

            ' CONFIG7_1 values 3 or 5 pick the 120 to 160 heating range. Otherwise function 20
            ' uses 70 to 130 and all other functions use 70 to 120.
            If eepromparameters(CONFIG7_1) = 3 Or eepromparameters(CONFIG7_1) = 5 Then
                ' heat pump
                S1H_Setpoint.Maximum = 160
                S1H_Setpoint.Minimum = 120
                S1H_Delta.Maximum = 40
                S1H_Delta.Minimum = 5

                S2H_Setpoint.Maximum = 160
                S2H_Setpoint.Minimum = 120
                S2H_Delta.Maximum = 40
                S2H_Delta.Minimum = 5

                S3H_Setpoint.Maximum = 160
                S3H_Setpoint.Minimum = 100
                S3H_Delta.Maximum = 50
                S3H_Delta.Minimum = 5

            Else
                If eepromparameters(SYS_FUNCTION_CONFIG) = 20 Then
                    ' heat / cool
                    S1H_Setpoint.Maximum = 130
                    S1H_Setpoint.Minimum = 70
                    S1H_Delta.Maximum = 25
                    S1H_Delta.Minimum = 5

                    S2H_Setpoint.Maximum = 130
                    S2H_Setpoint.Minimum = 70
                    S2H_Delta.Maximum = 25
                    S2H_Delta.Minimum = 5

                    S3H_Setpoint.Maximum = 130
                    S3H_Setpoint.Minimum = 70
                    S3H_Delta.Maximum = 40
                    S3H_Delta.Minimum = 5

                Else
                    S1H_Setpoint.Maximum = 120
                    S1H_Setpoint.Minimum = 70
                    S1H_Delta.Maximum = 25

                    ' Pool models get a minimum delta of 2 on stages 1 and 3, other models 5. In
                    ' the 160 and 130 ranges, stage 3 has its own minimum of 5 set above.
                    If Unit_Model = 12 Or Unit_Model = 8 Then
                        S1H_Delta.Minimum = 2
                        S3H_Delta.Minimum = 2
                    Else
                        S1H_Delta.Minimum = 5
                        S3H_Delta.Minimum = 5
                    End If

                    S2H_Setpoint.Maximum = 120
                    S2H_Setpoint.Minimum = 70
                    S2H_Delta.Maximum = 25
                    S2H_Delta.Minimum = 5

                    S3H_Setpoint.Maximum = 120
                    S3H_Setpoint.Minimum = 70
                    S3H_Delta.Maximum = 40
                End If
            End If
            ' The cooling range is CAL_VAL + 2 up to 80 for every heating case.
            S1C_Setpoint.Maximum = 80
            S1C_Setpoint.Minimum = ((CAL_VAL) + 2)
            S1C_Delta.Maximum = 25
            S1C_Delta.Minimum = 5

            S2C_Setpoint.Maximum = 80
            S2C_Setpoint.Minimum = ((CAL_VAL) + 2)
            S2C_Delta.Maximum = 25
            S2C_Delta.Minimum = 5
            OutdoorResetFactorHeat.Maximum = 10
            OutdoorResetFactorHeat.Minimum = 2
            S1H_Setpoint.Text = (eepromparameters(CONFIG200))
            S1H_Delta.Text = (eepromparameters(CONFIG201))
            S2H_Setpoint.Text = (eepromparameters(CONFIG202))
            S2H_Delta.Text = (eepromparameters(CONFIG203))
            S3H_Setpoint.Text = (eepromparameters(CONFIG204))
            S3H_Delta.Text = (eepromparameters(CONFIG205))
            S3H_Delay.Text = (eepromparameters(CONFIG206))
            S1C_Setpoint.Text = (eepromparameters(CAL135))
            S1C_Delta.Text = (eepromparameters(CAL136))
            ' For example, a setpoint of 45 and a delta of 10 give an activation of 55.
            S1C_Activation.Text = (Val(S1C_Setpoint.Text) + Val(S1C_Delta.Text))
            S2C_Setpoint.Text = (eepromparameters(CAL137))
            S2C_Delta.Text = (eepromparameters(CAL138))
            S2C_Activation.Text = (Val(S2C_Setpoint.Text) + Val(S2C_Delta.Text))
            OutdoorResetFactorHeat.Text = (eepromparameters(CAL143))
        End If


        ' CONFIG3 bit 7 enables outdoor reset and shows the table, and the cold groups move right
        ' from x 170 to x 426 to leave room for it. The function-specific layout at the end may
        ' move these groups again.
        If CheckBitParameter(CONFIG3, 7) Then
            OutdoorResetButton.Checked = True
            OutdoorResetButton.Text = "Enabled"
            OutdoorResetButton.Image = GrnOn16.Image
            OutdoorResetTableGroup.Visible = True
            Cold_Temp_Group.Location = New System.Drawing.Point(426, 6)
            Cold_Setpoints_Group.Location = New System.Drawing.Point(426, 57)
        Else
            OutdoorResetButton.Checked = False
            OutdoorResetButton.Text = "Disabled"
            OutdoorResetButton.Image = GrnOff16.Image
            OutdoorResetTableGroup.Visible = False
            Cold_Temp_Group.Location = New System.Drawing.Point(170, 6)
            Cold_Setpoints_Group.Location = New System.Drawing.Point(170, 57)

        End If

        ' CONFIG4 bit 11 sets the top-up toggle. Its Checked state is read by the stage 3 logic in
        ' the per-call section.
        If CheckBitParameter(CONFIG4, 11) Then
            S1TopUpButton.Checked = True
            S1TopUpButton.Text = "Enabled"
            S1TopUpButton.Image = GrnOn16.Image

        Else
            S1TopUpButton.Checked = False
            S1TopUpButton.Text = "Disabled"
            S1TopUpButton.Image = GrnOff16.Image
        End If

        'updating the disabled button for solar units
        If Unit_Model = 12 Or Unit_Model = 8 Then
            ' Pool models hide the actual row on stages 1 and 3 and move delta and activation up
            ' about 30 pixels, for example the delta label from y 78 to 47. This shrinks the stage
            ' 1 group from 134 to 103 high.
            ICRGroup.Text = "Pool Circulator"
            ICRLabel.Text = "Pool Circulator"

            S1H_SetpointLabel.Text = "Setpoint"
            S1H_Actual.Visible = False
            S1H_ActualLabel.Visible = False
            S1H_ActualUnits.Visible = False

            S1H_DeltaLabel.Location = New System.Drawing.Point(49, 47)    'was 49 78
            S1H_Delta.Location = New System.Drawing.Point(94, 44)    'was 71
            S1H_DeltaUnits.Location = New System.Drawing.Point(156, 47) 'was 156 78

            S1H_ActivationLabel.Location = New System.Drawing.Point(23, 75)
            S1H_Activation.Location = New System.Drawing.Point(94, 71)
            Stage1HLed.Location = New System.Drawing.Point(135, 73)
            S1H_ActivationUnits.Location = New System.Drawing.Point(156, 75)

            Stage1H_Group.Size = New System.Drawing.Size(180, 103)

            S3H_SetpointLabel.Text = "Setpoint"
            S3H_Actual.Visible = False
            S3H_ActualLabel.Visible = False
            S3H_ActualUnits.Visible = False

            S3H_DeltaLabel.Location = New System.Drawing.Point(49, 47)    'was 49 78
            S3H_Delta.Location = New System.Drawing.Point(94, 44)    'was 71
            S3H_DeltaUnits.Location = New System.Drawing.Point(156, 47) 'was 156 78

            S3H_ActivationLabel.Location = New System.Drawing.Point(23, 75)
            S3H_Activation.Location = New System.Drawing.Point(94, 71)
            Stage3HLed.Location = New System.Drawing.Point(135, 73)
            S3H_ActivationUnits.Location = New System.Drawing.Point(156, 75)

            S3H_DelayLabel.Location = New System.Drawing.Point(4, 104)
            S3H_Delay.Location = New System.Drawing.Point(94, 101) '96 105) original delta
            S3H_TimerLabel.Location = New System.Drawing.Point(15, 130)
            S3H_Timer.Location = New System.Drawing.Point(94, 128) '96, 131)  'Original delta

            ' The pool layout shrinks the hot setpoints group to 292 high and places stage 3 at y
            ' 126 with a height of 158.
            Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 292)
            Stage3H_Group.Location = New System.Drawing.Point(8, 126)
            Stage3H_Group.Size = New System.Drawing.Size(180, 158)

            'hide the S3 group box
            If Unit_Model = 12 And Unit_Function = 5 Then
                ' Model 12 with Unit_Function 5 drops the stage 3 group entirely; every other pool
                ' case keeps it visible.
                Stage3H_Group.Visible = False
            Else
                Stage3H_Group.Visible = True
            End If

        Else

            ' Non-pool models restore the stage 1 actual row and its original positions, and keep
            ' stage 3 visible.
            ICRLabel.Text = "Indoor Circulator"
            S1H_SetpointLabel.Text = "Max Setpoint"
            S1H_Actual.Visible = True
            S1H_ActualLabel.Visible = True
            S1H_ActualUnits.Visible = True

            S1H_DeltaLabel.Location = New System.Drawing.Point(49, 78)
            S1H_Delta.Location = New System.Drawing.Point(94, 75)
            S1H_DeltaUnits.Location = New System.Drawing.Point(156, 78)

            S1H_ActivationLabel.Location = New System.Drawing.Point(23, 108)
            S1H_Activation.Location = New System.Drawing.Point(94, 105)
            Stage1HLed.Location = New System.Drawing.Point(135, 107)
            S1H_ActivationUnits.Location = New System.Drawing.Point(156, 108)
            Stage1H_Group.Size = New System.Drawing.Size(180, 134)
            Stage3H_Group.Visible = True
        End If

        If CheckBitParameter(CONFIG3, 6) Then 'updating for hot tank in stage 1
            ' CONFIG3 bit 6 hides the circulator timer, state label and button, blanks the group
            ' title and shows only ICRLabel. The same bit selects HOT_TANK_INDEX as the hot
            ' reading in the per-call section.
            ICRTimer.Visible = False
            ICROnOffLabel.Visible = False
            SetICRButton.Visible = False
            ICRGroup.Text = ""
            ICRLabel.Visible = True
        Else
            ICRTimer.Visible = True
            ICROnOffLabel.Visible = True
            SetICRButton.Visible = True
            ICRLabel.Visible = False
        End If



        If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
            ' With a stage 2 (CONFIG3 bit 12 and function not 18), the stage 2 group and table
            ' column are shown and the auxiliary column is titled STAGE3. Without it, the stage 2
            ' column is hidden and the auxiliary column becomes STAGE2. The hot setpoints group
            ' differs by 140 pixels, for example 498 against 358, and stage 3 moves between y 298
            ' and y 158.
            Stage2H_Group.Visible = True

            If Unit_Model = 12 And Unit_Function = 5 Then
                Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 267)
                ' Model 12 with Unit_Function 5 sets the form size directly and leaves the cold
                ' setpoints group and stage 3 position as they were.
                Me.Size = New System.Drawing.Size(216, 411)         'base radio setting
            Else
                If S1TopUpButton.Visible Then
                    Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 518)
                Else
                    Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 498)    'base is 538
                End If

                Cold_Setpoints_Group.Size = New System.Drawing.Size(196, 228)   'base is 236
                Stage3H_Group.Location = New System.Drawing.Point(8, 298)
                Stage2C_Group.Visible = True
            End If


            Y2ATableLabel.Visible = True
            Y3ATableLabel.Text = "STAGE3"
            Y2A_0.Visible = True
            Y2A_5.Visible = True
            Y2A_2.Visible = True
            Y2A_3.Visible = True
            Y2A_1.Visible = True
            Y2A_4.Visible = True

            S2H_Setpoint.Visible = True
        Else
            Stage2H_Group.Visible = False
            If Unit_Model = 12 And Unit_Function = 5 Then
                Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 129)
                Me.Size = New System.Drawing.Size(216, 332)         'base radio setting
            Else
                If Unit_Model = 12 Or Unit_Model = 8 Then
                    ' Pool models without a stage 2 fix the form at 214 by 496 and keep the stage
                    ' 3 position set in the pool branch.
                    Me.Size = New System.Drawing.Size(214, 496)
                    Stage2C_Group.Visible = False
                Else
                    If S1TopUpButton.Visible Then
                        Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 378)
                    Else
                        Hot_Setpoints_Group.Size = New System.Drawing.Size(196, 358)    'base is 398
                    End If

                    Cold_Setpoints_Group.Size = New System.Drawing.Size(196, 124)   'base is 130
                    Stage3H_Group.Location = New System.Drawing.Point(8, 158)
                    Stage2C_Group.Visible = False
                End If

            End If

            Y2ATableLabel.Visible = False
            Y3ATableLabel.Text = "STAGE2"

            Y2A_0.Visible = False
            Y2A_5.Visible = False
            Y2A_2.Visible = False
            Y2A_3.Visible = False
            Y2A_1.Visible = False
            Y2A_4.Visible = False

            S2H_Setpoint.Visible = False

        End If

        ' The final layout is chosen by SYS_FUNCTION_CONFIG: which groups are visible, where they
        ' sit and the form size, often replacing sizes set above. Functions 3 to 7, 13, 14 and 16
        ' have empty cases and keep the layout left by the code above.
        Select Case eepromparameters(SYS_FUNCTION_CONFIG)
            Case 1, 15
                ' Functions 1 and 15 show only the hot groups, with no cold groups or two-tank
                ' controls. Outdoor reset can be toggled only when CONFIG6 bit 2 is set.
                TwoTankGroup.Visible = False
                OutdoorResetButton.Visible = True
                OutdoorResetButtonLabel.Visible = True
                If CheckBitParameter(CONFIG6, 2) Then
                    OutdoorResetButton.Enabled = True
                Else
                    OutdoorResetButton.Enabled = False
                End If
                Hot_Temp_Group.Visible = True
                Hot_Temp_Group.Text = "Hot Tank Temperature"
                Hot_Setpoints_Group.Visible = True
                Cold_Temp_Group.Visible = False
                Cold_Setpoints_Group.Visible = False

                ' With reset checked, the circulator group moves to x 264 and the table sits
                ' beside the setpoints, giving a wide (474) and shorter form. Unchecked,
                ' everything stacks in one 214-wide column. A visible top-up control adds 20 to
                ' the height each time, for example 644 to 664.
                If CheckBitParameter(CONFIG3, 12) Then
                    'placing setpoints in better location
                    If OutdoorResetButton.Checked Then
                        ICRGroup.Location = New System.Drawing.Point(264, 6)
                        Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                        Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                        OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                        If S1TopUpButton.Visible Then
                            Me.Size = New System.Drawing.Size(474, 664)
                        Else
                            Me.Size = New System.Drawing.Size(474, 644)
                        End If

                    Else

                        ICRGroup.Location = New System.Drawing.Point(6, 60)
                        Hot_Temp_Group.Location = New System.Drawing.Point(6, 115)
                        Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 166)
                        OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 166)

                        If S1TopUpButton.Visible Then
                            Me.Size = New System.Drawing.Size(214, 718)
                        Else
                            Me.Size = New System.Drawing.Size(214, 698)
                        End If
                    End If
                Else
                    ' Without a stage 2 the same arrangement is about 140 pixels shorter, for
                    ' example 502 instead of 644 with reset on.
                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 166)
                    If OutdoorResetButton.Checked Then
                        ICRGroup.Location = New System.Drawing.Point(264, 6)
                        Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                        Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                        OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                        If S1TopUpButton.Visible Then
                            Me.Size = New System.Drawing.Size(482, 524)
                        Else
                            Me.Size = New System.Drawing.Size(482, 502)
                        End If

                    Else
                        ICRGroup.Location = New System.Drawing.Point(6, 60)
                        Hot_Temp_Group.Location = New System.Drawing.Point(6, 115)
                        Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 166)
                        OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 166)

                        If S1TopUpButton.Visible Then
                            Me.Size = New System.Drawing.Size(216, 580)
                        Else
                            Me.Size = New System.Drawing.Size(216, 560)
                        End If
                    End If

                End If

            Case 2, 8, 9, 17, 18, 19, 20, 21
                ' These functions then branch on CONFIG3_1: 0 and 1 show only one tank's groups,
                ' while 2 and 3 can show both.
                Select Case eepromparameters(CONFIG3_1)
                    Case 0, 1
                        TwoTankGroup.Visible = False
                        ' CONFIG3 bit 8 gives a cold-only layout: the hot groups and reset
                        ' controls are hidden and the cold groups stacked in one column. The form
                        ' is 430 high with a stage 2, otherwise 324.
                        If CheckBitParameter(CONFIG3, 8) Then
                            OutdoorResetTableGroup.Visible = False
                            OutdoorResetButton.Visible = False
                            OutdoorResetButtonLabel.Visible = False
                            Hot_Temp_Group.Visible = False
                            Hot_Setpoints_Group.Visible = False

                            Cold_Temp_Group.Visible = True
                            Cold_Setpoints_Group.Visible = True

                            If CheckBitParameter(CONFIG3, 12) Then
                                ICRGroup.Location = New System.Drawing.Point(6, 60)
                                Cold_Temp_Group.Location = New System.Drawing.Point(6, 110)
                                Cold_Setpoints_Group.Location = New System.Drawing.Point(6, 166)

                                Me.Size = New System.Drawing.Size(216, 430)

                            Else

                                ICRGroup.Location = New System.Drawing.Point(6, 60)
                                Cold_Temp_Group.Location = New System.Drawing.Point(6, 110)
                                Cold_Setpoints_Group.Location = New System.Drawing.Point(6, 166)

                                Me.Size = New System.Drawing.Size(216, 324)

                            End If

                        Else
                            ' Otherwise the layout shows only the hot groups, like functions 1 and
                            ' 15. The reset table sits below the setpoints at y 506 or 406 until
                            ' the checked-reset branch moves it beside them.
                            OutdoorResetButton.Visible = True
                            OutdoorResetButtonLabel.Visible = True
                            If CheckBitParameter(CONFIG6, 2) Then
                                OutdoorResetButton.Enabled = True
                            Else
                                OutdoorResetButton.Enabled = False
                            End If
                            Hot_Temp_Group.Visible = True
                            Hot_Temp_Group.Text = "Hot Tank Temperature"
                            Hot_Setpoints_Group.Visible = True
                            Cold_Temp_Group.Visible = False
                            Cold_Setpoints_Group.Visible = False

                            If CheckBitParameter(CONFIG3, 12) And Not eepromparameters(SYS_FUNCTION_CONFIG) = 18 Then
                                OutdoorResetTableGroup.Location = New System.Drawing.Point(6, 506)
                                If OutdoorResetButton.Checked Then

                                    ICRGroup.Location = New System.Drawing.Point(264, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(482, 672)
                                    Else
                                        Me.Size = New System.Drawing.Size(482, 644)
                                    End If

                                Else
                                    ICRGroup.Location = New System.Drawing.Point(6, 60)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 115)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 166)

                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(216, 728)
                                    Else
                                        Me.Size = New System.Drawing.Size(216, 700)
                                    End If
                                End If
                            Else
                                OutdoorResetTableGroup.Location = New System.Drawing.Point(6, 406)
                                If OutdoorResetButton.Checked Then

                                    ICRGroup.Location = New System.Drawing.Point(264, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)

                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(472, 522)
                                    Else
                                        Me.Size = New System.Drawing.Size(472, 502)
                                    End If
                                Else

                                    ICRGroup.Location = New System.Drawing.Point(6, 60)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 115)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 170)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(214, 582)
                                    Else
                                        ' Unit_Model 8 uses a shorter height of 496, the same as
                                        ' the pool form size set earlier.
                                        If Unit_Model = 8 Then
                                            Me.Size = New System.Drawing.Size(214, 496)
                                        Else
                                            Me.Size = New System.Drawing.Size(214, 562)
                                        End If

                                    End If

                                End If

                            End If

                        End If

                    Case 2, 3    'Hot / Cold Tank
                        OutdoorResetButton.Visible = True
                        OutdoorResetButtonLabel.Visible = True
                        If CheckBitParameter(CONFIG6, 2) Then
                            OutdoorResetButton.Enabled = True
                        Else
                            OutdoorResetButton.Enabled = False
                        End If
                        ' CONFIG3 bit 1 shows both tanks plus TwoTankGroup in columns: hot at x 6
                        ' and cold at x 210, or cold at x 468 when the reset table takes the
                        ' middle column.
                        If CheckBitParameter(CONFIG3, 1) Then
                            Hot_Temp_Group.Visible = True
                            TwoTankGroup.Visible = True
                            Hot_Temp_Group.Location = New System.Drawing.Point(6, 115)
                            Hot_Setpoints_Group.Visible = True
                            Cold_Temp_Group.Visible = True
                            Cold_Setpoints_Group.Visible = True
                            If CheckBitParameter(CONFIG3, 12) Then
                                If OutdoorResetButton.Checked Then
                                    ICRGroup.Location = New System.Drawing.Point(468, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(468, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(468, 110)
                                    TwoTankGroup.Location = New System.Drawing.Point(468, 486)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(688, 672)
                                    Else
                                        Me.Size = New System.Drawing.Size(688, 652)
                                    End If

                                Else
                                    ICRGroup.Location = New System.Drawing.Point(210, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(210, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(210, 110)
                                    TwoTankGroup.Location = New System.Drawing.Point(210, 486)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(428, 672)
                                    Else
                                        Me.Size = New System.Drawing.Size(428, 652)
                                    End If


                                End If
                            Else
                                If OutdoorResetButton.Checked Then
                                    ICRGroup.Location = New System.Drawing.Point(468, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(468, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(468, 110)
                                    TwoTankGroup.Location = New System.Drawing.Point(468, 486)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(688, 532)
                                    Else
                                        Me.Size = New System.Drawing.Size(688, 512)
                                    End If

                                Else
                                    ICRGroup.Location = New System.Drawing.Point(210, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(6, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(210, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(210, 110)
                                    TwoTankGroup.Location = New System.Drawing.Point(210, 334)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(428, 532)
                                    Else
                                        Me.Size = New System.Drawing.Size(428, 512)
                                    End If
                                End If
                            End If
                        Else
                            ' Without bit 1 there is a single reading titled Tank Temperature, yet
                            ' both the hot and cold setpoint groups stay visible. The reading sits
                            ' at x 106, or at x 238 when reset is on.
                            Hot_Temp_Group.Visible = True
                            Hot_Temp_Group.Text = "Tank Temperature"

                            TwoTankGroup.Visible = False
                            Hot_Setpoints_Group.Visible = True
                            Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 115)
                            Cold_Temp_Group.Visible = False
                            Cold_Setpoints_Group.Visible = True
                            OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 115)
                            If CheckBitParameter(CONFIG3, 12) Then
                                If OutdoorResetButton.Checked Then
                                    ICRGroup.Location = New System.Drawing.Point(468, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(238, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(468, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(468, 110)

                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(678, 662)
                                    Else
                                        Me.Size = New System.Drawing.Size(678, 642)
                                    End If

                                Else
                                    ICRGroup.Location = New System.Drawing.Point(210, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(106, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(210, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(210, 110)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(418, 662)
                                    Else
                                        Me.Size = New System.Drawing.Size(418, 642)
                                    End If

                                End If
                            Else
                                If OutdoorResetButton.Checked Then
                                    ICRGroup.Location = New System.Drawing.Point(468, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(238, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    OutdoorResetTableGroup.Location = New System.Drawing.Point(210, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(468, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(468, 110)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(676, 522)
                                    Else
                                        Me.Size = New System.Drawing.Size(676, 502)
                                    End If
                                Else
                                    ICRGroup.Location = New System.Drawing.Point(210, 6)
                                    Hot_Temp_Group.Location = New System.Drawing.Point(106, 60)
                                    Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 110)
                                    Cold_Temp_Group.Location = New System.Drawing.Point(210, 60)
                                    Cold_Setpoints_Group.Location = New System.Drawing.Point(210, 110)
                                    If S1TopUpButton.Visible Then
                                        Me.Size = New System.Drawing.Size(420, 524)
                                    Else
                                        Me.Size = New System.Drawing.Size(420, 504)
                                    End If


                                End If
                            End If
                        End If
                End Select

            ' No layout change for these functions.
            Case 3, 4, 5, 6, 7

            Case 10, 11
                ' Functions 10 and 11 place the cold setpoints beside the hot ones at x 188 in a
                ' fixed 380 by 552 form, whatever the reset or stage settings.
                TwoTankGroup.Visible = True
                OutdoorResetButton.Visible = True
                OutdoorResetButtonLabel.Visible = True

                If CheckBitParameter(CONFIG6, 2) Then
                    OutdoorResetButton.Enabled = True
                Else
                    OutdoorResetButton.Enabled = False
                End If
                Hot_Setpoints_Group.Visible = True
                Cold_Setpoints_Group.Visible = True
                Cold_Setpoints_Group.Location = New System.Drawing.Point(188, 6)
                Me.Size = New System.Drawing.Size(380, 552)
            Case 12

                ' Function 12 shows only the hot groups and no outdoor reset controls, and leaves
                ' the form size as set earlier in this section.
                TwoTankGroup.Visible = False
                OutdoorResetButton.Visible = False
                OutdoorResetButtonLabel.Visible = False
                Hot_Setpoints_Group.Visible = True
                Hot_Setpoints_Group.Location = New System.Drawing.Point(6, 168)
                Cold_Setpoints_Group.Visible = False

                Cold_Temp_Group.Visible = False
                Hot_Temp_Group.Location = New System.Drawing.Point(6, 114)
                ICRGroup.Location = New System.Drawing.Point(6, 60)

            Case 13, 14, 16

        End Select
    End Sub


End Class
