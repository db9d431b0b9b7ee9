''' <summary>
''' Shows a warning prompt when the form instance is built and, only if the user answers Yes, lists
''' the controller's parameters in a grid whose cells can be edited one at a time. LoadNames puts
''' one name per row, and the row index is the parameter index everywhere else. UpdateForm copies
''' Gen2_Objects.eepromparameters(i) into column 1 of row i, and CellEndEdit sends an edited value
''' with its row number to Gen2_Objects.ChangeParameterValue. UpdateForm only rewrites the grid when
''' Gen2_Objects.ParameterChanged differs from the value it last saw, so repeated calls leave
''' unchanged cells alone. The Yes answer held in response gates Load and every UpdateForm call, and
''' any other answer closes the form.
''' </summary>
Public Class frmParameters
    ''' <summary>
    ''' Holds the ParameterChanged value that was current at the last copy into the grid; UpdateForm
    ''' compares against it to decide whether to refill.
    ''' </summary>
    Dim OldParameterChanged As System.UInt16
    ''' <summary>
    ''' Chr(13) inserts carriage returns so the warning shows on three lines.
    ''' </summary>
    Dim msg As Object = "WARNING!!!" + Chr(13) + "Changing System Parameters could cause the system to operate improperly. " + Chr(13) + "Do you wish to continue?"
    Dim title As Object = "System Parameters"
    ''' <summary>
    ''' OR-ing vbOKCancel (1) with vbAbortRetryIgnore (2) gives 3, the Yes/No/Cancel button set, so
    ''' the only answers are Yes, No or Cancel, and Load tests for vbYes. vbCritical (16) Or
    ''' vbQuestion (32) gives 48 as the icon bits, and vbMsgBoxSetForeground brings the box to the
    ''' foreground.
    ''' </summary>
    Dim style As Object = vbOKCancel Or vbAbortRetryIgnore Or vbCritical Or vbQuestion Or vbMsgBoxSetForeground
    ''' <summary>
    ''' The prompt runs as a field initializer, so it appears while the instance is being
    ''' constructed, before Load and before any rows exist. The answer is kept for the life of the
    ''' instance, and a new prompt needs a new instance.
    ''' </summary>
    Dim response As Object = MsgBox(msg, style, title)

    Private Sub frmParameters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaches the form as an MDI child of frmJALNODEXMain, so the Click and DoubleClick
        ' handlers below reorder it among the other child windows.
        Me.MdiParent = frmJALNODEXMain

        ' Names must be loaded before UpdateForm, because UpdateForm writes into existing rows by
        ' index and creates none of its own.
        If response = vbYes Then
            LoadNames()
            UpdateForm()
        Else
            ' No or Cancel closes the form from inside Load, so no rows are built and nothing is
            ' read or written.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Builds 212 rows, indices 0 to 211, with the name in cell 0 and cell 1 left for the value.
    ''' The order is the parameter map: UpdateForm and CellEndEdit both use the row index as the
    ''' parameter index. Inserting, removing or moving a row shifts every later name onto another
    ''' parameter's value, and the fixed colour indices at the end must move with it.
    ''' </summary>
    Private Sub LoadNames()
        ParameterList.Rows.Clear()  'Always clear rows befor entering since form could be called twice
        ' Row 0. A one-element array fills only the first column, leaving the value cell empty
        ' until UpdateForm runs.
        ParameterList.Rows.Add(New String() {"MODEL SERIES"})                      'MODEL SERIES... HEATPUMP or HYD
        ParameterList.Rows.Add(New String() {"MODEL SIZE"})                      'MODEL SIZE
        ParameterList.Rows.Add(New String() {"MODEL FUNCTION"})                      'MODEL FUNCTION
        ParameterList.Rows.Add(New String() {"REFRIGERANT_TYPE "})                      'REFRIGERANT_TYPE
        ParameterList.Rows.Add(New String() {"HEATING_SUPERHEAT_SETPOINT"})          'HEATING_SUPERHEAT_SETPOINT
        ParameterList.Rows.Add(New String() {"COOLING_SUPERHEAT_SETPOINT"})          'COOLING_SUPERHEAT_SETPOINT
        ParameterList.Rows.Add(New String() {"JUMPERS"})                               'JUMPERS
        ParameterList.Rows.Add(New String() {"JUMPERS2"})                               'JUMPERS2
        ParameterList.Rows.Add(New String() {"ALARM_MASKS"})                   'alarm masks
        ParameterList.Rows.Add(New String() {"TS_FAULT_MASKS"})                    'TS fault masks
        ParameterList.Rows.Add(New String() {"CONTROL_SOURCE_ AIR"})                   'CONTROL_SOURCE_ AIR
        ParameterList.Rows.Add(New String() {"CONTROL_SOURCE_ HYD"})                   'CONTROL_SOURCE_ HYD
        ParameterList.Rows.Add(New String() {"Y1A_SETPOINT_HEAT"})                   'Y1A_SETPOINT_HEAT
        ParameterList.Rows.Add(New String() {"Y1A_DIF_HEAT"})                  'Y1A_DIF_HEAT
        ParameterList.Rows.Add(New String() {"Y2A_SETPOINT_HEAT"})                  'Y2A_SETPOINT_HEAT
        ParameterList.Rows.Add(New String() {"Y2A_DIF_HEAT"})                  'Y2A_DIF_HEAT
        ParameterList.Rows.Add(New String() {"Y3A_SETPOINT_HEAT"})                  'Y3A_SETPOINT_HEAT
        ParameterList.Rows.Add(New String() {"Y3A_DIF_HEAT"})                  'Y3A_DIF_HEAT
        ParameterList.Rows.Add(New String() {"Y3A_TIMEDELAY"})                  'Y3A_timedelay
        ParameterList.Rows.Add(New String() {"Y2A_SETPOINT_COOL"})                  'Y2A_SETPOINT_COOL
        ParameterList.Rows.Add(New String() {"Y2A_DIF_COOL"})                  'Y2A_DIF_COOL
        ParameterList.Rows.Add(New String() {"Y1A_SETPOINT_COOL"})                   'Y1A_SETPOINT_COOL
        ParameterList.Rows.Add(New String() {"Y1A_DIF_COOL"})                  'Y1A_DIF_COOL
        ParameterList.Rows.Add(New String() {"S2_TIMED_ON (mins)"})                   'S2_TIMED_ON
        ParameterList.Rows.Add(New String() {"AUX_STAGE1_DELAY (mins)"})                   'AUX_STAGE1_DELAY
        ParameterList.Rows.Add(New String() {"AUX_STAGE2_DELAY (mins)"})                   'AUX_STAGE2_DELAY
        ParameterList.Rows.Add(New String() {"Aux Only Temperature"})                   'Aux Only Temperature
        ParameterList.Rows.Add(New String() {"Outdoor Reset Factor Heating Mode"})                   'ORF Heating Mode
        ParameterList.Rows.Add(New String() {"ICR Sampling ON Time (secs)"})                   'ICR Sampling ON Time (secs)
        ParameterList.Rows.Add(New String() {"ICR Sampling OFF Time (mins)"})                   'ICR Sampling OFF Time (mins)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"INDOOR_FLUID_TYPE"})
        ParameterList.Rows.Add(New String() {"INDOOR_FLUID_MIX"})
        ParameterList.Rows.Add(New String() {"OUTDOOR_FLUID_TYPE"})
        ParameterList.Rows.Add(New String() {"OUTDOOR_FLUID_MIX"})
        '==================================================================================

        '==================================================================================
        ParameterList.Rows.Add(New String() {"SHORT_CYCLE_DELAY (mins)"})                   'SHORT_CYCLE_DELAY(MINS)
        ParameterList.Rows.Add(New String() {"ODFLOW_ALARM_DELAY (mins)"})                   'ODFLOW_ALARM_DELAY(MINS)
        ParameterList.Rows.Add(New String() {"ODFLOW_MAX_COUNT"})                   'ODFLOW_MAX_COUNT
        ParameterList.Rows.Add(New String() {"ODFLOW_COUNT_TIME (hours)"})                   'ODFLOW_COUNT_TIME(HOURS)
        ParameterList.Rows.Add(New String() {"IGNORE_ODFLO_START (secs)"})                   'IGNORE_ODFLO_START(SECS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"IDFLOW_ALARM_DELAY (mins)"})                   'IDFLOW_ALARM_DELAY(MINS)
        ParameterList.Rows.Add(New String() {"IDFLOW_MAX_COUNT"})                   'IDFLOW_MAX_COUNT
        ParameterList.Rows.Add(New String() {"IDFLOW_COUNT_TIME (hours)"})                   'IDFLOW_COUNT_TIME(HOURS)
        ParameterList.Rows.Add(New String() {"IGNORE_IDFLO_START (secs)"})                   'IGNORE_IDFLO_START(SECS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"PM_DELAY (mins)"})                   'PM_DELAY(MINS)
        ParameterList.Rows.Add(New String() {"PM_MAX_COUNT"})                   'PM_MAX_COUNT
        ParameterList.Rows.Add(New String() {"PM_COUNT_TIME (hours)"})                   'PM_COUNT_TIME(HOURS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"CM_DELAY (mins)"})                   'CM_DELAY(mins)
        ParameterList.Rows.Add(New String() {"CM_MAX_COUNT"})                   'CM_MAX_COUNT
        ParameterList.Rows.Add(New String() {"CM_COUNT_TIME (hours)"})                   'CM_COUNT_TIME(HOURS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"CS_DELAY (mins)"})                   'CS_DELAY(MINS)
        ParameterList.Rows.Add(New String() {"CS_MAX_COUNT"})                   'CS_MAX_COUNT
        ParameterList.Rows.Add(New String() {"CS_COUNT_TIME (hours)"})                   'CS_COUNT_TIME(HOURS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"Heat / Cool Delay (mins)"})                   'Heat / Cool Delay (mins)
        ParameterList.Rows.Add(New String() {"Water Valve Delay (secs)"})                   'Water Valve Delay (secs)
        ParameterList.Rows.Add(New String() {"Outdoor Fan Max Reduction (%)"})                   'Outdoor Fan Max Reduction (%)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"LOW_PRES_TRIP_HEAT or WC Stage1"})                   'LOW_PRES_TRIP_HEAT
        ParameterList.Rows.Add(New String() {"LOW_PRES_TRIP_COOL or WC Stage2"})                   'LOW_PRES_TRIP_COOL
        ParameterList.Rows.Add(New String() {"LOW_PRES_DELAY_HEAT (mins)"})                   'LOW_PRES_DELAY_HEAT(MINS)
        ParameterList.Rows.Add(New String() {"LOW_PRES_DELAY_COOL (mins)"})                   'LOW_PRES_DELAY_COOL(MINS)
        ParameterList.Rows.Add(New String() {"LOW_PRES_MAX_COUNT"})                   'LOW_PRES_MAX_COUNT
        ParameterList.Rows.Add(New String() {"LOW_PRES_COUNT_TIME (hours)"})                   'LOW_PRES_COUNT_TIME(HOURS)
        ParameterList.Rows.Add(New String() {"IGNORE_LOW_START_HEAT (secs)"})                   'IGNORE_LOW_START_HEAT(SECS)
        ParameterList.Rows.Add(New String() {"IGNORE_LOW_START_COOL (secs)"})                   'IGNORE_LOW_START_COOL(SECS)
        ParameterList.Rows.Add(New String() {"IGNORE_LOW_LOOP (secs)"})                   'IGNORE_LOW_LOOP(SECS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"HIGH_PRES_TRIP HEAT or WC Stage1"})                   'HIGH_PRES_TRIP_HEAT
        ParameterList.Rows.Add(New String() {"HIGH_PRES_TRIP COOL or WC Stage2"})                   'HIGH_PRES_TRIP_COOL
        ParameterList.Rows.Add(New String() {"HIGH_PRES_DELAY_HEAT (mins)"})                   'HIGH_PRES_DELAY_HEAT(MINS)
        ParameterList.Rows.Add(New String() {"HIGH_PRES_DELAY_COOL (mins)"})                   'HIGH_PRES_DELAY_COOL(MINS)
        ParameterList.Rows.Add(New String() {"HIGH_PRES_MAX_COUNT"})                   'HIGH_PRES_MAX_COUNT
        ParameterList.Rows.Add(New String() {"HIGH_PRES_COUNT_TIME (hours)"})                   'HIGH_PRES_COUNT_TIME(HOURS)
        '==================================================================================
        ParameterList.Rows.Add(New String() {"LOC_PRES"})                   'LOC_PRES
        '==================================================================================
        '==================================================================================
        ParameterList.Rows.Add(New String() {"HYDRONIC HIGH TEMP LIMIT"})                   'HYD_DISCH_HIGH_LIMIT
        ParameterList.Rows.Add(New String() {"HYDRONIC LOW TEMP LIMIT (INDOOR)"})               'HYD_DISCH_LOW_LIMIT
        '==================================================================================
        '==================================================================================
        ParameterList.Rows.Add(New String() {"FHS_MAX"})                   'FHS_MAX 
        ParameterList.Rows.Add(New String() {"FHS_G"})                   'FHS_G 
        ParameterList.Rows.Add(New String() {"FHS_Y1_HEAT"})                   'FHS_Y1_HEAT 
        ParameterList.Rows.Add(New String() {"FHS_Y2_HEAT"})                   'FHS_Y2_HEAT 
        ParameterList.Rows.Add(New String() {"FHS_W2"})                   'FHS_W2 
        ParameterList.Rows.Add(New String() {"FHS_Y1_COOL"})                   'FHS_Y1_COOL 
        ParameterList.Rows.Add(New String() {"FHS_Y2_COOL"})                   'FHS_Y2_COOL 
        ParameterList.Rows.Add(New String() {"FHS_AR_ADJUST"})                   'FHS_AR_ADJUST 
        '==================================================================================
        ParameterList.Rows.Add(New String() {"HYDRONIC LOW TEMP LIMIT (OUTDOOR)"})               'HYD_DISCH_LOW_LIMIT_WC
        '==================================================================================
        ParameterList.Rows.Add(New String() {"Serial Num MM YY"})
        ParameterList.Rows.Add(New String() {"Serial Number"})
        ' The Unused rows, 84 to 87, still take indices so that BACnet Max Info Frames stays at
        ' row 88. Dropping them would shift it and everything after it.
        ParameterList.Rows.Add(New String() {"Unused"})
        ParameterList.Rows.Add(New String() {"Unused"})
        ParameterList.Rows.Add(New String() {"Unused"})
        ParameterList.Rows.Add(New String() {"Unused"})
        ParameterList.Rows.Add(New String() {"BACnet Max Info Frames"})
        ParameterList.Rows.Add(New String() {"S1_START_DELAY_HEAT (secs)"})
        ParameterList.Rows.Add(New String() {"S1_START_DELAY_COOL (secs)"})
        ParameterList.Rows.Add(New String() {"EEV_START_DELAY_HEAT (secs)"})
        ParameterList.Rows.Add(New String() {"EEV_START_DELAY_COOL (secs)"})
        ParameterList.Rows.Add(New String() {"S1_START_POS_HEAT (% x10)"})
        ParameterList.Rows.Add(New String() {"S1_START_POS_COOL (% x10)"})
        ParameterList.Rows.Add(New String() {"S2_START_BOOST_HEAT (% x10)"})
        ParameterList.Rows.Add(New String() {"S2_START_BOOST_COOL (% x10)"})
        ParameterList.Rows.Add(New String() {"EEV_SHUTDOWN_POSITION (% x10)"})
        ParameterList.Rows.Add(New String() {"EEV_MIN_POSITION (% x10)"})
        ParameterList.Rows.Add(New String() {"Compressor#1 Run Hours"})
        ParameterList.Rows.Add(New String() {"Compressor#1 Number of Starts"})
        ParameterList.Rows.Add(New String() {"Compressor#2 Run Hours"})
        ParameterList.Rows.Add(New String() {"Compressor#2 Number of Starts"})
        ParameterList.Rows.Add(New String() {"Evaporator Fan Setpoint (PSIG)"})
        ParameterList.Rows.Add(New String() {"Condenser Fan Setpoint (PSIG)"})
        ParameterList.Rows.Add(New String() {"Outdoor Fan Max Speed %"})
        ParameterList.Rows.Add(New String() {"Outdoor Fan P Heating"})
        ParameterList.Rows.Add(New String() {"Outdoor Fan P Cooling"})
        '==================================================================================
        ParameterList.Rows.Add(New String() {"AI0_MULT (x100)"}) 'int16 and uint8
        ParameterList.Rows.Add(New String() {"AI_0_OFFSET"})     'int16
        ParameterList.Rows.Add(New String() {"AI_0_UNIT"})     'uint8

        ParameterList.Rows.Add(New String() {"AI_1_MULT (x100)"})
        ParameterList.Rows.Add(New String() {"AI_1_OFFSET"})
        ParameterList.Rows.Add(New String() {"AI_1_UNIT"})   'f/c offset

        ParameterList.Rows.Add(New String() {"AI_2_MULT (x100)"})
        ParameterList.Rows.Add(New String() {"AI_2_OFFSET"})
        ParameterList.Rows.Add(New String() {"AI_2_UNIT"})     'f/c offset

        ParameterList.Rows.Add(New String() {"AI_3_MULT (x100)"})
        ParameterList.Rows.Add(New String() {"AI_3_OFFSET"})
        ParameterList.Rows.Add(New String() {"AI_3_UNIT"})     'psi/bar offset

        ParameterList.Rows.Add(New String() {"AI_4_MULT (x100)"})
        ParameterList.Rows.Add(New String() {"AI_4_OFFSET"})
        ParameterList.Rows.Add(New String() {"AI_4_UNIT"})   'psi/bar offset

        ParameterList.Rows.Add(New String() {"AI_5_MULT (x100)"})
        ParameterList.Rows.Add(New String() {"AI_5_OFFSET"})
        ParameterList.Rows.Add(New String() {"AI_5_UNIT"})              'VER 91 11-20-14... VER 104
        ParameterList.Rows.Add(New String() {"FIRMWARE_VERSION"})

        '==================================================================================
        ParameterList.Rows.Add(New String() {"BACnet MAC Address"})
        ParameterList.Rows.Add(New String() {"BACnet Baudrate"})
        ParameterList.Rows.Add(New String() {"BACnet_ID_LOW (Instance#)"})
        ParameterList.Rows.Add(New String() {"BACnet_ID_HIGH"})
        ParameterList.Rows.Add(New String() {"BACnet Max Master"})
        '==================================================================================
        ParameterList.Rows.Add(New String() {"EEV1 P Secs for Proportional"})
        ParameterList.Rows.Add(New String() {"EEV1 I Secs for Integral"})
        ParameterList.Rows.Add(New String() {"EEV1 D Secs for Derivative (0 to disable)"})

        ParameterList.Rows.Add(New String() {"EEV2 P Secs for Proportional"})
        ParameterList.Rows.Add(New String() {"EEV2 I Secs for Integral"})
        ParameterList.Rows.Add(New String() {"EEV2 D Secs for Derivative (0 to disable)"})

        ParameterList.Rows.Add(New String() {"ESX1_P"})
        ParameterList.Rows.Add(New String() {"ESX1_I"})
        ParameterList.Rows.Add(New String() {"ESX1_D"})
        ParameterList.Rows.Add(New String() {"ESX2_P"})
        ParameterList.Rows.Add(New String() {"ESX2_I"})
        ParameterList.Rows.Add(New String() {"ESX2_D"})
        ParameterList.Rows.Add(New String() {"ESX3_P"})
        ParameterList.Rows.Add(New String() {"ESX3_I"})
        ParameterList.Rows.Add(New String() {"ESX3_D"})
        ParameterList.Rows.Add(New String() {"ESX4_P"})
        ParameterList.Rows.Add(New String() {"ESX4_I"})
        ParameterList.Rows.Add(New String() {"ESX4_D"})
        ParameterList.Rows.Add(New String() {"ESX5_P"})
        ParameterList.Rows.Add(New String() {"ESX5_I"})
        ParameterList.Rows.Add(New String() {"ESX5_D"})
        ParameterList.Rows.Add(New String() {"ESX6_P"})
        ParameterList.Rows.Add(New String() {"ESX6_I"})
        ParameterList.Rows.Add(New String() {"ESX6_D"})
        ParameterList.Rows.Add(New String() {"EEV1 & 2 Valve Range (Steps)"})
        ParameterList.Rows.Add(New String() {"PID BASE TIMEBASE (secs)"})
        ParameterList.Rows.Add(New String() {"INTEGRAL TIMEBASE"})
        ParameterList.Rows.Add(New String() {"P_MULTIPLIER (/100)"})
        ParameterList.Rows.Add(New String() {"CROSSOVER_COUNT"})
        ' Rows marked Not Used, here and in the NPID group, keep their places so that the EEV1 and
        ' EEV2 position rows between them stay on their parameter indices.
        ParameterList.Rows.Add(New String() {"PID MAX  Not Used"})
        ParameterList.Rows.Add(New String() {"PID L10  Not Used"})
        ParameterList.Rows.Add(New String() {"PID L9   Not Used"})
        ParameterList.Rows.Add(New String() {"EEV2 D_pos    (Steps per 0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"EEV2 Pexp_pos (Exponential power * 100)"})
        ParameterList.Rows.Add(New String() {"EEV2 P_pos    (Steps per 0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"PID L5   Not Used"})
        ParameterList.Rows.Add(New String() {"PID L4   Not Used"})
        ParameterList.Rows.Add(New String() {"EEV1 D_pos    (Steps per 0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"EEV1 Pexp_pos (Exponential power * 100)"})
        ParameterList.Rows.Add(New String() {"EEV1 P_pos    (Steps per 0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"EEV1 P_neg    (Steps per -0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"EEV1 Pexp_neg (Exponential power * 100)"})
        ParameterList.Rows.Add(New String() {"EEV1 D_neg    (Steps per -0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"NPID L4  Not Used"})
        ParameterList.Rows.Add(New String() {"NPID L5  Not Used"})
        ParameterList.Rows.Add(New String() {"EEV2 P_neg    (Steps per -0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"EEV2 Pexp_neg (Exponential power * 100)"})
        ParameterList.Rows.Add(New String() {"EEV2 D_neg    (Steps per -0.2F of SH Error)"})
        ParameterList.Rows.Add(New String() {"NPID L9  Not Used"})
        ParameterList.Rows.Add(New String() {"NPID L10 Not Used"})
        ParameterList.Rows.Add(New String() {"NPID MAX Not Used"})
        '==================================================================================
        '==================================================================================
        ParameterList.Rows.Add(New String() {"CAL SUCTION 1"})    'CAL_SUCTION
        ParameterList.Rows.Add(New String() {"CAL DISCHARGE 1"})    'CAL_DISCHARGE
        ParameterList.Rows.Add(New String() {"CAL SUCTION TEMP 1"})    'CAL_SUCTION_TEMP
        ParameterList.Rows.Add(New String() {"CAL SUCTION 2"})    'CAL_SUCTION
        ParameterList.Rows.Add(New String() {"CAL DISCHARGE 2"})    'CAL_DISCHARGE
        ParameterList.Rows.Add(New String() {"CAL SUCTION TEMP 2"})    'CAL_SUCTION_TEMP
        ParameterList.Rows.Add(New String() {"CAL OUTDOOR AMBIENT"})    'CAL_OUTDOOR_AMBIENT
        ParameterList.Rows.Add(New String() {"NOT USED"})
        ParameterList.Rows.Add(New String() {"CAL OUTDOOR IN"})
        ParameterList.Rows.Add(New String() {"CAL OUTDOOR OUT"})
        ParameterList.Rows.Add(New String() {"CAL INDOOR IN"})
        ParameterList.Rows.Add(New String() {"CAL INDOOR OUT"})
        '==================================================================================
        '==================================================================================
        ParameterList.Rows.Add(New String() {"MODBUS_SLAVE_ADD"})               'modbus slave address
        ParameterList.Rows.Add(New String() {"MODBUS_BAUDRATE"})                'modBusBaudRate;
        ParameterList.Rows.Add(New String() {"MODBUS_PARITY"})                  'modbusParity;
        ParameterList.Rows.Add(New String() {"MODBUS_REGISTER"})                   'MODBUS_REGISTER
        ParameterList.Rows.Add(New String() {"MODBUS_VALUE"})                     'modbusValue;
        ParameterList.Rows.Add(New String() {"MODBUS_COMMAND"})   'MODBUS_COMMAND
        '==================================================================================

        ParameterList.Rows.Add(New String() {"Datalog Rate (secs)"})                           'DATALOG_RATE
        ParameterList.Rows.Add(New String() {"Random Start (secs)"})                           'RANDOM_START_DELAY

        ParameterList.Rows.Add(New String() {"Hydronic Discharge Control Setpoint"})                           'Hydro 
        ParameterList.Rows.Add(New String() {"Max Runtime (mins)"})

        ParameterList.Rows.Add(New String() {"Room Temperature Setpoint (x100)"})
        ParameterList.Rows.Add(New String() {"Room Temperature Delta"})
        ParameterList.Rows.Add(New String() {"Room Temperature Aux Setpoint (x100)"})
        ParameterList.Rows.Add(New String() {"Room Temperature Aux Delta"})
        ParameterList.Rows.Add(New String() {"Room RH Setpoint (x100)"})
        ParameterList.Rows.Add(New String() {"Room RH Delta"})

        ' Row 211 is the last row. UpdateForm writes rows up to sizeofparameters - 2, so a
        ' sizeofparameters above 213 would address a row that does not exist.
        ParameterList.Rows.Add(New String() {"Spare"})

        ' Row 71 is HYDRONIC HIGH TEMP LIMIT, coloured red in both the name and value cells. These
        ' indices are fixed numbers rather than lookups by name, so they must change whenever rows
        ' above them are added or removed.
        ParameterList.Rows(71).Cells(0).Style.ForeColor = System.Drawing.Color.Red
        ParameterList.Rows(71).Cells(1).Style.ForeColor = System.Drawing.Color.Red

        ' Row 72 is HYDRONIC LOW TEMP LIMIT (INDOOR), shown in blue.
        ParameterList.Rows(72).Cells(0).Style.ForeColor = System.Drawing.Color.Blue
        ParameterList.Rows(72).Cells(1).Style.ForeColor = System.Drawing.Color.Blue

        ' Row 81 is HYDRONIC LOW TEMP LIMIT (OUTDOOR), shown in blue like the indoor limit.
        ParameterList.Rows(81).Cells(0).Style.ForeColor = System.Drawing.Color.Blue
        ParameterList.Rows(81).Cells(1).Style.ForeColor = System.Drawing.Color.Blue
    End Sub
    ''' <summary>
    ''' Copies the parameter values held in Gen2_Objects into column 1 of the grid, but only when
    ''' ParameterChanged has moved since the last copy. It is Public so code outside this form can
    ''' call it, and an instance the user declined closes itself instead.
    ''' </summary>
    Public Sub UpdateForm()
        If response = vbYes Then
            ' OldParameterChanged starts at 0, so the grid stays empty until ParameterChanged
            ' holds something other than 0. The test is for inequality, so any different value
            ' triggers a refill, whichever way it moved.
            If OldParameterChanged = Gen2_Objects.ParameterChanged Then
                Exit Sub
            End If

            ' Recorded before the copy, so the next call is compared against the value seen at the
            ' start of this refill.
            OldParameterChanged = Gen2_Objects.ParameterChanged
            ' A count of 0 skips the copy and leaves the grid as it was.
            If Gen2_Objects.sizeofparameters > 0 Then
                ' The loop stops at sizeofparameters - 2, so it fills sizeofparameters - 1 rows.
                ' With 213, rows 0 to 211 are filled, exactly the rows LoadNames builds. Each i
                ' addresses row i directly, so the grid needs at least that many rows.
                For i As UInt16 = 0 To Gen2_Objects.sizeofparameters - 2
                    Dim DGVA As DataGridViewCell
                    ' Item takes the column first and then the row; column 1 is the value column
                    ' beside the name.
                    DGVA = ParameterList.Item(1, i)
                    ' Setting Value from code does not raise CellEndEdit, so filling the grid
                    ' sends nothing back through ChangeParameterValue.
                    DGVA.Value = Gen2_Objects.eepromparameters(i)
                Next
            End If
        Else
            ' An instance whose prompt was not answered Yes closes when UpdateForm is called on
            ' it.
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Runs once the user finishes editing a cell. The row number goes straight to
    ''' ChangeParameterValue as the parameter index, which is why the row order in LoadNames must
    ''' match the parameter order. For example, finishing an edit of 45 on row 71 calls
    ''' ChangeParameterValue(71, 45), then SendReadParameters, and then shows the confirmation box.
    ''' </summary>
    Private Sub lstpara_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ParameterList.CellEndEdit
        Dim msg As String = "Parameters have been updated."   ' Define message.
        Dim title As String = "System Parameters"
        ' No button bits are set, so the box shows only OK; 16 Or 32 again gives icon bits 48.
        Dim style As MsgBoxStyle = vbCritical Or vbQuestion Or vbMsgBoxSetForeground

        Dim dgva As DataGridViewCell
        ' All three are UInt16. The row and column indices fit because CellEndEdit is raised for
        ' an actual cell, whose indices are not negative.
        Dim row, col, value As UInt16
        dgva = ParameterList.Rows(e.RowIndex).Cells(e.ColumnIndex)
        row = e.RowIndex
        col = e.ColumnIndex
        Dim dgvvalue As DataGridViewCell
        ' col is used only to find the edited cell; the parameter that is sent is chosen by the
        ' row alone.
        dgvvalue = ParameterList.Item(col, row)
        ' The cell value is converted to UInt16 on assignment. Non-numeric text or a number
        ' outside 0 to 65535 throws here, and nothing is sent to the unit. An empty cell sends
        ' nothing either.
        If dgvvalue.Value Is Nothing OrElse dgvvalue.Value.ToString() = "" Then
            Exit Sub
        End If
        value = dgvvalue.Value
        dgva = Nothing

        ' The write is made before SendReadParameters, which is the same call the SYNC button
        ' makes.
        Gen2_Objects.ChangeParameterValue(row, value)
        Gen2_Objects.SendReadParameters()
        ' The confirmation is shown after both calls return and does not depend on anything they
        ' report.
        MsgBox(msg, style, title)

    End Sub

    ''' <summary>
    ''' Handles the SYNCParameters button, despite the method's name. It only makes the call; the
    ''' grid itself is rewritten only by UpdateForm, and only when ParameterChanged has moved.
    ''' </summary>
    Private Sub Refresh1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYNCParameters.Click
        Gen2_Objects.SendReadParameters()

    End Sub

    ''' <summary>
    ''' Handles Me.Resize rather than a grid event. The grid keeps 88 pixels of height and 30 of
    ''' width clear, so a 600 by 400 form gives a 570 by 312 grid.
    ''' </summary>
    Private Sub ParameterList_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ParameterList.Height = Me.Height - 88
        ParameterList.Width = Me.Width - 30
    End Sub

    ''' <summary>
    ''' Clicking the form's background raises it above the other MDI children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Double-clicking the background sends the form behind the other windows, and a single click
    ''' brings it back.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
