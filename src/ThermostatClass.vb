''' <summary>
''' Groups one thermostat's state as public fields with no methods, so other code reads and writes
''' them directly: panels, a temporary date and time, device type and serial words, schedule and
''' screen-name strings, loop values and setup flags, held in fixed arrays of 255, 35, 21 and 128
''' entries.
''' </summary>
Public Class ThermostatClass

    Public valid As Boolean
    Public panel_tstat As Panel
    Private temporary_mode As Boolean

    'Temporary setpoint and fan items

    Public temporary_year As UInt16
    Public temporary_month As UInt16
    Public temporary_day_of_month As UInt16
    Public temporary_hour As UInt16
    Public temporary_minute As UInt16
    Public temporary_second As UInt16

    'Loop items
    Public panel_tstat_list(0 To 254) As Panel
    Public loop_counter As Int16

    Public dev_type As UInt16
    Public dev_serial_high As UInt16
    Public dev_serial_low As UInt16
    Public dev_serial_32 As UInt32

    Public schedule_array(0 To 34) As String

    Public screen_name(0 To 20) As String

    Public loop_value As UInt16
    Public loop_prev_value As UInt16

    Public loop_on(0 To 1) As Boolean
    Public loop_gr(0 To 1) As Object

    Public in_setup_connect As Boolean
    Public program_counter_down As UInt32
    Public asked_for_cno As Boolean
    Public cno(0 To 127) As UInt16


End Class
