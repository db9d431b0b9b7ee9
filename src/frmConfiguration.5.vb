Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private Sub ModelSize_ChangeCommitted(sender As Object, e As EventArgs) Handles ModelSizeDropBox.SelectionChangeCommitted

        Dim comdTemp As String
        Dim TempTons As UInt16
        Dim IndexOfModelTempTonsMapping As UInt16
        Dim TempIndex As UInt16
        ' Val reads only the leading number of the item text. The result is rounded into UInt16,
        ' and a negative number throws OverflowException.
        TempTons = Val(ModelSizeDropBox.SelectedItem)
        ' With no match the index stays 0, so an unlisted size is written the same as
        ' model_size(0) and falls to Case Else.
        IndexOfModelTempTonsMapping = 0
        ' Only entries 0 to 27 are searched. model_size needs at least 28 entries or the loop
        ' throws IndexOutOfRangeException, and later entries are never matched.
        For TempIndex = 0 To 27 Step 1
            If TempTons = CUShort(Val(model_size(TempIndex))) Then

                IndexOfModelTempTonsMapping = TempIndex
                Exit For
            End If
        Next

        frmSeries_Residential.Close()
        frmSeries_ComW.Close()

        ' Parameter 1 gets the position of the match in model_size, not the tonnage. If
        ' model_size(6) reads as 10, choosing a 10 item writes 6. The Select below and the outdoor
        ' fan and function handlers test this index, not the size.
        ChangeParameterValue(1, CShort(IndexOfModelTempTonsMapping))

        Select Case IndexOfModelTempTonsMapping

            Case 3
                ChangeParameterValue(105, 50) '10 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 1600) 'AWHP NOMINAL FLOW RATE (GPM) 
                ChangeParameterValue(74, 425) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 600) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 750) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 750) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 600) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 750) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ' Register 9 is sent whole from eepromparameters(9), so this write has to follow
                ' the bit change above. The same order holds for every bit change and register
                ' write pair in this file.
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            Case 4
                ChangeParameterValue(105, 50) '10 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 1600) 'AWHP NOMINAL FLOW RATE (GPM) 
                ChangeParameterValue(74, 425) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 600) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 750) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 750) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 600) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 750) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            Case 6
                ChangeParameterValue(105, 60) '15 F for Discharge Min Limit for Heating  
                ' Size 6 is the only size that picks parameter 73 by eepromparameters(0). Sizes 7
                ' to 10 always write 2500.
                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM)
                Else
                    ChangeParameterValue(73, 1600) 'AWHP NOMINAL FLOW RATE (GPM) 

                End If

                ChangeParameterValue(74, 650) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 900) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 1150) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 1150) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 900) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 1150) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            Case 7
                ChangeParameterValue(105, 70) '20 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM)
                ChangeParameterValue(74, 850) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 1200) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 1500) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 1500) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 1200) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 1500) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            Case 8
                ChangeParameterValue(105, 70) '20 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM) 
                ChangeParameterValue(74, 1100) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 1500) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 1900) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 1900) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 1500) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 1900) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))
            Case 9
                ChangeParameterValue(105, 80) '25 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM) 
                ChangeParameterValue(74, 1250) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 1750) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 2200) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 2200) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 1750) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 2200) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            Case 10
                ChangeParameterValue(105, 80) '25 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM) 
                ChangeParameterValue(74, 1300) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 1850) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 2300) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 2300) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 1850) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 2300) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                'clears out Bit 12 of the Unit_Configuration Register --- used for WPCH 12 Ton model Only
                If eepromparameters(0) <> 18 Then
                    ' This is skipped when eepromparameters(0) is 18, so bit 12 of register 6
                    ' keeps its current state for that value.
                    ClearBitParameter(6, 12)
                    ChangeParameterValue(6, CShort(eepromparameters(6)))
                End If
                ClearBitParameter(9, 1)   'Turbo Mode Disable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

            ' Sizes 12 to 19 write none of parameters 73 to 79 or 105, so those keep their earlier
            ' values. Their flag bits change only when eepromparameters(0) is 20.
            Case 12, 13

                If eepromparameters(0) = 20 Then
                    ClearBitParameter(9, 1)   'Turbo Mode Disable
                    ChangeParameterValue(9, CShort(eepromparameters(9)))
                    ClearBitParameter(8, 2)  'Hot Gas Disable

                    ClearBitParameter(8, 3)  'Pressure Transducer Disable

                    ClearBitParameter(8, 1)  'HP LimitEnable
                    ClearBitParameter(8, 4)  'LP Limit Enable
                    ClearBitParameter(8, 5)  'Enable Discharge Temperature Protection
                    ClearBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
                    ChangeParameterValue(8, CShort(eepromparameters(8)))

                    ClearBitParameter(6, 12)
                    ChangeParameterValue(6, CShort(eepromparameters(6)))
                End If
            ' Compared with sizes 14, 15, 17 and 19, these sizes set HP limit, dew point input,
            ' bit 12 of register 6 and turbo mode, and they clear LP limit.
            Case 16, 18
                If eepromparameters(0) = 20 Then

                    SetBitParameter(8, 2)  'Hot Gas Disable

                    ' Parameter 2 holds the function index written by
                    ' ModelFunction_SelectionChangeCommitted. Functions 2 and 3 set the pressure
                    ' transducer bit here, and all other functions clear it.
                    If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then
                        SetBitParameter(8, 3)  'Pressure Transducer Disable
                    Else
                        ClearBitParameter(8, 3)  'Pressure Transducer Disable
                    End If

                    SetBitParameter(8, 1)   'HP LimitEnable
                    ClearBitParameter(8, 4)  'LP Limit Enable
                    ClearBitParameter(8, 5)  'Enable Discharge Temperature Protection
                    SetBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
                    ChangeParameterValue(8, CShort(eepromparameters(8)))

                    SetBitParameter(6, 12)
                    ChangeParameterValue(6, CShort(eepromparameters(6)))

                    'Turbo Mode Enable
                    SetBitParameter(9, 1)   'Turbo Mode Enable
                    ChangeParameterValue(9, CShort(eepromparameters(9)))
                End If
            Case 14, 15, 17, 19
                If eepromparameters(0) = 20 Then
                    SetBitParameter(8, 2)  'Hot Gas Disable

                    If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then
                        SetBitParameter(8, 3)  'Pressure Transducer Disable
                    Else
                        ClearBitParameter(8, 3)  'Pressure Transducer Disable
                    End If

                    ClearBitParameter(8, 1)   'HP LimitEnable
                    SetBitParameter(8, 4)  'LP Limit Enable
                    ClearBitParameter(8, 5)  'Enable Discharge Temperature Protection
                    ClearBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
                    ChangeParameterValue(8, CShort(eepromparameters(8)))

                    ClearBitParameter(6, 12)
                    ChangeParameterValue(6, CShort(eepromparameters(6)))
                    ClearBitParameter(9, 1)   'Turbo Mode Disable
                    ChangeParameterValue(9, CShort(eepromparameters(9)))
                End If
            Case 20, 21, 22, 23, 24, 25, 26

                SetBitParameter(8, 2)  'Hot Gas Disable
                SetBitParameter(9, 1)   'Turbo Mode Enable
                ChangeParameterValue(9, CShort(eepromparameters(9)))

                If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then
                    SetBitParameter(8, 3)  'Pressure Transducer Disable
                Else
                    ClearBitParameter(8, 3)  'Pressure Transducer Disable
                End If

                If eepromparameters(0) = 20 Then
                    SetBitParameter(8, 1)  'HP LimitEnable
                    SetBitParameter(8, 4)  'LP Limit Enable
                    SetBitParameter(8, 5)  'Enable Discharge Temperature Protection
                    SetBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
                    ChangeParameterValue(8, CShort(eepromparameters(8)))

                    SetBitParameter(6, 12)
                    ChangeParameterValue(6, CShort(eepromparameters(6)))

                End If

            ' This is also reached by indices 0, 1, 2, 5, 11 and 27 and by an unmatched size. No
            ' flag bits are changed here.
            Case Else
                ChangeParameterValue(105, 80) '25 F for Discharge Min Limit for Heating  
                ChangeParameterValue(73, 2500) 'ERV NOMINAL FLOW RATE (GPM)
                ChangeParameterValue(74, 1350) 'HEATING_LPS_TARGET_FLUID_TEMPERATURE_DEADBAND
                ChangeParameterValue(75, 1900) 'LPS_VALVE_OPENING_VALUE (4-6 TON)
                ChangeParameterValue(76, 2400) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN <=20C Ambient cooling only models)
                ChangeParameterValue(77, 2500) 'LPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN HP MODE)
                ChangeParameterValue(78, 1900) 'HPS_VALVE_OPENING_VALUE (4-6 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)
                ChangeParameterValue(79, 2400) 'HPS_VALVE_OPENING_VALUE (8-12 TON) (DISCHARGE PRESSURE CONTROL IN BOTH MODES)

        End Select

        'Updating Discharge Pressure Setpoint For WPCH 12 Tons Models
        If eepromparameters(0) = 12 Then
            ChangeParameterValue(105, 80) '25 F for Discharge Min Limit for Heating  
        End If

        'setting Heating Range limits for washrooms
        ChangeParameterValue(80, 15)

        ' All parameters are read back after every write above, so the screen shows what the
        ' controller now holds.
        SendReadParameters()

        frmAlarms.ResetStage1Button.PerformClick()
        frmAlarms.ResetStage2Button.PerformClick()
        frmAlarms.Close()

    End Sub

    Private Sub ModelFunction_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ModelFunctionDropBox.SelectionChangeCommitted
        Dim comdTemp As String
        Dim Temp As String
        Dim TempFunction As UInt16
        Dim IndexOfModelFunctionMapping As UInt16
        Dim TempIndex As UInt16
        Temp = ModelFunctionDropBox.SelectedItem
        IndexOfModelFunctionMapping = 0
        ' Only model_function(0) to (6) are compared, as exact strings. An item not found is
        ' written as function 0.
        For TempIndex = 0 To 6 Step 1
            If Temp = model_function(TempIndex) Then
                IndexOfModelFunctionMapping = TempIndex
                Exit For
            End If
        Next

        frmSeries_Residential.Close()
        frmSeries_ComW.Close()
        ' sending write com d to set Functin register followed by comd to get parameters
        Select Case IndexOfModelFunctionMapping

            Case Is = 0
                comdTemp = ChangeParameterValue(2, 0)

                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 


                'Turbo Mode Disable
                'Clearing Turbo Defrost Enable for RA Models 
                ClearBitParameter(9, 8)

                ' Bit 9 of register 9 follows bit 6 of register 6, which
                ' JumperSetpointProbes_SelectionChangeCommitted sets for setpoint method index 1.
                If CheckBitParameter(6, 6) Then
                    'Turbo Defrost Enable for Cooling Models 
                    SetBitParameter(9, 9)
                Else
                    'Turbo Defrost Disable for Heating Models 
                    ClearBitParameter(9, 9)
                End If


                If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then
                    ClearBitParameter(8, 3)  'Pressure Transducer Disable
                End If

                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(11, 2)
                End If

            Case Is = 1
                comdTemp = ChangeParameterValue(2, 1)

                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 
                'Turbo Mode Disable
                'Clearing Turbo Defrost Enable for SA Models 
                ClearBitParameter(9, 8)

                If CheckBitParameter(6, 6) Then
                    'Turbo Defrost Enable for Cooling Models 
                    SetBitParameter(9, 9)
                Else
                    'Turbo Defrost Disable for Heating Models 
                    ClearBitParameter(9, 9)
                End If


                If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then
                    ClearBitParameter(8, 3)  'Pressure Transducer Disable
                End If
            Case Is = 2
                comdTemp = ChangeParameterValue(2, 2)

                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 

                'Turbo Mode Disable
                'Clearing Turbo Defrost Enable for WA Models 
                ClearBitParameter(9, 8)

                If CheckBitParameter(6, 6) Then
                    'Turbo Defrost Enable for Cooling Models 
                    SetBitParameter(9, 9)
                Else
                    'Turbo Defrost Disable for Heating Models 
                    ClearBitParameter(9, 9)
                End If

                If eepromparameters(0) = 20 Then
                    ' Parameter 1 is the size index. For sizes 12 and 13 the pressure transducer
                    ' bit is left as ModelSize_ChangeCommitted set it.
                    If Not (eepromparameters(1) = 12) And Not (eepromparameters(1) = 13) Then
                        SetBitParameter(8, 3)  'Pressure Transducer Disable
                    End If
                End If

            Case Is = 3

                comdTemp = ChangeParameterValue(2, 3)

                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 

                'Turbo Mode Enable
                'Heat Pump Load Limiting Mode

                'Clearing Turbo Defrost Enable for WAG/WAS Models 
                ClearBitParameter(9, 8)

                If CheckBitParameter(6, 6) Then
                    'Turbo Defrost Enable for Cooling Models 
                    SetBitParameter(9, 9)
                Else
                    'Turbo Defrost Disable for Heating Models 
                    ClearBitParameter(9, 9)
                End If

                If eepromparameters(0) = 20 Then
                    If Not (eepromparameters(1) = 12) And Not (eepromparameters(1) = 13) Then
                        SetBitParameter(8, 3)  'Pressure Transducer Disable
                    End If
                End If


                'setting LPS_IGNORE_ON_START_HEAT (29 deg C ) for WPS Model -- 
                If eepromparameters(0) = 13 Then
                    ' The Maximum is changed to 45 only when eepromparameters(0) is 13. Otherwise
                    ' the control keeps the Maximum last set, which may be 90 from function 4.
                    ChangeParameterValue(61, 30)
                    LPSIgnoreOnStartHeat.Maximum = 45
                End If
            Case Is = 4
                comdTemp = ChangeParameterValue(2, 4)
                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 
                LPSIgnoreOnStartHeat.Maximum = 90
                ChangeParameterValue(61, 90)
                'Turbo Mode Disable
                'Clearing Turbo Defrost Enable for UPA/Delest Models 
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)

                'Enabling Modnet Remote Debug Code
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
            Case Is = 6  'BenchTest Application for Lab
                comdTemp = ChangeParameterValue(2, 6)
                ClearBitParameter(6, 8)  ''To cLear Bit 8 of  Unit_Configuration Register 

                'Turbo Mode Disable
                'Clearing Turbo Defrost Enable for R2A/R4A Models 
                ClearBitParameter(9, 8)

                If CheckBitParameter(6, 6) Then
                    'Turbo Defrost Enable for Cooling Models 
                    SetBitParameter(9, 9)
                Else
                    'Turbo Defrost Disable for Heating Models 
                    ClearBitParameter(9, 9)
                End If

            Case Is = 5
                comdTemp = ChangeParameterValue(2, 5)
                ' Function 5 also forces parameter 11 to 1.
                ' ControlSourceAir_SelectionChangeCommitted likewise picks 1 rather than 2 for
                ' MODBUS when the function is 5.
                comdTemp = ChangeParameterValue(11, 1)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)

        End Select

        ' SelectedIndex is -1 when no fluid is selected, and that -1 is written as parameter 30.
        ChangeParameterValue(30, CShort(IndoorFluidTypeDropBox.SelectedIndex))   'Indoor fluid selection 

        ClearBitParameter(6, 1)  'Emergency Dry Contact Input Enable Low = Enabled 
        ' Bits changed inside the cases reach the controller only through these whole-register
        ' writes of 6, 9 and 8, so the writes must stay after the Select. For function 4 they also
        ' send the bit 4 to 7 changes of register 9.
        ChangeParameterValue(6, CShort(eepromparameters(6)))

        ChangeParameterValue(9, CShort(eepromparameters(9)))

        ChangeParameterValue(8, CShort(eepromparameters(8)))

        SendReadParameters()

    End Sub

    Private Sub NumberOfStages_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NumberOfStagesDropBox.SelectionChangeCommitted

        Dim Register_Value As UInt16

        If NumberOfStagesDropBox.SelectedIndex = 1 Then
            Register_Value = SetBitParameter(6, 12)
            ' CShort throws OverflowException when bit 15 of the word is set, so a register word
            ' sent this way must stay below 32768.
            ChangeParameterValue(6, CShort(Register_Value))
            If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then

                SetBitParameter(8, 1)  'HP LimitEnable
                SetBitParameter(8, 5)  'Enable Discharge Temperature Protection
                SetBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
                SetBitParameter(9, 1)   'Turbo Mode Enable
            Else
                ' When eepromparameters(0) is neither 20 nor 21, turbo bit 1 of register 9 is left
                ' as it is.
                ClearBitParameter(8, 1)  'HP LimitEnable
                ClearBitParameter(8, 5)  'Enable Discharge Temperature Protection
                ClearBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES

            End If
        Else
            ' Any index other than 1 takes this path, including -1 when nothing is selected.
            Register_Value = ClearBitParameter(6, 12)
            ChangeParameterValue(6, CShort(Register_Value))

            ClearBitParameter(8, 1)  'HP LimitEnable
            ClearBitParameter(8, 5)  'Enable Discharge Temperature Protection
            ClearBitParameter(8, 7)  'Dew Point Input Enable - ALWAYS DISABLE FOR SOLID HEATING SERIES
            ClearBitParameter(9, 1)   'Turbo Mode Disable
        End If

        ChangeParameterValue(8, CShort(eepromparameters(8)))
        ChangeParameterValue(9, CShort(eepromparameters(9)))
        SendReadParameters()


    End Sub


    Private Sub RefrigerantType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles RefrigerantTypeDropBox.SelectionChangeCommitted
        Dim compTemp As String
        Dim DefaultOption1 As UInt16

        frmSeries_Residential.Close()
        frmSeries_ComW.Close()

        ' Parameter 3 stores the list index, and the Case comments name the refrigerant at each
        ' index.
        ChangeParameterValue(3, CShort(RefrigerantTypeDropBox.SelectedIndex))


        Select Case RefrigerantTypeDropBox.SelectedIndex

            Case Is = 0 'R22
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                DefaultOption1 = 375

                If eepromparameters(0) = 20 Then
                    ChangeParameterValue(71, 132)
                Else
                    ChangeParameterValue(71, 122)
                End If

                ChangeParameterValue(12, 108)
                ChangeParameterValue(14, 108)   'Discharge Pressure High Cutout 
                ChangeParameterValue(16, 100)   'Discharge Pressure Low Cutout 
            Case Is = 1, Is = 4 ' R407C and R32
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                DefaultOption1 = 275
                ChangeParameterValue(71, 122)
                ChangeParameterValue(12, 108)
                ChangeParameterValue(14, 108)
                ChangeParameterValue(16, 100)   'Discharge Pressure Low Cutout 

            ' R410A writes nothing beyond parameter 3. DefaultOption1 stays 0 for R410A and for
            ' any index outside 0 to 6, so parameter 203 is then written as 0.
            Case Is = 2 'R410A
            Case Is = 3 ' R134A
                ' R134A does not write parameter 5, which keeps its previous value.
                ChangeParameterValue(4, 6)
                DefaultOption1 = 225
                ChangeParameterValue(71, 162)
                ChangeParameterValue(12, 140)   'Discharge Pressure High Cutout Parameter for R134A
                ChangeParameterValue(14, 140)   'Discharge Pressure High Cutout Parameter for R134A
                ChangeParameterValue(16, 130)   'Discharge Pressure Low Cutout Parameter for R134A
                If eepromparameters(0) = 13 Then
                    ChangeParameterValue(24, 0) 'Heating Load Limiting Setpoint 1
                    ChangeParameterValue(25, 0) 'Heating Load Limiting Setpoint 2
                End If

            Case Is = 5 'R417a
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 6)
                DefaultOption1 = 225
                ChangeParameterValue(71, 162)
                ChangeParameterValue(12, 140)   'Discharge Pressure High Cutout Parameter
                ChangeParameterValue(14, 140)   'Discharge Pressure High Cutout Parameter
                ChangeParameterValue(16, 130)   'Discharge Pressure Low Cutout Parameter

            Case Is = 6 'R448a
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                DefaultOption1 = 160
                If eepromparameters(0) = 20 Then
                    ChangeParameterValue(71, 132)
                Else
                    ChangeParameterValue(71, 122)
                End If
                ChangeParameterValue(12, 108)
                ChangeParameterValue(14, 108)   'Discharge Pressure High Cutout 
                ChangeParameterValue(16, 100)   'Discharge Pressure Low Cutout 

        End Select
        SetDischargeControlLimits()
        ' DefaultOption1 is 0 unless one of the cases above set it.
        ChangeParameterValue(203, CShort(DefaultOption1))
        SendReadParameters()
    End Sub

    Private Sub EEVSteps_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles EEVStepsDropBox.SelectionChangeCommitted

        Select Case EEVStepsDropBox.SelectedIndex
            Case Is = 0  '2500
                ChangeParameterValue(156, 2500)
            Case Is = 1  '1596
                ChangeParameterValue(156, 1596)
            Case Is = 2  '3193
                ChangeParameterValue(156, 3193)
            Case Is = 3  '6386
                ChangeParameterValue(156, 6386)
            ' This is also taken for -1, so an empty selection writes 2500.
            Case Else  '2500
                ChangeParameterValue(156, 2500)
        End Select
        DelaySendReadParameters()

    End Sub
    Private Sub OutdoorFanDropBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles OutdoorFanMaxReductionDropBox.SelectionChangeCommitted

        Select Case OutdoorFanMaxReductionDropBox.SelectedIndex

            ' Items 0 to 5 write five times the index, so item 3 writes 15.
            Case Is = 0
                ChangeParameterValue(54, 0)
            Case Is = 1
                ChangeParameterValue(54, 5)
            Case Is = 2
                ChangeParameterValue(54, 10)
            Case Is = 3
                ChangeParameterValue(54, 15)
            Case Is = 4
                ChangeParameterValue(54, 20)
            Case Is = 5
                ChangeParameterValue(54, 25)
            Case Is = 6
                ' Parameter 1 is the size index, and only sizes 8, 9 and 10 may go past 25. Item 7
                ' writes 35 for size index 9 but 25 for size index 6.
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 30)
                Else
                    ChangeParameterValue(54, 25)
                End If

            Case Is = 7
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 35)
                Else
                    ChangeParameterValue(54, 25)
                End If
            Case Is = 8
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 40)
                Else
                    ChangeParameterValue(54, 25)
                End If

            ' This is also taken for -1 when nothing is selected, which writes 0.
            Case Else
                ChangeParameterValue(54, 0)
        End Select

        DelaySendReadParameters()


    End Sub


    Private Sub ControlSourceAir_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ControlSourceAirDropBox.SelectionChangeCommitted

        ' An item other than these three strings writes neither 10 nor 11, but still clears the
        ' register 6 bits below.
        If ControlSourceAirDropBox.SelectedItem = "BACnet" Then
            ChangeParameterValue(10, 0)
            ChangeParameterValue(11, 0)

        ElseIf ControlSourceAirDropBox.SelectedItem = "Signals" Then
            ChangeParameterValue(10, 1)
            ' Parameter 11 is set only when it is 0, so a hydronic source already chosen is kept.
            ' Only BACnet resets both 10 and 11 to 0.
            If eepromparameters(11) = 0 Then
                ChangeParameterValue(11, 1)
            End If
        ElseIf ControlSourceAirDropBox.SelectedItem = "MODBUS" Then
            ChangeParameterValue(10, 2)

            If eepromparameters(11) = 0 Then

                ' Function 5 gets 1 instead of 2, matching the value function 5 itself writes to
                ' parameter 11.
                If eepromparameters(2) = 5 Then
                    ChangeParameterValue(11, 1)
                Else
                    ChangeParameterValue(11, 2)
                End If
            End If

        End If

        ClearBitParameter(6, 8)  'To clear Unit_configuration register
        ClearBitParameter(6, 1)  'To clear Unit_configuration register 
        ChangeParameterValue(6, CShort(eepromparameters(6)))

        '---check if "Manual Override" button is checked.Then change it to uncheck and to go to "Remote Unit" mode
        '----Else directly go to"Remote Unit" mode
        If frmJALNODEXMain.ManualOverrideButton.Checked = True Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If

        DelaySendReadParameters()
    End Sub

    Private Sub ControlSourceHyd_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ControlSourceHydDropBox.SelectionChangeCommitted

        ' Index 0 sets both 11 and 10 to 0, like BACnet on the air side. Indices 1 and 2 write
        ' their own index to 11. They fill 10 only when it is 0, with 2 when eepromparameters(0)
        ' is 12 and 1 otherwise. Other indices write neither.
        If ControlSourceHydDropBox.SelectedIndex = 0 Then
            ChangeParameterValue(11, 0)
            ChangeParameterValue(10, 0)
        ElseIf ControlSourceHydDropBox.SelectedIndex = 1 Then
            ChangeParameterValue(11, 1)
            If eepromparameters(10) = 0 Then
                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(10, 2)
                Else
                    ChangeParameterValue(10, 1)
                End If
            End If
        ElseIf ControlSourceHydDropBox.SelectedIndex = 2 Then
            ChangeParameterValue(11, 2)
            If eepromparameters(10) = 0 Then
                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(10, 2)
                Else
                    ChangeParameterValue(10, 1)
                End If
            End If

        End If

        ClearBitParameter(6, 8)  'To clear Unit_configuration register
        ClearBitParameter(6, 1)  'To clear Unit_configuration register 
        ' Clearing bit 6 undoes setpoint method index 1. Bits 8 and 9 of register 9, cleared
        ' below, are the bits that method sets.
        ClearBitParameter(6, 6) 'To Clear Bit 6 of Unit_ConfigurationType Register
        ChangeParameterValue(6, CShort(eepromparameters(6)))

        SetBitParameter(7, 12)  '  sets Bit 12 of Unit_Configuration2 Register  ---- Disable RA offset
        SetBitParameter(7, 13)  '  sets Bit 13 of Unit_Configuration2 Register  ---- Disable RA offset
        ChangeParameterValue(7, CShort(eepromparameters(7)))

        'Turbo Mode Disable
        'Clearing Turbo Defrost Enable for R2A/R4A Models 
        ClearBitParameter(9, 9)
        ClearBitParameter(9, 8)
        ChangeParameterValue(9, CShort(eepromparameters(9)))

        '---check if "Manual Override" button is checked.Then change it to uncheck and to go to "Remote Unit" mode
        '----Else directly go to"Remote Unit" mode
        If frmJALNODEXMain.ManualOverrideButton.Checked = True Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If

        SendReadParameters()

    End Sub

    Private Sub JumperSetpointProbes_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles SetpointMethodDropBox.SelectionChangeCommitted
        'c2A4  1 - Conf jumper, DHW probe charges:  (1- WC) (0 - WH)
        If SetpointMethodDropBox.SelectedIndex = 1 Then
            SetBitParameter(6, 6)

            ' Bit 8 of register 6 is cleared by the function handler and by both control source
            ' handlers. After any of them this test is false and the hot tank branch runs.
            If CheckBitParameter(6, 8) Then

                'there are no names from factory

                ChangeParameterValue(120, 100)

                ChangeParameterValue(121, 0)   'Accuracy high for 10k
                ' Str puts a leading space before a non-negative number. Trim removes it from the
                ' object index, but the unit number keeps it.
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI4)) & " " & "Cold_Tank(CTS)")  'changes name
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI4)) & " " & Str(UnitNames(3).Unit))    'changes unit to Temp

                SetBitParameter(9, 8)  'Turbo Defrost Enable
            Else
                'there are no names from factory
                ChangeParameterValue(123, 100)
                ChangeParameterValue(124, 0)   'Accuracy high for 10k also 4 decimal places done
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI5)) & " " & "Hot_Tank(HTS)")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI5)) & " " & Str(UnitNames(3).Unit))
                SetBitParameter(9, 9)  'Turbo Defrost Enable
            End If
        Else
            ' Any index other than 1 clears both tank bits of register 9, whichever branch set
            ' them.
            ClearBitParameter(6, 6)
            ClearBitParameter(6, 1)  'To clear Unit_configuration register 
            ClearBitParameter(9, 9)
            ClearBitParameter(9, 8)
        End If

        ChangeParameterValue(6, CShort(eepromparameters(6)))
        ChangeParameterValue(9, CShort(eepromparameters(9)))
        SendReadParameters()

    End Sub

    Private Sub JumperPriority_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AirHydPriorityDropBox.SelectionChangeCommitted
        Dim Temp_Reg_Val As UInt16

        ' Bit 0 of register 6 holds the priority. Index 1 sets it, and every other index,
        ' including -1, clears it.
        If AirHydPriorityDropBox.SelectedIndex = 1 Then
            Temp_Reg_Val = SetBitParameter(6, 0)
            ChangeParameterValue(6, CShort(Temp_Reg_Val))
        Else
            Temp_Reg_Val = ClearBitParameter(6, 0)
            ChangeParameterValue(6, CShort(Temp_Reg_Val))
        End If
        SendReadParameters()


    End Sub

End Class
