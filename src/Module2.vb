Module Module2
    '*********************************************
    ' Board object table: one entry per OBJECT_INDEX_E
    ' member, filled by Gen2_Objects.DecodeObject
    '*********************************************
    Structure BAC_DATE
        Dim year As UInt16
        Dim month As Byte
        Dim day As Byte
        Dim wday As Byte
    End Structure

    Structure BAC_TIME
        Dim hour As Byte
        Dim min As Byte
        Dim sec As Byte
        Dim hundredths As Byte
    End Structure

    Structure BAC_OBJECT
        Dim devName As String
        Dim objType As UInt16
        Dim IntValue As UInt16
        Dim LongValue As UInt32
        Dim SingleValue As Single
        Dim LowLimit As Single
        Dim high_limit As Single
        Dim setpoint As Single
        Dim Elapsed_Active_Time As UInt32
        Dim bacdate As BAC_DATE
        Dim bactime As BAC_TIME
        Dim BoolValue As Boolean
        Dim newvalue As Byte
        Dim Limit_Enable As Byte
        ' status: 8 out of service, 4 overridden, 2 fault, 1 alarm; bits 4 and up are the object's own flags
        Dim status As Byte
        Dim delay As UInt16
        Dim unit As UInt16
        Dim Limit_cnt As UInt16
    End Structure

    ''' <summary>
    ''' Slot SIZE_OF_OBJECTS is one past the board's table; DecodeObject never writes it.
    ''' </summary>
    Public obj(OBJECT_INDEX_E.SIZE_OF_OBJECTS) As BAC_OBJECT
    ' Tag (byte count 1 to 4) of the last value read by DecodeTagAndValue.
    Public tagvalue As Byte
    Public BacnetDate, BacnetTime As String

    '*********************************************
    ' BACnet object types (ASHRAE 135 numbers)
    '*********************************************
    Public Enum BACNET_OBJECT_TYPE
        OBJECT_ANALOG_INPUT = 0
        OBJECT_ANALOG_OUTPUT = 1
        OBJECT_ANALOG_VALUE = 2
        OBJECT_BINARY_INPUT = 3
        OBJECT_BINARY_OUTPUT = 4
        OBJECT_BINARY_VALUE = 5
        OBJECT_DATE_VALUE = 42
        OBJECT_INTEGER_VALUE = 45
        OBJECT_TIME_VALUE = 50
    End Enum

    '*********************************************
    ' Temperature sensor faults: bit n of obj(TS_FAULTS).IntValue;
    ' same order as the enable bits of parameter 9
    '*********************************************
    Public Enum TS_FAULTS_E
        TS1_FAULT = TS_FAULT_ENABLE_E.TS1_ENABLE
        TS2_FAULT = TS_FAULT_ENABLE_E.TS2_ENABLE
        HTS_FAULT = TS_FAULT_ENABLE_E.HTS_ENABLE
        CTS_FAULT = TS_FAULT_ENABLE_E.CTS_ENABLE
        I_IN_FAULT = TS_FAULT_ENABLE_E.I_IN_ENABLE
        I_OUT_FAULT = TS_FAULT_ENABLE_E.I_OUT_ENABLE
        O_IN_FAULT = TS_FAULT_ENABLE_E.O_IN_ENABLE
        O_OUT_FAULT = TS_FAULT_ENABLE_E.O_OUT_ENABLE
        COLD_TANK_FAULT = TS_FAULT_ENABLE_E.COLD_TANK_ENABLE
        HOT_TANK_FAULT = TS_FAULT_ENABLE_E.HOT_TANK_ENABLE
    End Enum

    '*********************************************
    ' Alarm events: EV0-EV15 are bits 0-15 of the stage 1 words
    ' (ALARMS1 / PERM_ALARMS1), EV16-EV25 bits 0-9 of the stage 2
    ' words (ALARMS2 / PERM_ALARMS2)
    '*********************************************
    Public Enum PERMANENT_ALARM_E
        EV0_S1Master = 0
        EV1_S1LPSHeat
        EV2_S1LPSCool
        EV3_S1HPSHeat
        EV4_S1HPSCool
        EV5_S1LOC
        EV6_S1PM
        EV7_S1CM
        EV8_S1Status
        EV9_S1NotPumping
        EV10_CONDENSATE
        EV11_MULT_DEFROST
        EV12_TF_HYD_LPS_HEAT
        EV13_TF_HYD_HPS_HEAT
        EV14_ODFLO
        EV15_IDFLO
        EV16_S2_Master
        EV17_S2LPSHeat
        EV18_S2LPSCool
        EV19_S2_HPSHeat
        EV20_S2_HPSCool
        EV21_S2LOC
        EV22_S2PM
        EV23_S2CM
        EV24_S2Status
        EV25_S2NotPumping
    End Enum

    '*****************************************
    Public Function CheckBit(ByVal value As UInt16, ByVal bit As UInt16) As Boolean
        Return ((value >> bit) And 1) = 1
    End Function

    Public Function CheckBitParameter(ByVal index As UInt16, ByVal bit As UInt16) As Boolean
        Return CheckBit(eepromparameters(index), bit)
    End Function

    ' The bit writers change eepromparameters(index) in place and return the new word.
    Public Function SetBitParameter(ByVal index As UInt16, ByVal bit As UInt16) As UInt16
        eepromparameters(index) = eepromparameters(index) Or (1US << bit)
        Return eepromparameters(index)
    End Function

    Public Function ClearBitParameter(ByVal index As UInt16, ByVal bit As UInt16) As UInt16
        eepromparameters(index) = eepromparameters(index) And Not (1US << bit)
        Return eepromparameters(index)
    End Function

    Public Function ToggleBitParameter(ByVal index As UInt16, ByVal bit As UInt16) As UInt16
        eepromparameters(index) = eepromparameters(index) Xor (1US << bit)
        Return eepromparameters(index)
    End Function

    '*****************************************
    Public Function IsOutOfService(ByVal index As UInt16) As Boolean
        Return (obj(index).status And 8) = 8
    End Function

    Public Function IsFault(ByVal index As UInt16) As Boolean
        Return (obj(index).status And 2) = 2
    End Function

    Public Function IsAlarm(ByVal index As UInt16) As Boolean
        Return (obj(index).status And 1) = 1
    End Function

    ''' <summary>
    ''' Only the EEV position objects (70, 71) are asked. The callers show no source word, so the
    ''' object's first own status flag (bit 4, as STAGE1_STARTING or ICR_IS_SAMPLING on theirs)
    ''' is taken as "valve channel in use" (chosen here).
    ''' </summary>
    Public Function IsInUse(ByVal index As UInt16) As Boolean
        Return CheckBit(obj(index).status, 4)
    End Function

    ' Sensor n is faulted when bit n of the TS_FAULTS object is set (callers then show "NC").
    Public Function CheckTSFault(ByVal fault As TS_FAULTS_E) As Boolean
        Return CheckBit(obj(OBJECT_INDEX_E.TS_FAULTS).IntValue, fault)
    End Function

    ' Active alarm events: ALARMS1 (78) holds EV0-EV15, ALARMS2 (80) EV16-EV25.
    Public Function CheckAlarmEvent(ByVal ev As PERMANENT_ALARM_E) As Boolean
        If ev < PERMANENT_ALARM_E.EV16_S2_Master Then
            Return CheckBit(obj(OBJECT_INDEX_E.ALARMS1).IntValue, ev)
        End If
        Return CheckBit(obj(OBJECT_INDEX_E.ALARMS2).IntValue, ev - PERMANENT_ALARM_E.EV16_S2_Master)
    End Function

    ' Latched (permanent) alarm events: PERM_ALARMS1 (79) and PERM_ALARMS2 (81), same bits.
    Public Function CheckPermAlarmEvent(ByVal ev As PERMANENT_ALARM_E) As Boolean
        If ev < PERMANENT_ALARM_E.EV16_S2_Master Then
            Return CheckBit(obj(OBJECT_INDEX_E.PERM_ALARMS1).IntValue, ev)
        End If
        Return CheckBit(obj(OBJECT_INDEX_E.PERM_ALARMS2).IntValue, ev - PERMANENT_ALARM_E.EV16_S2_Master)
    End Function

    ' A number as a window shows it (FormatNumber, in the PC's regional settings); text that is
    ' no such number is read as Val reads it, so "NC" gives 0.
    Public Function ParseShown(ByVal s As String) As Double
        Dim d As Double
        If Double.TryParse(s, d) Then Return d
        Return Val(s)
    End Function

    '*********************************************
    ' Object indices by the names of the unit panels
    '*********************************************
    Public Const T_G As Integer = OBJECT_INDEX_E.SYSTEM_G
    Public Const T_Y1 As Integer = OBJECT_INDEX_E.SYSTEM_Y1
    Public Const T_Y2 As Integer = OBJECT_INDEX_E.SYSTEM_Y2
    Public Const T_W3 As Integer = OBJECT_INDEX_E.SYSTEM_W2
    Public Const T_Y3B As Integer = OBJECT_INDEX_E.SYSTEM_E
    Public Const T_O As Integer = OBJECT_INDEX_E.SYSTEM_O
    Public Const S1_Y1 As Integer = OBJECT_INDEX_E.SYSTEM_Y1A
    Public Const S2_Y2 As Integer = OBJECT_INDEX_E.SYSTEM_Y2A
    Public Const T_DH As Integer = OBJECT_INDEX_E.DI_0
    Public Const AIR_DISABLED_ALARM As Integer = OBJECT_INDEX_E.DI_2
    Public Const AR1 As Integer = OBJECT_INDEX_E.STAGE_1
    Public Const RV1 As Integer = OBJECT_INDEX_E.RV_1
    Public Const RV2 As Integer = OBJECT_INDEX_E.RV_2
    Public Const T_SOL As Integer = OBJECT_INDEX_E.SOL_1
    Public Const T_Y3A As Integer = OBJECT_INDEX_E.DO_2
    Public Const PHS1 As Integer = OBJECT_INDEX_E.PHS_1
    Public Const PHS2 As Integer = OBJECT_INDEX_E.PHS_2
    Public Const O_LINE_TEMP As Integer = OBJECT_INDEX_E.TS1
    Public Const AT_LINE_TEMP As Integer = OBJECT_INDEX_E.TS1
    Public Const I_LINE_TEMP As Integer = OBJECT_INDEX_E.TS2
    Public Const O_TEMP As Integer = OBJECT_INDEX_E.HTS
    Public Const AT_OUTDOOR_TEMP As Integer = OBJECT_INDEX_E.HTS
    Public Const T_LPS1 As Integer = OBJECT_INDEX_E.LPS1
    Public Const T_HPS1 As Integer = OBJECT_INDEX_E.HPS1
    Public Const IDF_TACH As Integer = OBJECT_INDEX_E.INDOOR_FAN_TAC
    Public Const COMFORT_SENSE_THERMOSTAT As Integer = OBJECT_INDEX_E.AI0
    Public Const C_DRAIN As Integer = OBJECT_INDEX_E.AI2
    Public Const PWM1 As Integer = OBJECT_INDEX_E.PWM1
    Public Const EVAPORATING_TEMP As Integer = OBJECT_INDEX_E.SATURATED1
    Public Const EEV1_POS As Integer = OBJECT_INDEX_E.EEV1_POS
    Public Const EEV2_POS As Integer = OBJECT_INDEX_E.EEV2_POS
    Public Const EV1 As Integer = OBJECT_INDEX_E.LIMITS
    ' The "waiting for flow" flag is taken to sit on the indoor flow switch object.
    Public Const EV10 As Integer = OBJECT_INDEX_E.IDFLO
    Public Const S1_ALARMS As Integer = OBJECT_INDEX_E.ALARMS1
    Public Const SYSTEM_ALARMS As Integer = OBJECT_INDEX_E.PERM_ALARMS1
    Public Const IDF_PWM As Integer = OBJECT_INDEX_E.ID_FAN_SPEED
    Public Const AR_REV As Integer = OBJECT_INDEX_E.OPERATION_MODE
    Public Const T_SETPOINT As Integer = OBJECT_INDEX_E.SH_SETPOINT
    Public Const DEFROSTFLG As Integer = OBJECT_INDEX_E.DEFROST_MODE
    ' Defrost fan pressure setpoint (IntValue) and start pressure (Limit_cnt): the one defrost pressure object.
    Public Const AIR_DEFROST As Integer = OBJECT_INDEX_E.DEFROST_PRESSURES

    ' Object indices used by the alarms, setpoint and EEV windows
    Public Const ODFLO1_FILTERED As Integer = OBJECT_INDEX_E.ODFLO
    Public Const IDFLO1_FILTERED As Integer = OBJECT_INDEX_E.IDFLO
    Public Const S1_CMP_DO_STATUS As Integer = OBJECT_INDEX_E.PM_1
    Public Const S2_CMP_DO_STATUS As Integer = OBJECT_INDEX_E.PM_2
    Public Const S1_COMPRESSOR_DO As Integer = OBJECT_INDEX_E.DI_0
    Public Const S2_COMPRESSOR_DO As Integer = OBJECT_INDEX_E.DI_1
    Public Const DISABLE_SYSTEM As Integer = OBJECT_INDEX_E.DI_2
    ' The Y1A/Y2A calls carry Y1A_HEAT_STATUS/Y1A_COOL_STATUS; bit 4 of STAGE_1 is STAGE1_STARTING.
    Public Const STAGE1OUT As Integer = OBJECT_INDEX_E.SYSTEM_Y1A
    Public Const STAGE2OUT As Integer = OBJECT_INDEX_E.SYSTEM_Y2A
    Public Const ICR_MODE_ON As Integer = OBJECT_INDEX_E.ICR
    Public Const STAGE2CONFIG As Integer = OBJECT_INDEX_E.DO_2
    Public Const eev_sh_setpoint As Integer = OBJECT_INDEX_E.TS1
    Public Const eev2_setpoint As Integer = OBJECT_INDEX_E.TS2
    Public Const OUTSIDE_AIR_TEMP As Integer = OBJECT_INDEX_E.HTS
    Public Const ISKY_IN_TEMP_INDEX As Integer = OBJECT_INDEX_E.I_IN
    Public Const I_SKY_OUT_INDEX As Integer = OBJECT_INDEX_E.I_OUT
    Public Const COLD_SKY_READ_INDEX As Integer = OBJECT_INDEX_E.O_OUT
    Public Const LPS1_LIMIT_CNT As Integer = OBJECT_INDEX_E.LPS1
    Public Const HPS1_LIMIT_CNT As Integer = OBJECT_INDEX_E.HPS1
    Public Const LPS2_LIMIT_CNT As Integer = OBJECT_INDEX_E.LPS2
    Public Const HPS2_LIMIT_CNT As Integer = OBJECT_INDEX_E.HPS2
    Public Const C1STATUS As Integer = OBJECT_INDEX_E.AI0
    Public Const C2STATUS As Integer = OBJECT_INDEX_E.AI1
    Public Const COLD_TANK_INDEX As Integer = OBJECT_INDEX_E.AI4
    Public Const HOT_TANK_INDEX As Integer = OBJECT_INDEX_E.AI5
    Public Const eev1_ref_logb1 As Integer = OBJECT_INDEX_E.EEV1_POS
    Public Const eev2_ref_logb1 As Integer = OBJECT_INDEX_E.EEV2_POS
    Public Const OP_MODE_BYPASS1 As Integer = OBJECT_INDEX_E.OPERATION_MODE
    Public Const eev_op_state As Integer = OBJECT_INDEX_E.OPERATION_MODE
    Public Const eev_avg_sh As Integer = OBJECT_INDEX_E.SH_SETPOINT
    Public Const S0_DI As Integer = OBJECT_INDEX_E.BOARD_FAULTS
    Public Const PRG_STATE As Integer = OBJECT_INDEX_E.OUTDOOR_RESET_LEVEL
    Public Const OD_HYSTERESIS As Integer = OBJECT_INDEX_E.SETPOINT_LIMITED_TO
    Public Const eev1_error_d As Integer = OBJECT_INDEX_E.SPARE_OBJ2
    Public Const eev1_avg_pstep As Integer = OBJECT_INDEX_E.SPARE_OBJ3
    ' No board object is known for these two: the spare slot past the table (always 0 / False).
    Public Const FLOW_FAULT As Integer = OBJECT_INDEX_E.SIZE_OF_OBJECTS
    Public Const WVALVE As Integer = OBJECT_INDEX_E.SIZE_OF_OBJECTS

    '*********************************************
    ' eepromparameters slots
    '*********************************************
    Public Const EE_UNIT_MODE As Integer = PARAMETERS_INDEX_E.ADD_MODEL_SERIES
    Public Const SYS_FUNCTION_CONFIG As Integer = PARAMETERS_INDEX_E.ADD_MODEL_SERIES
    Public Const PARAM_OP_MODE As Integer = PARAMETERS_INDEX_E.ADD_MODEL_SERIES
    Public Const MAINTYPE As Integer = PARAMETERS_INDEX_E.ADD_MODEL_SERIES
    Public Const CONFIG3_1 As Integer = PARAMETERS_INDEX_E.ADD_MODEL_FUNCTION
    Public Const CONFIG7_1 As Integer = PARAMETERS_INDEX_E.ADD_REFRIGERANT_TYPE
    Public Const SUPERSTD As Integer = PARAMETERS_INDEX_E.ADD_COOLING_SUPERHEAT_SETPOINT
    Public Const CONFIG3 As Integer = PARAMETERS_INDEX_E.ADD_JUMPERS
    Public Const Temp_Parameters As Integer = PARAMETERS_INDEX_E.ADD_JUMPERS
    Public Const CONFIG4 As Integer = PARAMETERS_INDEX_E.ADD_JUMPERS2
    Public Const EE_DISL_ALM_RLY As Integer = PARAMETERS_INDEX_E.ADD_ALARM_MASKS
    Public Const EE_DISC_ALM_RLY_EXP As Integer = PARAMETERS_INDEX_E.ADD_ALARM_MASKS
    ' Bit 7 shows stage 2 with mode 20; taken as the stage 2 (C2STATUS) bit of the alarm masks.
    Public Const EE_UNIT_MODE_SELECT As Integer = PARAMETERS_INDEX_E.ADD_ALARM_MASKS
    Public Const CONFIG6 As Integer = PARAMETERS_INDEX_E.ADD_TS_FAULT_MASKS
    Public Const CONFIG200 As Integer = PARAMETERS_INDEX_E.ADD_Y1A_SETPOINT_HEAT
    Public Const CONFIG201 As Integer = PARAMETERS_INDEX_E.ADD_Y1A_DELTA_HEAT
    Public Const CONFIG202 As Integer = PARAMETERS_INDEX_E.ADD_Y2A_SETPOINT_HEAT
    Public Const CONFIG203 As Integer = PARAMETERS_INDEX_E.ADD_Y2A_DELTA_HEAT
    Public Const CONFIG204 As Integer = PARAMETERS_INDEX_E.ADD_Y3A_SETPOINT_HEAT
    Public Const CONFIG205 As Integer = PARAMETERS_INDEX_E.ADD_Y3A_DELTA_HEAT
    Public Const CONFIG206 As Integer = PARAMETERS_INDEX_E.ADD_Y3A_TIMEDELAY
    Public Const CAL135 As Integer = PARAMETERS_INDEX_E.ADD_Y1A_SETPOINT_COOL
    Public Const CAL136 As Integer = PARAMETERS_INDEX_E.ADD_Y1A_DELTA_COOL
    Public Const CAL137 As Integer = PARAMETERS_INDEX_E.ADD_Y2A_SETPOINT_COOL
    Public Const CAL138 As Integer = PARAMETERS_INDEX_E.ADD_Y2A_DELTA_COOL
    Public Const PARAM_STAGE21_DELAY As Integer = PARAMETERS_INDEX_E.ADD_S2_TIMED_ON
    Public Const PARAM_AUXSTG1_DELAY As Integer = PARAMETERS_INDEX_E.ADD_AUX1_DELAY
    Public Const PARAM_AUXSTG2_DELAY As Integer = PARAMETERS_INDEX_E.ADD_AUX2_DELAY
    Public Const CAL143 As Integer = PARAMETERS_INDEX_E.ADD_OUTDOOR_RESET_HEAT
    Public Const EE_S1_OFF_DELAY As Integer = PARAMETERS_INDEX_E.ADD_ODFLOW_MAX_COUNT
    Public Const EE_S2_OFF_DELAY As Integer = PARAMETERS_INDEX_E.ADD_IDFLOW_MAX_COUNT
    Public Const EE_S1_REARM_LIMIT As Integer = PARAMETERS_INDEX_E.ADD_PM_MAX_COUNT
    Public Const EE_COMP_CYC_LIMIT As Integer = PARAMETERS_INDEX_E.ADD_CM_MAX_COUNT
    Public Const EE_COMP_CYC_LIMIT_TIME As Integer = PARAMETERS_INDEX_E.ADD_CS_MAX_COUNT
    Public Const LPC1_CONTACT As Integer = PARAMETERS_INDEX_E.ADD_LOW_PRES_TRIP_HEAT
    Public Const PARAM_LOZ_HTG As Integer = PARAMETERS_INDEX_E.ADD_LOW_PRES_TRIP_HEAT
    Public Const LPC2_CONTACT As Integer = PARAMETERS_INDEX_E.ADD_LOW_PRES_TRIP_COOL
    Public Const PARAM_LOZ_SH As Integer = PARAMETERS_INDEX_E.ADD_LOW_PRES_TRIP_COOL
    Public Const EE_SETP_LPS As Integer = PARAMETERS_INDEX_E.ADD_LOW_PRES_MAX_COUNT
    Public Const HPC1_CONTACT As Integer = PARAMETERS_INDEX_E.ADD_HIGH_PRES_TRIP_HEAT
    Public Const PARAM_LOZ_COOL As Integer = PARAMETERS_INDEX_E.ADD_HIGH_PRES_TRIP_HEAT
    Public Const HPC2_CONTACT As Integer = PARAMETERS_INDEX_E.ADD_HIGH_PRES_TRIP_COOL
    Public Const EE_SETP_HPS As Integer = PARAMETERS_INDEX_E.ADD_HIGH_PRES_MAX_COUNT
    Public Const PARAM_CFM As Integer = PARAMETERS_INDEX_E.ADD_FHS_MAX
    Public Const PARAM_HIZ_SC As Integer = PARAMETERS_INDEX_E.ADD_EVAPORATOR_FAN_SETPOINT
    Public Const PARAM_HIZ_SC2 As Integer = PARAMETERS_INDEX_E.ADD_CONDENSER_FAN_SETPOINT
    Public Const PARAM_EEV_MAX As Integer = PARAMETERS_INDEX_E.ADD_EEV1_2_STEPS
    ' No board parameter is known: the first slot past the table, never loaded (reads 0).
    Public Const EE_COOL_CTRL_TYPE As Integer = PARAMETERS_INDEX_E.SIZE_OF_FLASH_PARAMETERS

    '*********************************************
    ' Bit numbers
    '*********************************************
    Public Const F_or_C As Integer = JUMPERS_E.SCALE
    Public Const DUALEEVS As Integer = JUMPERS_E.NUMBER_OF_STAGES
    Public Const LPS1_OFF_BIT As Integer = ALARM_ENABLE_E.PM1_ENABLE
    Public Const LPS2_OFF_BIT As Integer = ALARM_ENABLE_E.PM2_ENABLE
    Public Const ODFLO_OFF_BIT As Integer = ALARM_ENABLE_E.ODFLO_ENABLE
    Public Const CM1_OFF_BIT As Integer = ALARM_ENABLE_E.CM1_ENABLE
    Public Const CM2_OFF_BIT As Integer = ALARM_ENABLE_E.CM2_ENABLE
    Public Const C1STATUS_OFF_BIT As Integer = ALARM_ENABLE_E.C1STATUS_ENABLE
    Public Const C2STATUS_OFF_BIT As Integer = ALARM_ENABLE_E.C2STATUS_ENABLE
    Public Const EEV_RX_BAD_MSG As Integer = BOARD_FAULTS_E.EEV_BOARD_FAULT
    Public Const EEV_HIGH_DISCH_PRESS As Integer = BOARD_FAULTS_E.EEV_AD_CONVERTER_FAULT
    Public Const HTS_FAULT As TS_FAULTS_E = TS_FAULTS_E.HTS_FAULT
    Public Const I_IN_FAULT As TS_FAULTS_E = TS_FAULTS_E.I_IN_FAULT
    Public Const I_OUT_FAULT As TS_FAULTS_E = TS_FAULTS_E.I_OUT_FAULT

    '*********************************************
    ' SysTimers indices
    '*********************************************
    Public Const DH1_DELAY As Integer = STIMERS_E.SHORT_CYCLE_TIMER1
    Public Const SHORT_CYCLE_TMR1 As Integer = STIMERS_E.SHORT_CYCLE_TIMER1
    Public Const SHORT_CYCLE_TMR2 As Integer = STIMERS_E.SHORT_CYCLE_TIMER2
    Public Const RV1_DELAY As Integer = STIMERS_E.STAGE1_RUN_TIMER
    Public Const DH2_DELAY As Integer = STIMERS_E.STAGE2_RUN_TIMER
    Public Const RV2_DELAY As Integer = STIMERS_E.STAGE2_TIMED_ON_TIMER
    Public Const STG3_DELAY_TIME As Integer = STIMERS_E.HYD_AUX_TIMED_ON_TIMER
    Public Const DRAIN_IG_TIME As Integer = STIMERS_E.INDOOR_LOOP_CIRC_TIMER
    Public Const LOOP_DELAY As Integer = STIMERS_E.WAIT_TO_DEFROST_TIMER
    Public Const DEFROST_TIME As Integer = STIMERS_E.DEFROST_TIMER
    Public Const EQUALIZING As Integer = STIMERS_E.RVALVE_DEFROST_SWITCH_TIMER
    Public Const S1_LPS_IGNORE_DELAY As Integer = STIMERS_E.IGNORE_LOW_PRES_TIMER
    Public Const LOW_PRESS_LIMIT1_CNT_TMR As Integer = STIMERS_E.LOW_PRES_COUNT_TIMER
    Public Const LOW_PRESS_LIMIT2_CNT_TMR As Integer = STIMERS_E.LOW_PRES2_COUNT_TIMER
    Public Const HIGH_PRESS_LIMIT1_CNT_TMR As Integer = STIMERS_E.HIGH_PRES_COUNT_TIMER
    Public Const HIGH_PRESS_LIMIT2_CNT_TMR As Integer = STIMERS_E.HIGH_PRES2_COUNT_TIMER
    Public Const ODFLO_CNT_TMR As Integer = STIMERS_E.ODFLOW_COUNT_TIMER
    Public Const IDFLO_CNT_TMR As Integer = STIMERS_E.IDFLOW_COUNT_TIMER
    Public Const STAGE1_START_DELAY As Integer = STIMERS_E.STAGE_1_START_DELAY_TIMER
    Public Const S1_FAN_CNT_TMR As Integer = STIMERS_E.ALARM_PM1_CNT_TIMER
    Public Const S2_FAN_CNT_TMR As Integer = STIMERS_E.ALARM_PM2_CNT_TIMER
    Public Const S1_COMP_CNT_TMR As Integer = STIMERS_E.ALARM_CM1_CNT_TIMER
    Public Const S2_COMP_CNT_TMR As Integer = STIMERS_E.ALARM_CM2_CNT_TIMER
    Public Const S1_LIMIT_CNT_TMR As Integer = STIMERS_E.ALARM_CS1_CNT_TIMER
    Public Const S2_LIMIT_CNT_TMR As Integer = STIMERS_E.ALARM_CS2_CNT_TIMER
    Public Const BAC_FAULT_DELAY_TMR As Integer = STIMERS_E.BACnet_COMMS_TIMER

    Public Enum STimerIndex
        Water_Valve_Delay_Timer = STIMERS_E.WATER_VALVE_DELAY_TIMER
    End Enum

    '*********************************************
    ' Values of the model series (parameter 0), function and operation mode
    '*********************************************
    Public Const JALNODEX_AT_SERIES As Integer = MODEL_SERIES_E.MODEL_ATA
    Public Const JALNODEX_M1_SERIES As Integer = MODEL_SERIES_E.MODEL_ATF
    Public Const JALNODEX_LGE_SERIES As Integer = MODEL_SERIES_E.MODEL_ATW
    Public Const JALNODEX_AT_DESUP_SERIES As Integer = MODEL_SERIES_E.MODEL_M1
    Public Const AC2_MODE As Integer = MODEL_SERIES_E.MODEL_WP
    Public Const JALNODEX_PTHP_MODE As Integer = MODEL_SERIES_E.MODEL_EMW
    Public Const POOL_HEATER As Integer = MODEL_SERIES_E.MODEL_PC
    ' Air-to-air heat recovery model (frmEEVParameters.2.vb:217) with a condensate input.
    Public Const DOAS_MODEL As Integer = MODEL_SERIES_E.MODEL_R
    ' No model code is known for these: numbers above the model range 0-22, so they match no unit.
    Public Const CHILLER_ONLY As Integer = 100
    Public Const GEO_1_MODE As Integer = 101
    Public Const GEO_2_MODE As Integer = 102
    Public Const VRF_MODEL As Integer = 103
    ' Function X: the pool unit without pool heating (hydronic groups hidden as in frmSeries_Residential).
    Public Const HEAT_PUMP_MODE As Integer = MODEL_FUNCTION_E.FUNCTION_X
    ' Operation modes from AuxiliaryOnly up are the off / initialising states.
    Public Const SHSTATE2 As Integer = OPERATING_MODE_E.AuxiliaryOnly

    '*********************************************
    ' Parameter slots and bits by their older names
    '*********************************************
    ' UNIT_SIZE_EE holds the model: its freeze-warning list (2, 7-11, 13-21) is the water models, and
    ' SMD180 resets both stages as model 18 resets both short-cycle timers (frmSeries_ComW.3.vb).
    Public Enum EEPROM_TYPE_E
        UNIT_SIZE_EE = PARAMETERS_INDEX_E.ADD_MODEL_SERIES
        RESTART_FAULTS = PARAMETERS_INDEX_E.ADD_JUMPERS2
    End Enum

    Public Enum PUMP_DRIVES
        SMD180 = MODEL_SERIES_E.MODEL_WC
    End Enum

    Public Enum EEPROM_PARAMETER_ADDRESS_ENUM As UShort
        AUX1_TIMED_ON = PARAMETERS_INDEX_E.ADD_AUX1_DELAY
        AUX2_TIMED_ON = PARAMETERS_INDEX_E.ADD_AUX2_DELAY
    End Enum

    ' Bits of parameter 6 (ADD_JUMPERS)
    Public Enum ParameterBit
        HA_TWO_TANK = JUMPERS_E.TWO_TANK_AUTO
        HA_HOT_TANK = JUMPERS_E.SETPOINT_PROBES
        HA_OUT_RESET = JUMPERS_E.OUTDOOR_RESET
        HA_SET_FIRMWARE_UNITS = JUMPERS_E.SCALE
        HA_HOT_PRIORITY = JUMPERS_E.HEAT_COOL_PRIORITY
    End Enum

    ' Bits of parameter 7 (ADD_JUMPERS2); HA_NC_RESET is a bit of parameter 9 (ADD_TS_FAULT_MASKS)
    Public Enum ParameterBit2
        HA_S1_TOP_UP = JUMPERS2_E.S1_TOP_UP
        HA_HOT_TANK_ENALBLE = JUMPERS2_E.HOT_TANK_EN
        HA_COLD_TANK_ENABLE = JUMPERS2_E.COLD_TANK_EN
        HA_NC_RESET = TS_FAULT_ENABLE_E.HTS_ENABLE
    End Enum

    ' Objects of the PWM channels window
    Public Enum Node
        EXT_AI = OBJECT_INDEX_E.PWM_IN
        PWM1 = OBJECT_INDEX_E.PWM1
        PWM2 = OBJECT_INDEX_E.PWM2
        PWM3 = OBJECT_INDEX_E.PWM3
        PWM4 = OBJECT_INDEX_E.PWM4
        AnodeC = OBJECT_INDEX_E.ANODE_C
    End Enum

    '*********************************************
    ' BACnet engineering units (ASHRAE 135 numbers) and the
    ' unit choices of the analog inputs
    '*********************************************
    Public Enum BACNET_ENGINEERING_UNITS
        UNITS_AMPERES = 3
        UNITS_VOLTS = 5
        UNITS_PERCENT_RELATIVE_HUMIDITY = 29
        UNITS_POUNDS_FORCE_PER_SQUARE_INCH = 56
        UNITS_DEGREES_CELSIUS = 62
        UNITS_DEGREES_FAHRENHEIT = 64
        UNITS_NO_UNITS = 95
        UNITS_PERCENT = 98
    End Enum

    Structure UNIT_NAME
        Dim name As String
        Dim Unit As UInt16
    End Structure

    ''' <summary>
    ''' Combo order of the unit choices; the list ends at the first empty name. Slot 3 is the
    ''' temperature unit the configuration gives the tank inputs.
    ''' </summary>
    Public UnitNames(19) As UNIT_NAME

    Sub New()
        ' The configuration window reads UnitNames(3) without opening the analog inputs window.
        InitUnitNames()
    End Sub

    Public Sub InitUnitNames()
        UnitNames(0).name = "No Units"
        UnitNames(0).Unit = BACNET_ENGINEERING_UNITS.UNITS_NO_UNITS
        UnitNames(1).name = "Amps"
        UnitNames(1).Unit = BACNET_ENGINEERING_UNITS.UNITS_AMPERES
        UnitNames(2).name = "Volts"
        UnitNames(2).Unit = BACNET_ENGINEERING_UNITS.UNITS_VOLTS
        UnitNames(3).name = "Degrees F"
        UnitNames(3).Unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT
        UnitNames(4).name = "Degrees C"
        UnitNames(4).Unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS
        UnitNames(5).name = "Percent"
        UnitNames(5).Unit = BACNET_ENGINEERING_UNITS.UNITS_PERCENT
        UnitNames(6).name = "Percent RH"
        UnitNames(6).Unit = BACNET_ENGINEERING_UNITS.UNITS_PERCENT_RELATIVE_HUMIDITY
        UnitNames(7).name = "PSI"
        UnitNames(7).Unit = BACNET_ENGINEERING_UNITS.UNITS_POUNDS_FORCE_PER_SQUARE_INCH
    End Sub

    ' Position of unit in UnitNames, or -1 (no selection) for a unit not in the list.
    Public Function GetUnitIndex(ByVal unit As UInt16) As Integer
        Dim x As Integer
        For x = 0 To UnitNames.Length - 1
            If UnitNames(x).name = vbNullString Then Exit For
            If UnitNames(x).Unit = unit Then Return x
        Next
        Return -1
    End Function
End Module
