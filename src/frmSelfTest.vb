' Shows a self-test result grid for a control board inside the main window and refreshes it from
' values read off the board. The Load handler builds the grid through UpdateForm. UpdateForm is
' Public and repeats the whole fill on every call, but does nothing until at least 110 objects
' have been read. Each refresh writes fixed labels into columns 0 to 2. While bit 13 of obj(102)
' is set, it also fills readings into column 3, Yellow or Orange warnings into column 6 and PASS
' or FAIL into column 5, but only for rows that obj(103) has reached. Shared fields carry the date
' stamp and the warning flags from one refresh to the next until the reset branch clears them.
Option Explicit On

Public Class frmSelfTest

    ''' <summary>
    ''' Set the first time bit 14 of obj(102) is seen, so the date label keeps that first time. It
    ''' is cleared only in the reset branch of UpdateForm.
    ''' </summary>
    Dim DateStamped As Boolean
    Dim lastindex As UShort
    ''' <summary>
    ''' Row cursor shared by every loop in UpdateForm. Each loop assigns it before use, so no value
    ''' carries from one loop or call to the next.
    ''' </summary>
    Dim actrow As UShort
    Dim actcol As UShort
    Dim first_load As Boolean
    Dim YellowLowLimit As Single
    Dim YellowHighLimit As Single
    Dim OrangeLowLimit As Single
    Dim OrangeHighLimit As Single
    ''' <summary>
    ''' Collected from column 6 only when the board reports an overall PASS. They stay set across
    ''' refreshes until bit 13 of obj(102) is seen clear, and they tint PassFailLabel, with orange
    ''' taking precedence over yellow.
    ''' </summary>
    Dim OrangeFlag As Boolean
    Dim YellowFlag As Boolean

    ''' <summary>
    ''' Bands for the damper rows 17 to 19: a reading outside 1.0 to 1.6 is Yellow and one outside
    ''' 0.9 to 1.7 is Orange. Each orange band here and below is wider than its yellow band, so any
    ''' orange reading is also outside the yellow band.
    ''' </summary>
    Dim DOaiOrgLoLim = 0.9
    Dim DOaiYelLoLim = 1.0
    Dim DOaiYelHiLim = 1.6
    Dim DOaiOrgHiLim = 1.7

    ''' <summary>
    ''' Bands for rows 20 to 22: Yellow outside 1.9 to 2.5, Orange outside 1.8 to 2.6.
    ''' </summary>
    Dim PWMaiOrgLoLim = 1.8
    Dim PWMaiYelLoLim = 1.9
    Dim PWMaiYelHiLim = 2.5
    Dim PWMaiOrgHiLim = 2.6

    ''' <summary>
    ''' Bands for the scaled rows 23 to 26: Yellow outside 2.2 to 2.8, Orange outside 2.1 to 2.9.
    ''' </summary>
    Dim PresOrgLoLim = 2.1
    Dim PresYelLoLim = 2.2
    Dim PresYelHiLim = 2.8
    Dim PresOrgHiLim = 2.9

    ''' <summary>
    ''' Bands for the temperature rows 27 to 34: Yellow outside 30.5 to 33.5, Orange outside 29.5 to
    ''' 34.5.
    ''' </summary>
    Dim TempOrgLoLim = 29.5
    Dim TempYelLoLim = 30.5
    Dim TempYelHiLim = 33.5
    Dim TempOrgHiLim = 34.5
    
    Private Sub ObjectProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form opens inside frmJALNODEXMain and overrides the designer size. Setting Size
        ' raises Resize, which fits the grid, so 674 x 916 gives a 664 x 841 grid.
        Me.MdiParent = frmJALNODEXMain
        Me.Location = New Point(0, 0)
        Me.Size = New Size(674, 916)
        ObjectsTable.Rows.Clear()
        ' first_load lets UpdateForm add the 36 grid rows on this call; later calls reuse them,
        ' or add them if ObjectsRead was still below 110 here.
        first_load = True
        UpdateForm()
        first_load = False
        ' The title is built once at load from xfirms on the main form, and later UpdateForm calls
        ' do not change it.
        Me.Text = "GEN2 CONTROL BOARD SELF TEST V" & frmJALNODEXMain.xfirms
    End Sub

    ''' <summary>
    ''' Rewrites the labels and shading on every call, then fills or clears the result columns
    ''' according to the status bits in obj(102).
    ''' </summary>
    Public Sub UpdateForm()
        actcol = 0

        ' Val reads only the leading number of the ObjectsRead text, so empty or non-numeric text
        ' counts as 0 and the method returns with the grid untouched.
        If Val(frmJALNODEXMain.ObjectsRead.Text) < 110 Then
            Exit Sub
        End If

        'Determine what the lastindex value is so that the correct rows can be displayed.
        lastindex = Val(frmJALNODEXMain.ObjectsRead.Text) - 1
        'Define an array and populate with all possible enum values

        Dim arr As Array = System.Enum.GetValues(GetType(Gen2_Objects.OBJECT_INDEX_E))


        'Row labels
        actrow = 0
        ' Grid rows are created during the Load call, or on the first call that gets past the exit
        ' above if ObjectsRead was below 110 at Load.
        Do
            If first_load OrElse actrow >= ObjectsTable.Rows.Count Then
                ObjectsTable.Rows.Add()
                ' Column 0 shows actrow + 4, so grid rows 0 to 35 are labelled 4 to 39.
                ObjectsTable.Item(0, actrow).Value = actrow + 4
            End If
            actrow = actrow + 1
        Loop While actrow < 36

        'Individual values
        ObjectsTable.Item(1, 0).Value = arr(29) 'Damper Spring Open Curr Meas

        ' Column 1 rows 0 to 22 and column 2 rows 0 to 34 hold labels. Each is either an enum
        ' member taken by position from arr or fixed text for rows that have no member.
        ObjectsTable.Item(1, 1).Value = arr(23) 'Occ Desired Heating
        ObjectsTable.Item(1, 2).Value = arr(24) 'Occ Desired Cooling
        ObjectsTable.Item(1, 3).Value = arr(25) 'Occ Actual Heating
        ObjectsTable.Item(1, 4).Value = arr(26) 'Occ Actual Cooling 
        ObjectsTable.Item(1, 5).Value = arr(27) 'Unocc Desired Heating
        ObjectsTable.Item(1, 6).Value = arr(28) 'Unocc Desired Cooling

        ObjectsTable.Item(1, 7).Value = arr(31) 'Unocc Actual Heating
        ObjectsTable.Item(1, 8).Value = arr(32) 'Unocc Actual Cooling
        ObjectsTable.Item(1, 9).Value = arr(33) 'Occupancy Heating Day Lockout
        ObjectsTable.Item(1, 10).Value = arr(34) 'Occupancy Cooling Day Lockout

        ObjectsTable.Item(1, 11).Value = arr(30) 'Unoc Blower Delay

        ObjectsTable.Item(1, 12).Value = arr(22) 'Units UseImperial Units
        ObjectsTable.Item(1, 13).Value = arr(21) 'Heating Mode 
        ObjectsTable.Item(1, 14).Value = arr(20) 'Fan Mode 

        ObjectsTable.Item(1, 15).Value = "L" 'Blower Status - SW or press in or press out


        ObjectsTable.Item(1, 16).Value = arr(66) 'Display Screen for Local Display Board
        ObjectsTable.Item(1, 17).Value = arr(17) 'Damper ADC setting min
        ObjectsTable.Item(1, 18).Value = arr(18) 'Damper ADC setting at 0
        ObjectsTable.Item(1, 19).Value = arr(19) 'Dampers ADC setting max
        ObjectsTable.Item(1, 20).Value = arr(63)
        ObjectsTable.Item(1, 21).Value = arr(64) 'CO2 Process Table
        ObjectsTable.Item(1, 22).Value = arr(65)



        ' Row 35 is a footer row: MODBUS in purple in column 1 and BACnet in blue in column 2,
        ' with columns 3 and 4 greyed below.
        ObjectsTable.Item(1, 35).Value = "MODBUS"
        ObjectsTable.Item(1, 35).Style.ForeColor = Color.Purple

        ObjectsTable.Item(2, 0).Value = "G"
        ObjectsTable.Item(2, 1).Value = "Y1"
        ObjectsTable.Item(2, 2).Value = "Y2"
        ObjectsTable.Item(2, 3).Value = "W"
        ObjectsTable.Item(2, 4).Value = "O"
        ObjectsTable.Item(2, 5).Value = "E"
        ObjectsTable.Item(2, 6).Value = arr(10) 'FanPriority 
        ObjectsTable.Item(2, 7).Value = arr(9) 'Pressure Control
        ObjectsTable.Item(2, 8).Value = "AR"

        ObjectsTable.Item(2, 9).Value = "Y1A"
        ObjectsTable.Item(2, 10).Value = "Y2A"
        ObjectsTable.Item(2, 11).Value = arr(11) 'Fan Blower On Delay
        ObjectsTable.Item(2, 12).Value = arr(12) 'Fan Blower Off Delay (was FanPurge)
        ObjectsTable.Item(2, 13).Value = arr(13) 'Purge Modulation Damper Percentage
        ObjectsTable.Item(2, 14).Value = arr(14) 'Purge Modulation Time Delay
        ObjectsTable.Item(2, 15).Value = arr(15) 'Fan Purge Off Delay

        ObjectsTable.Item(2, 16).Value = arr(62) 'Lockout Alarm Mode
        ObjectsTable.Item(2, 17).Value = arr(56) 'Number Stage 2 Heat
        ObjectsTable.Item(2, 18).Value = arr(57) 'Number Stage 2 Cool
        ObjectsTable.Item(2, 19).Value = arr(58) 'First Stage 2 Heat Delay
        ObjectsTable.Item(2, 20).Value = arr(59) 'First Stage 2 Cool Delay
        ObjectsTable.Item(2, 21).Value = arr(60) 'Min On Heat
        ObjectsTable.Item(2, 22).Value = arr(61) 'Min On Cool

        'Gen2 Sensor
        ObjectsTable.Item(2, 23).Value = arr(52) 'Damper Calibrated Position
        ObjectsTable.Item(2, 24).Value = arr(54) 'Res Static Pressure Setpoint
        ObjectsTable.Item(2, 25).Value = arr(51) 'Supply Temperature Setting
        ObjectsTable.Item(2, 26).Value = arr(53) 'Supply Pid Pressure Setting
        ObjectsTable.Item(2, 27).Value = arr(37) 'Front End Room Temp 1
        ObjectsTable.Item(2, 28).Value = arr(38) 'Front End Room Temp 2 
        ObjectsTable.Item(2, 29).Value = arr(39) 'Front End Room Temp 3
        ObjectsTable.Item(2, 30).Value = arr(40) 'Front End Room Temp 4
        ObjectsTable.Item(2, 31).Value = arr(41) 'Front End Room Temp 5
        ObjectsTable.Item(2, 32).Value = arr(42) 'Front End Room Temp 6
        ObjectsTable.Item(2, 33).Value = arr(43) 'Front End Room Temp 7
        ObjectsTable.Item(2, 34).Value = arr(44) 'Front End Room Temp 8

        ObjectsTable.Item(2, 35).Value = "BACnet"
        ObjectsTable.Item(2, 35).Style.ForeColor = Color.Blue

        'Grey Out unused cells
        actrow = 23
        ' Column 1 rows 23 to 34 have no label and are greyed. Do ... Loop While runs its body
        ' before the test, so the first row painted is 23 and the last is 34.
        Do
            ObjectsTable.Item(1, actrow).Style.BackColor = Color.Gray
            actrow = actrow + 1
        Loop While actrow < 35

        actrow = 0
        ' Columns 3 and 4 are grey for rows 0 to 16 and for row 35. These rows never get a
        ' reading, so only rows 17 to 34 carry a reading and an expected range.
        Do
            ObjectsTable.Item(3, actrow).Style.BackColor = Color.Gray
            ObjectsTable.Item(4, actrow).Style.BackColor = Color.Gray
            actrow = actrow + 1
        Loop While actrow < 17
        ObjectsTable.Item(3, 35).Style.BackColor = Color.Gray
        ObjectsTable.Item(4, 35).Style.BackColor = Color.Gray

        ' Column 4 text is for display only. The Yellow and Orange tests below compare against the
        ' limit fields, not against this text.
        ObjectsTable.Item(4, 17).Value = "0.80 to 1.80 VDC"
        ObjectsTable.Item(4, 18).Value = "0.80 to 1.80 VDC"
        ObjectsTable.Item(4, 19).Value = "0.80 to 1.80 VDC"
        ObjectsTable.Item(4, 20).Value = "1.70 to 2.70 VDC"
        ObjectsTable.Item(4, 21).Value = "1.70 to 2.70 VDC"
        ObjectsTable.Item(4, 22).Value = "1.70 to 2.70 VDC"
        ObjectsTable.Item(4, 23).Value = "2.00 to 3.00 VDC"
        ObjectsTable.Item(4, 24).Value = "2.00 to 3.00 VDC"
        ObjectsTable.Item(4, 25).Value = "2.00 to 3.00 VDC"
        ObjectsTable.Item(4, 26).Value = "2.00 to 3.00 VDC"
        ObjectsTable.Item(4, 27).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 28).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 29).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 30).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 31).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 32).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 33).Value = "(32°F)  29 to 35°F"
        ObjectsTable.Item(4, 34).Value = "(32°F)  29 to 35°F"


        ' Bit 13 of obj(102) gates the whole result area. When CheckBit reports it clear, columns
        ' 3, 5 and 6 are blanked for all 36 rows, the two labels and DateStamped are reset and
        ' both warning flags are cleared. This is the only place any of these are reset.
        If CheckBit(obj(102).IntValue, 13) = False Then
            actrow = 0
            Do
                ObjectsTable.Item(3, actrow).Value = ""
                ObjectsTable.Item(5, actrow).Value = ""
                ObjectsTable.Item(6, actrow).Value = ""
                ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Black
                ObjectsTable.Item(5, actrow).Style.BackColor = Color.White

                ' These label resets sit inside the row loop, so they repeat 36 times with the
                ' same result.
                PassFailLabel.Text = ""
                PassFailLabel.BackColor = System.Drawing.SystemColors.Control
                DateLabel.Text = ""
                DateStamped = False
                actrow = actrow + 1
            Loop While actrow < 36
            OrangeFlag = False
            YellowFlag = False

            Exit Sub

        Else

            ' obj(103) acts as a progress count: row r is filled only once obj(103) exceeds r.
            ' With obj(103) = 20, rows 17 to 19 get readings and rows 20 to 34 keep whatever they
            ' showed before. Column 6 is cleared before the tests so an old warning does not
            ' linger, and Orange is tested second so it replaces Yellow.
            If obj(103).IntValue > 17 Then
                ObjectsTable.Item(3, 17).Value = FormatNumber(obj(56).SingleValue, 3)
                ObjectsTable.Item(6, 17).Value = ""
                ' The cell holds the string from FormatNumber, and the comparison converts it back
                ' to a number. For example, 1.65 becomes "1.650", which is above 1.6 and so marks
                ' Yellow, but is not above 1.7 and so is not Orange.
                If ObjectsTable.Item(3, 17).Value < DOaiYelLoLim Or ObjectsTable.Item(3, 17).Value > DOaiYelHiLim Then
                    ObjectsTable.Item(6, 17).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 17).Value < DOaiOrgLoLim Or ObjectsTable.Item(3, 17).Value > DOaiOrgHiLim Then
                    ObjectsTable.Item(6, 17).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 18 Then
                ObjectsTable.Item(3, 18).Value = FormatNumber(obj(57).SingleValue, 3)
                ObjectsTable.Item(6, 18).Value = ""
                If ObjectsTable.Item(3, 18).Value < DOaiYelLoLim Or ObjectsTable.Item(3, 18).Value > DOaiYelHiLim Then
                    ObjectsTable.Item(6, 18).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 18).Value < DOaiOrgLoLim Or ObjectsTable.Item(3, 18).Value > DOaiOrgHiLim Then
                    ObjectsTable.Item(6, 18).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 19 Then
                ObjectsTable.Item(3, 19).Value = FormatNumber(obj(58).SingleValue, 3)
                ObjectsTable.Item(6, 19).Value = ""
                If ObjectsTable.Item(3, 19).Value < DOaiYelLoLim Or ObjectsTable.Item(3, 19).Value > DOaiYelHiLim Then
                    ObjectsTable.Item(6, 19).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 19).Value < DOaiOrgLoLim Or ObjectsTable.Item(3, 19).Value > DOaiOrgHiLim Then
                    ObjectsTable.Item(6, 19).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 20 Then
                ObjectsTable.Item(3, 20).Value = FormatNumber(obj(59).SingleValue, 3)
                ObjectsTable.Item(6, 20).Value = ""
                If ObjectsTable.Item(3, 20).Value < PWMaiYelLoLim Or ObjectsTable.Item(3, 20).Value > PWMaiYelHiLim Then
                    ObjectsTable.Item(6, 20).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 20).Value < PWMaiOrgLoLim Or ObjectsTable.Item(3, 20).Value > PWMaiOrgHiLim Then
                    ObjectsTable.Item(6, 20).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 21 Then
                ObjectsTable.Item(3, 21).Value = FormatNumber(obj(60).SingleValue, 3)
                ObjectsTable.Item(6, 21).Value = ""
                If ObjectsTable.Item(3, 21).Value < PWMaiYelLoLim Or ObjectsTable.Item(3, 21).Value > PWMaiYelHiLim Then
                    ObjectsTable.Item(6, 21).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 21).Value < PWMaiOrgLoLim Or ObjectsTable.Item(3, 21).Value > PWMaiOrgHiLim Then
                    ObjectsTable.Item(6, 21).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 22 Then
                ObjectsTable.Item(3, 22).Value = FormatNumber(obj(61).SingleValue, 3)
                ObjectsTable.Item(6, 22).Value = ""
                If ObjectsTable.Item(3, 22).Value < PWMaiYelLoLim Or ObjectsTable.Item(3, 22).Value > PWMaiYelHiLim Then
                    ObjectsTable.Item(6, 22).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 22).Value < PWMaiOrgLoLim Or ObjectsTable.Item(3, 22).Value > PWMaiOrgHiLim Then
                    ObjectsTable.Item(6, 22).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 23 Then
                ' Rows 23 and 24 scale obj(52) and obj(54) by (x + 75) / 150. A value of 300 gives
                ' 375 / 150 = 2.500, which is inside 2.2 to 2.8. A value of 240 gives 2.100, which
                ' is below 2.2 and so Yellow, but not below 2.1 and so not Orange.
                ObjectsTable.Item(3, 23).Value = FormatNumber((obj(52).SingleValue + 75) / 150, 3)
                ObjectsTable.Item(6, 23).Value = ""
                If ObjectsTable.Item(3, 23).Value < PresYelLoLim Or ObjectsTable.Item(3, 23).Value > PresYelHiLim Then
                    ObjectsTable.Item(6, 23).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 23).Value < PresOrgLoLim Or ObjectsTable.Item(3, 23).Value > PresOrgHiLim Then
                    ObjectsTable.Item(6, 23).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 24 Then
                ObjectsTable.Item(3, 24).Value = FormatNumber((obj(54).SingleValue + 75) / 150, 3)
                ObjectsTable.Item(6, 24).Value = ""
                If ObjectsTable.Item(3, 24).Value < PresYelLoLim Or ObjectsTable.Item(3, 24).Value > PresYelHiLim Then
                    ObjectsTable.Item(6, 24).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 24).Value < PresOrgLoLim Or ObjectsTable.Item(3, 24).Value > PresOrgHiLim Then
                    ObjectsTable.Item(6, 24).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 25 Then
                ' Rows 25 and 26 use (x + 37.5) / 75, half the offset and divisor of the rows
                ' above, so 150 gives 187.5 / 75 = 2.500.
                ObjectsTable.Item(3, 25).Value = FormatNumber(((obj(51).SingleValue) + 37.5) / 75, 3)
                ObjectsTable.Item(6, 25).Value = ""
                If ObjectsTable.Item(3, 25).Value < PresYelLoLim Or ObjectsTable.Item(3, 25).Value > PresYelHiLim Then
                    ObjectsTable.Item(6, 25).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 25).Value < PresOrgLoLim Or ObjectsTable.Item(3, 25).Value > PresOrgHiLim Then
                    ObjectsTable.Item(6, 25).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 26 Then
                ObjectsTable.Item(3, 26).Value = FormatNumber((obj(53).SingleValue + 37.5) / 75, 3)
                ObjectsTable.Item(6, 26).Value = ""
                If ObjectsTable.Item(3, 26).Value < PresYelLoLim Or ObjectsTable.Item(3, 26).Value > PresYelHiLim Then
                    ObjectsTable.Item(6, 26).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 26).Value < PresOrgLoLim Or ObjectsTable.Item(3, 26).Value > PresOrgHiLim Then
                    ObjectsTable.Item(6, 26).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 27 Then
                ' Temperatures keep one decimal. A reading of 34.0 is above 33.5 and shows Yellow,
                ' while 35.0 is above 34.5 and shows Orange.
                ObjectsTable.Item(3, 27).Value = FormatNumber(obj(37).SingleValue, 1)
                ObjectsTable.Item(6, 27).Value = ""
                If ObjectsTable.Item(3, 27).Value < TempYelLoLim Or ObjectsTable.Item(3, 27).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 27).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 27).Value < TempOrgLoLim Or ObjectsTable.Item(3, 27).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 27).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 28 Then
                ObjectsTable.Item(3, 28).Value = FormatNumber(obj(38).SingleValue, 1)
                ObjectsTable.Item(6, 28).Value = ""
                If ObjectsTable.Item(3, 28).Value < TempYelLoLim Or ObjectsTable.Item(3, 28).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 28).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 28).Value < TempOrgLoLim Or ObjectsTable.Item(3, 28).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 28).Value = "Orange"
                End If
            End If

            If obj(103).IntValue > 29 Then
                ObjectsTable.Item(3, 29).Value = FormatNumber(obj(39).SingleValue, 1)
                ObjectsTable.Item(6, 29).Value = ""
                If ObjectsTable.Item(3, 29).Value < TempYelLoLim Or ObjectsTable.Item(3, 29).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 29).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 29).Value < TempOrgLoLim Or ObjectsTable.Item(3, 29).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 29).Value = "Orange"
                End If
            End If
            If obj(103).IntValue > 30 Then
                ObjectsTable.Item(3, 30).Value = FormatNumber(obj(40).SingleValue, 1)
                ObjectsTable.Item(6, 30).Value = ""
                If ObjectsTable.Item(3, 30).Value < TempYelLoLim Or ObjectsTable.Item(3, 30).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 30).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 30).Value < TempOrgLoLim Or ObjectsTable.Item(3, 30).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 30).Value = "Orange"
                End If
            End If
            If obj(103).IntValue > 31 Then
                ObjectsTable.Item(3, 31).Value = FormatNumber(obj(41).SingleValue, 1)
                ObjectsTable.Item(6, 31).Value = ""
                If ObjectsTable.Item(3, 31).Value < TempYelLoLim Or ObjectsTable.Item(3, 31).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 31).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 31).Value < TempOrgLoLim Or ObjectsTable.Item(3, 31).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 31).Value = "Orange"
                End If
            End If
            If obj(103).IntValue > 32 Then
                ObjectsTable.Item(3, 32).Value = FormatNumber(obj(42).SingleValue, 1)
                ObjectsTable.Item(6, 32).Value = ""
                If ObjectsTable.Item(3, 32).Value < TempYelLoLim Or ObjectsTable.Item(3, 32).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 32).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 32).Value < TempOrgLoLim Or ObjectsTable.Item(3, 32).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 32).Value = "Orange"
                End If
            End If
            If obj(103).IntValue > 33 Then
                ObjectsTable.Item(3, 33).Value = FormatNumber(obj(43).SingleValue, 1)
                ObjectsTable.Item(6, 33).Value = ""
                If ObjectsTable.Item(3, 33).Value < TempYelLoLim Or ObjectsTable.Item(3, 33).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 33).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 33).Value < TempOrgLoLim Or ObjectsTable.Item(3, 33).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 33).Value = "Orange"
                End If
            End If
            If obj(103).IntValue > 34 Then
                ObjectsTable.Item(3, 34).Value = FormatNumber(obj(44).SingleValue, 1)
                ObjectsTable.Item(6, 34).Value = ""
                If ObjectsTable.Item(3, 34).Value < TempYelLoLim Or ObjectsTable.Item(3, 34).Value > TempYelHiLim Then
                    ObjectsTable.Item(6, 34).Value = "Yellow"
                End If
                If ObjectsTable.Item(3, 34).Value < TempOrgLoLim Or ObjectsTable.Item(3, 34).Value > TempOrgHiLim Then
                    ObjectsTable.Item(6, 34).Value = "Orange"
                End If
            End If

            ' Column 5 verdicts come from three words: rows 0 to 15 from bits 0 to 15 of obj(100),
            ' rows 16 to 31 from bits 0 to 15 of obj(101), and rows 32 to 35 from bits 0 to 3 of
            ' obj(102). A set bit means FAIL, and rows not yet reached by obj(103) keep their
            ' previous verdict.
            actrow = 0
            Do
                If obj(103).IntValue > actrow Then
                    If CheckBit(obj(100).IntValue, actrow) Then
                        ObjectsTable.Item(5, actrow).Value = "FAIL"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Black
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.Red
                    Else
                        ObjectsTable.Item(5, actrow).Value = "PASS"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Blue
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.LawnGreen
                    End If
                End If
                actrow = actrow + 1
            Loop While actrow < 16

            actrow = 16
            Do
                If obj(103).IntValue > actrow Then
                    If CheckBit(obj(101).IntValue, actrow - 16) Then
                        ObjectsTable.Item(5, actrow).Value = "FAIL"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Black
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.Red
                    Else
                        ObjectsTable.Item(5, actrow).Value = "PASS"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Blue
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.LawnGreen
                        ' A PASS with a warning in column 6 keeps its text but changes its
                        ' background, so a row can pass the board's test and still show out of
                        ' band. A FAIL stays red whatever column 6 holds.
                        If ObjectsTable.Item(6, actrow).Value = "Yellow" Then
                            ObjectsTable.Item(5, actrow).Style.BackColor = Color.Yellow
                        End If
                        If ObjectsTable.Item(6, actrow).Value = "Orange" Then
                            ObjectsTable.Item(5, actrow).Style.BackColor = Color.Orange
                        End If
                    End If
                End If
                actrow = actrow + 1
            Loop While actrow < 32

            actrow = 32
            Do
                If obj(103).IntValue > actrow Then
                    ' Bits 13 to 15 of this same word drive the reset, the date stamp and the
                    ' overall result. Only bits 0 to 3 map to rows here.
                    If CheckBit(obj(102).IntValue, actrow - 32) Then
                        ObjectsTable.Item(5, actrow).Value = "FAIL"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Black
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.Red
                    Else
                        ObjectsTable.Item(5, actrow).Value = "PASS"
                        ObjectsTable.Item(5, actrow).Style.ForeColor = Color.Blue
                        ObjectsTable.Item(5, actrow).Style.BackColor = Color.LawnGreen
                        If ObjectsTable.Item(6, actrow).Value = "Yellow" Then
                            ObjectsTable.Item(5, actrow).Style.BackColor = Color.Yellow
                        End If
                        If ObjectsTable.Item(6, actrow).Value = "Orange" Then
                            ObjectsTable.Item(5, actrow).Style.BackColor = Color.Orange
                        End If
                    End If
                End If
                actrow = actrow + 1
            Loop While actrow < 36

            ' Bit 14 set stamps the date once per run and shows the overall result from bit 15.
            ' While bit 14 is clear, the overall label keeps its previous text.
            If CheckBit(obj(102).IntValue, 14) Then

                If DateStamped = False Then
                    DateStamped = True
                    DateLabel.Text = FormatDateTime(Now, DateFormat.GeneralDate)
                End If

                If CheckBit(obj(102).IntValue, 15) Then
                    PassFailLabel.Text = "FAIL"
                    PassFailLabel.ForeColor = Color.Black
                    PassFailLabel.BackColor = Color.Red
                Else
                    PassFailLabel.Text = "PASS"
                    PassFailLabel.ForeColor = Color.Blue
                    PassFailLabel.BackColor = Color.LawnGreen
                    ' Warning flags are gathered only on an overall PASS and are never cleared
                    ' here. A warning seen on one refresh therefore remains until the reset branch
                    ' runs.
                    actrow = 0
                    Do
                        If ObjectsTable.Item(6, actrow).Value = "Yellow" Then
                            YellowFlag = True
                        End If
                        If ObjectsTable.Item(6, actrow).Value = "Orange" Then
                            OrangeFlag = True
                        End If
                        actrow = actrow + 1
                    Loop While actrow < 36
                End If
            End If
            ' This tint runs on every refresh while bit 13 is set, whether or not bit 14 is. It
            ' overrides the background chosen just above, and orange wins when both flags are set.
            If OrangeFlag Then
                PassFailLabel.BackColor = Color.Orange
            ElseIf YellowFlag Then
                PassFailLabel.BackColor = Color.Yellow
            End If



        End If

    End Sub

    Private Sub ContextMenuStrip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        ' The selection count check means the selected cells are copied only when at least one is
        ' selected.
        If ObjectsTable.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Clipboard.SetDataObject(ObjectsTable.GetClipboardContent())
        End If
    End Sub

    Private Sub ObjectsTable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ObjectsTable.KeyPress

        ' Only a plain lowercase c copies. Shift+C arrives as "C", and Ctrl+C arrives as control
        ' character 3 in KeyPress, so neither matches.
        If e.KeyChar = "c" Then
            If ObjectsTable.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
                Clipboard.SetDataObject(ObjectsTable.GetClipboardContent())
            End If
        End If
    End Sub

    Private Sub ObjectProperties_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The grid keeps fixed margins of 10 pixels in width and 75 in height, following every
        ' resize of the form.
        ObjectsTable.Width = Me.Width - 10
        ObjectsTable.Height = Me.Height - 75
    End Sub

    ''' <summary>
    ''' A click raises this form above the other child windows, and a double-click sends it behind
    ''' them.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub


End Class
