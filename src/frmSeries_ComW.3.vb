' Click handlers that forward checkbox states to the controller, but only while the main form's
' ManualOverrideButton is checked; otherwise each toggle handler exits without sending. Each
' toggle calls SendBoolean with a channel ("OP" or "OS"), a point name and a Boolean. The A_RV
' controls and T_RV controls work as pairs: A decides whether T may send, and A also enables or
' disables T. The two short-cycle buttons skip the override check and queue "WT" commands through
' PushComd instead.
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    Private Sub T_Y1A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y1A.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        SendBoolean("OP", "SYSTEM_Y1A", T_Y1A.Checked)
    End Sub
    Private Sub T_Y2A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y2A.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        SendBoolean("OP", "SYSTEM_Y2A", T_Y2A.Checked)
    End Sub

    Private Sub T_Y3A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y3A.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        ' One click drives three points: DO_2 and DO_3 follow the checkbox and L4 gets the
        ' opposite, so checked sends True, False, True.
        SendBoolean("OP", "DO_2", T_Y3A.Checked)
        SendBoolean("OP", "L4", T_Y3A.Checked = False)
        SendBoolean("OP", "DO_3", T_Y3A.Checked)
    End Sub

    Private Sub T_DHW1_EN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_DHW1_EN.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        SendBoolean("OP", "DHW1_EN", T_DHW1_EN.Checked)
    End Sub

    Private Sub T_DHW2_EN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_DHW2_EN.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        SendBoolean("OP", "DHW2_EN", T_DHW2_EN.Checked)
    End Sub

    Private Sub A_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV1.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        ' The inverse of A_RV1 goes out on "OS", so checking A_RV1 sends False; T_RV1 is disabled
        ' in the same step.
        SendBoolean("OS", "RV_1", Not (A_RV1.Checked))
        T_RV1.Enabled = Not (A_RV1.Checked)
    End Sub

    Private Sub T_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_RV1.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        ' Second guard: even if T_RV1 still fires while A_RV1 is checked, no "OP" value is sent.
        If A_RV1.Checked = True Then Exit Sub
        SendBoolean("OP", "RV_1", T_RV1.Checked)
    End Sub


    Private Sub A_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV2.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        SendBoolean("OS", "RV_2", Not (A_RV2.Checked))
        T_RV2.Enabled = Not (A_RV2.Checked)
    End Sub


    Private Sub T_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_RV2.Click
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then Exit Sub
        If A_RV2.Checked = True Then Exit Sub
        SendBoolean("OP", "RV_2", T_RV2.Checked)
    End Sub

    Private Sub SC1_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC1_OverrideButton.Click
        ' Str puts a leading space before non-negative numbers, so the text reads "WT", two
        ' spaces, the timer number, then " 10".
        PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER1) & " 10")

        If (eepromparameters(0) = 18) Then 'if CS60 we are reseting BOTH timers
            PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER2) & " 10")
        End If

    End Sub

    Private Sub SC2_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC2_OverrideButton.Click
        PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER2) & " 10")

        ' Same pairing as SC1, with the timers swapped.
        If (eepromparameters(0) = 18) Then 'if CS60 we are reseting BOTH timers
            PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER1) & " 10")
        End If

    End Sub
End Class
