Module module9
    ' Parameter slots by their tag names (the same writes go to 6 and 7 in frmSeries_Residential.5.vb)
    Public Enum STagNamesEnum
        STAGE1_SERVICE_SWITCH = PARAMETERS_INDEX_E.ADD_JUMPERS
        PLC_INPUT1 = PARAMETERS_INDEX_E.ADD_JUMPERS2
    End Enum

    ' Models whose stages enter service mode together (one service bit, frmSeries_ComW.4.vb:1286)
    Public Enum UnitModelLookEnum
        GASBOY9 = MODEL_SERIES_E.ACE2_V2
        RS_DIG = MODEL_SERIES_E.ACE2_V2_1
    End Enum
End Module
