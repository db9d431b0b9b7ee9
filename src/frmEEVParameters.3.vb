' Pushes the edited EEV control, superheat setpoint and start-delay fields to numbered parameters,
' then schedules a read-back after a fixed pause. The delay tick writes each field and, even if a
' write throws, hands off to DelaySendReadParameters. That method disables the form and starts a 3
' second timer, whose tick calls SendReadParameters and then restores the form and its title.
' Clicking the group boxes raises the form, double-clicking them lowers it, and the show/hide box
' forces an UpdateForm.
Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick

        ' Switched off before the writes so that this tick only runs once.
        DelayChangeReadParametersTimer.Enabled = False
        Try
            ChangeParameterValue(132, EEV1_P.Text)
            ChangeParameterValue(133, EEV1_I.Text)
            ChangeParameterValue(134, EEV1_D.Text)

            ChangeParameterValue(171, EEV1_P_pos.Text)
            ChangeParameterValue(170, EEV1_Pexp_pos.Text)
            ChangeParameterValue(169, EEV1_D_pos.Text)

            ChangeParameterValue(172, EEV1_P_neg.Text)
            ChangeParameterValue(173, EEV1_Pexp_neg.Text)
            ChangeParameterValue(174, EEV1_D_neg.Text)

            ChangeParameterValue(135, EEV2_P.Text)
            ChangeParameterValue(136, EEV2_I.Text)
            ChangeParameterValue(137, EEV2_D.Text)

            ChangeParameterValue(166, EEV2_P_pos.Text)
            ChangeParameterValue(165, EEV2_Pexp_pos.Text)
            ChangeParameterValue(164, EEV2_D_pos.Text)

            ChangeParameterValue(177, EEV2_P_neg.Text)
            ChangeParameterValue(178, EEV2_Pexp_neg.Text)
            ChangeParameterValue(179, EEV2_D_neg.Text)


            ChangeParameterValue(4, SH_Setpoint_Heat.Text)
            ChangeParameterValue(5, SH_Setpoint_Cool.Text)

            ChangeParameterValue(89, CompDelayHeat.Text)
            ChangeParameterValue(91, EEVStartDelayHeat.Text)
            ' Position and boost fields are scaled by ten through implicit string-to-number
            ' conversion, so "12.5" is sent as 125. Text that is not numeric throws here and skips
            ' the remaining writes.
            ChangeParameterValue(93, EEVStartPosHeat.Text * 10)
            ChangeParameterValue(95, EEVS2BoostHeat.Text * 10)

            ChangeParameterValue(90, CompDelayCool.Text)
            ChangeParameterValue(92, EEVStartDelayCool.Text)
            ChangeParameterValue(94, EEVStartPosCool.Text * 10)
            ChangeParameterValue(96, EEVS2BoostCool.Text * 10)

            ChangeParameterValue(98, EEVMinPosition.Text * 10)
            ChangeParameterValue(97, EEVShutdownPosition.Text * 10)

        Finally
            ' Runs even after a failed write, so the form is still disabled and a read-back is
            ' still scheduled.
            DelaySendReadParameters()
        End Try

    End Sub

    Private Sub DelaySendReadParameters()
        ' Disabling first restarts the countdown, so a repeated call moves the read-back to 3000
        ' ms after the latest call.
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True

        Me.Text = "Updating Control Board..."
        Me.Enabled = False

    End Sub

    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick

        SendReadParameters()
        ' Stopping the timer after the read means each scheduling gives one read.
        DelaySendReadParametersTimer.Enabled = False
        Me.Enabled = True
        Me.Text = MeOldText
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDelaysGroup.Click, EEV2Group.Click, EEV1Group.Click
        Me.BringToFront()
    End Sub

    Private Sub frmEEVParameters_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDelaysGroup.DoubleClick, EEV2Group.DoubleClick, EEV1Group.DoubleClick
        Me.SendToBack()
    End Sub
    Private Sub chkShowHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowHide.Click
        ' Ensures the two counters differ when UpdateForm runs.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub
End Class
