''' <summary>
''' Names the BACnet property numbers for an object's name, present value and units.
''' </summary>
Module Module5
    '*********************************************
    ' BACnet property identifiers (ASHRAE 135 numbers)
    '*********************************************
    Public Enum BACNET_PROPERTY_ID
        PROP_OBJECT_NAME = 77
        PROP_PRESENT_VALUE = 85
        PROP_UNITS = 117
    End Enum
End Module
