' Handles this residential-series form's miscellaneous buttons, timers and mouse events, most of
' them opening helper forms or changing visibility. Service mode asks for confirmation, shows a
' wait popup, sets or clears controller parameter bits and schedules a parameter read one second
' later. It then locks the manual stage outputs and leaves manual mode. Two restartable timers
' share state: DelayObjectUpdate raises DelayObjectUpdateFlag for five seconds, and its tick also
' cancels any read still waiting on DelaySendReadParametersTimer.
Partial Public Class frmSeries_Residential
    Inherits System.Windows.Forms.Form

    '============================================================================================================
    '                                        -  MISC ROUTINES/CONTROLS/BUTTONS -
    '============================================================================================================

    Private Sub StatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Show followed by BringToFront also raises the stats form when it is already open behind
        ' other windows.
        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub

#Region "Service Mode Routines"

    '====================  SERVICE MODE ROUTINES FOR STAGE 1 AND STAGE 2  ==================================

    Private Sub Service1_Click(sender As System.Object, e As System.EventArgs) Handles Service1Button.Click
        Service1_Mode()
    End Sub

    '********************************************************************************************************
    '                                      -  SERVICE MODE SETUP -
    '********************************************************************************************************

    Public Sub Service1_Mode()

        Const MsgText As String = "Are you sure you want to enter service mode?"
        Const MsgTitle As String = "Service Mode"
        Const MsgStyle As MsgBoxStyle = MsgBoxStyle.Critical Or
                                        MsgBoxStyle.OkCancel Or
                                        MsgBoxStyle.MsgBoxSetForeground Or
                                        MsgBoxStyle.Question
        Const Response1 As MsgBoxResult = MsgBoxResult.Cancel
        Dim Response As MsgBoxResult
        Response = MsgBox(MsgText, MsgStyle, MsgTitle)
        ' On Cancel the toggle button is unchecked so it does not stay pressed, and no parameter
        ' is touched.
        If Response = Response1 Then
            Service1Button.Checked = False
            Exit Sub
        End If

        frmServicePopUp.ServiceMessage.Text = "Please wait, entering service mode... "
        frmServicePopUp.Show()

        Dim Successful As UShort
        ' Each bit helper returns the new word, which is written back with ChangeParameterValue:
        ' parameter 6 gets bit 4 set, then parameter 7 has bits 8 and 9 cleared in two separate
        ' write steps.
        Successful = SetBitParameter(6, 4)
        ChangeParameterValue(6, CShort(Successful))

        Successful = ClearBitParameter(7, 8)
        ChangeParameterValue(7, CShort(Successful))

        Successful = ClearBitParameter(7, 9)
        ChangeParameterValue(7, CShort(Successful))

        ' The read is not sent here; it goes out from the timer tick one second later, after the
        ' writes above.
        DelaySendReadParameters()

        frmJALNODEXMain.ManualOverrideButton.Enabled = False

        ' Stage output controls are disabled so stages cannot be driven by hand while service mode
        ' is active.
        frmDigitalOutputs.A_Stage1.Enabled = False
        frmDigitalOutputs.A_Stage2.Enabled = False
        frmDigitalOutputs.Stage1.Enabled = False
        frmDigitalOutputs.Stage2.Enabled = False

        frmJALNODEXMain.Leave_Manual_Mode()

        ' The button is unchecked again once setup finishes, so the toggle only triggers the
        ' routine and does not show a state.
        ReadyForService1 = False
        Service1Button.Checked = False

    End Sub

#End Region

#Region "Skip Update Form Timer Tick"

    Private Sub SkipUpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SkipUpdateForm = False
    End Sub

#End Region

#Region "Set Indoor fan/AirAUX/SC2 Buttons"

    Private Sub SetIndoorFanButton_Click(sender As System.Object, e As System.EventArgs) Handles SetIndoorFanButton.Click
        frmIndoorFan.Show()
        frmIndoorFan.BringToFront()
        ' Each set-up form opens at the same fixed screen point, 533,0, so they stack in one
        ' place.
        frmIndoorFan.Location = New Point(533, 0)
    End Sub

    Private Sub SetStage2Button_Click(sender As System.Object, e As System.EventArgs) Handles SetStage2Button.Click

        frmSetStage2.Show()
        frmSetStage2.BringToFront()
        frmSetStage2.Location = New Point(533, 0)

    End Sub

    Private Sub SetAirAUXButton_Click(sender As System.Object, e As System.EventArgs) Handles SetAirAUXButton.Click
        frmSetAirAUX.Show()
        frmSetAirAUX.BringToFront()
        frmSetAirAUX.Location = New Point(533, 0)
    End Sub

#End Region

    Private Sub DelaySendReadParameters()
        ' Disabling before re-enabling restarts the countdown, so calls within one second of each
        ' other produce a single read.
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 1000
        DelaySendReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelaySendReapParametersTimer_Tick(sender As System.Object, e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick
        SendReadParameters()
        ' Switching the timer off after the read makes it fire once per request.
        DelaySendReadParametersTimer.Enabled = False
    End Sub

    Private Sub DelayObjectUpdate()
        ' Restarting means each call extends the window to five seconds after the latest call.
        DelayObjectUpdateTimer.Enabled = False

        DelayObjectUpdateTimer.Interval = 5000
        DelayObjectUpdateTimer.Enabled = True
        DelayObjectUpdateFlag = True
    End Sub

    Private Sub DelayObjectUpdateTimer_Tick(sender As System.Object, e As System.EventArgs) Handles DelayObjectUpdateTimer.Tick
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateFlag = False
        ' Also cancels a read still waiting on the one-second timer when the five-second window
        ' ends.
        DelaySendReadParametersTimer.Enabled = False
    End Sub

    '****************************************
    'SC TIMER 1 FLASH TIMER                   *
    '****************************************

    Private Sub SCTimerFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC1TimerFlash.Tick
        SC1TimerFlash.Enabled = False

        ' Only red and black alternate; any other fore colour is left unchanged, so flashing
        ' happens only if the group starts in one of them.
        If SCTimer1Group.ForeColor = Color.Red Then
            SCTimer1Group.ForeColor = Color.Black
        ElseIf SCTimer1Group.ForeColor = Color.Black Then
            SCTimer1Group.ForeColor = Color.Red
        End If

        ' Re-enabling restarts the interval, so each colour is held for one full interval.
        SC1TimerFlash.Enabled = True
    End Sub
    Private Sub Me_Click(sender As System.Object, e As System.EventArgs) Handles MyBase.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles MyBase.DoubleClick
        ' Double-click sends the form behind others; a single click brings it forward again.
        Me.SendToBack()
    End Sub

    Private Sub SuctionLabel_DoubleClick(sender As Object, e As EventArgs) Handles SuctionLabel.DoubleClick
        ' The dP display is hidden until the suction label is double-clicked, and nothing here
        ' hides it again.
        dP.Visible = True
        dPLabel.Visible = True
    End Sub
End Class
