' Refreshes a vertical stack of on/off indicators and strip charts, one per output signal, and
' lets the user clear their history. UpdateForm reads each signal from its obj(index).BoolValue
' entry. For every signal whose checkbox is ticked, it sets an ON/OFF indicator, appends a 0/1
' point to that signal's chart and places both on the next free row. It then sizes the form to fit
' the rows. A relabelling block follows, which renames captions by device type and unit model; it
' runs only when ParameterChanged differs from the copy kept in OldParameterChanged.
' ClearButton_Click empties every series, stamps a new start time and calls UpdateForm, so each
' plot restarts with one fresh point.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmGraphOutputSignals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call appends one point to every enabled chart and lays out rows from scratch. Rows are
    ''' packed upward, so hiding one signal shifts every signal below it by one row. The shared
    ''' fields NextYPosition, NextOnOffLabel and Yspacing are reset at the top of each call and hold
    ''' no meaning between calls.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text
        ' Charts start at y=65 and their name labels and ON/OFF boxes start at y=80, 15 pixels
        ' lower. Both counters advance by 42 for each enabled signal. For example, with only ICR
        ' and DO0 ticked, ICR's chart sits at 65 and its label at 80. DO0's chart then sits at 107
        ' and its label at 122, and NextYPosition finishes at 149.
        NextYPosition = 65
        NextOnOffLabel = 80
        Yspacing = 42
        ' Every signal block below follows this pattern. The name label goes at x=6, the ON/OFF
        ' box at x=84 on the same row, and the chart at x=98 on the chart row. Only ticked signals
        ' consume a row, and the block order, not the obj index, fixes the top-to-bottom order on
        ' screen.
        If chkICR.Checked Then
            ICRLabel.Location = New Point(6, NextOnOffLabel)
            ICR_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            ICR_ON_OFF.Visible = True
            ICRChart.Series("ICR").Enabled = True
            ' ICR takes its state from obj(30). True shows a green "ON" box and plots 1; False
            ' shows a white "OFF" box and plots 0.
            If obj(30).BoolValue Then
                ICRSignal = 1
                ICR_ON_OFF.Text = "ON"
                ICR_ON_OFF.BackColor = Color.GreenYellow
            Else
                ICRSignal = 0
                ICR_ON_OFF.Text = "OFF"
                ICR_ON_OFF.BackColor = Color.White
            End If
            ' AddY appends without an X value, so the series grows by one point per UpdateForm
            ' call while the box stays ticked. It is emptied only by ClearButton_Click.
            ICRChart.Series("ICR").Points.AddY(ICRSignal)
            ICRChart.Visible = True
            ICRChart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            ' When unticked, the signal adds no point and consumes no row. Its name label is not
            ' moved here; it keeps its last location and is hidden later by the visibility sync
            ' below.
            ICR_ON_OFF.Visible = False
            ICRChart.Series("ICR").Enabled = False
            ICRChart.Visible = False
        End If

        ' DO0 through DO3 read obj(31) to obj(34) in order. Their checkbox captions and label
        ' texts are replaced by the device-type block at the end of this method.
        If chkDO0.Checked Then
            DO0Label.Location = New Point(6, NextOnOffLabel)
            DO0_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            DO0_ON_OFF.Visible = True
            DO0Chart.Series("DO0").Enabled = True
            ' DO0 reads obj(31), the entry after ICR's obj(30). Changing an index here changes
            ' which value is both shown and plotted.
            If obj(31).BoolValue Then
                DO0Signal = 1
                DO0_ON_OFF.Text = "ON"
                DO0_ON_OFF.BackColor = Color.GreenYellow
            Else
                DO0Signal = 0
                DO0_ON_OFF.Text = "OFF"
                DO0_ON_OFF.BackColor = Color.White
            End If
            DO0Chart.Series("DO0").Points.AddY(DO0Signal)
            DO0Chart.Visible = True
            DO0Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            DO0_ON_OFF.Visible = False
            DO0Chart.Series("DO0").Enabled = False
            DO0Chart.Visible = False
        End If


        If chkDO1.Checked Then
            DO1Label.Location = New Point(6, NextOnOffLabel)
            DO1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            DO1_ON_OFF.Visible = True
            DO1Chart.Series("DO1").Enabled = True
            If obj(32).BoolValue Then
                DO1Signal = 1
                DO1_ON_OFF.Text = "ON"
                DO1_ON_OFF.BackColor = Color.GreenYellow
            Else
                DO1Signal = 0
                DO1_ON_OFF.Text = "OFF"
                DO1_ON_OFF.BackColor = Color.White
            End If
            DO1Chart.Series("DO1").Points.AddY(DO1Signal)
            DO1Chart.Visible = True
            DO1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            DO1_ON_OFF.Visible = False
            DO1Chart.Series("DO1").Enabled = False
            DO1Chart.Visible = False
        End If

        If chkDO2.Checked Then
            DO2Label.Location = New Point(6, NextOnOffLabel)
            DO2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            DO2_ON_OFF.Visible = True
            DO2Chart.Series("DO2").Enabled = True
            If obj(33).BoolValue Then
                DO2Signal = 1
                DO2_ON_OFF.Text = "ON"
                DO2_ON_OFF.BackColor = Color.GreenYellow
            Else
                DO2Signal = 0
                DO2_ON_OFF.Text = "OFF"
                DO2_ON_OFF.BackColor = Color.White
            End If
            DO2Chart.Series("DO2").Points.AddY(DO2Signal)
            DO2Chart.Visible = True
            DO2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            DO2_ON_OFF.Visible = False
            DO2Chart.Series("DO2").Enabled = False
            DO2Chart.Visible = False
        End If

        If chkDO3.Checked Then
            DO3Label.Location = New Point(6, NextOnOffLabel)
            DO3_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            DO3_ON_OFF.Visible = True
            DO3Chart.Series("DO3").Enabled = True
            If obj(34).BoolValue Then
                DO3Signal = 1
                DO3_ON_OFF.Text = "ON"
                DO3_ON_OFF.BackColor = Color.GreenYellow
            Else
                DO3Signal = 0
                DO3_ON_OFF.Text = "OFF"
                DO3_ON_OFF.BackColor = Color.White
            End If
            DO3Chart.Series("DO3").Points.AddY(DO3Signal)
            DO3Chart.Visible = True
            DO3Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            DO3_ON_OFF.Visible = False
            DO3Chart.Series("DO3").Enabled = False
            DO3Chart.Visible = False
        End If

        ' STAGE1 reads obj(17), a lower index than the DO signals above it. This shows again that
        ' screen order follows the sequence of these blocks rather than obj numbering.
        If chkSTAGE1.Checked Then
            Stage1Label.Location = New Point(6, NextOnOffLabel)
            STAGE1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            STAGE1_ON_OFF.Visible = True
            STAGE1Chart.Series("STAGE1").Enabled = True
            If obj(17).BoolValue Then
                STAGE1Signal = 1
                STAGE1_ON_OFF.Text = "ON"
                STAGE1_ON_OFF.BackColor = Color.GreenYellow
            Else
                STAGE1Signal = 0
                STAGE1_ON_OFF.Text = "OFF"
                STAGE1_ON_OFF.BackColor = Color.White

            End If
            STAGE1Chart.Series("STAGE1").Points.AddY(STAGE1Signal)
            STAGE1Chart.Visible = True
            STAGE1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            STAGE1_ON_OFF.Visible = False
            STAGE1Chart.Series("STAGE1").Enabled = False
            STAGE1Chart.Visible = False
        End If

        ' STAGE2 reads obj(18). Its checkbox can be forced off by the CheckBitParameter(6, 12)
        ' test near the end of this method. That only takes effect on the following call, because
        ' layout for this call is already finished by then.
        If chkSTAGE2.Checked Then
            Stage2Label.Location = New Point(6, NextOnOffLabel)
            STAGE2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            STAGE2_ON_OFF.Visible = True
            STAGE2Chart.Series("STAGE2").Enabled = True
            If obj(18).BoolValue Then
                STAGE2Signal = 1
                STAGE2_ON_OFF.Text = "ON"
                STAGE2_ON_OFF.BackColor = Color.GreenYellow
            Else
                STAGE2Signal = 0
                STAGE2_ON_OFF.Text = "OFF"
                STAGE2_ON_OFF.BackColor = Color.White
            End If
            STAGE2Chart.Series("STAGE2").Points.AddY(STAGE2Signal)
            STAGE2Chart.Visible = True
            STAGE2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            STAGE2_ON_OFF.Visible = False
            STAGE2Chart.Series("STAGE2").Enabled = False
            STAGE2Chart.Visible = False
        End If

        ' RV1 and RV2 read obj(19) and obj(20).
        If chkRV1.Checked Then
            RV1Label.Location = New Point(6, NextOnOffLabel)
            RV1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            RV1_ON_OFF.Visible = True
            RV1Chart.Series("RV1").Enabled = True
            If obj(19).BoolValue Then
                RV1Signal = 1
                RV1_ON_OFF.Text = "ON"
                RV1_ON_OFF.BackColor = Color.GreenYellow
            Else
                RV1Signal = 0
                RV1_ON_OFF.Text = "OFF"
                RV1_ON_OFF.BackColor = Color.White
            End If
            RV1Chart.Series("RV1").Points.AddY(RV1Signal)
            RV1Chart.Visible = True
            RV1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            RV1_ON_OFF.Visible = False
            RV1Chart.Series("RV1").Enabled = False
            RV1Chart.Visible = False
        End If

        If chkRV2.Checked Then
            RV2Label.Location = New Point(6, NextOnOffLabel)
            RV2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            RV2_ON_OFF.Visible = True
            RV2Chart.Series("RV2").Enabled = True
            If obj(20).BoolValue Then
                RV2Signal = 1
                RV2_ON_OFF.Text = "ON"
                RV2_ON_OFF.BackColor = Color.GreenYellow
            Else
                RV2Signal = 0
                RV2_ON_OFF.Text = "OFF"
                RV2_ON_OFF.BackColor = Color.White
            End If
            RV2Chart.Series("RV2").Points.AddY(RV2Signal)
            RV2Chart.Visible = True
            RV2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            RV2_ON_OFF.Visible = False
            RV2Chart.Series("RV2").Enabled = False
            RV2Chart.Visible = False
        End If

        ' SOL1 and SOL2 read obj(21) and obj(22).
        If chkSOL1.Checked Then
            SOL1Label.Location = New Point(6, NextOnOffLabel)
            SOL1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            SOL1_ON_OFF.Visible = True
            SOL1Chart.Series("SOL1").Enabled = True
            If obj(21).BoolValue Then
                SOL1Signal = 1
                SOL1_ON_OFF.Text = "ON"
                SOL1_ON_OFF.BackColor = Color.GreenYellow
            Else
                SOL1Signal = 0
                SOL1_ON_OFF.Text = "OFF"
                SOL1_ON_OFF.BackColor = Color.White
            End If
            SOL1Chart.Series("SOL1").Points.AddY(SOL1Signal)
            SOL1Chart.Visible = True
            SOL1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            SOL1_ON_OFF.Visible = False
            SOL1Chart.Series("SOL1").Enabled = False
            SOL1Chart.Visible = False
        End If

        If chkSOL2.Checked Then
            SOL2Label.Location = New Point(6, NextOnOffLabel)
            SOL2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            SOL2_ON_OFF.Visible = True
            SOL2Chart.Series("SOL2").Enabled = True
            If obj(22).BoolValue Then
                SOL2Signal = 1
                SOL2_ON_OFF.Text = "ON"
                SOL2_ON_OFF.BackColor = Color.GreenYellow
            Else
                SOL2Signal = 0
                SOL2_ON_OFF.Text = "OFF"
                SOL2_ON_OFF.BackColor = Color.White
            End If
            SOL2Chart.Series("SOL2").Points.AddY(SOL2Signal)
            SOL2Chart.Visible = True
            SOL2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            SOL2_ON_OFF.Visible = False
            SOL2Chart.Series("SOL2").Enabled = False
            SOL2Chart.Visible = False
        End If

        ' L1 through L6 read obj(23) to obj(28). L1's caption may be renamed by the Unit_Model
        ' test at the end of this method.
        If chkL1.Checked Then
            L1Label.Location = New Point(6, NextOnOffLabel)
            L1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L1_ON_OFF.Visible = True
            L1Chart.Series("L1").Enabled = True
            If obj(23).BoolValue Then
                L1Signal = True

                L1_ON_OFF.Text = "ON"
                L1_ON_OFF.BackColor = Color.GreenYellow
            Else
                L1Signal = False
                L1_ON_OFF.Text = "OFF"
                L1_ON_OFF.BackColor = Color.White
            End If
            L1Chart.Series("L1").Points.AddY(L1Signal)
            L1Chart.Visible = True
            L1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L1_ON_OFF.Visible = False
            L1Chart.Series("L1").Enabled = False
            L1Chart.Visible = False
        End If

        If chkL2.Checked Then
            L2Label.Location = New Point(6, NextOnOffLabel)
            L2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L2_ON_OFF.Visible = True
            L2Chart.Series("L2").Enabled = True
            If obj(24).BoolValue Then
                L2Signal = True

                L2_ON_OFF.Text = "ON"
                L2_ON_OFF.BackColor = Color.GreenYellow
            Else
                L2Signal = False
                L2_ON_OFF.Text = "OFF"
                L2_ON_OFF.BackColor = Color.White
            End If
            L2Chart.Series("L2").Points.AddY(L2Signal)
            L2Chart.Visible = True
            L2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L2_ON_OFF.Visible = False
            L2Chart.Series("L2").Enabled = False
            L2Chart.Visible = False
        End If

        If chkL3.Checked Then
            L3Label.Location = New Point(6, NextOnOffLabel)
            L3_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L3_ON_OFF.Visible = True
            L3Chart.Series("L3").Enabled = True

            If obj(25).BoolValue Then
                L3Signal = True
                L3_ON_OFF.Text = "ON"
                L3_ON_OFF.BackColor = Color.GreenYellow
            Else
                L3Signal = False
                L3_ON_OFF.Text = "OFF"
                L3_ON_OFF.BackColor = Color.White
            End If
            L3Chart.Series("L3").Points.AddY(L3Signal)
            L3Chart.Visible = True
            L3Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L3_ON_OFF.Visible = False
            L3Chart.Series("L3").Enabled = False
            L3Chart.Visible = False
        End If


        ' L4 reads obj(26). Its checkbox and label captions are set by the device-type Select Case
        ' below.
        If chkL4.Checked Then
            L4Label.Location = New Point(6, NextOnOffLabel)
            L4_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L4_ON_OFF.Visible = True
            L4Chart.Series("L4").Enabled = True
            If obj(26).BoolValue Then
                L4Signal = True
                L4_ON_OFF.Text = "ON"
                L4_ON_OFF.BackColor = Color.GreenYellow
            Else
                L4Signal = False
                L4_ON_OFF.Text = "OFF"
                L4_ON_OFF.BackColor = Color.White
            End If
            L4Chart.Series("L4").Points.AddY(L4Signal)
            L4Chart.Visible = True
            L4Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L4_ON_OFF.Visible = False
            L4Chart.Series("L4").Enabled = False
            L4Chart.Visible = False
        End If

        If chkL5.Checked Then
            L5Label.Location = New Point(6, NextOnOffLabel)
            L5_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L5_ON_OFF.Visible = True
            L5Chart.Series("L5").Enabled = True
            If obj(27).BoolValue Then
                L5Signal = True
                L5_ON_OFF.Text = "ON"
                L5_ON_OFF.BackColor = Color.GreenYellow
            Else
                L5Signal = False
                L5_ON_OFF.Text = "OFF"
                L5_ON_OFF.BackColor = Color.White
            End If
            L5Chart.Series("L5").Points.AddY(L5Signal)
            L5Chart.Visible = True
            L5Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L5_ON_OFF.Visible = False
            L5Chart.Series("L5").Enabled = False
            L5Chart.Visible = False
        End If

        If chkL6.Checked Then
            L6Label.Location = New Point(6, NextOnOffLabel)
            L6_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            L6_ON_OFF.Visible = True
            L6Chart.Series("L6").Enabled = True
            If obj(28).BoolValue Then
                L6Signal = True
                L6_ON_OFF.Text = "ON"
                L6_ON_OFF.BackColor = Color.GreenYellow
            Else
                L6Signal = False
                L6_ON_OFF.Text = "OFF"
                L6_ON_OFF.BackColor = Color.White
            End If
            L6Chart.Series("L6").Points.AddY(L6Signal)
            L6Chart.Visible = True
            L6Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            L6_ON_OFF.Visible = False
            L6Chart.Series("L6").Enabled = False
            L6Chart.Visible = False
        End If


        ' SH reads obj(29), which sits between L6's obj(28) and ICR's obj(30).
        If chkSH.Checked Then
            SHLabel.Location = New Point(6, NextOnOffLabel)
            SH_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            SH_ON_OFF.Visible = True
            SHChart.Series("SH").Enabled = True
            If obj(29).BoolValue Then
                SHSignal = True
                SH_ON_OFF.Text = "ON"
                SH_ON_OFF.BackColor = Color.GreenYellow
            Else
                SHSignal = False
                SH_ON_OFF.Text = "OFF"
                SH_ON_OFF.BackColor = Color.White
            End If
            SHChart.Series("SH").Points.AddY(SHSignal)
            SHChart.Visible = True
            SHChart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            SH_ON_OFF.Visible = False
            SHChart.Series("SH").Enabled = False
            SHChart.Visible = False
        End If

        ' PHS1 and PHS2 read obj(35) and obj(36), the highest indices used, and are always the
        ' last rows when ticked.
        If chkPHS1.Checked Then
            PHS1Label.Location = New Point(6, NextOnOffLabel)
            PHS1_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            PHS1_ON_OFF.Visible = True
            PHS1Chart.Series("PHS1").Enabled = True
            If obj(35).BoolValue Then
                PHS1Signal = 1
                PHS1_ON_OFF.Text = "ON"
                PHS1_ON_OFF.BackColor = Color.GreenYellow
            Else
                PHS1Signal = 0
                PHS1_ON_OFF.Text = "OFF"
                PHS1_ON_OFF.BackColor = Color.White
            End If
            PHS1Chart.Series("PHS1").Points.AddY(PHS1Signal)
            PHS1Chart.Visible = True
            PHS1Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            PHS1_ON_OFF.Visible = False
            PHS1Chart.Series("PHS1").Enabled = False
            PHS1Chart.Visible = False
        End If
        If chkPHS2.Checked Then
            PHS2Label.Location = New Point(6, NextOnOffLabel)
            PHS2_ON_OFF.Location = New Point(84, NextOnOffLabel)
            NextOnOffLabel = NextOnOffLabel + Yspacing
            PHS2_ON_OFF.Visible = True
            PHS2Chart.Series("PHS2").Enabled = True
            If obj(36).BoolValue Then
                PHS2Signal = 1
                PHS2_ON_OFF.Text = "ON"
                PHS2_ON_OFF.BackColor = Color.GreenYellow
            Else
                PHS2Signal = 0
                PHS2_ON_OFF.Text = "OFF"
                PHS2_ON_OFF.BackColor = Color.White
            End If
            PHS2Chart.Series("PHS2").Points.AddY(PHS2Signal)
            PHS2Chart.Visible = True
            PHS2Chart.Location = New Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else
            PHS2_ON_OFF.Visible = False
            PHS2Chart.Series("PHS2").Enabled = False
            PHS2Chart.Visible = False
        End If
        ' Height is NextYPosition plus one row plus a 20-pixel margin. Setting minimum and maximum
        ' to the same height locks vertical resizing, while width may range from 685 to 2000. With
        ' no signal ticked the height is 65+42+20=127. With all twenty ticked, NextYPosition is
        ' 65+20*42=905, giving a height of 905+42+20=967.
        MinimumSize = New Size(685, NextYPosition + Yspacing + 20)
        Height = NextYPosition + Yspacing + 20
        MaximumSize = New Size(2000, NextYPosition + Yspacing + 20)

        'Hide empty Graph Names from Axis.
        ICRLabel.Visible = ICRChart.Visible
        ' These assignments copy the Visible values set by the blocks above, so they must stay
        ' after them. Moving them earlier would show labels for charts that were just hidden, at
        ' stale positions.
        DO0Label.Visible = DO0Chart.Visible
        DO1Label.Visible = DO1Chart.Visible
        DO2Label.Visible = DO2Chart.Visible
        DO3Label.Visible = DO3Chart.Visible
        Stage1Label.Visible = STAGE1Chart.Visible
        Stage2Label.Visible = STAGE2Chart.Visible
        RV1Label.Visible = RV1Chart.Visible
        RV2Label.Visible = RV2Chart.Visible
        SOL1Label.Visible = SOL1Chart.Visible
        SOL2Label.Visible = SOL2Chart.Visible
        L1Label.Visible = L1Chart.Visible
        L2Label.Visible = L2Chart.Visible
        L3Label.Visible = L3Chart.Visible
        L4Label.Visible = L4Chart.Visible
        L5Label.Visible = L5Chart.Visible
        L6Label.Visible = L6Chart.Visible
        SHLabel.Visible = SHChart.Visible
        PHS1Label.Visible = PHS1Chart.Visible
        PHS2Label.Visible = PHS2Chart.Visible


        ' Rename DO2 and DO3
        ' Diables Graph of OutPutSignal if not available
        ' depending on What software module runs
        ' This code is only executed if Parameters are changed
        If OldParameterChanged = ParameterChanged Then Exit Sub
        ' The stored copy is updated before any relabelling. The rest of the method therefore runs
        ' once per change of ParameterChanged, and not on every refresh.
        OldParameterChanged = ParameterChanged
        ' When CheckBitParameter(6, 12) returns False, the STAGE2 checkbox is unticked. Nothing
        ' here ever ticks it again, so the user must re-tick it after such a change.
        If Not CheckBitParameter(6, 12) Then chkSTAGE2.Checked = False

        ' Device types 0 and 3 get the plain DO0-DO3 and L4 names. Any other value, including ones
        ' not yet used, gets the alternate names.
        Select Case eepromparameters(0) ' Device Type
            Case 0, 3
                chkDO0.Text = "DO0"
                chkDO1.Text = "DO1"
                chkDO2.Text = "DO2"
                chkDO3.Text = "DO3"
                chkL4.Text = "L4"

                DO0Label.Text = "DO0"
                DO1Label.Text = "DO1"
                DO2Label.Text = "DO2"
                DO3Label.Text = "DO3"
                L4Label.Text = "L4"

                '' Older DO2
                chkDO2.Location = New Point(179, 34)
                ' Single-line captions use y=34 for the DO2 and DO3 checkboxes. The alternate
                ' branch moves them to y=27 to hold two-line text. Either branch must set the
                ' location so that switching device type restores the right position.
                chkDO3.Location = New Point(239, 34)


            Case Else
                chkDO0.Text = "OV1"
                chkDO1.Text = "IV1"
                ' vbCr splits these checkbox captions over two lines. The matching axis labels
                ' below use a space instead.
                chkDO2.Text = "HYD" + vbCr + "AUX"
                chkDO3.Text = "AUX " + vbCr + "ONLY"
                chkL4.Text = "!HYD"

                ' Axis label texts are set separately from checkbox captions and need not match.
                ' For example, chkL4 reads "!HYD" while L4Label reads "!HYD AUX".
                DO0Label.Text = "OV1"
                DO1Label.Text = "IV1"
                DO2Label.Text = "HYD AUX"
                DO3Label.Text = "AUX ONLY"
                L4Label.Text = "!HYD AUX"

                ' Newer DO2
                chkDO2.Location = New Point(179, 27)
                chkDO3.Location = New Point(239, 27)
        End Select

        ' Only Unit_Model 9 renames L1. This method never sets L1's caption back, so the rename
        ' persists after a later parameter change to another model.
        If Unit_Model = 9 Then
            chkL1.Text = "Z CIRC"
            L1Label.Text = "Z CIRC"
        End If
    End Sub


    ''' <summary>
    ''' Clears the history of all twenty series, including those of unticked signals, then restarts
    ''' the display.
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click

        ' Points.Count is an Integer used as the loop condition. Any nonzero count is treated as
        ' True, so the loop removes the first point repeatedly until the series is empty.
        While (DO0Chart.Series("DO0").Points.Count)
            DO0Chart.Series("DO0").Points.RemoveAt(0)
        End While

        While (DO1Chart.Series("DO1").Points.Count)
            DO1Chart.Series("DO1").Points.RemoveAt(0)
        End While

        While (DO2Chart.Series("DO2").Points.Count)
            DO2Chart.Series("DO2").Points.RemoveAt(0)
        End While

        While (DO3Chart.Series("DO3").Points.Count)
            DO3Chart.Series("DO3").Points.RemoveAt(0)
        End While

        While (ICRChart.Series("ICR").Points.Count)
            ICRChart.Series("ICR").Points.RemoveAt(0)
        End While

        While (STAGE1Chart.Series("STAGE1").Points.Count)
            STAGE1Chart.Series("STAGE1").Points.RemoveAt(0)
        End While

        While (STAGE2Chart.Series("STAGE2").Points.Count)
            STAGE2Chart.Series("STAGE2").Points.RemoveAt(0)
        End While

        While (RV1Chart.Series("RV1").Points.Count)
            RV1Chart.Series("RV1").Points.RemoveAt(0)
        End While

        While (RV2Chart.Series("RV2").Points.Count)
            RV2Chart.Series("RV2").Points.RemoveAt(0)
        End While

        While (SOL1Chart.Series("SOL1").Points.Count)
            SOL1Chart.Series("SOL1").Points.RemoveAt(0)
        End While

        While (SOL2Chart.Series("SOL2").Points.Count)
            SOL2Chart.Series("SOL2").Points.RemoveAt(0)
        End While

        While (L1Chart.Series("L1").Points.Count)
            L1Chart.Series("L1").Points.RemoveAt(0)
        End While

        While (L2Chart.Series("L2").Points.Count)
            L2Chart.Series("L2").Points.RemoveAt(0)
        End While

        While (L3Chart.Series("L3").Points.Count)
            L3Chart.Series("L3").Points.RemoveAt(0)
        End While

        While (L4Chart.Series("L4").Points.Count)
            L4Chart.Series("L4").Points.RemoveAt(0)
        End While

        While (L5Chart.Series("L5").Points.Count)
            L5Chart.Series("L5").Points.RemoveAt(0)
        End While

        While (L6Chart.Series("L6").Points.Count)
            L6Chart.Series("L6").Points.RemoveAt(0)
        End While

        While (SHChart.Series("SH").Points.Count)
            SHChart.Series("SH").Points.RemoveAt(0)
        End While

        While (PHS1Chart.Series("PHS1").Points.Count)
            PHS1Chart.Series("PHS1").Points.RemoveAt(0)
        End While

        While (PHS2Chart.Series("PHS2").Points.Count)
            PHS2Chart.Series("PHS2").Points.RemoveAt(0)
        End While

        ' Records the moment the plots were emptied, using the local general date-and-time format,
        ' so the x-axis history can be read from this time onward.
        StartedTimeDateStamp.Text = "Started:  " + FormatDateTime(Now, DateFormat.GeneralDate)


        ' Calling UpdateForm right after clearing gives each ticked signal its first new point at
        ' once and refreshes the layout.
        UpdateForm()

    End Sub

End Class
