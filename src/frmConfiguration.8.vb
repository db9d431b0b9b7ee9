Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the screen for the series code in eepromparameters(0), then selects the stored size
    ''' (eepromparameters(1)) and function (eepromparameters(2)). The lists have to be refilled
    ''' before the selection search at the end, because Items.Clear drops any selection and the
    ''' search must run over the new entries. A series code with no matching Case keeps the size
    ''' list and most enable and visible states from the previous call; only the steps before the
    ''' Select Case apply to it.
    ''' </summary>
    Public Sub LoadModelSeriesChange()
        ' x and z hold the stored size and function indices for the range tests at the end, and y
        ' and l are the loop counters for the two selection searches. All four are UInt16, so none
        ' of them can go below zero.
        Dim x, y, z, l As UInt16
        ' Numeric size taken from model_size for the stored index. It is compared with each size
        ' entry after Val parses the entry's text, so "45" and 45 are equal.
        Dim modelsizecheck As UInt16
        ' Function text taken from model_function for the stored index. It is matched by text
        ' against the rebuilt function list, not by position.
        Dim modelfunctioncheck As String

        ' Rebuilt on every call so the second entry fits the current series: "MODBUS" for series
        ' 12, "Signals" for all others. Index 0 is "BACnet" either way.
        ControlSourceAirDropBox.Items.Clear()
        ControlSourceAirDropBox.Items.Add("BACnet")
        ' The series code in eepromparameters(0) controls the item text here, but this method
        ' never selects an entry again after the clear. The control-source dropdown therefore has
        ' no selection when the method returns.
        If eepromparameters(0) = 12 Then
            ControlSourceAirDropBox.Items.Add("MODBUS")
        Else
            ControlSourceAirDropBox.Items.Add("Signals")
        End If

        ' Disabled first so that every other combination leaves it off. It is enabled only for
        ' series 17 to 20 with function index 0 or 1; series 18 with function index 2, for
        ' example, stays disabled.
        HeatPumpChillerDropBox.Enabled = False

        If eepromparameters(0) = 17 Or eepromparameters(0) = 19 Or eepromparameters(0) = 18 Or eepromparameters(0) = 20 Then
            ' Both tests have to pass: the outer one on the series code and the inner one on the
            ' function index in eepromparameters(2). Series 17 with function index 1, for example,
            ' enables the dropdown.
            If eepromparameters(2) = 0 Or eepromparameters(2) = 1 Then
                HeatPumpChillerDropBox.Enabled = True
            End If
        End If

        ' Restore the default layout before branching. Several series hide OutdoorLoopPanel and
        ' move the fluid labels right. Without this reset those changes would carry over after
        ' switching to a series that shows both loops.
        OutdoorLoopPanel.Visible = True
        ' IndoorLoopPanel is made visible here, and no branch below hides it. Only the outdoor
        ' panel changes visibility from one series to another.
        IndoorLoopPanel.Visible = True


        ' These are the baseline positions. Series 2, 9, 10, 11, 8 and 17 then move the two fluid
        ' labels right, and no branch moves the indoor panel itself.
        IndoorLoopPanel.Location = New Point(202, 8)
        FluidTypeLabel.Location = New Point(21, 30)
        FluidMixtureLabel.Location = New Point(11, 58)


        ' The short-cycle floor is keyed on Unit_Model, not on the series code: 4 for models 20
        ' and 21, 6 for all others. If the new Minimum is above the current Value, the
        ' NumericUpDown raises Value to the Minimum.
        If (Unit_Model = 20) Or (Unit_Model = 21) Then
            ShortCycleDelay.Minimum = 4
        Else
            ShortCycleDelay.Minimum = 6
        End If

        ' Default function choices. Series 12, 13, 15 and 19 clear these and add their own; every
        ' other series keeps these four.
        ModelFunctionDropBox.Items.Clear()
        ModelFunctionDropBox.Items.Add("H")
        ModelFunctionDropBox.Items.Add("HW")
        ModelFunctionDropBox.Items.Add("HAC")
        ModelFunctionDropBox.Items.Add("HACW")

        ' The branches below cover series codes 0 to 3 and 8 to 15, plus 17 to 21. Codes 4 to 7,
        ' 16 and anything above 21 match no Case and fall through to the debug override and the
        ' selection search.
        Select Case eepromparameters(0)
            Case 0
                ' Series 0 lists six sizes from 25 to 80. If model_size gives 25 for the stored
                ' index, the search at the end selects entry 0.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' The function list keeps its four defaults, and the search at the end still
                ' selects the stored entry in it. With the dropdown disabled, the user cannot
                ' change that selection for series 0.
                ModelFunctionDropBox.Enabled = False
                ' The stage count is locked only for size index 10. The same test recurs in most
                ' of the series below.
                If (eepromparameters(1) = 10) Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = True
                ControlSourceAirDropBox.Enabled = True
                ControlSourceHydDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                ' S2_AUTO_A_TF is made visible only by series 1 and 15, and PC rejection mode only
                ' by series 12.
                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                ' Hiding the fluid group and disabling all four fluid dropdowns keeps them
                ' consistent. Neither loop's fluid can be edited for this series.
                FluidSelectionGroup.Visible = False
                OutdoorFluidTypeDropBox.Enabled = False
                OutdoorFluidMixDropBox.Enabled = False
                IndoorFluidTypeDropBox.Enabled = False
                IndoorFluidMixDropBox.Enabled = False

                ' Of the pump, flow, CM and status override buttons, only PM1 and C1 status are
                ' enabled for series 0. Series 3 uses the same set.
                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ODFLOEnableButton.Enabled = False
                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                ' Series 0 and 3 allow all four loop temperature overrides.
                O_INEnableButton.Enabled = True
                O_OUTEnableButton.Enabled = True
                I_INEnableButton.Enabled = True
                I_OUTEnableButton.Enabled = True

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

            Case 1
                ' Series 1 starts at 45 and has no 25 entry. A stored size that maps to 25
                ' therefore matches nothing, and the size dropdown is left without a selection.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ModelFunctionDropBox.Enabled = False
                If eepromparameters(1) = 10 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = True
                ControlSourceAirDropBox.Enabled = True
                ' Air/hydronic priority is set to enabled only by series 1 and 15. Those are also
                ' the only branches that enable both control sources without any condition.
                ControlSourceHydDropBox.Enabled = True
                AirHydPriorityDropBox.Enabled = True
                S2_AUTO_A_TFDropBox.Visible = True
                ' The S2 dropdown and its label are placed at fixed coordinates; series 15 uses
                ' the same positions.
                S2_AUTO_A_TFDropBox.Location = New Point(112, 292)
                JumperS2_Auto_A_TFLabel.Location = New Point(10, 295)
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                FluidSelectionGroup.Visible = False
                OutdoorFluidTypeDropBox.Enabled = False
                OutdoorFluidMixDropBox.Enabled = False
                IndoorFluidTypeDropBox.Enabled = False
                IndoorFluidMixDropBox.Enabled = False

                ' Series 1 hides the I_OUT minimum, the outdoor port label and the O_OUT maximum
                ' and minimum rows, along with UnitsLabel4. Nothing in this method makes them
                ' visible again, so they stay hidden after a later switch to another series.
                I_OUT_MinLabel.Visible = False
                I_OUT_Min.Visible = False
                OutdoorPortLabel.Visible = False
                O_OUT_MaxLabel.Visible = False
                O_OUT_Max.Visible = False
                O_OUT_MinLabel.Visible = False
                O_OUT_Min.Visible = False
                UnitsLabel4.Visible = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ODFLOEnableButton.Enabled = False
                ' The indoor flow override is enabled for series 1, while the outdoor flow
                ' override stays off no matter what obj(13) holds.
                IDFLOEnableButton.Enabled = True
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                O_INEnableButton.Enabled = True
                O_OUTEnableButton.Enabled = True
                ' Series 1 and 2 keep the outdoor temperature overrides and disable the indoor
                ' pair, the reverse of series 14.
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False
            Case 2
                ' Series 2 offers the same six sizes as series 0, from 25 to 80, so a stored size
                ' index selects the same entry text in both.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ModelFunctionDropBox.Enabled = False
                If eepromparameters(1) = 10 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = True
                ' This is the reverse of series 0. The air control source is disabled and the
                ' hydronic source is enabled, since this series hides the outdoor loop.
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                AirHydPriorityDropBox.Enabled = False
                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                ' Hydronic auxiliary defrost is set to enabled only by series 2. Every other
                ' branch that sets it disables it, while series 11 and 14 leave it unchanged.
                HydAuxDefrostDropBox.Enabled = True
                OutdoorTempSensorDropBox.Enabled = False

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                ' For series 2 the cooling start-ignore limit is 45 while heating keeps 90.
                LPSIgnoreOnStartCool.Maximum = 45

                ' Only the indoor loop is fluid-configurable here. The outdoor panel is hidden and
                ' both labels move 127 px right (21→148 and 11→138).
                FluidSelectionGroup.Visible = True
                OutdoorLoopPanel.Visible = False
                FluidTypeLabel.Location = New Point(148, 30)
                FluidMixtureLabel.Location = New Point(138, 58)

                ' Only the outdoor fluid pair is disabled, to match the hidden outdoor panel. The
                ' indoor pair stays editable inside the visible fluid group.
                OutdoorFluidTypeDropBox.Enabled = False
                OutdoorFluidMixDropBox.Enabled = False
                IndoorFluidTypeDropBox.Enabled = True
                IndoorFluidMixDropBox.Enabled = True

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ODFLOEnableButton.Enabled = False
                IDFLOEnableButton.Enabled = True
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                O_INEnableButton.Enabled = True
                O_OUTEnableButton.Enabled = True
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False
            Case 3
                ' Series 3 has a single size, "19". Any stored size index that model_size maps to
                ' another number leaves the size dropdown without a selection.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("19")
                ModelFunctionDropBox.Enabled = False
                ' Unlike series 0, 1 and 2, the stage count here is enabled for every size index,
                ' including index 10.
                NumberOfStagesDropBox.Enabled = True
                RefrigerantTypeDropBox.Enabled = False
                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = True
                ControlSourceAirDropBox.Enabled = True
                ControlSourceHydDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                FluidSelectionGroup.Visible = False
                OutdoorFluidTypeDropBox.Enabled = False
                OutdoorFluidMixDropBox.Enabled = False
                IndoorFluidTypeDropBox.Enabled = False
                IndoorFluidMixDropBox.Enabled = False


                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ODFLOEnableButton.Enabled = False
                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                O_INEnableButton.Enabled = True
                O_OUTEnableButton.Enabled = True
                I_INEnableButton.Enabled = True
                I_OUTEnableButton.Enabled = True

            Case 9
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ModelFunctionDropBox.Enabled = False
                If (eepromparameters(1) = 10) Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                HydAuxDefrostDropBox.Enabled = False
                ' Outdoor fan reduction is set to enabled only by series 0, 1, 2 and 3, and by
                ' series 12 when obj(14) is True. Series 9 disables it.
                OutdoorFanMaxReductionDropBox.Enabled = False

                ' This branch sets no Enabled state on the four fluid dropdowns, so they keep
                ' whatever the previous call left. Coming from series 0, for example, the indoor
                ' pair stays disabled while the group is shown.
                FluidSelectionGroup.Visible = True
                OutdoorLoopPanel.Visible = False
                ' Series 9 places the labels at 151 and 141. That is three pixels further right
                ' than the 148 and 138 used by series 2, 10, 11, 8 and 17.
                FluidTypeLabel.Location = New Point(151, 30)
                FluidMixtureLabel.Location = New Point(141, 58)
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                ' The outdoor temperature sensor choice is enabled for series 9, 10, 11, 15, 8,
                ' 17, 19, 18, 20 and 21, and disabled for the rest.
                OutdoorTempSensorDropBox.Enabled = True

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False

                ' All four loop temperature overrides are turned off for series 9. Only
                ' DebugManualTemps turns them back on, after the Select Case.
                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ' The outdoor flow override is offered only when obj(13).BoolValue is False.
                ' Series 9, 10, 11, 13, 15, 8/17, 19 and 18 all use this same test.
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False


                ' Lowering a Maximum below the control's current Value clamps Value down to it.
                ' Switching to this series can therefore reduce a stored LPS setting, for example
                ' a count of 3 becomes 2.
                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 45

            Case 10
                ' Series 10 offers only 65 and 75. A stored size of 45, for example, leaves the
                ' size dropdown without a selection, although the label still turns black.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelFunctionDropBox.Enabled = False
                If eepromparameters(1) = 10 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                HydAuxDefrostDropBox.Enabled = False

                FluidSelectionGroup.Visible = True
                OutdoorLoopPanel.Visible = False
                FluidTypeLabel.Location = New Point(148, 30)
                FluidMixtureLabel.Location = New Point(138, 58)
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                OutdoorTempSensorDropBox.Enabled = True

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If

                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 45


            Case 11
                ' Series 11 offers the same two sizes as series 10. Unlike series 10, this branch
                ' does not set the hydronic auxiliary defrost dropdown, so it keeps its previous
                ' enabled state.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelFunctionDropBox.Enabled = False
                If (eepromparameters(1) = 10) Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False
                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                FluidSelectionGroup.Visible = True
                OutdoorLoopPanel.Visible = False
                FluidTypeLabel.Location = New Point(148, 30)
                FluidMixtureLabel.Location = New Point(138, 58)
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                OutdoorTempSensorDropBox.Enabled = True

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If

                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False


                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 45

            Case 12
                ' Series 12 lists five sizes from 45 to 80, the same as series 1, 9 and 13.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' The function list is replaced with the two pool-heat options. The text from
                ' model_function for the stored index must match one of them exactly, or nothing
                ' is selected.
                ModelFunctionDropBox.Enabled = True
                ModelFunctionDropBox.Items.Clear()
                ModelFunctionDropBox.Items.Add("T - Pool Heat")
                ModelFunctionDropBox.Items.Add("X - No Pool Heat")
                ' The stage count is locked for series 12 whatever the size index, with no test on
                ' eepromparameters(1).
                NumberOfStagesDropBox.Enabled = False
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                ' obj(14) drives the outdoor fan reduction and PC rejection mode in opposite
                ' directions: True enables the fan reduction and, further down, disables PC
                ' rejection.
                If obj(14).BoolValue Then
                    OutdoorFanMaxReductionDropBox.Enabled = True
                Else
                    OutdoorFanMaxReductionDropBox.Enabled = False
                End If
                ControlSourceAirDropBox.Enabled = True
                ' Function index 5 removes the hydronic control source and hides PC rejection
                ' mode. Further down it also disables the indoor flow override.
                If eepromparameters(2) = 5 Then
                    ControlSourceHydDropBox.Enabled = False
                    PC_Rejection_ModeDropBox.Visible = False
                Else
                    ControlSourceHydDropBox.Enabled = True
                    PC_Rejection_ModeDropBox.Visible = True
                End If
                AirHydPriorityDropBox.Enabled = False
                ' Visibility and enablement are set separately here. With a function index other
                ' than 5 but obj(14) True, the PC rejection dropdown and its label are shown but
                ' disabled.
                If obj(14).BoolValue Or eepromparameters(2) = 5 Then
                    PC_Rejection_ModeDropBox.Enabled = False
                    JumperPC_Rejection_ModeLabel.Enabled = False
                Else
                    PC_Rejection_ModeDropBox.Enabled = True
                    JumperPC_Rejection_ModeLabel.Enabled = True
                End If

                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                ' S2 is hidden here because only series 1 and 15 show it, and the previous series
                ' may have left it visible.
                S2_AUTO_A_TFDropBox.Visible = False

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                ' The fluid group is shown for this series, but all four fluid dropdowns are
                ' disabled.
                FluidSelectionGroup.Visible = True
                OutdoorFluidTypeDropBox.Enabled = False
                OutdoorFluidMixDropBox.Enabled = False
                IndoorFluidTypeDropBox.Enabled = False
                IndoorFluidMixDropBox.Enabled = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                ' The outdoor flow override is always off for series 12, regardless of obj(13).
                ' The indoor flow override below depends only on the function index.
                ODFLOEnableButton.Enabled = False
                If eepromparameters(2) = 5 Then
                    IDFLOEnableButton.Enabled = False
                Else
                    IDFLOEnableButton.Enabled = True
                End If
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                ' Series 12 keeps the outdoor temperature pair on and the indoor pair off, the
                ' same split as series 1 and 2.
                O_INEnableButton.Enabled = True
                O_OUTEnableButton.Enabled = True
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False
            Case 13
                ' Series 13 uses the same five sizes as series 12, but its function list is
                ' limited to the two entries added next.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ModelFunctionDropBox.Enabled = True
                ' Only "HACW" and "AC" are offered for series 13.
                ModelFunctionDropBox.Items.Clear()
                ModelFunctionDropBox.Items.Add("HACW")
                ModelFunctionDropBox.Items.Add("AC")
                If eepromparameters(1) = 10 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                ' Refrigerant type is editable only for series 13, 14, 20 and 21.
                RefrigerantTypeDropBox.Enabled = True

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = True
                ControlSourceHydDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                ' Series 13 limits the LPS count to 2. The heating start-ignore maximum depends on
                ' the function index: index 4 gives 90 and index 0 gives 45. The cooling maximum
                ' stays at 90.
                LPSMaxCount.Maximum = 2
                If (eepromparameters(2) = 4) Then
                    LPSIgnoreOnStartHeat.Maximum = 90
                Else
                    LPSIgnoreOnStartHeat.Maximum = 45
                End If
                LPSIgnoreOnStartCool.Maximum = 90

                ' Only the group's visibility is set here. The four fluid dropdowns keep whatever
                ' enabled state the previous call left.
                FluidSelectionGroup.Visible = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                ' Function index 4 enables the outdoor temperature override pair; every other
                ' function index enables the indoor pair instead.
                If (eepromparameters(2) = 4) Then
                    O_INEnableButton.Enabled = True
                    O_OUTEnableButton.Enabled = True
                    I_INEnableButton.Enabled = False
                    I_OUTEnableButton.Enabled = False
                Else
                    O_INEnableButton.Enabled = False
                    O_OUTEnableButton.Enabled = False
                    I_INEnableButton.Enabled = True
                    I_OUTEnableButton.Enabled = True
                End If

            Case 14
                ' Series 14 sets no LPS maxima, fluid group or fluid dropdowns, air/hydronic
                ' priority, PC rejection visibility, or pump, flow, CM and status override
                ' buttons. All of these carry over from the previous call, so after series 9, for
                ' example, LPSMaxCount keeps a maximum of 2.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' The function dropdown is enabled here but keeps the four default choices.
                ModelFunctionDropBox.Enabled = True
                If (eepromparameters(1) = 10) Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                ' This is one of the four series that make refrigerant type editable. The others
                ' are 13, 20 and 21.
                RefrigerantTypeDropBox.Enabled = True

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                HydAuxDefrostDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                ControlSourceAirDropBox.Enabled = True
                ControlSourceHydDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = False

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = True
                I_OUTEnableButton.Enabled = True


            Case 15
                ' Series 15 lists the same five sizes as series 12 and 13. Its function list holds
                ' only "HACW" and "HSCW".
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ModelFunctionDropBox.Enabled = True
                ' "HSCW" replaces the default list alongside "HACW".
                ModelFunctionDropBox.Items.Clear()
                ModelFunctionDropBox.Items.Add("HACW")
                ModelFunctionDropBox.Items.Add("HSCW")
                If eepromparameters(1) = 10 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                ' Fan reduction is off, but both control sources and air/hydronic priority are on,
                ' as in series 1.
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = True
                ControlSourceHydDropBox.Enabled = True
                AirHydPriorityDropBox.Enabled = True
                S2_AUTO_A_TFDropBox.Visible = True
                S2_AUTO_A_TFDropBox.Location = New Point(112, 292)
                JumperS2_Auto_A_TFLabel.Location = New Point(10, 295)
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = True

                ' Series 15 uses the same LPS limits as series 13 for a function index other than
                ' 4: count 2, heating 45, cooling 90.
                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 90

                FluidSelectionGroup.Visible = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                IDFLOEnableButton.Enabled = False
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                ' All four loop temperature overrides are disabled for series 15, even though it
                ' shows the S2 dropdown like series 1.
                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False

            Case 8, 17
                ' Series 8 and 17 share one size list of six sizes from 25 to 80. Only the
                ' function and stage-count locks below depend on which of the two codes is stored.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' Series 8 and 17 share this branch. Series 8 locks the function choice, and it
                ' locks the stage count whatever the size index.
                If eepromparameters(0) = 8 Then
                    ModelFunctionDropBox.Enabled = False
                Else
                    ModelFunctionDropBox.Enabled = True
                End If
                ' Because of the Or, series 8 with size index 3 is locked, while series 17 with
                ' size index 3 is enabled. Size index 10 locks both.
                If eepromparameters(1) = 10 Or eepromparameters(0) = 8 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                AirHydPriorityDropBox.Enabled = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False

                FluidSelectionGroup.Visible = True
                OutdoorLoopPanel.Visible = False
                FluidTypeLabel.Location = New Point(148, 30)
                FluidMixtureLabel.Location = New Point(138, 58)

                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                OutdoorTempSensorDropBox.Enabled = True

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                ' Unlike series 9, 10 and 11, which share its hidden outdoor loop, this branch
                ' enables the indoor flow override.
                IDFLOEnableButton.Enabled = True
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 45

            Case 19
                ' Series 19 adds 85 after the 25 to 80 range, giving seven entries. A stored size
                ' that maps to 85 selects entry 6.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' Size 85 is offered only by series 19 and 20.
                ModelSizeDropBox.Items.Add("85")
                ' Only "H" and "HAC" are offered. A stored function whose model_function text is
                ' "HW" or "HACW" finds no entry, so nothing is selected, although the label turns
                ' black.
                ModelFunctionDropBox.Items.Clear()
                ModelFunctionDropBox.Items.Add("H")
                ModelFunctionDropBox.Items.Add("HAC")
                ModelFunctionDropBox.Enabled = True
                ' The stage count is locked for series 19 with no size test, as it is for series
                ' 12 and 18.
                NumberOfStagesDropBox.Enabled = False
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                AirHydPriorityDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = True

                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                LPSIgnoreOnStartCool.Maximum = 45

                FluidSelectionGroup.Visible = False

                PM1EnableButton.Enabled = True
                PM2EnableButton.Enabled = False
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                IDFLOEnableButton.Enabled = True
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False

                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = False

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False


            Case 18
                ModelSizeDropBox.Items.Clear()
                ' Size 16 is offered only by series 18.
                ModelSizeDropBox.Items.Add("16")
                ModelSizeDropBox.Items.Add("25")
                ModelSizeDropBox.Items.Add("45")
                ModelSizeDropBox.Items.Add("55")
                ModelSizeDropBox.Items.Add("65")
                ModelSizeDropBox.Items.Add("75")
                ModelSizeDropBox.Items.Add("80")
                ' Series 18 locks both the function and the stage count. The function list keeps
                ' its four defaults, and the stored function is still selected in it.
                ModelFunctionDropBox.Enabled = False
                NumberOfStagesDropBox.Enabled = False
                RefrigerantTypeDropBox.Enabled = False

                EEVStepsDropBox.Enabled = False
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True
                AirHydPriorityDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = True

                LPSMaxCount.Maximum = 2
                LPSIgnoreOnStartHeat.Maximum = 45
                ' Series 18 pairs a count maximum of 2 with heating 45 and cooling 90. This
                ' differs from series 19, where both start-ignore maxima are 45.
                LPSIgnoreOnStartCool.Maximum = 90

                FluidSelectionGroup.Visible = False

                PM1EnableButton.Enabled = True
                ' Among the series below 20, only series 18 enables the PM2 and C2 status
                ' overrides.
                PM2EnableButton.Enabled = True
                If obj(13).BoolValue Then
                    ODFLOEnableButton.Enabled = False
                Else
                    ODFLOEnableButton.Enabled = True
                End If
                IDFLOEnableButton.Enabled = True
                CM1EnableButton.Enabled = False
                CM2EnableButton.Enabled = False
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = True

                O_INEnableButton.Enabled = False
                O_OUTEnableButton.Enabled = False
                I_INEnableButton.Enabled = False
                I_OUTEnableButton.Enabled = False


            Case 20
                ' Series 20 has seventeen sizes from 85 to 1000. Because matching is numeric, a
                ' stored size of 85 selects entry 0 here but entry 6 in series 19.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("85")
                ModelSizeDropBox.Items.Add("90")
                ModelSizeDropBox.Items.Add("100")
                ModelSizeDropBox.Items.Add("120")
                ModelSizeDropBox.Items.Add("140")
                ModelSizeDropBox.Items.Add("150")
                ModelSizeDropBox.Items.Add("180")
                ModelSizeDropBox.Items.Add("185")
                ModelSizeDropBox.Items.Add("235")
                ModelSizeDropBox.Items.Add("240")
                ModelSizeDropBox.Items.Add("300")
                ModelSizeDropBox.Items.Add("400")
                ModelSizeDropBox.Items.Add("500")
                ModelSizeDropBox.Items.Add("600")
                ModelSizeDropBox.Items.Add("800")
                ModelSizeDropBox.Items.Add("900")
                ModelSizeDropBox.Items.Add("1000")


                ' The function dropdown is enabled with the four default entries, because series
                ' 20 does not replace the list.
                ModelFunctionDropBox.Enabled = True
                RefrigerantTypeDropBox.Enabled = True
                ' EEV steps are editable only for series 20 and 21.
                EEVStepsDropBox.Enabled = True
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True

                ' For series 20 the stage count is keyed on Unit_Size, not on the size index in
                ' eepromparameters(1). It is locked for 12, 13, 14, 15, 17 and 19.
                If Unit_Size = 12 Or _
                   Unit_Size = 13 Or _
                   Unit_Size = 14 Or _
                   Unit_Size = 15 Or _
                   Unit_Size = 17 Or _
                   Unit_Size = 19 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If

                AirHydPriorityDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = True

                ' Series 20 and 21 allow the full LPS ranges: count 3, and 90 for both heating and
                ' cooling start-ignore.
                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                ' Series 20 and 21 are the only ones that enable all four fluid dropdowns. The
                ' outdoor panel remains visible from the reset before the branch, with the labels
                ' at their left positions.
                FluidSelectionGroup.Visible = True
                OutdoorFluidTypeDropBox.Enabled = True
                OutdoorFluidMixDropBox.Enabled = True
                IndoorFluidTypeDropBox.Enabled = True
                IndoorFluidMixDropBox.Enabled = True

                ' Both PM overrides are enabled only for size index 16; every other size disables
                ' both.
                If eepromparameters(1) = 16 Then
                    PM1EnableButton.Enabled = True
                    PM2EnableButton.Enabled = True
                Else
                    PM1EnableButton.Enabled = False
                    PM2EnableButton.Enabled = False
                End If

                ' Both compressor status overrides are enabled for series 20 and 21, whatever the
                ' size index.
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = True

                ' The size index picks the flow and CM overrides. Index 12 or 13 enables both
                ' flows and both CM. Index 16 or 18 enables CM but not the outdoor flow. Any other
                ' index disables CM and the outdoor flow. In the last two groups the indoor flow
                ' override is off for function index 2 or 3.
                Select Case eepromparameters(1)
                    Case 12, 13
                        ODFLOEnableButton.Enabled = True
                        IDFLOEnableButton.Enabled = True
                        CM1EnableButton.Enabled = True
                        CM2EnableButton.Enabled = True
                    Case 16, 18
                        ODFLOEnableButton.Enabled = False
                        ' For example, size index 16 with function index 2 leaves both flow
                        ' overrides off but CM1 and CM2 on. With function index 0, the indoor flow
                        ' override would be on instead.
                        If (eepromparameters(2) = 2) Or (eepromparameters(2) = 3) Then
                            IDFLOEnableButton.Enabled = False
                        Else
                            IDFLOEnableButton.Enabled = True
                        End If
                        CM1EnableButton.Enabled = True
                        CM2EnableButton.Enabled = True
                    Case Else
                        ODFLOEnableButton.Enabled = False
                        If (eepromparameters(2) = 2) Or (eepromparameters(2) = 3) Then
                            IDFLOEnableButton.Enabled = False
                        Else
                            IDFLOEnableButton.Enabled = True
                        End If
                        CM1EnableButton.Enabled = False
                        CM2EnableButton.Enabled = False
                End Select

                ' For series 20 this test is True, so all four loop temperature overrides are
                ' disabled unless DebugManualTemps turns them back on.
                If eepromparameters(0) = 20 Then
                    O_INEnableButton.Enabled = False
                    O_OUTEnableButton.Enabled = False
                    I_INEnableButton.Enabled = False
                    I_OUTEnableButton.Enabled = False
                Else
                    O_INEnableButton.Enabled = True
                    O_OUTEnableButton.Enabled = True
                    I_INEnableButton.Enabled = True
                    I_OUTEnableButton.Enabled = True
                End If

            Case 21
                ' Series 21 offers nine sizes from 90 to 800, a subset of the series 20 list. For
                ' example, 85, 120 and 1000 are absent.
                ModelSizeDropBox.Items.Clear()
                ModelSizeDropBox.Items.Add("90")
                ModelSizeDropBox.Items.Add("100")
                ModelSizeDropBox.Items.Add("150")
                ModelSizeDropBox.Items.Add("185")
                ModelSizeDropBox.Items.Add("240")
                ModelSizeDropBox.Items.Add("300")
                ModelSizeDropBox.Items.Add("400")
                ModelSizeDropBox.Items.Add("600")
                ModelSizeDropBox.Items.Add("800")
                ModelFunctionDropBox.Enabled = True
                RefrigerantTypeDropBox.Enabled = True
                EEVStepsDropBox.Enabled = True
                OutdoorFanMaxReductionDropBox.Enabled = False
                ControlSourceAirDropBox.Enabled = False
                ControlSourceHydDropBox.Enabled = True

                ' The stage count is locked for size index 12, 13 and 16.
                If eepromparameters(1) = 12 Or _
                    eepromparameters(1) = 13 Or _
                    eepromparameters(1) = 16 Then
                    NumberOfStagesDropBox.Enabled = False
                Else
                    NumberOfStagesDropBox.Enabled = True
                End If
                AirHydPriorityDropBox.Enabled = False

                S2_AUTO_A_TFDropBox.Visible = False
                PC_Rejection_ModeDropBox.Visible = False
                HydAuxDefrostDropBox.Enabled = False
                OutdoorTempSensorDropBox.Enabled = True

                LPSMaxCount.Maximum = 3
                LPSIgnoreOnStartHeat.Maximum = 90
                LPSIgnoreOnStartCool.Maximum = 90

                FluidSelectionGroup.Visible = True
                OutdoorFluidTypeDropBox.Enabled = True
                OutdoorFluidMixDropBox.Enabled = True
                IndoorFluidTypeDropBox.Enabled = True
                IndoorFluidMixDropBox.Enabled = True

                ' Series 21 disables PM1 and enables PM2 whatever the size. In series 20, both
                ' follow size index 16.
                PM1EnableButton.Enabled = False
                PM2EnableButton.Enabled = True
                C1StatusEnableButton.Enabled = True
                C2StatusEnableButton.Enabled = True

                ' This uses the same size grouping as series 20. Size index 12 or 13 enables both
                ' flow overrides, and index 16 or 18 leaves the outdoor one off and makes the
                ' indoor one depend on the function index.
                Select Case eepromparameters(1)
                    Case 12, 13
                        ODFLOEnableButton.Enabled = True
                        IDFLOEnableButton.Enabled = True
                        CM1EnableButton.Enabled = True
                        CM2EnableButton.Enabled = True
                    Case 16, 18
                        ODFLOEnableButton.Enabled = False
                        If (eepromparameters(2) = 2) Or (eepromparameters(2) = 3) Then
                            IDFLOEnableButton.Enabled = False
                        Else
                            IDFLOEnableButton.Enabled = True
                        End If
                        CM1EnableButton.Enabled = True
                        CM2EnableButton.Enabled = True
                    Case Else
                        ODFLOEnableButton.Enabled = False
                        If (eepromparameters(2) = 2) Or (eepromparameters(2) = 3) Then
                            IDFLOEnableButton.Enabled = False
                        Else
                            IDFLOEnableButton.Enabled = True
                        End If
                        CM1EnableButton.Enabled = False
                        CM2EnableButton.Enabled = False

                End Select

                ' These run after the size Select Case. For series 21, CM1 and CM2 therefore end
                ' enabled for every size index, including the Case Else group that disabled them.
                CM1EnableButton.Enabled = True
                CM2EnableButton.Enabled = True

                ' For series 21 the test is False, so all four loop temperature overrides are
                ' enabled.
                If eepromparameters(0) = 20 Then
                    O_INEnableButton.Enabled = False
                    O_OUTEnableButton.Enabled = False
                    I_INEnableButton.Enabled = False
                    I_OUTEnableButton.Enabled = False
                Else
                    O_INEnableButton.Enabled = True
                    O_OUTEnableButton.Enabled = True
                    I_INEnableButton.Enabled = True
                    I_OUTEnableButton.Enabled = True
                End If
        End Select
        ' Runs after the series branches so it can re-enable every override they disabled. It only
        ' turns buttons on and changes no visibility.
        If DebugManualTemps Then
            ODFLOEnableButton.Enabled = True
            IDFLOEnableButton.Enabled = True
            O_INEnableButton.Enabled = True
            O_OUTEnableButton.Enabled = True
            I_INEnableButton.Enabled = True
            I_OUTEnableButton.Enabled = True
            PM1EnableButton.Enabled = True
            PM2EnableButton.Enabled = True
            CM1EnableButton.Enabled = True
            CM2EnableButton.Enabled = True
            C1StatusEnableButton.Enabled = True
            C2StatusEnableButton.Enabled = True
        End If

        ' Size indices of 28 or more are not looked up in model_size. Nothing is selected, and the
        ' label turns red to flag the value.
        x = eepromparameters(1)
        ' Index 27, for example, is looked up in model_size, while index 28 skips the lookup and
        ' clears the selection.
        If x < 28 Then
            ' model_size turns the stored index into a size number. That number, not the index, is
            ' what the loop compares with each entry.
            modelsizecheck = model_size(eepromparameters(1))
            ' Matches by numeric size, not by position, because each series lists different sizes.
            ' Size 45, for example, is entry 1 for series 0 but entry 0 for series 1. If no entry
            ' matches, the selection stays as it was (none once the list was cleared), and the
            ' label still turns black.
            For y = 0 To ModelSizeDropBox.Items.Count - 1
                ' Val reads the leading digits of the entry text, so "1000" gives 1000 and is
                ' compared numerically with modelsizecheck.
                If Val(ModelSizeDropBox.Items.Item(y)) = modelsizecheck Then
                    ModelSizeDropBox.SelectedIndex = y
                    Exit For
                End If
            Next
            ModelSizeLabel.ForeColor = System.Drawing.Color.Black
        Else
            ' The reset to -1 is needed because a series code with no matching Case leaves the old
            ' size list, and its selection, in place.
            ModelSizeDropBox.SelectedIndex = -1
            ModelSizeLabel.ForeColor = System.Drawing.Color.Red
        End If

        ' Function indices of 7 or more are not looked up: nothing is selected and the label turns
        ' red.
        z = eepromparameters(2)
        ' Index 6 is looked up in model_function, while index 7 or more clears the function
        ' selection.
        If z < 7 Then
            modelfunctioncheck = model_function(eepromparameters(2))
            ' The text must match exactly. "HACW" is entry 3 in the default list but entry 0 for
            ' series 13 and 15. If the stored function's text is missing from the current list,
            ' nothing is selected, yet the label still turns black.
            For l = 0 To ModelFunctionDropBox.Items.Count - 1
                ' Each entry is compared with the stored text as a string, and the first exact
                ' match wins. With the four default entries, "HAC" selects index 2.
                If ModelFunctionDropBox.Items.Item(l) = modelfunctioncheck Then
                    ModelFunctionDropBox.SelectedIndex = l
                    Exit For
                End If
            Next
            ModelFunctionLabel.ForeColor = System.Drawing.Color.Black
        Else
            ' The label turns red so that an out-of-range stored function index stays visible even
            ' though no entry can be selected.
            ModelFunctionDropBox.SelectedIndex = -1
            ModelFunctionLabel.ForeColor = System.Drawing.Color.Red
        End If

    End Sub

End Class
