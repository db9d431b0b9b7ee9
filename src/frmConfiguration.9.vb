' Runs delayed, timer-driven steps for this configuration form: a debounced write of the delay and
' count text boxes to their numbered parameters, followed by a read-back; a firmware-update chain;
' a power-on-reset chain; and packing of the serial number and date into two parameters. Each
' chain runs as a series of one-shot timers, where each Tick disables its own timer and then
' enables the next. This gives the board time between the command, the toggling of the main form's
' connect button and the final message box.
Imports System.Windows.Forms

Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private Sub DelayChangeReadParameters()
        ' Disabling and re-enabling restarts the 3-second countdown, so repeated calls keep
        ' pushing the write back until edits stop.
        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DelayChangeReadParametersTimer.Tick
        ' CShort throws on non-numeric or out-of-range text, and then the writes after the failing
        ' box are skipped while earlier ones stay written.
        Try
            ChangeParameterValue(203, CShort(DischargeControl.Text))
            ChangeParameterValue(34, CShort(ShortCycleDelay.Text))
            ChangeParameterValue(52, CShort(HeatCoolDelay.Text))
            ChangeParameterValue(57, CShort(LPS_SCDelayHeat.Text))
            ChangeParameterValue(66, CShort(HPS_SCDelayHeat.Text))
            ChangeParameterValue(58, CShort(LPS_SCDelayCool.Text))
            ChangeParameterValue(67, CShort(HPS_SCDelayCool.Text))
            ChangeParameterValue(35, CShort(ODFLO_SCDelay.Text))
            ChangeParameterValue(39, CShort(IDFLO_SCDelay.Text))
            ChangeParameterValue(46, CShort(CM_SCDelay.Text))
            ChangeParameterValue(47, CShort(CMMaxCount.Text))
            ChangeParameterValue(48, CShort(CMCountReduceTime.Text))
            ChangeParameterValue(49, CShort(CS_SCDelay.Text))
            ChangeParameterValue(50, CShort(CSMaxCount.Text))
            ChangeParameterValue(51, CShort(CSCountReduceTime.Text))
            ChangeParameterValue(43, CShort(PM_SCDelay.Text))
            ChangeParameterValue(44, CShort(PMMaxCount.Text))
            ChangeParameterValue(45, CShort(PMCountReduceTime.Text))
            ChangeParameterValue(59, CShort(LPSMaxCount.Text))
            ChangeParameterValue(60, CShort(LPSCountReduceTime.Text))
            ChangeParameterValue(68, CShort(HPSMaxCount.Text))
            ChangeParameterValue(69, CShort(HPSCountReduceTime.Text))
            ChangeParameterValue(36, CShort(ODFLOMaxCount.Text))
            ChangeParameterValue(37, CShort(ODFLOCountReduceTime.Text))
            ChangeParameterValue(40, CShort(IDFLOMaxCount.Text))
            ChangeParameterValue(41, CShort(IDFLOCountReduceTime.Text))
            ChangeParameterValue(61, CShort(LPSIgnoreOnStartHeat.Text))
            ChangeParameterValue(62, CShort(LPSIgnoreOnStartCool.Text))
            ChangeParameterValue(38, CShort(ODFLOIgnoreOnStart.Text))
            ChangeParameterValue(42, CShort(IDFLOIgnoreOnStart.Text))
            ChangeParameterValue(53, CShort(WV_Delay.Text))
        Catch ex As InvalidCastException
        Catch ex As OverflowException
        End Try

        ' Stopping here makes the write one-shot; the read-back is then scheduled a further 3
        ' seconds later.
        DelayChangeReadParametersTimer.Enabled = False

        DelaySendReadParameters()
    End Sub

    Private Sub DelaySendReadParameters()

        ' Same restart-to-debounce pattern as DelayChangeReadParameters.
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True

    End Sub

    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DelaySendReadParametersTimer.Tick
        SendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
    End Sub

    Private Sub SendFirmwareUpdateTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles SendFirmwareUpdateTimer.Tick
        SendFirmwareUpdateTimer.Enabled = False

        ' The value returned by SetBitParameter(6, 3) is what gets written to parameter 6 before
        ' the "B" command.
        Dim tempflag As UInt16 = ClearBitParameter(6, 15)
        tempflag = SetBitParameter(6, 3)
        ChangeParameterValue(6, CShort(tempflag))

        PushComd("B", "B")
        ' Next step in the firmware chain: toggle the connection, then show the ready message.
        DisconnectTimer.Enabled = True
    End Sub

    Private Sub DisconnectTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DisconnectTimer.Tick
        DisconnectTimer.Enabled = False

        ' Clicking the main form's connect button toggles the link after the command has gone out.
        frmJALNODEXMain.ConnectButton.PerformClick()

        FirmwareUpdateTimer.Enabled = True
    End Sub

    Private Sub FirmwareUpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirmwareUpdateTimer.Tick
        Dim MsgTitle As String = "Firmware Update"

        FirmwareUpdateTimer.Enabled = False

        MsgBox("JALNODEX GEN2 Control board is now ready for firmware update", MsgBoxStyle.MsgBoxSetForeground, MsgTitle)
    End Sub

    Private Sub SendPORTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendPORTimer.Tick
        SendPORTimer.Enabled = False

        ' The "P" command starts the reset chain; PORDisconnectTimer toggles the connection
        ' afterwards.
        PushComd("P", "P")
        PORDisconnectTimer.Enabled = True

    End Sub

    Private Sub DisconnectTimerPOR_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PORDisconnectTimer.Tick
        PORDisconnectTimer.Enabled = False

        ' PerformClick does nothing on a disabled button, so the button is enabled just for the
        ' click and then disabled until PORTimer fires.
        frmJALNODEXMain.ConnectButton.Enabled = True
        frmJALNODEXMain.ConnectButton.PerformClick()
        frmJALNODEXMain.ConnectButton.Enabled = False

        PORTimer.Enabled = True
    End Sub

    Private Sub PORTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PORTimer.Tick
        Dim MsgTitle As String = "Power On Reset"

        PORTimer.Enabled = False

        ' Reconnecting is allowed again only once the reset message is shown.
        frmJALNODEXMain.ConnectButton.Enabled = True

        MsgBox("JALNODEX GEN2 Control board has been reset, you may now reconnect PC APP.", MsgBoxStyle.MsgBoxSetForeground, MsgTitle)
    End Sub

    Private Sub SplitParamTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitParamTimer.Tick
        SplitParamTimer.Enabled = False
        ' Clears the flag that other code reads to know the split-parameter wait is still in
        ' progress.
        SplitParamTimerRunning = False
    End Sub

#Region "Label Tabs"

    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemConfigurationTab.Click

        ' A single click on the tab label raises this form, and a double click lowers it.
        Me.BringToFront()

    End Sub

    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemConfigurationTab.DoubleClick

        Me.SendToBack()

    End Sub

#End Region

    Private Sub Ser_YY_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ser_YY.Validating
        Dim V1 As UInt16, V2 As Int16, V3 As Int16
        Dim V4 As String

        ' Turns Ser_Num in 1..65535 into the signed 16-bit value with the same bits; anything else
        ' becomes 0.
        If (IsNumeric(Ser_Num.Text)) Then
            If (CDbl(Ser_Num.Text) > 0 And CDbl(Ser_Num.Text) <= 65535) Then
                V1 = CType(Ser_Num.Text, UInt16)
                If (V1 > 32767) Then
                    ' 65536 - 32768 does not fit Int16, so 32768 is negated directly (Integer
                    ' arithmetic gives -32768).
                    If (V1 = 32768) Then
                        V3 = CType(V1 * -1, Int16)
                    Else
                        ' Example: 40000 gives V2 = 25536, so V3 = -25536, the same bit pattern as
                        ' 40000.
                        V2 = CType(65536 - V1, Int16)
                        V3 = CType(V2 * -1, Int16)
                    End If
                Else
                    V3 = CShort(V1)
                End If
            Else
                V3 = 0
            End If
        Else
            V3 = 0
        End If

        If (IsNumeric(Ser_MM.Text)) Then
            ' A month outside 1..12 is replaced with "0" in the box itself.
            If (CDbl(Ser_MM.Text) > 12 Or CDbl(Ser_MM.Text) <= 0) Then Ser_MM.Text = CStr(0)
            ' The leading "1" keeps a leading zero: month "05", year "23" gives "10523" rather
            ' than 523.
            V4 = "1" & Ser_MM.Text & Ser_YY.Text
        Else
            V4 = CStr(0)
        End If

        ' Parameter 83 holds the serial number and parameter 82 holds the packed month and year;
        ' reading the parameters back then refreshes the form.
        ChangeParameterValue(83, V3)
        ChangeParameterValue(82, CShort(Int(V4)))
        Me.TabIndex = 101
        TAB()
        SendReadParameters()
    End Sub
End Class
