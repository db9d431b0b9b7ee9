Option Strict On
Public Class frmSetStage2
    Dim OldParameterChanged As UInt16

    Private Sub SetStage2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = frmJALNODEXMain
        ' Starting two counts away from ParameterChanged makes the first UpdateForm fill the box.
        OldParameterChanged = ParameterChanged + 2US
        UpdateForm()
    End Sub

    Private Sub SetStage2_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closing
        ChangeParameterValue(CUShort(PARAMETERS_INDEX_E.ADD_S2_TIMED_ON), CShort(Int(Stage2TimedOn.Text)))
        SendReadParameters()
    End Sub

    Private Sub Stage2TimedOn_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage2TimedOn.MouseUp
        DelayChangeReadParameters()
    End Sub

    Sub UpdateForm()
        If SysTimers(STIMERS_E.STAGE2_TIMED_ON_TIMER) = 0 Then
            Stage2Timer.Text = "0:00"
        Else
            Stage2Timer.Text = TimeToStrMins(SysTimers(STIMERS_E.STAGE2_TIMED_ON_TIMER))
        End If

        ' Reloaded only when ParameterChanged moves, so a refresh does not overwrite a value being
        ' edited.
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            Stage2TimedOn.Text = CStr(eepromparameters(PARAMETERS_INDEX_E.ADD_S2_TIMED_ON))
        End If
    End Sub

    Private Sub DelayChangeReadParameters()
        ' Restarting the countdown sends one write three seconds after the last click.
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ChangeParameterValue(CUShort(PARAMETERS_INDEX_E.ADD_S2_TIMED_ON), CShort(Int(Stage2TimedOn.Text)))
        DelayChangeReadParametersTimer.Enabled = False
        SendReadParameters()
    End Sub
End Class
