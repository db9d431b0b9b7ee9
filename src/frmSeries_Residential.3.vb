' Event handlers that send the operator's edits in the residential series window to the board.
' Auto/Man boxes send each object's OS flag, and value boxes are range-checked and sent with
' SendFloat only while their box is in Man. Parameter boxes go through ChangeParameterValue and
' then a parameter re-read. Bit 9 of parameter 6 makes the pressure and line temperature boxes
' metric, and those values are converted before sending. Some handlers also copy the sent value
' onto frmIndoorFan or frmPWMChannels.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Management
Partial Public Class frmSeries_Residential
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Indoor fan speed is sent only when A_FAN is unchecked. The entry is clamped to 0-100 first,
    ''' so "150" is sent as 100, and "-5" or any text Val reads as 0 is sent as 0. The copy on
    ''' frmIndoorFan is formatted to one decimal.
    ''' </summary>
    Private Sub FanSpeed_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles IndoorFanSpeed.Validating

        If Not A_FAN.Checked Then
            If Val(IndoorFanSpeed.Text) > 100 Then IndoorFanSpeed.Text = 100
            If Val(IndoorFanSpeed.Text) <= 0 Then IndoorFanSpeed.Text = 0

            SendFloat("OP", "ID_FAN_SPEED", IndoorFanSpeed.Text)

            frmIndoorFan.IndoorFanSpeed.Text = FormatNumber(IndoorFanSpeed.Text, 1)

        End If

    End Sub
    ''' <summary>
    ''' Sends the OS flag for PWM1 as True when the box is unchecked, the state that CheckedChanged
    ''' labels "Man".
    ''' </summary>
    Private Sub A_PWM_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_PWM_1.Click
        SendBoolean("OS", "PWM1", (A_PWM_1.Checked = False))
    End Sub
    Private Sub A_PWM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_PWM_1.CheckedChanged

        If A_PWM_1.Checked Then

            A_PWM_1.Image = BlueOn16.Image
            A_PWM_1.Text = "Auto"
        Else
            A_PWM_1.Image = BlueOff16.Image
            A_PWM_1.Text = "Man"
        End If

    End Sub
    ''' <summary>
    ''' Unlike the indoor fan, the 0-100 clamp runs even in Auto, so the box is corrected although
    ''' nothing is sent. In Man the text is sent and copied to frmPWMChannels unformatted.
    ''' </summary>
    Private Sub PWM_1_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles OutdoorFanSpeed.Validating
        If Val(OutdoorFanSpeed.Text) > 100 Then OutdoorFanSpeed.Text = 100
        If Val(OutdoorFanSpeed.Text) < 0 Then OutdoorFanSpeed.Text = 0

        If Not A_PWM_1.Checked Then 'If the speed is not automatic

            SendFloat("OP", "PWM1", OutdoorFanSpeed.Text)



            frmPWMChannels.PWM_1.Text = OutdoorFanSpeed.Text
        End If
    End Sub
    ''' <summary>
    ''' Int floors the Val of the text before CShort, so "12.7" stores 12 and "-0.5" stores -1.
    ''' Parameters 24 and 25 below follow the same pattern.
    ''' </summary>
    Private Sub Stage2TimedOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Stage2TimedOn.Click
        ChangeParameterValue(23, CShort(Int(Val(Stage2TimedOn.Text))))
        DelaySendReadParameters()
    End Sub
    Private Sub AuxStage1Delay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AuxStage1Delay.Click
        ChangeParameterValue(24, CShort(Int(Val(AuxStage1Delay.Text))))
        DelaySendReadParameters()
    End Sub

    Private Sub AuxStage2Delay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AuxStage2Delay.Click
        ChangeParameterValue(25, CShort(Int(Val(AuxStage2Delay.Text))))
        DelaySendReadParameters()
    End Sub
    Private Sub A_LPS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_LPS1.Click
        SendBoolean("OS", "LPS1", (A_LPS1.Checked = False))
    End Sub
    ''' <summary>
    ''' With DebugManualTemps set, the OS flag is forced True before the checks, whatever A_LPS1
    ''' shows. An out-of-range entry only raises a message: nothing is sent and the text stays.
    ''' </summary>
    Private Sub LPS1_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles LPS1.Validating
        Dim i As UShort

        If DebugManualTemps Then SendBoolean("OS", "LPS1", True)
        
        If Not A_LPS1.Checked Then
            ' With bit 9 of parameter 6 set, the box holds kPa. Dividing by 6.89475729 gives
            ' absolute psi, and subtracting 14.7 gives gauge psi, floored at 0 and rounded to a
            ' UShort, so 700 becomes 101.53 - 14.7 = 86.83 and is sent as 87. Without the bit the
            ' entry is taken as psi with a 300 limit.
            If CheckBitParameter(6, 9) Then
                If Val(LPS1.Text) > 2000 Then
                    MsgBox("Value out of Range(2000 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf (Val(LPS1.Text) <= 2000) Or (Val(LPS1.Text) >= 0) Then
                    i = CType(Math.Max(0.0, Val(LPS1.Text) / 6.89475729 - 14.7), UShort)
                    SendFloat("OP", "LPS1", i)
                    Exit Sub
                End If

            Else
                If Val(LPS1.Text) > 300 Then
                    MsgBox("Value out of Range(300 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf (Val(LPS1.Text) <= 300) Or (Val(LPS1.Text) >= 0) Then

                    SendFloat("OP", "LPS1", LPS1.Text)
                    Exit Sub
                End If

            End If
        End If
    End Sub
    Private Sub A_HPS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_HPS1.Click
        SendBoolean("OS", "HPS1", (A_HPS1.Checked = False))
    End Sub
    Private Sub HPS_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles HPS1.Validating

        Dim i As UShort
        If DebugManualTemps Then SendBoolean("OS", "HPS1", True)

        If Not A_HPS1.Checked Then
            ' Uses the same kPa conversion as LPS1, with a 4200 limit in kPa (600 in psi), so 4200
            ' kPa is sent as 594.
            If CheckBitParameter(6, 9) Then
                If Val(HPS1.Text) > 4200 Then
                    MsgBox("Value out of Range(4200 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf (Val(HPS1.Text) <= 4200) And (Val(HPS1.Text) >= 0) Then
                    i = CType(Math.Max(0.0, Val(HPS1.Text) / 6.89475729 - 14.7), UShort)

                    SendFloat("OP", "HPS1", CStr(i))
                    Exit Sub
                End If

            Else
                If Val(HPS1.Text) > 600 Then
                    MsgBox("Value out of Range(600 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                ElseIf (Val(HPS1.Text) <= 600) And (Val(HPS1.Text) >= 0) Then
                    SendFloat("OP", "HPS1", HPS1.Text)
                    Exit Sub
                End If

            End If
        End If

    End Sub
    Private Sub A_TEMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_LINE_TEMP.Click
        SendBoolean("OS", "TS1", (A_LINE_TEMP.Checked = False))
    End Sub
    Private Sub VaporLineTemp_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles VaporLineTemp1.Validating

        If Not A_LINE_TEMP.Checked Then
            If Val(VaporLineTemp1.Text) > 250 Then
                MsgBox("Value out of Range(250 max)")
            ElseIf Val(VaporLineTemp1.Text) < -250 Then
                MsgBox("Value out of Range(-250 min)")
            ElseIf (Val(VaporLineTemp1.Text) <= 250) And (Val(VaporLineTemp1.Text) >= -250) Then


                ' In the metric case the entry is Celsius and is sent as Fahrenheit, so 20 goes
                ' out as 68. The ±250 check applies to the number as entered, before conversion.
                If CheckBitParameter(6, 9) Then
                    Dim i As Single
                    i = (((VaporLineTemp1.Text) * 9 / 5) + 32)
                    SendFloat("OP", "TS1", i)
                Else
                    SendFloat("OP", "TS1", VaporLineTemp1.Text)
                End If

                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Switching to manual fills the box with the current EEV1 position from obj(70), rounded to a
    ''' whole number, so the first manual send keeps the valve where it is. Switching back to auto
    ''' shows 0.
    ''' </summary>
    Private Sub A_EEV1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_EEV1.Click
        SendBoolean("OS", "EEV1_POS", (A_EEV1.Checked = False))
        If Not A_EEV1.Checked Then
            ManualPosition1.Text = FormatNumber(obj(70).SingleValue, 0)
        Else
            ManualPosition1.Text = 0
        End If

    End Sub
    ''' <summary>
    ''' Accepts -1 to 100 and sends with "OT" rather than "OP". The range messages appear even in
    ''' auto, but only manual sends.
    ''' </summary>
    Private Sub ManualPosition1_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles ManualPosition1.Validating

        If Val(ManualPosition1.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ManualPosition1.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        ElseIf Not A_EEV1.Checked Then
            SendFloat("OT", "EEV1_POS", Trim(ManualPosition1.Text))
        End If
    End Sub
    ''' <summary>
    ''' Same as EEV1, but uses obj(71) and EEV2_POS.
    ''' </summary>
    Private Sub A_EEV2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles A_EEV2.Click
        SendBoolean("OS", "EEV2_POS", (A_EEV2.Checked = False))
        If Not A_EEV2.Checked Then
            ManualPosition2.Text = FormatNumber(obj(71).SingleValue, 0)
        Else
            ManualPosition2.Text = 0
        End If

    End Sub
    Private Sub ManualPosition2_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles ManualPosition2.Validating
        If Val(ManualPosition2.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ManualPosition2.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        ElseIf Not A_EEV2.Checked Then
            SendFloat("OT", "EEV2_POS", Trim(ManualPosition2.Text))
        End If
    End Sub
    ''' <summary>
    ''' The 13 entries map to 41 down to -7 in steps of 4 (41 - 4 × index), so index 5 sends 21. An
    ''' index outside 0-12 leaves NewIndexValue at 0, which is then written. Parameters are re-read
    ''' at once with SendReadParameters rather than the delayed call used above.
    ''' </summary>
    Private Sub AuxOnlyTempDropBox_SelectionChangeCommitted(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AuxOnlyTempDropBox.SelectionChangeCommitted

        Dim NewIndexValue As Short

        Select Case AuxOnlyTempDropBox.SelectedIndex
            Case 0
                NewIndexValue = 41

            Case 1
                NewIndexValue = 37

            Case 2
                NewIndexValue = 33

            Case 3
                NewIndexValue = 29
            Case 4

                NewIndexValue = 25

            Case 5
                NewIndexValue = 21

            Case 6
                NewIndexValue = 17

            Case 7

                NewIndexValue = 13
            Case 8
                NewIndexValue = 9

            Case 9
                NewIndexValue = 5

            Case 10
                NewIndexValue = 1

            Case 11
                NewIndexValue = -3

            Case 12
                NewIndexValue = -7

        End Select

        ChangeParameterValue(26, NewIndexValue)
        SendReadParameters()
    End Sub

End Class
