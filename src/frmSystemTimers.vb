''' <summary>
''' Shows the system timers in a grid inside the main MDI window and lets the user send a timer
''' write command for some of them. Load fills the first column with 49 fixed timer names, one row
''' per timer, and that row order is the index mapping used everywhere else. UpdateForm then copies
''' values from the shared SysTimers array into the raw and formatted columns, reading and clamping
''' the shared sizeoftimers count, so it must run only after Load has created the rows. A
''' double-click looks up the clicked row's name and, for some names, queues a WT command through
''' PushComd with that timer's STIMERS_E index and a fixed value.
''' </summary>
Public Class frmSystemTimers

    Private Sub SystemTimers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the form a child of the main window's default instance, so the Click and
        ' DoubleClick handlers below reorder it among the other children.
        Me.MdiParent = frmJALNODEXMain
        ' Clearing first keeps a second Load from doubling the list. Each Rows.Add with one value
        ' fills only the first column; the raw and formatted columns are filled later by
        ' UpdateForm.
        TimersList.Rows.Clear()

        ' This is row 0, and row n must stay the name of SysTimers(n): Stage 1 Runtime is row 2
        ' and Parameters (RAM) Valid Check Timer is row 48, giving 49 rows. Inserting or
        ' reordering a row shifts every later index and breaks UpdateForm's hours list.
        TimersList.Rows.Add("Stage 1 Short Cycle Timer")
        TimersList.Rows.Add("Stage 2 Short Cycle Timer")
        TimersList.Rows.Add("Stage 1 Runtime")
        TimersList.Rows.Add("Stage 2 Runtime")
        TimersList.Rows.Add("Stage 2 Timed ON in:")
        TimersList.Rows.Add("Air Auxiliary S1 Timed ON in:")
        TimersList.Rows.Add("Air Auxiliary S2 Timed ON in:")
        TimersList.Rows.Add("Hydronic Auxiliary Timed ON in:")
        TimersList.Rows.Add("Indoor Loop Circulator Sampling")
        TimersList.Rows.Add("Outdoor Reset Hold")
        TimersList.Rows.Add("Wait to Defrost")
        TimersList.Rows.Add("Defrost Timer")
        TimersList.Rows.Add("Defrost Hold Previous Values (Temp Rise)")
        TimersList.Rows.Add("Defrost Switch Delay")
        TimersList.Rows.Add("Stage 1 Low Pressure Ignore")
        TimersList.Rows.Add("Stage 2 Low Pressure Ignore")
        TimersList.Rows.Add("Outdoor Flow Ignore")
        TimersList.Rows.Add("Indoor Flow Ignore")
        TimersList.Rows.Add("Low Pressure Alarm Count Reduction")
        TimersList.Rows.Add("Low Pressure 2 Alarm Count Reduction")
        TimersList.Rows.Add("High Pressure Alarm Count Reduction")
        TimersList.Rows.Add("High Pressure 2 Alarm Count Reduction")
        TimersList.Rows.Add("Outdoor Flow Alarm Count Reduction")
        TimersList.Rows.Add("Indoor Flow Alarm Count Reduction")
        TimersList.Rows.Add("Stage1 Start Delay")
        TimersList.Rows.Add("Stage2 Start Delay")
        TimersList.Rows.Add("Stage1 EEV Hold")
        TimersList.Rows.Add("Stage2 EEV Hold")
        TimersList.Rows.Add("Hold Valves Timer")
        TimersList.Rows.Add("Water Valve Delay Start Timer")
        TimersList.Rows.Add("Low Charge Timer1 (EEV1)")
        TimersList.Rows.Add("Low Charge Timer2 (EEV2)")
        TimersList.Rows.Add("Random Start Timer")
        TimersList.Rows.Add("Condensate Drain Timer")
        TimersList.Rows.Add("Recheck Condensate Drain Timer")
        TimersList.Rows.Add("Recheck LOC Alarm Timer")
        TimersList.Rows.Add("Phase Monitor1 Alarm Count Reduction")
        TimersList.Rows.Add("Phase Monitor2 Alarm Count Reduction")
        TimersList.Rows.Add("Compressor Monitor1 Alarm Count Reduction")
        TimersList.Rows.Add("Compressor Monitor2 Alarm Count Reduction")
        TimersList.Rows.Add("Compressor Status1 Alarm Count Reduction")
        TimersList.Rows.Add("Compressor Status2 Alarm Count Reduction")
        TimersList.Rows.Add("LCD Re-Init Timer")
        TimersList.Rows.Add("BACnet Comms Timout")
        TimersList.Rows.Add("Hyd Coax Purge A(TF) Timer")
        TimersList.Rows.Add("Air Coil Purge A(TF) Timer")
        TimersList.Rows.Add("Speed Up EEV Reference Timer")
        TimersList.Rows.Add("Datalog Alarm Rate Timer")
        TimersList.Rows.Add("Parameters (RAM) Valid Check Timer")



    End Sub

    Public Sub UpdateForm()

        Dim i As UInt16
        Dim c As DataGridViewCell

        ' The grid has 49 rows, so a larger count would index past the last row; the clamp also
        ' writes the smaller value back into the shared sizeoftimers.
        If sizeoftimers > 49 Then
            sizeoftimers = 49
        End If

        For i = 0 To (sizeoftimers - 1)
            ' DataGridView indexing is (column, row): column 1 gets the raw count and column 2 its
            ' formatted text.
            c = TimersList(1, i)
            c.Value = SysTimers(i)
            Select Case i
                ' These row indices are the runtimes (2, 3), the alarm count reductions (18 to 23
                ' and 36 to 41), Hold Valves (28), both purge timers (44, 45), the datalog rate
                ' (47) and the parameters check (48), shown in hours; for example i = 3 (Stage 2
                ' Runtime) uses TimeToStrHours while i = 4 (Stage 2 Timed ON in:) uses
                ' TimeToStrMins.
                Case 2, 3, 18, 19, 20, 21, 22, 23, 28, 36, 37, 38, 39, 40, 41, 44, 45, 47, 48
                    c = TimersList(2, i)
                    c.Value = TimeToStrHours(SysTimers(i))
                Case Else
                    c = TimersList(2, i)
                    c.Value = TimeToStrMins(SysTimers(i))
            End Select
        Next
    End Sub

    Private Sub TimnersList_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid filling the form less fixed margins; a 400 by 300 form gives a 360 by 270
        ' grid.
        TimersList.Height = Me.Height - 40
        TimersList.Width = Me.Width - 30
    End Sub

    Private Sub PollTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollTimer.Tick
        ' Turning the timer off and on again restarts its interval; the tick does no other work.
        PollTimer.Enabled = False
        PollTimer.Enabled = True
    End Sub


    ' Handles CellDoubleClick: Mono never raises CellContentDoubleClick, so a double-click on the text sent nothing there.
    Private Sub TimersList_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TimersList.CellDoubleClick
        ' The row is taken from the grid's current row, not from the event arguments.
        Dim rIndex As Integer = TimersList.CurrentRow.Index
        Dim TimerName As String = CStr(TimersList.Item("ColName", rIndex).Value)

        ' Matching is on exact text, so each Case string must equal the name added in Load. Cases
        ' with no body, and names not listed at all, send nothing. Str puts a leading space before
        ' a non-negative number, so an index of 5 would give the text "WT  5 10" with two spaces
        ' after WT.
        Select Case TimerName
            Case "Stage 2 Timed ON in:"


            Case "Hydronic Auxiliary Timed ON in:"
                PushComd("WT", "WT " & Str(STIMERS_E.HYD_AUX_TIMED_ON_TIMER) & " 10")
            Case "Indoor Loop Circulator Sampling"

            Case "Outdoor Reset Hold"
                PushComd("WT", "WT " & Str(STIMERS_E.OUTDOOR_RESET_TIMER) & " 10")
            Case "Wait to Defrost"

            Case "Defrost Timer"

            Case "Defrost Hold Previous Values (Temp Rise)"
                PushComd("WT", "WT " & Str(STIMERS_E.HOLD_DEFROST_VALUES_TIMER) & " 10")
            Case "Defrost Switch Delay"

            Case "Stage 1 Low Pressure Ignore"

            Case "Stage 2 Low Pressure Ignore"

            Case "Outdoor Flow Ignore"

            Case "Indoor Flow Ignore"

            Case "Low Pressure Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.LOW_PRES_COUNT_TIMER) & " 10")
            Case "Low Pressure 2 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.LOW_PRES2_COUNT_TIMER) & " 10")
            Case "High Pressure Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.HIGH_PRES_COUNT_TIMER) & " 10")
            Case "High Pressure 2 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.HIGH_PRES2_COUNT_TIMER) & " 10")
            Case "Outdoor Flow Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ODFLOW_COUNT_TIMER) & " 10")
            Case "Indoor Flow Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.IDFLOW_COUNT_TIMER) & " 10")

            Case "Hold Valves Timer"
                ' The only case that sends 35 rather than 10.
                PushComd("WT", "WT " & Str(STIMERS_E.HOLD_VALVES_TIMER) & " 35")

            Case "Phase Monitor1 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_PM1_CNT_TIMER) & " 10")
            Case "Phase Monitor2 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_PM2_CNT_TIMER) & " 10")
            Case "Compressor Monitor1 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_CM1_CNT_TIMER) & " 10")
            Case "Compressor Monitor2 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_CM2_CNT_TIMER) & " 10")
            Case "Compressor Status1 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_CS1_CNT_TIMER) & " 10")
            Case "Compressor Status2 Alarm Count Reduction"
                PushComd("WT", "WT " & Str(STIMERS_E.ALARM_CS2_CNT_TIMER) & " 10")
            Case "BACnet Comms Timout"
                PushComd("WT", "WT " & Str(STIMERS_E.BACnet_COMMS_TIMER) & " 10")
            Case "Hyd Coax Purge A(TF) Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.A_TF_PURGE_HYDRONIC_TIMER) & " 10")
            Case "Air Coil Purge A(TF) Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.A_TF_PURGE_AIRCOIL_TIMER) & " 10")
            Case "Speed Up EEV Reference Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.SPEED_UP_EEV_REF_TIMER) & " 10")
            Case "Datalog Alarm Rate Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.DATALOG_ALARM_TIMER) & " 10")

            Case "Water Valve Delay Start Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) & " 10")

            Case "Condensate Drain Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.CONDENSATE_TIMER) & " 10")

            Case "Recheck Condensate Drain Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.IGNORE_CONDENSATE_TIMER) & " 10")

            Case "Parameters (RAM) Valid Check Timer"
                PushComd("WT", "WT " & Str(STIMERS_E.PARAMETERS_CHECK_TIMER) & " 10")
        End Select
    End Sub


    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' Click raises this form above the other MDI children; DoubleClick below lowers it behind
        ' them.
        BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        SendToBack()
    End Sub
End Class
