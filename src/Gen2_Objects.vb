''' <summary>
''' Defines the index enumerations shared across the program: slots in the object table obj, slots
''' in the parameter array eepromparameters, timers, and bit positions inside the jumper, alarm,
''' sensor and fault words. It also fills lookup text for model sizes, model functions and fluids.
''' The Get* helpers read received bytes from inpacket most significant byte first; DecodeObject
''' uses them to walk one object record, while UpdateParameters, UpdateParameterValue and
''' LoadModbusRegisters fill arrays from byte 2 of the packet through DecodeUnsigned and the shared
''' lastindex and sizeofpacket. Outgoing requests are text commands (RP, WP, WN, WU) queued with
''' PushComd, and HoldPoll is raised for reads and parameter writes. WaterLineFluids,
''' GetFloatParameter and CalcAnalogValue read eepromparameters, and SetModelFunction reads
''' Unit_Model, so each gives meaningful results only after those have been loaded.
''' </summary>
Module Gen2_Objects
    ' some generic constants
    Public Enum FLUID_INDEX_E
        ''' <summary>
        ''' Values run from 0 upward, so f_LAST (8) is the number of fluid kinds. WaterLineFluids
        ''' gives text only for the first five; the air and DX entries map to an empty string.
        ''' </summary>
        f_WATER = 0
        f_PGLYCOL
        f_EGLYCOL
        f_METHANOL
        f_ETHANOL
        f_AIR_OUTDOOR
        f_AIR_INDOOR
        f_DXLOOP
        f_LAST
    End Enum
    ''' <summary>
    ''' r_LAST is 6, the count of refrigerant choices before it.
    ''' </summary>
    Public Enum REFRIGERANT_INDEX_E
        r_R410A = 0
        r_R407C
        r_R404A
        r_R134A
        r_R22
        r_R410A_R134A
        r_LAST
    End Enum
    '*********************************************
    'Each object in the table has an internal
    'unique name PARAMETER_NAME:
    '*********************************************
    Public Enum OBJECT_INDEX_E
        ''' <summary>
        ''' Each value is a slot in obj, and DecodeObject takes it as the first two bytes of every
        ''' object record it reads from a packet.
        ''' </summary>
        SYSTEM_G = 0
        SYSTEM_Y1
        SYSTEM_Y2
        SYSTEM_W2
        SYSTEM_E
        SYSTEM_O
        SYSTEM_AR
        SYSTEM_Y1A
        SYSTEM_Y2A
        ODFLO
        IDFLO
        PM_1
        PM_2
        DI_0
        DI_1
        DI_2
        SYSTEM_L
        STAGE_1
        STAGE_2
        RV_1
        RV_2
        SOL_1
        SOL_2
        L1
        L2
        L3
        L4
        L5
        L6
        SH
        ICR ' MV-9 only
        DO_0
        DO_1
        DO_2
        DO_3
        PHS_1
        PHS_2
        TS1
        TS2
        HTS
        CTS
        I_IN
        I_OUT
        O_IN
        O_OUT
        ESX_TS1
        ESX_TS2
        ESX_TS3
        ESX_TS4
        ESX_TS5
        AT_HI_LIM_ADJ
        LPS1
        HPS1
        LPS2
        HPS2
        INDOOR_FAN_TAC
        AI0
        AI1
        AI2
        AI3
        AI4
        AI5
        PWM_IN
        PWM1
        PWM2
        PWM3
        PWM4
        ANODE_C
        SATURATED1
        SATURATED2
        EEV1_POS
        EEV2_POS
        ESX1_POS
        ESX2_POS
        ESX3_POS
        ESX4_POS
        ESX5_POS
        LIMITS
        ALARMS1
        PERM_ALARMS1
        ALARMS2
        PERM_ALARMS2
        TS_FAULTS
        ID_FAN_SPEED
        OPERATION_MODE
        SH_SETPOINT
        BAC_TIME
        BAC_DATE
        DEFROST_MODE
        BOARD_FAULTS
        DEFROST_PRESSURES
        DEFROST_COUNT
        MB_SLAVE_SELECT
        OUTDOOR_RESET_LEVEL
        SETPOINT_LIMITED_TO
        MODBUS_DATA1
        MODBUS_DATA2
        MODBUS_DATA3
        MODBUS_DATA4
        MODBUS_DATA5 ' slave 1 - FLOW - only displayed if ddc oper
        SPARE_OBJ1
        SPARE_OBJ2
        SPARE_OBJ3
        SPARE_OBJ4
        SPARE_OBJ5
        SPARE_OBJ6
        CONTROLS_LOC_REM ' used to show is control is local or remote (1 = remote, 0 = local) 
        ROOM_TEMP
        ROOM_RH
        END_OF_OBJECTS
        ''' <summary>
        ''' SIZE_OF_OBJECTS is one past END_OF_OBJECTS, and DecodeObject rejects any received index
        ''' at or above it, so new objects must be added above END_OF_OBJECTS to stay decodable.
        ''' </summary>
        SIZE_OF_OBJECTS
    End Enum

    ''' <summary>
    ''' Values run from 0 to 49 (LAST_TIMER), so every timer position fits within the 101 entries of
    ''' SysTimers.
    ''' </summary>
    Public Enum STIMERS_E
        SHORT_CYCLE_TIMER1 = 0
        SHORT_CYCLE_TIMER2
        STAGE1_RUN_TIMER
        STAGE2_RUN_TIMER
        STAGE2_TIMED_ON_TIMER
        AUX1_TIMED_ON_TIMER
        AUX2_TIMED_ON_TIMER
        HYD_AUX_TIMED_ON_TIMER
        INDOOR_LOOP_CIRC_TIMER
        OUTDOOR_RESET_TIMER
        WAIT_TO_DEFROST_TIMER
        DEFROST_TIMER
        HOLD_DEFROST_VALUES_TIMER
        RVALVE_DEFROST_SWITCH_TIMER
        IGNORE_LOW_PRES_TIMER
        IGNORE_LOW_PRES2_TIMER
        IGNORE_ODFLOW_TIMER
        IGNORE_IDFLOW_TIMER
        LOW_PRES_COUNT_TIMER
        LOW_PRES2_COUNT_TIMER
        HIGH_PRES_COUNT_TIMER
        HIGH_PRES2_COUNT_TIMER
        ODFLOW_COUNT_TIMER
        IDFLOW_COUNT_TIMER
        STAGE_1_START_DELAY_TIMER
        STAGE_2_START_DELAY_TIMER
        EEV_STG_1_START_DELAY_TIMER
        EEV_STG_2_START_DELAY_TIMER
        HOLD_VALVES_TIMER
        WATER_VALVE_DELAY_TIMER
        LOW_CHARGE_TIMER1
        LOW_CHARGE_TIMER2
        RANDOM_START_TIMER
        CONDENSATE_TIMER
        IGNORE_CONDENSATE_TIMER
        ALARM_LOC_TIMER
        ALARM_PM1_CNT_TIMER
        ALARM_PM2_CNT_TIMER
        ALARM_CM1_CNT_TIMER
        ALARM_CM2_CNT_TIMER
        ALARM_CS1_CNT_TIMER
        ALARM_CS2_CNT_TIMER
        LCD_REINIT_TIMER
        BACnet_COMMS_TIMER
        A_TF_PURGE_HYDRONIC_TIMER
        A_TF_PURGE_AIRCOIL_TIMER
        SPEED_UP_EEV_REF_TIMER
        DATALOG_ALARM_TIMER
        PARAMETERS_CHECK_TIMER
        LAST_TIMER
    End Enum
    '*********************************************
    'Each parameter in the table has an index
    'position that identifies the corresponding 
    'object. These parameters are retrieved from
    'FLASH memory during board 'start ups:
    '*********************************************
    Public Enum PARAMETERS_INDEX_E
        ''' <summary>
        ''' The first member has no explicit value, so the list starts at 0 and each name is the
        ''' position of its value in eepromparameters. UpdateParameters stores decoded values in
        ''' packet order, so inserting or moving a member shifts every later index and must match
        ''' the order the board sends.
        ''' </summary>
        ADD_MODEL_SERIES
        ADD_MODEL_SIZE
        ADD_MODEL_FUNCTION
        ADD_REFRIGERANT_TYPE
        ADD_HEATING_SUPERHEAT_SETPOINT
        ADD_COOLING_SUPERHEAT_SETPOINT
        ADD_JUMPERS
        ADD_JUMPERS2
        ADD_ALARM_MASKS
        ADD_TS_FAULT_MASKS
        ADD_CONTROL_SOURCE_AIR
        ADD_CONTROL_SOURCE_HYD
        ADD_Y1A_SETPOINT_HEAT
        ADD_Y1A_DELTA_HEAT
        ADD_Y2A_SETPOINT_HEAT
        ADD_Y2A_DELTA_HEAT
        ADD_Y3A_SETPOINT_HEAT
        ADD_Y3A_DELTA_HEAT
        ADD_Y3A_TIMEDELAY
        ADD_Y1A_SETPOINT_COOL
        ADD_Y1A_DELTA_COOL
        ADD_Y2A_SETPOINT_COOL
        ADD_Y2A_DELTA_COOL
        ADD_S2_TIMED_ON
        ADD_AUX1_DELAY
        ADD_AUX2_DELAY
        ADD_AUX_ONLY_TEMP
        ADD_OUTDOOR_RESET_HEAT
        ADD_ICR_SAMPLING_ON
        ADD_ICR_SAMPLING_OFF
        ADD_INDOOR_FLUID_TYPE
        ADD_INDOOR_FLUID_MIX
        ADD_OUTDOOR_FLUID_TYPE
        ADD_OUTDOOR_FLUID_MIX
        ADD_SHORT_CYCLE_DELAY
        ' OD
        ADD_ODFLOW_SCDELAY
        ADD_ODFLOW_MAX_COUNT
        ADD_ODFLOW_COUNT_TIME
        ADD_IGNORE_ODFLO_START
        'ID
        ADD_IDFLOW_SCDELAY
        ADD_IDFLOW_MAX_COUNT
        ADD_IDFLOW_COUNT_TIME
        ADD_IGNORE_IDFLO_START
        'PMPCMPCS
        ADD_PM_SCDELAY
        ADD_PM_MAX_COUNT
        ADD_PM_COUNT_TIME
        ADD_CM_SCDELAY
        ADD_CM_MAX_COUNT
        ADD_CM_COUNT_TIME
        ADD_CS_SCDELAY
        ADD_CS_MAX_COUNT
        ADD_CS_COUNT_TIME
        ADD_HEAT_COOL_DELAY
        ADD_WV_DELAY
        ADD_OD_FAN_MAX_REDUCTION
        ADD_LOW_PRES_TRIP_HEAT
        ADD_LOW_PRES_TRIP_COOL
        ADD_LOW_PRES_SCDELAY_HEAT
        ADD_LOW_PRES_SCDELAY_COOL
        ADD_LOW_PRES_MAX_COUNT
        ADD_LOW_PRES_COUNT_TIME
        ADD_IGNORE_LOW_START_HEAT
        ADD_IGNORE_LOW_START_COOL
        ADD_IGNORE_LOW_LOOP_SWITCH
        ADD_HIGH_PRES_TRIP_HEAT
        ADD_HIGH_PRES_TRIP_COOL
        ADD_HIGH_PRES_SCDELAY_HEAT
        ADD_HIGH_PRES_SCDELAY_COOL
        ADD_HIGH_PRES_MAX_COUNT
        ADD_HIGH_PRES_COUNT_TIME
        ADD_LOC_PRES
        ADD_HYD_HIGH_TEMP
        ADD_HYD_LOW_TEMP
        ADD_FHS_MAX
        ADD_FHS_G
        ADD_FHS_Y1_HEAT
        ADD_FHS_Y2_HEAT
        ADD_FHS_W2
        ADD_FHS_Y1_COOL
        ADD_FHS_Y2_COOL
        ADD_FHS_AR_ADJUST
        ADD_HYD_LOW_TEMP_OUTDOOR
        ADD_SER_NUM_MM_YY
        ADD_SER_NUM
        ADD_NUMBEROF_LOOPS
        ADD_SOAKER_START_TIME
        ADD_SOAKER_MAINTENANCE
        ADD_SOAKER_EMERGENCY
        BACNET_MAX_INFO_FRAMES
        ADD_S1_START_DELAY_HEAT
        ADD_S1_START_DELAY_COOL
        ADD_EEV_START_DELAY_HEAT
        ADD_EEV_START_DELAY_COOL
        ADD_S1_START_POS_HEAT
        ADD_S1_START_POS_COOL
        ADD_S2_START_BOOST_HEAT
        ADD_S2_START_BOOST_COOL
        ADD_EEV_SHUTDOWN_POSITION
        ADD_EEV_MINIMUM_POSITION
        ADD_COMP1_HOURS
        ADD_COMP1_STARTS
        ADD_COMP2_HOURS
        ADD_COMP2_STARTS
        ADD_EVAPORATOR_FAN_SETPOINT
        ADD_CONDENSER_FAN_SETPOINT
        ADD_OUTDOOR_FAN_MAX_PERCENT
        ADD_OUTDOOR_FAN_P_HEAT
        ADD_OUTDOOR_FAN_P_COOL
        ADD_AI_0_MULT
        ADD_AI_0_OFFSET
        ADD_AI_0_UNIT
        ADD_AI_1_MULT
        ADD_AI_1_OFFSET
        ADD_AI_1_UNIT
        ADD_AI_2_MULT
        ADD_AI_2_OFFSET
        ADD_AI_2_UNIT
        ADD_AI_3_MULT
        ADD_AI_3_OFFSET
        ADD_AI_3_UNIT
        ADD_AI_4_MULT
        ADD_AI_4_OFFSET
        ADD_AI_4_UNIT
        ADD_AI_5_MULT
        ADD_AI_5_OFFSET
        ADD_AI_5_UNIT
        ADD_FIRMWARE_VERSION
        BACNET_ADD
        BACNET_BAUD
        BACNET_ID_LOW
        BACNET_ID_HIGH
        BACNET_MAX_MASTER
        ADD_EEV1_P
        ADD_EEV1_I
        ADD_EEV1_D
        ADD_EEV2_P
        ADD_EEV2_I
        ADD_EEV2_D
        ADD_ESX1_P
        ADD_ESX1_I
        ADD_ESX1_D
        ADD_ESX2_P
        ADD_ESX2_I
        ADD_ESX2_D
        ADD_ESX3_P
        ADD_ESX3_I
        ADD_ESX3_D
        ADD_ESX4_P
        ADD_ESX4_I
        ADD_ESX4_D
        ADD_ESX5_P
        ADD_ESX5_I
        ADD_ESX5_D
        ADD_ESX6_P
        ADD_ESX6_I
        ADD_ESX6_D
        ADD_EEV1_2_STEPS
        ADD_PID_TIMEBASE
        ADD_INTEGRAL_TIMEBASE
        ADD_P_MULTIPLIER
        ADD_CROSSOVER_LIMIT
        ''' <summary>
        ''' PID_MAX through PID_MIN are 22 consecutive slots, from positive PID_10 down through
        ''' NPID_10, so code that steps through them by index relies on this order.
        ''' </summary>
        PID_MAX
        PID_10
        PID_9
        PID_8
        PID_7
        PID_6
        PID_5
        PID_4
        PID_3
        PID_2
        PID_1
        NPID_1
        NPID_2
        NPID_3
        NPID_4
        NPID_5
        NPID_6
        NPID_7
        NPID_8
        NPID_9
        NPID_10
        PID_MIN
        CAL_SUCTION_1
        CAL_DISCHARGE_1
        CAL_SUCTION_TEMP_1
        CAL_SUCTION_2
        CAL_DISCHARGE_2
        CAL_SUCTION_TEMP_2
        CAL_HTS_TEMP
        CAL_CTS_TEMP
        CAL_O_IN_TEMP
        CAL_O_OUT_TEMP
        CAL_I_IN_TEMP
        CAL_I_OUT_TEMP
        MODBUS_SLAVE_ADD
        MODBUS_BAUDRATE
        MODBUS_PARITY
        MODBUS_REGISTER
        MODBUS_VALUE
        MODBUS_COMMAND
        ADD_DATALOG_RATE
        ADD_RANDOM_START
        ADD_HYD_DIS_SETPOINT
        ADD_MAX_RUNTIME
        ADD_ROOM_TEMP_SETPOINT
        ADD_ROOM_TEMP_DELTA
        ADD_ROOM_TEMP_AUX_SETPOINT
        ADD_ROOM_TEMP_AUX_DELTA
        ADD_ROOM_RH_SETPOINT
        ADD_ROOM_RH_DELTA
        ADD_SPARE1
        ''' <summary>
        ''' As the last member, this equals the number of flash parameters listed above it; that
        ''' count must stay within the 301 entries of eepromparameters.
        ''' </summary>
        SIZE_OF_FLASH_PARAMETERS
    End Enum

    '*********************************************
    '   BAC Maintenance Jumpers Bit Masks -
    '           correspond to Jumper Switches 1 - 12 
    '*********************************************
    Public Enum JUMPERS_E
        ''' <summary>
        ''' Positions 0 to 15, one for each bit of a 16-bit word such as the UInt16 held at
        ''' ADD_JUMPERS.
        ''' </summary>
        AIR_HYD_PRIORITY = 0
        NUMBER_OF_TANKS
        TWO_TANK_AUTO
        SWR_RESET_TO_BOOT
        SERVICE_1
        SERVICE_2
        SETPOINT_PROBES
        OUTDOOR_RESET
        HEATER_CHILLER
        SCALE
        PC_REJECTION_MODE
        SUMMER_SETBACK
        NUMBER_OF_STAGES
        HEAT_COOL_PRIORITY
        Y2_DISABLED_COOL
        J_DO_NOT_USE
    End Enum

    ''' <summary>
    ''' Also 16 positions, 0 to 15, for the second jumper word stored at ADD_JUMPERS2.
    ''' </summary>
    Public Enum JUMPERS2_E
        SPARE_J2_0 = 0
        jDHW1_EN
        jDHW2_EN
        S2_AUTO_A_TF
        RESET_STAGE1
        RESET_STAGE2
        MODBUS_ENABLED
        HYD_AUX_DEFROST
        STAGE1_EN
        STAGE2_EN
        SYSTEM_EN
        S1_TOP_UP
        HOT_TANK_EN
        COLD_TANK_EN
        SPARE_J2_8
        J2_DO_NOT_USE
    End Enum
    '*********************************************
    '   Control Source List
    '*********************************************
    Public Enum CONTROL_SOURCE_AIR_E
        ''' <summary>
        ''' These values are compared against the number stored at ADD_CONTROL_SOURCE_AIR;
        ''' ADD_CONTROL_SOURCE_HYD uses the separate list below, whose value 2 means setpoints
        ''' rather than Modbus.
        ''' </summary>
        BACNet_CONTROL_AIR = 0
        SIGNALS_CONTROL_AIR
        MODBUS_CONTROL_AIR
    End Enum

    Public Enum CONTROL_SOURCE_HYD_E
        BACNet_CONTROL_HYD = 0
        SIGNALS_CONTROL_HYD
        SETPOINTS_CONTROL_HYD
    End Enum
    '*********************************************
    '	Defrost States
    '*********************************************
    Public Enum DEFROST_E
        ''' <summary>
        ''' Numbered states from 0 to 8, in the order the names list the defrost cycle, with
        ''' DEFROST_DISABLED placed last.
        ''' </summary>
        DEFROST_OFF = 0
        DEFROST_WAIT_TO_START
        DEFROST_START
        DEFROST_WAIT_EEVS_1
        DEFROST_SWITCH_TO_DEFROST
        DEFROST_ON
        DEFROST_BEGIN_SWITCH_OFF
        DEFROST_SWITCH_OFF
        DEFROST_DISABLED
    End Enum

    '*********************************************
    '	Board Faults - copy from Boards.h
    '*********************************************
    Public Enum BOARD_FAULTS_E
        ''' <summary>
        ''' Sixteen positions, 0 to 15, one per bit of a 16-bit fault word.
        ''' </summary>
        DI_FAULT = 0
        DO_FAULT
        PWM_FAULT
        AD_CONVERTER_FAULT
        RTC_FAULT
        FLASH_FAULT
        KEYBOARD_FAULT
        LCD_FAULT
        EEV_BOARD_FAULT
        EEV_INT_FAULT
        EEV_AD_CONVERTER_FAULT
        PERMANENT_FAULT
        MODBUS_FAULT
        BACnet_FAULT
        SPARE3_FAULT
        SPARE4_FAULT
    End Enum

    ''' <summary>
    ''' Each of the first nine modes (0 to 8) has an Off twin exactly 9 higher: AirHeating 0 pairs
    ''' with AirHeatingOff 9, and AuxiliaryOnly 8 pairs with AuxiliaryOnlyOff 17. Values from 18 on
    ''' are combined modes that have no Off twin.
    ''' </summary>
    Public Enum OPERATING_MODE_E
        AirHeating = 0
        AirCooling
        HydronicHeating
        HydronicCooling
        Defrost
        Simultaneous
        AirReHeat
        PoolHeat
        AuxiliaryOnly
        AirHeatingOff
        AirCoolingOff
        HydronicHeatingOff
        HydronicCoolingOff
        DefrostOff
        SimultaneousOFF
        AirReHeatOff
        PoolHeatOff
        AuxiliaryOnlyOff
        AirCoolingDH
        AirReHeatAC
        AirReHeatDH
        AirReHeatACDH
        PoolHeatAC
        PoolHeatDH
        PoolHeatACDH
        AC_HydHeatTF
    End Enum

    '*********************************************
    '	Alarm Masks and Alarm Enables
    '*********************************************
    Public Enum ALARM_ENABLE_E
        ''' <summary>
        ''' Sixteen positions, 0 to 15, matching the bits of the 16-bit word stored at
        ''' ADD_ALARM_MASKS.
        ''' </summary>
        PM1_ENABLE = 0
        PM2_ENABLE
        ODFLO_ENABLE                ' 2
        IDFLO_ENABLE                ' 3
        CM1_ENABLE                  ' 4
        CM2_ENABLE                  ' 5
        C1STATUS_ENABLE             ' 6
        C2STATUS_ENABLE             ' 7
        NotUsed1
        NotUsed2
        NotUsed3
        NotUsed4
        NotUsed5
        NotUsed6
        IGNORE_LOW1_INDICATOR
        IGNORE_LOW2_INDICATOR
    End Enum
    '*********************************************
    '	Temperature sensors masks
    '*********************************************
    Public Enum TS_FAULT_ENABLE_E
        ''' <summary>
        ''' Ten positions, 0 to 9, matching bits of the word stored at ADD_TS_FAULT_MASKS.
        ''' </summary>
        TS1_ENABLE = 0
        TS2_ENABLE
        HTS_ENABLE
        CTS_ENABLE
        I_IN_ENABLE
        I_OUT_ENABLE
        O_IN_ENABLE
        O_OUT_ENABLE
        COLD_TANK_ENABLE                ' S2
        HOT_TANK_ENABLE                 ' S1
    End Enum

    '*********************************************
    '	Model Series list
    '*********************************************
    Public Enum MODEL_SERIES_E
        ''' <summary>
        ''' Values run from 0 to 21, and LAST_MODEL (22) is the count of series.
        ''' </summary>
        MODEL_ATA = 0
        MODEL_ATF
        MODEL_ATW
        MODEL_M1
        MODEL_DXS
        MODEL_DXTF
        MODEL_DXTFS
        MODEL_DXW
        MODEL_WP
        MODEL_EMW
        MODEL_EMWT_HACW
        MODEL_EMWT_HSCW
        MODEL_PC
        MODEL_R
        MODEL_RS
        MODEL_TF
        MODEL_TFS
        MODEL_W
        MODEL_WC
        MODEL_WH
        MODEL_CW
        MODEL_CWT
        LAST_MODEL
        ''' <summary>
        ''' These two aliases come after LAST_MODEL, so they do not change the count. They share the
        ''' values 18 and 21 with MODEL_WC and MODEL_CWT, so a test or Select Case on the number
        ''' cannot tell the alias from the original; WaterLineFluids' MODEL_WC test therefore also
        ''' matches ACE2_V2.
        ''' </summary>
        ACE2_V2 = MODEL_WC          ' two-stage 410-134 unit (frmSeries_ComW.4.vb)
        ACE2_V2_1 = MODEL_CWT       ' two-EEV unit (frmSeries_ComW.4.vb)
    End Enum
    '*********************************************
    '	Model Size (capacity list)
    '*********************************************
    Public Enum MODEL_SIZE_E
        ''' <summary>
        ''' Values 0 to 27 index model_size, which SetModelSize fills with the capacity number each
        ''' name carries.
        ''' </summary>
        SIZE_09 = 0
        SIZE_12
        SIZE_16
        SIZE_19
        SIZE_25
        SIZE_35
        SIZE_45
        SIZE_55
        SIZE_65
        SIZE_75
        SIZE_80
        SIZE_85
        SIZE_90
        SIZE_100
        SIZE_120
        SIZE_140
        SIZE_150
        SIZE_180
        SIZE_185
        SIZE_235
        SIZE_240
        SIZE_300
        SIZE_400
        SIZE_500
        SIZE_600
        SIZE_800
        SIZE_900
        SIZE_1000
        ''' <summary>
        ''' LAST_SIZE is 28, exactly the number of slots in model_size(27).
        ''' </summary>
        LAST_SIZE
    End Enum

    '*********************************************
    '	Model Function List
    '*********************************************
    Public Enum MODEL_FUNCTION_E
        ''' <summary>
        ''' Values 0 to 6 index model_function, which has 7 slots; LAST_FUNCTION (7) is the count.
        ''' </summary>
        FUNCTION_H = 0
        FUNCTION_HW
        FUNCTION_HAC
        FUNCTION_HACW
        FUNCTION_AC
        FUNCTION_X
        FUNCTION_HSCW
        LAST_FUNCTION
    End Enum

    ''' <summary>
    ''' Ten thermostat input positions, 0 to 9.
    ''' </summary>
    Public Enum TSTAT_E
        T_Y1 = 0
        T_Y2
        T_W2
        T_Y1A
        T_Y2A
        T_O
        T_E
        T_G
        T_DHW1
        T_DHW2
    End Enum
    Public SkipTstatButtons As Boolean

    ''' <summary>
    ''' Declared with upper bound 300, giving 301 UInt16 slots. UpdateParameters fills them in
    ''' packet order from slot 0, and the rest of the code reads them by PARAMETERS_INDEX_E
    ''' position. Values are stored unsigned; GetFloatParameter reinterprets those above 32767 as
    ''' negative.
    ''' </summary>
    Public eepromparameters(300) As UInt16

    '**************************************************************************
    '*                             Runtime timers
    '**************************************************************************
    Public SysTimers(100) As UInt32

    '**************************************************************************
    ' model series total capacity list (note model size & function determined by
    ' dip switch - setup during board manufacturing
    '*****************************************************************************
    ' model series list text:
    ' model series look up table for reading from tstat or PC App
    Public Model_Series_Text, Model_Size_Text, Model_Function_Text, Refrigerant_Text As String

    ''' <summary>
    ''' Upper bound 27 gives exactly one slot per MODEL_SIZE_E member before LAST_SIZE.
    ''' </summary>
    Public model_size(27) As UInt16
    ''' <summary>
    ''' Holds the display text for each MODEL_FUNCTION_E value, filled by SetModelFunction.
    ''' </summary>
    Public model_function(6) As String
    ' modify model model_size list:
    '*****************************************************************************
    Public Sub SetModelSize()
        ' Fills each slot with the capacity named by its enum member; for example SIZE_100 is
        ' position 13 and receives 100. This must run before model_size is read, because the array
        ' starts out all zero.
        model_size(MODEL_SIZE_E.SIZE_09) = 9
        model_size(MODEL_SIZE_E.SIZE_12) = 12
        model_size(MODEL_SIZE_E.SIZE_16) = 16
        model_size(MODEL_SIZE_E.SIZE_19) = 19
        model_size(MODEL_SIZE_E.SIZE_25) = 25
        model_size(MODEL_SIZE_E.SIZE_35) = 35
        model_size(MODEL_SIZE_E.SIZE_45) = 45
        model_size(MODEL_SIZE_E.SIZE_55) = 55
        model_size(MODEL_SIZE_E.SIZE_65) = 65
        model_size(MODEL_SIZE_E.SIZE_75) = 75
        model_size(MODEL_SIZE_E.SIZE_80) = 80
        model_size(MODEL_SIZE_E.SIZE_85) = 85
        model_size(MODEL_SIZE_E.SIZE_90) = 90
        model_size(MODEL_SIZE_E.SIZE_100) = 100
        model_size(MODEL_SIZE_E.SIZE_120) = 120
        model_size(MODEL_SIZE_E.SIZE_140) = 140
        model_size(MODEL_SIZE_E.SIZE_150) = 150
        model_size(MODEL_SIZE_E.SIZE_180) = 180
        model_size(MODEL_SIZE_E.SIZE_185) = 185
        model_size(MODEL_SIZE_E.SIZE_235) = 235
        model_size(MODEL_SIZE_E.SIZE_240) = 240
        model_size(MODEL_SIZE_E.SIZE_300) = 300
        model_size(MODEL_SIZE_E.SIZE_400) = 400
        model_size(MODEL_SIZE_E.SIZE_500) = 500
        model_size(MODEL_SIZE_E.SIZE_600) = 600
        model_size(MODEL_SIZE_E.SIZE_800) = 800
        model_size(MODEL_SIZE_E.SIZE_900) = 900
        model_size(MODEL_SIZE_E.SIZE_1000) = 1000
    End Sub

    '*****************************************************************************
    ' generate model function list text: (dependant on model model_size)
    '*****************************************************************************
    Public Sub SetModelFunction()
        ' Only the FUNCTION_H text depends on the series, so this must run after Unit_Model is
        ' set, and again whenever Unit_Model changes. MODEL_PC gets the pool-heat wording; every
        ' other series gets plain "H".
        If Unit_Model = MODEL_SERIES_E.MODEL_PC Then
            model_function(MODEL_FUNCTION_E.FUNCTION_H) = "T - Pool Heat"
        Else
            model_function(MODEL_FUNCTION_E.FUNCTION_H) = "H"
        End If
        model_function(MODEL_FUNCTION_E.FUNCTION_HW) = "HW"
        model_function(MODEL_FUNCTION_E.FUNCTION_HAC) = "HAC"
        model_function(MODEL_FUNCTION_E.FUNCTION_HACW) = "HACW"
        model_function(MODEL_FUNCTION_E.FUNCTION_AC) = "AC"
        model_function(MODEL_FUNCTION_E.FUNCTION_X) = "X - No Pool Heat"
        model_function(MODEL_FUNCTION_E.FUNCTION_HSCW) = "HSCW"
    End Sub
    ''' <summary>
    ''' All three hold raw enum numbers, compared against MODEL_SERIES_E and the other lists; this
    ''' comparison works because each enum starts at 0.
    ''' </summary>
    Public Unit_Model, Unit_Size, Unit_Function As UInt16
    Public IsTripleFunction As Boolean

    '*****************************************************************************
    ' test for unit function X
    '*****************************************************************************
    Public SS_PM_2 As Boolean
    Public AT_Model, AT_In_Defrost As Boolean

    '*****************************************************************************
    ' Display actual fluid types in degrees F
    '*****************************************************************************
    Public OD_Fluid, OD_Mix, ID_Fluid, ID_Mix As String
    ''' <summary>
    ''' True when OD_Fluid was taken from the DI_0 input rather than from the outdoor fluid
    ''' parameter.
    ''' </summary>
    Public GL_GW As Boolean
    ''' <summary>
    ''' Builds the four fluid strings from the current series and parameters. The outdoor fluid has
    ''' two sources, while the indoor fluid and both mix percentages always come from
    ''' eepromparameters. Results are overwritten on every call, so they reflect the data last
    ''' loaded.
    ''' </summary>
    Public Sub WaterLineFluids()
        ' The water-line series listed here take the outdoor fluid from a digital input and ignore
        ' ADD_OUTDOOR_FLUID_TYPE. Or here evaluates every comparison, which is harmless because
        ' none has side effects.
        If Unit_Model = MODEL_SERIES_E.MODEL_W Or Unit_Model = MODEL_SERIES_E.MODEL_WP Or Unit_Model = MODEL_SERIES_E.MODEL_WC Or Unit_Model = MODEL_SERIES_E.MODEL_WH Or _
            Unit_Model = MODEL_SERIES_E.MODEL_EMW Or Unit_Model = MODEL_SERIES_E.MODEL_EMWT_HACW Or Unit_Model = MODEL_SERIES_E.MODEL_EMWT_HSCW Or Unit_Model = MODEL_SERIES_E.MODEL_TF Or Unit_Model = MODEL_SERIES_E.MODEL_R Then
            ' BoolValue is filled from a packet byte by DecodeObject, so the DI_0 record must have
            ' been decoded for this test to reflect the board.
            If obj(OBJECT_INDEX_E.DI_0).BoolValue = True Then
                OD_Fluid = "GL"
            Else
                OD_Fluid = "GW"
            End If
            GL_GW = True
        Else
            ' Only water, the two glycols, methanol and ethanol produce text; the air and DX
            ' values, f_LAST and any unknown number fall to Case Else and give an empty string.
            ' "PG " and "EG " end in a space but "Water", "Meth" and "Eth" do not.
            Select Case eepromparameters(PARAMETERS_INDEX_E.ADD_OUTDOOR_FLUID_TYPE)
                Case FLUID_INDEX_E.f_WATER
                    OD_Fluid = "Water"
                Case FLUID_INDEX_E.f_PGLYCOL
                    OD_Fluid = "PG "
                Case FLUID_INDEX_E.f_EGLYCOL
                    OD_Fluid = "EG "
                Case FLUID_INDEX_E.f_METHANOL
                    OD_Fluid = "Meth"
                Case FLUID_INDEX_E.f_ETHANOL
                    OD_Fluid = "Eth"
                Case Else
                    OD_Fluid = ""
            End Select
            GL_GW = False
        End If

        ' same for both
        Select Case eepromparameters(PARAMETERS_INDEX_E.ADD_OUTDOOR_FLUID_MIX)
            ' Only multiples of 5 from 5 to 50 produce text; 0 or any other value gives an empty
            ' string. Each text ends in a space so it can be joined to the next word.
            Case 5
                OD_Mix = "5% "
            Case 10
                OD_Mix = "10% "
            Case 15
                OD_Mix = "15% "
            Case 20
                OD_Mix = "20% "
            Case 25
                OD_Mix = "25% "
            Case 30
                OD_Mix = "30% "
            Case 35
                OD_Mix = "35% "
            Case 40
                OD_Mix = "40% "
            Case 45
                OD_Mix = "45% "
            Case 50
                OD_Mix = "50% "
            Case Else
                OD_Mix = ""
        End Select

        ' The same mapping as the outdoor branch, applied unconditionally, since the indoor side
        ' has no digital-input override.
        Select Case eepromparameters(PARAMETERS_INDEX_E.ADD_INDOOR_FLUID_TYPE)
            Case FLUID_INDEX_E.f_WATER
                ID_Fluid = "Water"
            Case FLUID_INDEX_E.f_PGLYCOL
                ID_Fluid = "PG "
            Case FLUID_INDEX_E.f_EGLYCOL
                ID_Fluid = "EG "
            Case FLUID_INDEX_E.f_METHANOL
                ID_Fluid = "Meth"
            Case FLUID_INDEX_E.f_ETHANOL
                ID_Fluid = "Eth"
            Case Else
                ID_Fluid = ""
        End Select
        Select Case eepromparameters(PARAMETERS_INDEX_E.ADD_INDOOR_FLUID_MIX)
            Case 5
                ID_Mix = "5% "
            Case 10
                ID_Mix = "10% "
            Case 15
                ID_Mix = "15% "
            Case 20
                ID_Mix = "20% "
            Case 25
                ID_Mix = "25% "
            Case 30
                ID_Mix = "30% "
            Case 35
                ID_Mix = "35% "
            Case 40
                ID_Mix = "40% "
            Case 45
                ID_Mix = "45% "
            Case 50
                ID_Mix = "50% "
            Case Else
                ID_Mix = ""
        End Select
    End Sub

    '*****************************************
    Public Function GetFloatParameter(ByVal par As PARAMETERS_INDEX_E, ByVal div As Single) As Single
        Dim uval As System.UInt16
        Dim ival As System.Int16
        ' The stored word is reread as a signed 16-bit value by hand: a word above Short.MaxValue
        ' (32767) has its top bit set and is treated as two's complement. For 65436, Not gives 99
        ' and adding one gives 100, so ival becomes -100.
        uval = eepromparameters(par)
        ' check for neg value
        If uval > Short.MaxValue Then
            ' Flip bits.
            uval = Not uval
            ' Add one.
            uval += 1
            ' Make negative and end of flip bits.
            ival = uval * -1
        Else
            ' Values up to 32767 are already non-negative and are copied unchanged. The division
            ' that follows is floating point, so a div of 0 gives infinity or NaN rather than an
            ' exception.
            ival = uval
        End If
        ' The result is ival divided by div: with div 100, 1234 gives 12.34 and 65436 gives -1.0.
        Return ival / div
    End Function

    '*****************************************
    Function CalcAnalogValue(ByVal anvalue As Single, ByVal mult As UShort, ByVal offset As UShort) As Single
        ' mult and offset are indexes into eepromparameters, such as ADD_AI_0_MULT and
        ' ADD_AI_0_OFFSET, not the factors themselves.
        Dim offset_val As Single
        Dim mult_val As Single

        ' Both stored words are read as unsigned hundredths, so an offset here ranges from 0 to
        ' 655.35 and is never negative. For example, a multiplier of 150 and an offset of 250 turn
        ' an input of 10 into 10 × 1.5 + 2.5 = 17.5.
        offset_val = eepromparameters(offset) / 100.0 ' offset
        mult_val = eepromparameters(mult) / 100.0 ' multiplier
        Return ((anvalue * mult_val) + offset_val)
    End Function

    '*****************************************
    Function TimeToStrMins(ByVal timerseconds As UInt32) As String
        ' Splits seconds into whole minutes and the remainder; for example 125 gives 2 minutes and
        ' 5 seconds. Inputs under 60 skip the division and give 0 minutes.
        Dim mins, secs As UInt16
        If timerseconds > 59 Then
            mins = Int(timerseconds / 60)
            secs = timerseconds - (mins * 60)
        Else
            mins = 0
            secs = timerseconds
        End If

        Dim returnstring, secstring As String

        ' Seconds are padded to two digits. The minutes text is not trimmed, so it keeps the
        ' leading space Str adds to non-negative numbers, and 125 yields " 2:05".
        If secs < 10 Then
            secstring = "0" + Trim(Str(secs))
        Else
            secstring = Str(secs)
        End If
        returnstring = Str(mins) + ":" + Trim(secstring)
        Return returnstring
    End Function

    '*****************************************
    Function TimeToStrHours(ByVal timerseconds As UInt32) As String
        ' Derives each unit from the total; for example 3725 gives hours 1, minutes 62 − 60 = 2
        ' and seconds 3725 − 120 − 3600 = 5, producing "1:02:05". Hours are not padded and are not
        ' limited to 24.
        Dim hours, mins, secs As UInt16
        hours = Int(timerseconds / 3600)
        mins = Int(timerseconds / 60) - (hours * 60)
        secs = timerseconds - (mins * 60) - (hours * 3600)
        Dim returnstring, hrstring, minstring, secstring As String

        hrstring = Str(hours)
        If mins < 10 Then
            minstring = "0" + Trim(Str(mins))
        Else
            minstring = Str(mins)
        End If
        If secs < 10 Then
            secstring = "0" + Trim(Str(secs))
        Else
            secstring = Str(secs)
        End If
        returnstring = Trim(hrstring) + ":" + Trim(minstring) + ":" + Trim(secstring)
        Return returnstring
    End Function

    '*****************************************
    Function TimeToStrDays(ByVal timerseconds As UInt32) As String
        ' Days, hours, minutes and seconds are each found by removing the larger units already
        ' counted. For example, 90061 gives 1 day, 25 − 24 = 1 hour, 1501 − 60 − 1440 = 1 minute
        ' and 1 second.
        Dim Days, Hours, Mins, Secs As UInt32

        Days = Int(timerseconds / 86400)
        Hours = Int(timerseconds / 3600) - (Days * 24)
        Mins = Int(timerseconds / 60) - (Hours * 60) - (Days * 1440)
        Secs = timerseconds - (Mins * 60) - (Hours * 3600) - (Days * 86400)

        Dim returnstring, daystring, hrstring, minstring, secstring As String

        daystring = Str(Days)

        If Hours < 10 Then
            hrstring = "0" + Trim(Str(Hours))
        Else
            hrstring = Str(Hours)
        End If
        If Mins < 10 Then
            minstring = "0" + Trim(Str(Mins))
        Else
            minstring = Str(Mins)
        End If
        If Secs < 10 Then
            secstring = "0" + Trim(Str(Secs))
        Else
            secstring = Str(Secs)
        End If

        ' Under a day only padded "hh:mm:ss" is returned, so 3725 gives "01:02:05". One day uses
        ' the singular word and two or more the plural, so 90061 gives "Off 1 Day 01:01:01".
        If Days < 1 Then
            returnstring = Trim(hrstring) + ":" + Trim(minstring) + ":" + Trim(secstring)
        ElseIf Days = 1 Then
            returnstring = "Off " + Trim(daystring) + " Day " + Trim(hrstring) + ":" + Trim(minstring) + ":" + Trim(secstring)
        Else
            returnstring = "Off " + Trim(daystring) + " Days " + Trim(hrstring) + ":" + Trim(minstring) + ":" + Trim(secstring)
        End If
        Return returnstring
    End Function

    '*****************************************
    Public Function GetSingle(ByVal index As UInt16) As Single
        ' The packet holds the most significant byte first, so the four bytes are stored in
        ' reverse before BitConverter reads them. This assumes a little-endian host, because
        ' BitConverter follows the machine's byte order. The array has five slots, but only the
        ' first four are read.
        Dim packed(4) As Byte

        packed(3) = inpacket(index)
        packed(2) = inpacket(index + 1)
        packed(1) = inpacket(index + 2)
        packed(0) = inpacket(index + 3)
        ' Reads inpacket(index) through inpacket(index + 3), so index must leave four bytes within
        ' the packet.
        Return System.BitConverter.ToSingle(packed, 0)
    End Function

    '*****************************************
    Public Function GetUint16(ByVal index As UInt16) As UInt16
        ' Two bytes, most significant first; bytes 01 02 give 0x0102 = 258. The upper slots are
        ' zeroed but ToUInt16 reads only the first two.
        Dim packed(4) As Byte

        packed(3) = 0
        packed(2) = 0
        packed(1) = inpacket(index)
        packed(0) = inpacket(index + 1)
        Return System.BitConverter.ToUInt16(packed, 0)
    End Function

    '****************************************
    Public Function GetUint24(ByVal index As UInt16) As UInt32
        ' Three bytes, most significant first, with the top byte forced to 0, so the result always
        ' lies between 0 and 16,777,215.
        Dim packed(4) As Byte

        packed(3) = 0
        packed(2) = inpacket(index)
        packed(1) = inpacket(index + 1)
        packed(0) = inpacket(index + 2)
        Return System.BitConverter.ToUInt32(packed, 0)
    End Function

    '****************************************
    Public Function GetUint32(ByVal index As UInt16) As UInt32
        ' Four bytes, most significant first, reversed into BitConverter's little-endian order, as
        ' in GetSingle.
        Dim packed(4) As Byte

        packed(3) = inpacket(index)
        packed(2) = inpacket(index + 1)
        packed(1) = inpacket(index + 2)
        packed(0) = inpacket(index + 3)
        Return System.BitConverter.ToUInt32(packed, 0)
    End Function

    '****************************************
    Public Function GetInt16(ByVal index As UInt16) As Int16
        ' ToInt16 takes the sign from the first packet byte; for example FF FE gives -2.
        Dim packed(4) As Byte

        packed(3) = 0
        packed(2) = 0
        packed(1) = inpacket(index)
        packed(0) = inpacket(index + 1)
        Return System.BitConverter.ToInt16(packed, 0)
    End Function

    '****************************************
    Public Function GetInt24(ByVal index As UInt16) As Int32
        ' The top byte is forced to 0, so the Int32 is never sign-extended and any three bytes
        ' give a value from 0 to 16,777,215; FF FF FF reads as 16,777,215.
        Dim packed(4) As Byte

        packed(3) = 0
        packed(2) = inpacket(index)
        packed(1) = inpacket(index + 1)
        packed(0) = inpacket(index + 2)
        Return System.BitConverter.ToInt32(packed, 0)
    End Function
    '****************************************
    Public Function GetInt32(ByVal index As UInt16) As Int32
        ' Four bytes, most significant first, read as a signed value, so FF FF FF FF gives -1.
        Dim packed(4) As Byte

        packed(3) = inpacket(index)
        packed(2) = inpacket(index + 1)
        packed(1) = inpacket(index + 2)
        packed(0) = inpacket(index + 3)
        Return System.BitConverter.ToInt32(packed, 0)
    End Function

    '****************************************
    Public Sub SendReadParameters()
        ' Shows the pending parameter read on both forms: the main form's polling indicator is set
        ' to hold, and both parameter LEDs turn red.
        frmJALNODEXMain.PollingLabel.Text = "  HOLD"
        frmJALNODEXMain.PollingLed.Image = frmJALNODEXMain.BlueOff16.Image
        frmJALNODEXMain.ParametersLED.Image = frmJALNODEXMain.RedOn16.Image
        frmConfiguration.ParametersLED.Image = frmConfiguration.RedOn16.Image
        ' Unless DebugManualTemps is set, the configuration tabs are disabled and the title shows
        ' an update in progress while the read is outstanding; nothing in this method re-enables
        ' them.
        If Not DebugManualTemps Then
            frmConfiguration.ConfigurationTabs.Enabled = False
            frmConfiguration.Text = "Configuration Page - Updating Control Board..."
        End If
        ' HoldPoll is raised before the "RP" command is queued.
        HoldPoll = True
        PushComd("RP", "RP")
    End Sub
    Public DebugManualTemps, ResetPerformed As Boolean
    Public PollTimer, TxObjectId As UInt16
    Public OutComd, TxObjValue As String
    Public sizeoftimers, sizeofparameters, ParameterChanged, ParameterIndex As UInt16


    ' change parameter value
    Public ModbusQty As Int16
    ''' <summary>
    ''' Composes and queues "WP &lt;index&gt; &lt;value&gt;", records the index in the shared
    ''' ParameterIndex, and returns the text sent; for example index 12 and value 300 give "WP 12
    ''' 300".
    ''' </summary>
    Public Function ChangeParameterValue(ByVal index As UInt16, ByVal newvalue As Integer) As String
        HoldPoll = True
        Dim compose As String
        ' When SkipSave is set, " S" is appended before trimming, so the leading space from Str is
        ' removed and the result reads "WP 12 300 S". A negative value keeps its minus sign, as in
        ' "WP 12 -5 S".
        If SkipSave Then
            compose = "WP " + Trim(Str(index)) + " " + Trim(Str(newvalue) + " S")
        Else
            compose = "WP " + Trim(Str(index)) + " " + Trim(Str(newvalue))
        End If

        ParameterIndex = index
        PushComd("WP", compose)
        Return compose
    End Function

    ''' <summary>
    ''' Queues "WN &lt;index&gt; &lt;name&gt;" with the name trimmed, for example "WN 5 Pump".
    ''' Unlike ChangeParameterValue, it does not raise HoldPoll.
    ''' </summary>
    Public Sub ChangeName(ByVal index As UInt16, ByVal newvalue As String)
        Dim compose As String

        compose = "WN " + Trim(Str(index)) + " " + Trim(newvalue)
        PushComd("WN", compose)
    End Sub
    Public ModbusRegistersReady As Boolean

    ''' <summary>
    ''' Queues "WU &lt;index&gt; &lt;value&gt;", for example "WU 3 2". Like ChangeName, it leaves
    ''' HoldPoll unchanged.
    ''' </summary>
    Public Sub ChangeUnit(ByVal index As UInt16, ByVal newvalue As UInt16)
        Dim compose As String

        compose = "WU " + Trim(Str(index)) + " " + Trim(Str(newvalue))
        PushComd("WU", compose)
    End Sub

    ''' <summary>
    ''' Refills eepromparameters from slot 0 with every value in the current packet, leaving
    ''' sizeofparameters as the number decoded.
    ''' </summary>
    Public Sub UpdateParameters()

        ' Decoding starts at byte 2 of the packet. If sizeofpacket is 2 or less, the loop never
        ' runs, sizeofparameters stays 0 and earlier array contents remain.
        sizeofparameters = 0
        lastindex = 2
        ' The loop ends only when lastindex reaches sizeofpacket, so it depends on DecodeUnsigned
        ' moving lastindex forward. The packet must also carry no more than 301 values, the size
        ' of eepromparameters.
        Do Until lastindex >= sizeofpacket
            eepromparameters(sizeofparameters) = DecodeUnsigned()
            sizeofparameters += 1
        Loop
    End Sub
    Public KillDatalogFlag As Boolean

    ''' <summary>
    ''' Replaces a single parameter with the first value after the two-byte packet start, leaving
    ''' all other slots untouched.
    ''' </summary>
    Public Sub UpdateParameterValue(ByVal Index As UInt16)
        lastindex = 2
        eepromparameters(Index) = DecodeUnsigned()
    End Sub


    ''' <summary>
    ''' Upper bound 300 gives 301 slots, filled by LoadModbusRegisters and counted by ModbusQty.
    ''' </summary>
    Public ModbusData(300) As Int32
    Public NewLogRxCnt As Int32

    '**********************************************************************************
    Public TimerTickCnt As Int32
    ''' <summary>
    ''' Like UpdateParameters, this decodes from byte 2 until lastindex reaches sizeofpacket, but
    ''' stores the values into ModbusData and counts them in ModbusQty.
    ''' </summary>
    Public Sub LoadModbusRegisters()
        ModbusQty = 0
        lastindex = 2
        ' ModbusQty has already been reset, so an empty or short packet leaves a count of 0. A
        ' packet of exactly 2 bytes also decodes nothing, because the loop test fails at once.
        If sizeofpacket < lastindex Then
            Exit Sub
        End If
        Do Until lastindex >= sizeofpacket
            ModbusData(ModbusQty) = DecodeUnsigned()
            ModbusQty += 1
        Loop
    End Sub

    Public DataLogInProgress, DefrostLogInProgress As Boolean
    Public DatalogReceived, SkipSave, SkipRAComd As Boolean
    ''' <summary>
    ''' Parses one object record that starts at lastpos and returns the offset just past it, so a
    ''' caller can chain records. A record is 37 bytes when its value is an integer and 39 bytes
    ''' when it is a Single.
    ''' </summary>
    Public Function DecodeObject(ByVal lastpos As UInt16) As UInt16
        objindex = GetUint16(lastpos)
        ' The received index is stored in the shared objindex before this check. An out-of-range
        ' index writes nothing into obj and returns 0, which can never be a valid next offset,
        ' since a good record ends at least 37 bytes on.
        If objindex >= OBJECT_INDEX_E.SIZE_OF_OBJECTS Then
            Return 0
        End If
        lastpos += 2
        obj(objindex).objType = GetUint16(lastpos)
        lastpos += 2

        '******************************************
        If obj(objindex).objType = BACNET_OBJECT_TYPE.OBJECT_INTEGER_VALUE Then
            ' The object type read just before decides the width: integer objects carry a 2-byte
            ' value, and every other type carries a 4-byte Single, which is why record lengths
            ' differ.
            obj(objindex).IntValue = GetUint16(lastpos)
            lastpos += 2
        Else                     '******************************************
            obj(objindex).SingleValue = GetSingle(lastpos)
            lastpos += 4
        End If

        '******************************************
        obj(objindex).LowLimit = GetSingle(lastpos)
        lastpos += 4
        obj(objindex).high_limit = GetSingle(lastpos)
        lastpos += 4
        obj(objindex).setpoint = GetSingle(lastpos)
        lastpos += 4
        obj(objindex).Elapsed_Active_Time = GetUint32(lastpos)
        lastpos += 4

        '******************************************
        obj(objindex).bacdate.year = GetUint16(lastpos)
        lastpos += 2
        obj(objindex).bacdate.month = inpacket(lastpos)
        lastpos += 1
        obj(objindex).bacdate.day = inpacket(lastpos)
        lastpos += 1
        obj(objindex).bacdate.wday = inpacket(lastpos)
        lastpos += 1

        '******************************************
        obj(objindex).bactime.hour = inpacket(lastpos)
        lastpos += 1
        obj(objindex).bactime.min = inpacket(lastpos)
        lastpos += 1
        obj(objindex).bactime.sec = inpacket(lastpos)
        lastpos += 1
        obj(objindex).bactime.hundredths = inpacket(lastpos)
        lastpos += 1

        '******************************************
        obj(objindex).BoolValue = inpacket(lastpos)
        lastpos += 1
        obj(objindex).newvalue = inpacket(lastpos)
        lastpos += 1
        obj(objindex).Limit_Enable = inpacket(lastpos)
        lastpos += 1
        obj(objindex).status = inpacket(lastpos)
        lastpos += 1
        obj(objindex).delay = GetUint16(lastpos)
        lastpos += 2
        ' By this point 2+2+(2 or 4)+16+5+4+4+2 bytes have been consumed, in the fixed order the
        ' board writes them.
        Return lastpos
    End Function

    '*****************************************
    Public OFF_LOW_I_OUT = 0
    ''' <summary>
    ''' These module fields have no As clause, so they are typed Object when Option Strict is off.
    ''' </summary>
    Public OFF_HIGH_I_OUT = 1
    Public OFF_LOW_O_OUT = 2
    Public OFF_HIGH_O_OUT = 3

    Public STAGE1_OFF_TOO_HOT = 12
    Public STAGE2_OFF_TOO_HOT = 13
    Public STAGE1_OFF_S2_ALARM = 14
    Public STAGE2_OFF_S1_ALARM = 15

    ''' <summary>
    ''' Many of these names share the value 4 or 5, so the number alone cannot show which one was
    ''' meant.
    ''' </summary>
    Public STAGE1_STARTING = 4
    Public STAGE2_STARTING = 4
    Public IGNORE_LOW_STAGE1 = 4
    Public IGNORE_LOW_STAGE2 = 4
    Public LCD_MENU_CHANGE = 4
    Public SWITCHING_MODES = 5
    Public READY_FOR_PC_APP = 4
    Public BAPI_METRIC = 4
    Public ICR_IS_SAMPLING = 4
    Public Y1A_HEAT_STATUS = 4
    Public Y1A_COOL_STATUS = 5
    Public Y2A_HEAT_STATUS = 4
    Public Y2A_COOL_STATUS = 5
    Public WAIT_FOR_IDFLO = 4

    '*****************************************
    Public HoldPoll As Boolean

    '********************************************************************
    ' define masks for Modbus Fault Register MOD_FAULT_WORD
    '********************************************************************

    Public MB_Wattnode = 7
    Public MB_BAPISTAT4 = 1
    Public MB_EEV_BOARD_LOCAL = 11
    Public MB_EEV_BOARD_REMOTE = 22

    ''' <summary>
    ''' Consecutive values 0 to 4, one per Modbus device fault.
    ''' </summary>
    Public MBfaultBAPISTAT = 0
    Public MBfaultVFD = 1
    Public MBfaultWattnode = 2
    Public MBfaultLocalEEV = 3
    Public MBfaultRemoteEEV = 4

End Module
