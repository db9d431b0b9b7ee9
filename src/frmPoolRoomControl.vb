' Displays live room temperature and humidity readings for a MODBUS-attached thermostat, and lets
' the user edit room, auxiliary and humidity setpoints and deltas. Edits are sent out as "WM"
' command strings through PushComd and stored with ChangeParameterValue. UpdateForm refreshes
' fault and polling indicators on every call, redraws readings and LEDs unless typing has paused
' that, and reloads the setpoint controls only when ParameterChanged has moved. A setpoint edit
' runs a timer chain: a 3 s settle, then the write, then a 1 s or 10 s lockout before the form is
' re-enabled. Two button-started sequences send one step per timer tick while the form is
' disabled.
Imports System.ComponentModel

Public Class frmPoolRoomControl
    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm reloaded the setpoint controls for; a new value
    ''' triggers one reload.
    ''' </summary>
    Dim OldParameterChanged As UShort
    ''' <summary>
    ''' While True, UpdateForm leaves readings, LEDs and mode buttons alone so it does not overwrite
    ''' text being typed. DelayObjectUpdate sets it; the 5 s timer, Enter, or the read-delay tick
    ''' clears it.
    ''' </summary>
    Dim DelayObjectUpdateFlag As Boolean
    ''' <summary>
    ''' Values restored into the text boxes when a manual entry is rejected. UpdateForm captures
    ''' them while the point is in manual.
    ''' </summary>
    Dim LastRoomTempValue As Double
    Dim LastRoomRHValue As Double
    ''' <summary>
    ''' True from a setpoint or delta release until the read-delay tick. UpdateForm then stops
    ''' before reloading the setpoint controls, so stored values cannot replace edits that have not
    ''' been written yet.
    ''' </summary>
    Dim SkipUpdateParameters As Boolean
    ''' <summary>
    ''' Starts False and becomes True only at the first read-delay tick. False selects the 10 s
    ''' lockout and skips SendReadParameters; True selects 1 s and a read.
    ''' </summary>
    Dim DoSendReadParameters As Boolean
    ''' <summary>
    ''' Mark which setpoint control was released, so the write tick sends only that setpoint.
    ''' </summary>
    Dim RoomTempSetChanged As Boolean
    Dim RoomAuxSetChanged As Boolean
    Dim RoomRHSetChanged As Boolean
    ''' <summary>
    ''' Step counters for the two timed sequences. UpdateForm exits early while either one is above
    ''' zero.
    ''' </summary>
    Dim ConfigToBAPI As UShort
    Dim DefaultsToBAPI As UShort
    Private Sub Setpoints_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        SPUnitsButton.Checked = True
        ' Offsetting from ParameterChanged makes the comparison in UpdateForm differ on the first
        ' call, so the setpoint controls load immediately.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
        DelayObjectUpdateFlag = False
    End Sub
    Private Sub ConfigureBAPISTAT4Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureBAPISTAT4.Click
        Dim Prompt As String
        Dim Box As String
        Dim BoxStyle As Microsoft.VisualBasic.MsgBoxStyle
        Dim StatusReturn As Microsoft.VisualBasic.MsgBoxResult

        Prompt = "Would you like to configure" & Chr(13) & "the BAPISTAT4 thermostat?"
        Box = "Set BAPISTAT4 Defaults"
        BoxStyle = MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.MsgBoxSetForeground
        StatusReturn = MsgBox(Prompt, BoxStyle, Box)
        ' Only Yes starts the sequence; No and Cancel leave everything unchanged.
        If StatusReturn = MsgBoxResult.Yes Then
            ChangeParameterValue(196, 5760)
            ConfigToBAPI = 0
            ' Step 0 runs on the first tick. Parameter 196 is set here and set again to a
            ' different value in that step.
            ConfigTimer.Enabled() = True
            Me.Enabled = False
            Me.Text = "Configuring BAPISTAT4 - Please wait..."
        End If
    End Sub
    ''' <summary>
    ''' One step per tick: the timer is stopped, one step is sent, and the timer is restarted for
    ''' the next step. Eight ticks run steps 0 to 7.
    ''' </summary>
    Private Sub ConfigTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigTimer.Tick
        ConfigTimer.Enabled() = False
        Select Case ConfigToBAPI
            Case 0
                PushComd("WM", "WM 6 1 523 1")
                ChangeParameterValue(196, 1920)
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 1
                PushComd("WM", "WM 6 1 105 5000")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 2
                PushComd("WM", "WM 6 1 106 9500")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 3
                PushComd("WM", "WM 6 1 107 1000")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 4
                PushComd("WM", "WM 6 1 108 3500")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 5
                PushComd("WM", "WM 6 1 130 3000")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
                ' This step pushes a second command in the same tick, after the timer has been
                ' re-armed.
                PushComd("WM", "WM 6 1 131 9000")
            Case 6
                PushComd("WM", "WM 6 1 2 10")
                ConfigToBAPI += 1
                ConfigTimer.Enabled() = True
            Case 7
                PushComd("WM", "WM 6 1 3 2")
                ' Resetting to 0 lets UpdateForm run again. The read request then brings the new
                ' values back into the form.
                ConfigToBAPI = 0
                SendReadParameters()
                Me.Enabled = True
                Me.Text = "Pool Room Control (MODBUS)"
        End Select
    End Sub
    Private Sub SetDefaultsButton_Click(sender As Object, e As System.EventArgs) Handles SetDefaultsButton.Click
        Dim Prompt As String
        Dim Box As String
        Dim BoxStyle As MsgBoxStyle
        Dim StatusReturn As MsgBoxResult

        Prompt = "Would you like to restore" & Chr(13) & "the BAPISTAT4 thermostat" & Chr(13) & "to default values?"
        Box = "Set BAPISTAT4 Defaults"
        BoxStyle = MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.MsgBoxSetForeground
        StatusReturn = MsgBox(Prompt, BoxStyle, Box)
        ' Parameters 205, 207 and 209 are paired with the same values sent to groups 98, 100 and
        ' 129, which the setpoint write tick uses for room, aux and RH. Example: 8200 shows in
        ' UpdateForm as 82 °F, or 27.78 °C in metric.
        If StatusReturn = MsgBoxResult.Yes Then
            ChangeParameterValue(206, 2)
            ChangeParameterValue(208, 3)
            ChangeParameterValue(210, 10)
            ChangeParameterValue(205, 8200)
            ' The first setpoint is written here; the other two follow on the next two
            ' DefaultsTimer ticks.
            PushComd("WM", "WM 6 1 98 8200")
            Me.Text = "Setting BAPISTAT4 To Defaults..."
            Me.Enabled = False
            DefaultsToBAPI = 0
            DefaultsTimer.Enabled() = True
        End If
    End Sub
    Private Sub DefaultsTimer_Tick(sender As Object, e As System.EventArgs) Handles DefaultsTimer.Tick
        DefaultsTimer.Enabled() = False
        Select Case DefaultsToBAPI
            Case 0
                ChangeParameterValue(207, 8200)
                PushComd("WM", "WM 6 1 100 8200")
                DefaultsToBAPI += 1
                DefaultsTimer.Enabled() = True
            Case 1
                ChangeParameterValue(209, 5500)
                PushComd("WM", "WM 6 1 129 5500")
                DefaultsToBAPI += 1
                DefaultsTimer.Enabled() = True
            ' The third tick only finishes the sequence and re-enables the form.
            Case 2
                DefaultsToBAPI = 0
                SendReadParameters()
                Me.Enabled = True
                Me.Text = "Pool Room Control (MODBUS)"
        End Select
    End Sub
    Private Sub Setpoints_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RoomTemp.KeyPress, RoomRH.KeyPress
        ' Take Focus Off Text Box if Enter is Pressed
        DelayObjectUpdate()
        If e.KeyChar = vbCr Then
            e.Handled() = True
            ' Validate runs the Validating handler for the box, which checks the value and sends
            ' it. The flag is then cleared so the next UpdateForm redraws.
            Me.Validate()
            DelayObjectUpdateFlag = False
        Else
            If e.KeyChar = " " Then
                e.KeyChar = "_"    ' Change to Underscore 
            ElseIf e.KeyChar = "." Then
                e.KeyChar = e.KeyChar ' Allow Decimal Point
            ElseIf e.KeyChar = Chr(8) Then
                e.KeyChar = e.KeyChar     ' Allow Backspace
            ElseIf e.KeyChar = "-" Then
                e.KeyChar = e.KeyChar     ' Allow Minus sign
            Else
                ' Any other non-digit is swallowed by marking the key handled.
                If Not IsNumeric(e.KeyChar) Then e.Handled() = True  ' Return if not Numeric
            End If
        End If
    End Sub
    Private Sub A_RoomTemp_Click(sender As Object, e As System.EventArgs) Handles A_RoomTemp.Click
        ' Sends the opposite of Checked as the out-of-service flag. UpdateForm keeps Checked True
        ' for Auto and False for Man.
        SendBoolean("OS", "ROOM_TEMP", Not (A_RoomTemp.Checked))
    End Sub
    Private Sub RoomTemp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RoomTemp.Validating
        Dim Send_Temp As Single

        ' Only a manual (out-of-service) point accepts a typed value. The out-of-service flag is
        ' re-sent before the value.
        If A_RoomTemp.Checked = True Then Exit Sub
        SendBoolean("OS", "ROOM_TEMP", True)
        If RoomTemp.Text = "NC" Then Exit Sub
        ' Metric text is converted to °F before the range check. Example: 25 °C becomes 25*9/5+32
        ' = 77, which is inside 60..90 and is sent. 35 °C becomes 95 and is rejected.
        If (Not (SPUnitsButton.Checked)) Or CheckBitParameter(6, 9) Then
            ' Convert From C to F
            Send_Temp = CSng(Val(RoomTemp.Text) * 9 / 5 + 32)
        Else
            Send_Temp = CSng(Val(RoomTemp.Text))
        End If
        ' Val reads empty text as 0, which gives 0 or 32 °F, so empty text is rejected by the
        ' minimum check. Rejection only shows a message and restores the last value; e.Cancel is
        ' not set, so focus still moves on.
        If Send_Temp > 90 Then
            MsgBox("Value out of Range(90 max)")
            RoomTemp.Text = CStr(LastRoomTempValue)
        ElseIf Send_Temp < 60 Then
            MsgBox("Value out of Range(60 min)")
            RoomTemp.Text = CStr(LastRoomTempValue)
        ElseIf Send_Temp <= 90 Or Send_Temp >= 60 Then
            SendFloat("OP", "ROOM_TEMP", CStr(Send_Temp))
        Else
            RoomTemp.Text = CStr(LastRoomTempValue)
        End If
    End Sub
    Private Sub A_RoomRH_Click(sender As Object, e As System.EventArgs) Handles A_RoomRH.Click
        SendBoolean("OS", "ROOM_RH", Not (A_RoomRH.Checked))
    End Sub
    Private Sub RoomRH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RoomRH.Validating
        Dim Send_RH As Single

        If A_RoomRH.Checked = True Then Exit Sub
        SendBoolean("OS", "ROOM_RH", True)
        If RoomRH.Text = "NC" Then Exit Sub
        ' Range check is 30..80 percent in either unit mode. Example: 45 passes and is sent as
        ' "45".
        If Val(RoomRH.Text) > 80 Then
            MsgBox("Value out of Range(80 max)")
            RoomRH.Text = CStr(LastRoomRHValue)
        ElseIf Val(RoomRH.Text) < 30 Then
            MsgBox("Value out of Range(30 min)")
            RoomRH.Text = CStr(LastRoomRHValue)
        ElseIf Val(RoomRH.Text) <= 80 Or Val(RoomRH.Text) >= 30 Then
            ' Relative humidity is a percentage and does not depend on the setpoint units
            Send_RH = CSng(RoomRH.Text)
            SendFloat("OP", "ROOM_RH", CStr(Send_RH))
        Else
            RoomRH.Text = CStr(LastRoomRHValue)
        End If
    End Sub
    ''' <summary>
    ''' Releasing one setpoint control locks the other two setpoint groups, so the write tick sends
    ''' only this setpoint. It also selects the 10 s lockout with no read-back.
    ''' </summary>
    Private Sub RoomTemp_Setpoint_MouseUp(sender As Object, e As System.EventArgs) Handles RoomTemp_Setpoint.MouseUp
        DoSendReadParameters = False
        RoomTempAuxSetGroup.Enabled = False
        RoomRHSet_Group.Enabled = False
        RoomTempSetChanged = True
        DelayChangeReadParameters()
    End Sub
    Private Sub RoomTemp_Delta_MouseUp(sender As Object, e As System.EventArgs) Handles RoomTemp_Delta.MouseUp
        ' Delta releases only restart the settle timer. Deltas are written on every write tick
        ' whatever the change flags say.
        DelayChangeReadParameters()
    End Sub
    Private Sub RoomTempAux_Setpoint_MouseUp(sender As Object, e As System.EventArgs) Handles RoomTempAux_Setpoint.MouseUp
        RoomTempSet_Group.Enabled = False
        RoomRHSet_Group.Enabled = False
        DoSendReadParameters = False
        RoomAuxSetChanged = True
        DelayChangeReadParameters()
    End Sub
    Private Sub RoomTempAux_Delta_MouseUp(sender As Object, e As System.EventArgs) Handles RoomTempAux_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub RoomRH_Setpoint_MouseUp(sender As Object, e As System.EventArgs) Handles RoomRH_Setpoint.MouseUp
        RoomTempSet_Group.Enabled = False
        RoomTempAuxSetGroup.Enabled = False
        DoSendReadParameters = False
        RoomRHSetChanged = True
        DelayChangeReadParameters()
    End Sub
    Private Sub RoomRH_Delta_MouseUp(sender As Object, e As System.EventArgs) Handles RoomRH_Delta.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub SetpointUnitsButton_MouseUp(sender As Object, e As System.EventArgs) Handles SPUnitsButton.MouseUp
        ' Requests a fresh parameter read. The setpoint controls switch units only when UpdateForm
        ' next sees ParameterChanged move.
        SendReadParameters()
    End Sub
    Private Sub DelayChangeReadParameters()
        ' Disabling and re-enabling restarts the 3 s countdown, so several releases within 3 s
        ' merge into one write.
        DelayChangeReadParametersTimer.Enabled() = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled() = True
        SkipUpdateParameters = True
        ' Also locks a group on frmSetpointControl. The read-delay tick unlocks it.
        frmSetpointControl.Stage1H_Group.Enabled = False
    End Sub
    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick
        Dim RoomSP As UShort
        Dim RoomAuxSP As UShort
        Dim RoomRHSP As UShort
        Dim msg_cmd As String

        ' Setpoints go out in hundredths of a degree, in the units the device reports through its
        ' BAPI_METRIC status bit. Example: the form shows 25 °C and the device is not metric, so
        ' (25*9/5+32)*100 = 7700. The form shows 77 °F and the device is metric, so
        ' (77-32)*5/9*100 = 2500.
        If (Not (SPUnitsButton.Checked)) Or CheckBitParameter(6, 9) Then
            If CheckBit(obj(107).status, BAPI_METRIC) Then
                RoomSP = CUShort(Int(Val(RoomTemp_Setpoint.Text) * 100))
                RoomAuxSP = CUShort(Int(Val(RoomTempAux_Setpoint.Text) * 100))
            Else
                RoomSP = CUShort(Int((Val(RoomTemp_Setpoint.Text) * 9 / 5 + 32) * 100))
                RoomAuxSP = CUShort(Int((Val(RoomTempAux_Setpoint.Text) * 9 / 5 + 32) * 100))
            End If
            ' Deltas are stored in whole °F whatever the device units, so metric deltas are scaled
            ' and truncated: 2 °C gives Int(3.6) = 3.
            ChangeParameterValue(206, CShort(Int(Val(RoomTemp_Delta.Text) * 9 / 5))) ' Room Temp Delta
            ChangeParameterValue(208, CShort(Int(Val(RoomTempAux_Delta.Text) * 9 / 5))) ' Aux Temp Delta
        Else
            If CheckBit(obj(107).status, BAPI_METRIC) Then
                RoomSP = CUShort(Int(((Val(RoomTemp_Setpoint.Text) - 32) * 5 / 9) * 100))
                RoomAuxSP = CUShort(Int(((Val(RoomTempAux_Setpoint.Text) - 32) * 5 / 9) * 100))
            Else
                RoomSP = CUShort(Int(Val(RoomTemp_Setpoint.Text) * 100))
                RoomAuxSP = CUShort(Int(Val(RoomTempAux_Setpoint.Text) * 100))
            End If
            ChangeParameterValue(206, CShort(Int(Val(RoomTemp_Delta.Text)))) ' Room Temp Delta
            ChangeParameterValue(208, CShort(Int(Val(RoomTempAux_Delta.Text))))  ' Aux Temp Delta
        End If
        ' RH is stored in hundredths of a percent: 45 becomes 4500.
        RoomRHSP = CUShort(Int(Val(RoomRH_Setpoint.Text) * 100))
        ChangeParameterValue(210, CShort(Int(Val(RoomRH_Delta.Text))))

        Dim RoomTempSPMsgGroup As String = "98"
        Dim RoomAuxSPMsgGroup As String = "100"
        Dim RoomRHSPMsgGroup As String = "129"

        ' Change Aux setpoint if greater than Room setpoint. Set Aux = Room Setpoint
        If RoomAuxSP > RoomSP Then
            RoomAuxSP = RoomSP
            RoomTempAux_Setpoint.Text = RoomTemp_Setpoint.Text
        End If

        ' Written only when the released control's group is still enabled and its flag is set. Str
        ' puts a leading space before non-negative numbers, so the command carries two spaces
        ' before the value.
        If RoomTempSet_Group.Enabled And RoomTempSetChanged Then
            msg_cmd = "WM 6 1 " & RoomTempSPMsgGroup & " " & Str(RoomSP)
            PushComd("WM", msg_cmd)
        End If
        If RoomTempAuxSetGroup.Enabled And RoomAuxSetChanged Then
            msg_cmd = "WM 6 1 " & RoomAuxSPMsgGroup & " " & Str(RoomAuxSP)
            PushComd("WM", msg_cmd)
        End If
        If RoomRHSet_Group.Enabled And RoomRHSetChanged Then
            msg_cmd = "WM 6 1 " & RoomRHSPMsgGroup & " " & Str(RoomRHSP)
            PushComd("WM", msg_cmd)
        End If
        ' Cleared so a later delta-only change does not resend the setpoints.
        RoomTempSetChanged = False
        RoomAuxSetChanged = False
        RoomRHSetChanged = False

        ' Stopping the timer makes this tick run once per burst of releases, before handing off to
        ' the lockout delay.
        DelayChangeReadParametersTimer.Enabled() = False
        DelaySendReadParameters()
    End Sub
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled() = False
        ' After a setpoint write the form waits 10 s and skips the read. After delta-only changes
        ' it waits 1 s and then reads. The form stays disabled either way.
        If DoSendReadParameters Then
            DelaySendReadParametersTimer.Interval = 1000
        Else
            DelaySendReadParametersTimer.Interval = 10000
        End If
        DelaySendReadParametersTimer.Enabled() = True
        Me.Text = "Updating Control Board..."
        Me.Enabled = False
    End Sub
    Private Sub DelaySendReadParametersTimer_Tick(sender As Object, e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick
        ' Restores every lock and flag set during the edit. DoSendReadParameters goes back to True
        ' as the default for the next cycle.
        If DoSendReadParameters Then SendReadParameters()
        DelaySendReadParametersTimer.Enabled() = False
        DelayObjectUpdateTimer.Enabled() = False
        DelayObjectUpdateFlag = False
        SkipUpdateParameters = False
        DoSendReadParameters = True
        frmSetpointControl.Stage1H_Group.Enabled = True
        RoomTempSet_Group.Enabled = True
        RoomTempAuxSetGroup.Enabled = True
        RoomRHSet_Group.Enabled = True
        Me.Enabled = True
        Me.Text = "Pool Room Control (MODBUS)"
    End Sub
    Private Sub DelayObjectUpdate()
        ' Restarting the timer pushes the end of the pause 5 s past the latest key.
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateTimer.Interval = 5000
        DelayObjectUpdateTimer.Enabled = True
        DelayObjectUpdateFlag = True
    End Sub
    Private Sub DelayObjectUpdateTimer_Tick(sender As Object, e As System.EventArgs) Handles DelayObjectUpdateTimer.Tick
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateFlag = False
        ' A pending read delay is left to run, and its tick restores the form.
    End Sub
    ''' <summary>
    ''' Runs in three tiers: the fault and disabled indicators on every call, then live readings
    ''' unless typing has paused them, then a setpoint reload once per ParameterChanged change and
    ''' never while a write is pending.
    ''' </summary>
    Public Sub UpdateForm()
        ' Update label and Button colors according to data values.

        If ConfigToBAPI > 0 Then Exit Sub
        ' Both sequences disable the form themselves, so the early exit keeps this method from
        ' re-enabling it part way through.
        If DefaultsToBAPI > 0 Then Exit Sub

        ' A fault bit in either status word disables the reading and setpoint inputs until it
        ' clears.
        If CheckBit(obj(89).IntValue, 12) Or CheckBit(obj(92).IntValue, MBfaultBAPISTAT) Then
            MODBUS_FaultLabel.Visible = True
            RoomTemp_Group.Enabled = False
            RoomTemp_Setpoint.Enabled = False
            RoomTempAux_Setpoint.Enabled = False
            RoomRH_Group.Enabled = False
            RoomRH_Setpoint.Enabled = False
        Else
            MODBUS_FaultLabel.Visible = False
            RoomTemp_Group.Enabled = True
            RoomTemp_Setpoint.Enabled = True
            RoomTempAux_Setpoint.Enabled = True
            RoomRH_Group.Enabled = True
            RoomRH_Setpoint.Enabled = True
        End If

        If CheckBitParameter(7, 6) Then
            MODBUSDisabledLabel.Visible = False
        Else
            MODBUSDisabledLabel.Visible = True
        End If

        If Not DelayObjectUpdateFlag Then ' If flag set Delay updating object to reduce screen redraw
            ' The polling LED is lit only while obj(92) holds the MB_BAPISTAT4 value.
            If obj(92).SingleValue = MB_BAPISTAT4 Then
                MBPollingLED.Image = GrnOn16.Image
            Else
                MBPollingLED.Image = GrnOff16.Image
            End If
            ' ***** DISPLAY OPERATION *******
            ' *******************************
            If CheckBitParameter(6, 9) Then
                SPUnitsButton.Checked = False
                SPUnitsButton.Enabled = False
                SPUnitsButton.Text = "METRIC"
            Else
                SPUnitsButton.Enabled = True
                If SPUnitsButton.Checked = False Then
                    SPUnitsButton.Text = "METRIC"
                Else
                    SPUnitsButton.Text = "STANDARD"
                End If
            End If
            ' Set OOS Status
            If IsOutOfService(107) Then
                A_RoomTemp.Checked = False
                A_RoomTemp.Image = BlueOff16.Image
                A_RoomTemp.Text = "Man"
                RoomTemp.ReadOnly = False
                If IsNumeric(RoomTemp.Text) Then LastRoomTempValue = CDbl(RoomTemp.Text)
            Else
                A_RoomTemp.Checked = True
                A_RoomTemp.Image = BlueOn16.Image
                A_RoomTemp.Text = "Auto"
                RoomTemp.ReadOnly = True
                If SPUnitsButton.Checked = False Or CheckBitParameter(6, 9) Then
                    RoomTemp.Text = FormatNumber((((obj(107).SingleValue) - 32) * 5 / 9), 1)
                Else
                    RoomTemp.Text = FormatNumber(obj(107).SingleValue, 1)
                End If
            End If
            ' Readings above 300 are shown as "NC", which the Validating handlers skip.
            If IsNumeric(RoomTemp.Text) AndAlso CDbl(RoomTemp.Text) > 300 Then RoomTemp.Text = "NC" ' Fix for desync between display and control board 
            If IsOutOfService(108) Then
                A_RoomRH.Checked = False
                A_RoomRH.Image = BlueOff16.Image
                A_RoomRH.Text = "Man"
                RoomRH.ReadOnly = False
                LastRoomRHValue = CDbl(RoomRH.Text)
            Else
                A_RoomRH.Checked = True
                A_RoomRH.Image = BlueOn16.Image
                A_RoomRH.Text = "Auto"
                RoomRH.ReadOnly = True
                RoomRH.Text = FormatNumber(obj(108).SingleValue, 1)
                If CDbl(RoomRH.Text) > 300 Then RoomRH.Text = "NC" ' Fix for desync between display and control board 
            End If
            ' Update LED Status
            If obj(1).BoolValue And obj(5).BoolValue Then
                Stage1CLED.Image = GrnOn16.Image
                Stage1HLED.Image = GrnOff16.Image
            Else
                If obj(1).BoolValue Then
                    Stage1CLED.Image = GrnOff16.Image
                    Stage1HLED.Image = GrnOn16.Image
                Else
                    Stage1CLED.Image = GrnOff16.Image
                    Stage1HLED.Image = GrnOff16.Image
                End If
            End If

            If obj(3).BoolValue Then
                AuxLED.Image = GrnOn16.Image
            Else
                AuxLED.Image = GrnOff16.Image
            End If

            If obj(13).BoolValue Then
                Stage1RHLED.Image = GrnOn16.Image
            Else
                Stage1RHLED.Image = GrnOff16.Image
            End If
        End If

        ' Stops here during a pending write so the setpoint controls keep the user's edits.
        If SkipUpdateParameters = True Then Exit Sub
        ' Once per update do the following:
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        ' A reload also ends any disabled state and restores the title.
        Me.Enabled = True
        Me.Text = "Pool Room Control (MODBUS)"

        ' obj(14) switches the cooling activation display on or off.
        If obj(14).BoolValue Then
            CoolingLabel1.Enabled = True
            CoolingLabel2.Enabled = True
            Stage1CDisableLED.Visible = False
            RoomTemp_ActivationCool.Enabled = True
            UnitsLabel5.Enabled = True
        Else
            CoolingLabel1.Enabled = False
            CoolingLabel2.Enabled = False
            Stage1CDisableLED.Visible = True
            RoomTemp_ActivationCool.Enabled = False
            UnitsLabel5.Enabled = False
        End If

        ' Stored setpoints are hundredths of °F and deltas whole °F, converted for display.
        ' Example: 8200 gives (82-32)*5/9 = 27.78 °C, and a delta of 3 gives 1.67 °C. The control
        ' bounds are set before the text is assigned.
        If (Not (SPUnitsButton.Checked)) Or CheckBitParameter(6, 9) Then
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel6.Text = "°C"
            UnitsLabel7.Text = "°C"
            UnitsLabel8.Text = "°C"
            UnitsLabel5.Text = "°C"
            RoomTemp_Setpoint.Maximum = 35
            RoomTemp_Setpoint.Minimum = 10
            RoomTemp_Delta.Maximum = 3
            RoomTemp_Delta.Minimum = 1
            RoomTempAux_Setpoint.Maximum = 35
            RoomTempAux_Setpoint.Minimum = 10
            RoomTempAux_Delta.Maximum = 4
            RoomTempAux_Delta.Minimum = 1

            RoomTemp_Setpoint.Text = CStr(((eepromparameters(205) / 100) - 32) * 5 / 9)
            RoomTemp_Delta.Text = CStr(eepromparameters(206) * 5 / 9)
            RoomTempAux_Setpoint.Text = CStr(((eepromparameters(207) / 100) - 32) * 5 / 9)
            RoomTempAux_Delta.Text = CStr(eepromparameters(208) * 5 / 9)
        Else
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel6.Text = "°F"
            UnitsLabel7.Text = "°F"
            UnitsLabel8.Text = "°F"
            UnitsLabel5.Text = "°F"
            RoomTemp_Setpoint.Maximum = 95
            RoomTemp_Setpoint.Minimum = 50
            RoomTemp_Delta.Maximum = 6
            RoomTemp_Delta.Minimum = 2
            RoomTempAux_Setpoint.Maximum = 95
            RoomTempAux_Setpoint.Minimum = 50
            RoomTempAux_Delta.Maximum = 8
            RoomTempAux_Delta.Minimum = 2

            RoomTemp_Setpoint.Text = CStr(eepromparameters(205) / 100)
            RoomTemp_Delta.Text = CStr(eepromparameters(206))
            RoomTempAux_Setpoint.Text = CStr(eepromparameters(207) / 100)
            RoomTempAux_Delta.Text = CStr(eepromparameters(208))
        End If
        RoomRH_Setpoint.Maximum = 80
        ' DebugManualTemps lowers the RH setpoint minimum from 30 to 10.
        If DebugManualTemps Then
            RoomRH_Setpoint.Minimum = 10
        Else
            RoomRH_Setpoint.Minimum = 30
        End If
        RoomRH_Delta.Maximum = 30
        RoomRH_Delta.Minimum = 5

        ' Example: 5500 shows as 55 percent.
        RoomRH_Setpoint.Text = CStr(eepromparameters(209) / 100)
        RoomRH_Delta.Text = CStr(eepromparameters(210))

        ' Heat activation is setpoint minus delta and cool is setpoint plus delta. Example: 82 and
        ' 3 give 79 and 85. Aux activates below its own setpoint and delta, and RH above setpoint
        ' plus delta, so 55 and 10 give 65.
        RoomTemp_ActivationHeat.Text = CStr(Val(RoomTemp_Setpoint.Text) - Val(RoomTemp_Delta.Text))
        RoomTemp_ActivationCool.Text = CStr(Val(RoomTemp_Setpoint.Text) + Val(RoomTemp_Delta.Text))
        RoomTempAux_Activation.Text = CStr(Val(RoomTempAux_Setpoint.Text) - Val(RoomTempAux_Delta.Text))
        RoomRH_Activation.Text = CStr(Val(RoomRH_Setpoint.Text) + Val(RoomRH_Delta.Text))
    End Sub
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        ' Clicking raises this child window within the MDI parent; double-clicking sends it behind
        ' the others.
        Me.BringToFront()
    End Sub
    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub
End Class
