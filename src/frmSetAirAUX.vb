' Shows the live countdowns of two auxiliary timers and lets the user edit their two timed-on
' parameters. Loading the form forces the first UpdateForm call to copy both parameters from
' eepromparameters into the edit fields. Each mouse-up on a field restarts a 3-second delay, and
' the form writes both fields with ChangeParameterValue and then calls SendReadParameters when
' that delay ends or when the form closes. The two override buttons each queue a WT command for
' one timer.
Option Strict On
Public Class frmSetAirAUX
    Dim OldParameterChanged As UInt16

    Private Sub SetAirAUX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = frmJALNODEXMain
        ' Offsetting by 2 makes the copy differ from ParameterChanged, so UpdateForm reloads the
        ' edit fields.
        OldParameterChanged = ParameterChanged + 2US
        UpdateForm()
    End Sub

    Private Sub SetAirAUX__Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closing
        ' Each field must hold numeric text in Short range; a positive fraction is truncated, so
        ' "12.7" becomes 12.
        ChangeParameterValue(EEPROM_PARAMETER_ADDRESS_ENUM.AUX1_TIMED_ON, CShort(Int(AUX1TimedOn.Text)))
        ChangeParameterValue(EEPROM_PARAMETER_ADDRESS_ENUM.AUX2_TIMED_ON, CShort(Int(AUX2TimedOn.Text)))
        SendReadParameters()
    End Sub

    Private Sub AUX1TimedOn_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUX1TimedOn.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub AUX2TimedOn_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUX2TimedOn.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideButton.Click
        ' Str puts a leading space before a non-negative number, so the command text holds two
        ' spaces after WT.
        PushComd("WT", "WT " & Str(STIMERS_E.AUX1_TIMED_ON_TIMER) & " 6")
    End Sub

    Private Sub Override2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Override2Button.Click
        PushComd("WT", "WT " & Str(STIMERS_E.AUX2_TIMED_ON_TIMER) & " 6")
    End Sub

    Sub UpdateForm()
        If SysTimers(STIMERS_E.AUX1_TIMED_ON_TIMER) = 0 Then
            AUX1Timer.Text = "0:00"
        Else
            AUX1Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.AUX1_TIMED_ON_TIMER))
        End If

        If SysTimers(STIMERS_E.AUX2_TIMED_ON_TIMER) = 0 Then
            AUX2Timer.Text = "0:00"
        Else
            AUX2Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.AUX2_TIMED_ON_TIMER))
        End If

        ' The fields are reloaded only after ParameterChanged moves, so a plain refresh keeps the
        ' user's typing.
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            AUX1TimedOn.Text = CStr(eepromparameters(EEPROM_PARAMETER_ADDRESS_ENUM.AUX1_TIMED_ON))
            AUX2TimedOn.Text = CStr(eepromparameters(EEPROM_PARAMETER_ADDRESS_ENUM.AUX2_TIMED_ON))
        End If
    End Sub

    Private Sub DelayChangeReadParameters()
        ' Turning the timer off and on restarts the 3000 ms wait, so several quick mouse-ups lead
        ' to one write.
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ChangeParameterValue(EEPROM_PARAMETER_ADDRESS_ENUM.AUX1_TIMED_ON, CShort(Int(AUX1TimedOn.Text)))
        ChangeParameterValue(EEPROM_PARAMETER_ADDRESS_ENUM.AUX2_TIMED_ON, CShort(Int(AUX2TimedOn.Text)))
        ' Stopping here makes each wait produce a single write.
        DelayChangeReadParametersTimer.Enabled = False
        SendReadParameters()
    End Sub
End Class
