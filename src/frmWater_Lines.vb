''' <summary>
''' Shows the temperatures of the outdoor and indoor water loops, with an out-minus-in delta for
''' each, and lets the user switch each of four readings between Auto and a manually entered value.
''' UpdateForm pulls state from the shared obj array, IsOutOfService and the configuration bits,
''' then fills the boxes, deltas, flow LEDs and a colour scheme chosen by obj(84). The Auto toggles
''' send changes back through SendBoolean, and the Validating handlers send manual values through
''' SendFloat. When bit (6,9) is set, values are shown in Celsius but converted to Fahrenheit before
''' they are sent. A manual entry survives refreshes because UpdateForm rewrites a box only while
''' its toggle is in Auto.
''' </summary>
Public Class frmWater_Lines

    ''' <summary>
    ''' Sizes the form to the loops that are enabled. Bits (9,6)/(9,7) gate the outdoor group and
    ''' bits (9,4)/(9,5) gate the indoor group; the same bits make UpdateForm show "NC" for a
    ''' disabled sensor.
    ''' </summary>
    Private Sub Water_Lines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        If CheckBitParameter(9, 6) Or CheckBitParameter(9, 7) Then 'Outdoor Loop is used
            OutdoorGroup.Visible = True
            ' With both loops present, the indoor group sits beside the outdoor one at x=200, so
            ' the form is widened to 400. With outdoor only, the form keeps the 206 width that
            ' fits a single group.
            If CheckBitParameter(9, 4) Or CheckBitParameter(9, 5) Then 'Indoor Loop is used
                IndoorGroup.Visible = True
                IndoorGroup.Location = New System.Drawing.Point(200, 6)
                Me.Size = New Size(400, 152)
            Else
                IndoorGroup.Visible = False
                Me.Size = New Size(206, 152)
            End If
        Else
            ' With no outdoor loop, the indoor group takes the outdoor slot at (6,6). Its Visible
            ' is not changed on this path, so it keeps its designer setting whatever bits
            ' (9,4)/(9,5) hold.
            OutdoorGroup.Visible = False
            IndoorGroup.Location = New System.Drawing.Point(6, 6)
            Me.Size = New Size(206, 152)
        End If

    End Sub

    ''' <summary>
    ''' Sends the inverse of Checked under "O_IN". UpdateForm sets Checked to Not
    ''' IsOutOfService(43), so the flag sent reads as out of service, and Auto maps to False.
    ''' </summary>
    Private Sub A_O_IN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_O_IN.Click
        SendBoolean("OS", "O_IN", Not A_O_IN.Checked)
    End Sub

    ''' <summary>
    ''' Only restyles the toggle. Because UpdateForm also sets Checked, this handler fires on polled
    ''' changes as well as on clicks.
    ''' </summary>
    Private Sub A_O_IN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_O_IN.CheckedChanged
        If A_O_IN.Checked = True Then
            A_O_IN.Image = BlueOn.Image
            A_O_IN.Text = "Auto"
        Else
            A_O_IN.Image = BlueOff.Image
            A_O_IN.Text = "Man"
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves O_IN or when KeyPress1 calls Me.Validate on Enter. In Auto the box
    ''' shows a polled reading, so nothing is sent.
    ''' </summary>
    Private Sub O_IN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles O_IN.Validating
        If A_O_IN.Checked = True Then Exit Sub
        ' The -100..300 range is checked on the text as typed, before any unit conversion. On a
        ' failure the handler only shows a message and returns; e.Cancel is not set, so focus
        ' still moves on. Val reads non-numeric text such as "NC" as 0.
        If Val(O_IN.Text) > 300 Then MsgBox("Value out of Range(300 max)") : Exit Sub
        If Val(O_IN.Text) < -100 Then MsgBox("Value out of Range(-100 min)") : Exit Sub

        ' In Celsius mode the typed value is converted to Fahrenheit before sending, for example
        ' 20 becomes 20*9/5+32 = 68. UpdateForm reverses this with (68-32)*5/9 = 20.0 for display.
        If CheckBitParameter(6, 9) = True Then 'Send values in F
            SendFloat("OP", "O_IN", Val(Val(O_IN.Text) * 9 / 5 + 32))
        Else
            SendFloat("OP", "O_IN", Val(O_IN.Text)) 'Inherently sent as F, which is equivalent to C for JALNODEX tank control
        End If

    End Sub

    ''' <summary>
    ''' Same out-of-service pairing as A_O_IN_Click, here for "O_OUT" and IsOutOfService(44).
    ''' </summary>
    Private Sub A_O_OUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_O_OUT.Click
        SendBoolean("OS", "O_OUT", Not A_O_OUT.Checked)
    End Sub

    ''' <summary>
    ''' Restyles the outlet toggle to match Checked, whether the change came from a click or from
    ''' UpdateForm.
    ''' </summary>
    Private Sub A_O_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_O_OUT.CheckedChanged
        If A_O_OUT.Checked = True Then
            A_O_OUT.Image = BlueOn.Image
            A_O_OUT.Text = "Auto"
        Else
            A_O_OUT.Image = BlueOff.Image
            A_O_OUT.Text = "Man"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same range check and Celsius-to-Fahrenheit send as O_IN_Validating. In addition,
    ''' when eepromparameters(11) = 2 and bit (6,6) is clear, it copies the value into
    ''' frmSetpointControl.ColdTank.
    ''' </summary>
    Private Sub O_OUT_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles O_OUT.Validating
        If A_O_OUT.Checked = True Then Exit Sub
        If Val(O_OUT.Text) > 300 Then MsgBox("Value out of Range(300 max)") : Exit Sub
        If Val(O_OUT.Text) < -100 Then MsgBox("Value out of Range(-100 min)") : Exit Sub

        If CheckBitParameter(6, 9) = True Then 'Send values in C
            SendFloat("OP", "O_OUT", Val(Val(O_OUT.Text) * 9 / 5 + 32))
            ' In Celsius mode the typed Celsius value is copied into ColdTank unchanged, not the
            ' Fahrenheit figure that was sent.
            If eepromparameters(11) = 2 And CheckBitParameter(6, 6) = False Then
                frmSetpointControl.ColdTank.Text = FormatNumber(Val(O_OUT.Text), 1)
            End If
        Else
            SendFloat("OP", "O_OUT", Val(O_OUT.Text)) 'Inherently sent as F, which is equivalent to C for JALNODEX tank control
            If eepromparameters(11) = 2 And CheckBitParameter(6, 6) = False Then
                ' In Fahrenheit mode the copy depends on SetpointsUnitsButton: when it is checked
                ' the typed value is copied as is, otherwise it is converted, for example 50
                ' becomes (50-32)*5/9 = 10.0.
                If frmSetpointControl.SetpointsUnitsButton.Checked = True Then
                    frmSetpointControl.ColdTank.Text = FormatNumber(Val(O_OUT.Text), 1)
                Else
                    frmSetpointControl.ColdTank.Text = FormatNumber(Val((Val(O_OUT.Text) - 32) * 5 / 9), 1)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Inverse-Checked send for "I_IN", matching UpdateForm's use of IsOutOfService(41).
    ''' </summary>
    Private Sub A_I_IN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_I_IN.Click
        SendBoolean("OS", "I_IN", Not A_I_IN.Checked)
    End Sub

    ''' <summary>
    ''' Restyles the indoor inlet toggle to match Checked.
    ''' </summary>
    Private Sub A_I_IN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_I_IN.CheckedChanged
        If A_I_IN.Checked = True Then
            A_I_IN.Image = BlueOn.Image
            A_I_IN.Text = "Auto"
        Else
            A_I_IN.Image = BlueOff.Image
            A_I_IN.Text = "Man"
        End If
    End Sub

    ''' <summary>
    ''' Same Auto skip, range check and unit handling as O_IN_Validating, here for "I_IN".
    ''' </summary>
    Private Sub I_IN_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles I_IN.Validating
        If A_I_IN.Checked = True Then Exit Sub
        If Val(I_IN.Text) > 300 Then MsgBox("Value out of Range(300 max)") : Exit Sub
        If Val(I_IN.Text) < -100 Then MsgBox("Value out of Range(-100 min)") : Exit Sub

        If CheckBitParameter(6, 9) = True Then 'Send values in F
            SendFloat("OP", "I_IN", Val(Val(I_IN.Text) * 9 / 5 + 32))
        Else
            SendFloat("OP", "I_IN", Val(I_IN.Text)) 'Inherently sent as F, which is equivalent to C for JALNODEX tank control
        End If

    End Sub

    ''' <summary>
    ''' Inverse-Checked send for "I_OUT", matching UpdateForm's use of IsOutOfService(42).
    ''' </summary>
    Private Sub A_I_OUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_I_OUT.Click
        SendBoolean("OS", "I_OUT", Not A_I_OUT.Checked)
    End Sub

    ''' <summary>
    ''' Restyles the indoor outlet toggle to match Checked.
    ''' </summary>
    Private Sub A_I_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_I_OUT.CheckedChanged
        If A_I_OUT.Checked = True Then
            A_I_OUT.Image = BlueOn.Image
            A_I_OUT.Text = "Auto"
        Else
            A_I_OUT.Image = BlueOff.Image
            A_I_OUT.Text = "Man"
        End If
    End Sub

    ''' <summary>
    ''' Mirrors O_OUT_Validating, but copies the value into frmSetpointControl.HotTank under the
    ''' same eepromparameters(11) and bit (6,6) condition.
    ''' </summary>
    Private Sub I_OUT_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles I_OUT.Validating
        If A_I_OUT.Checked = True Then Exit Sub
        If Val(I_OUT.Text) > 300 Then MsgBox("Value out of Range(300 max)") : Exit Sub
        If Val(I_OUT.Text) < -100 Then MsgBox("Value out of Range(-100 min)") : Exit Sub

        If CheckBitParameter(6, 9) = True Then 'Send values in C
            SendFloat("OP", "I_OUT", Val(Val(I_OUT.Text) * 9 / 5 + 32))
            If eepromparameters(11) = 2 And CheckBitParameter(6, 6) = False Then
                frmSetpointControl.HotTank.Text = FormatNumber(Val(I_OUT.Text), 1)
            End If
        Else
            SendFloat("OP", "I_OUT", Val(I_OUT.Text)) 'Inherently sent as F, which is equivalent to C for JALNODEX tank control
            ' As for the cold tank, SetpointsUnitsButton decides between copying the typed
            ' Fahrenheit value and converting it to Celsius, for example 122 becomes 50.0.
            If eepromparameters(11) = 2 And CheckBitParameter(6, 6) = False Then
                If frmSetpointControl.SetpointsUnitsButton.Checked = True Then
                    frmSetpointControl.HotTank.Text = FormatNumber(Val(I_OUT.Text), 1)
                Else
                    frmSetpointControl.HotTank.Text = FormatNumber(Val((Val(I_OUT.Text) - 32) * 5 / 9), 1)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shared by all four entry boxes. Enter forces validation, and the filter keeps digits, '.',
    ''' '-' and backspace. Any other key is dropped by setting Handled.
    ''' </summary>
    Private Sub KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles I_IN.KeyPress, I_OUT.KeyPress, O_IN.KeyPress, O_OUT.KeyPress
        'Don't allow any special characters when entering setpoints or max temperature
        If e.KeyChar = vbCr Then 'Enter key causes focus to be lost
            e.Handled = True 'Suppress the beep sound
            ' Validate raises Validating on the focused box, and that is what sends the value, so
            ' Enter commits without the user leaving the field.
            Me.Validate()
        Else
            ' These branches let the character through only by leaving Handled False; the
            ' assignments change nothing. Position is not checked, so '.' or '-' can appear
            ' anywhere in the text.
            If (e.KeyChar = ".") Then
                e.KeyChar = e.KeyChar
            ElseIf (e.KeyChar = vbBack) Then
                e.KeyChar = e.KeyChar
            ElseIf (e.KeyChar = "-") Then
                e.KeyChar = e.KeyChar 'Allow minus sign or code freezes up
            ElseIf Not IsNumeric(e.KeyChar) Then 'Allow numbers only, the others are not relevant
                e.Handled = True 'Otherwise do not keep that special character in the Text property
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the whole form from the shared state. Order matters here: toggles are set first
    ''' because the value writes below test them, and the deltas are computed last from the text
    ''' just written.
    ''' </summary>
    Sub UpdateForm()

        ' Each toggle shows Auto when its point is not out of service. Points 41-44 are the same
        ' indices read from obj for the four temperatures.
        A_O_IN.Checked = Not IsOutOfService(43)
        A_O_OUT.Checked = Not IsOutOfService(44)
        A_I_IN.Checked = Not IsOutOfService(41)
        A_I_OUT.Checked = Not IsOutOfService(42)

        'Update fluid type based on whether glycol/water mix are possible
        If eepromparameters(32) = 0 Or GL_GW = True Then
            ODFluidLabel.Text = OD_Fluid
        Else
            ODFluidLabel.Text = OD_Mix & vbCr & OD_Fluid
        End If

        If eepromparameters(30) = 0 Then
            IDFluidLabel.Text = ID_Fluid
        Else
            IDFluidLabel.Text = ID_Mix & vbCr & ID_Fluid
        End If

        ' Bit (8,2) decides whether the outdoor flow indicator is shown at all; when shown, its
        ' LED follows obj(9).BoolValue. The indoor indicator uses bit (8,3) and obj(10).
        If CheckBitParameter(8, 2) = True Then
            LedODFLO.Visible = True
            ODFlowLabel.Visible = True
            ODFlowLabel.ForeColor = OutdoorGroup.ForeColor
            If obj(9).BoolValue = True Then
                LedODFLO.Image = GrnOn16.Image
            Else
                LedODFLO.Image = GrnOff16.Image
            End If
        Else
            LedODFLO.Visible = False
            ODFlowLabel.Visible = False
        End If

        If CheckBitParameter(8, 3) = True Then
            LedIDFLO.Visible = True
            IDFlowLabel.Visible = True
            IDFlowLabel.ForeColor = IndoorGroup.ForeColor
            If obj(10).BoolValue = True Then
                LedIDFLO.Image = GrnOn16.Image
            Else
                LedIDFLO.Image = GrnOff16.Image
            End If
        Else
            LedIDFLO.Visible = False
            IDFlowLabel.Visible = False
        End If

        ' obj values arrive in Fahrenheit. In Celsius mode each one is converted for display, for
        ' example 68 becomes (68-32)*5/9 = 20.0, and in Fahrenheit mode it is shown as stored.
        If CheckBitParameter(6, 9) = True Then 'Display values in C
            ' A box is rewritten only in Auto, so text the user typed in manual mode is not
            ' overwritten by polling.
            If A_O_IN.Checked = True Then
                O_IN.Text = FormatNumber((obj(43).SingleValue - 32) * 5 / 9, 1)
                ' A sensor fault or a disabled sensor bit replaces the number with "NC". This
                ' happens after formatting, so it always wins.
                If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Or CheckBitParameter(9, 6) = False Then O_IN.Text = "NC"
            End If
            If A_O_OUT.Checked = True Then
                O_OUT.Text = FormatNumber((obj(44).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Or CheckBitParameter(9, 7) = False Then O_OUT.Text = "NC"
            End If
            If A_I_IN.Checked = True Then
                I_IN.Text = FormatNumber((obj(41).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or CheckBitParameter(9, 4) = False Then I_IN.Text = "NC"
            End If
            If A_I_OUT.Checked = True Then
                I_OUT.Text = FormatNumber((obj(42).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or CheckBitParameter(9, 5) = False Then I_OUT.Text = "NC"
            End If
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
        Else 'Inherently in F
            If A_O_IN.Checked = True Then
                O_IN.Text = FormatNumber(obj(43).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Or CheckBitParameter(9, 6) = False Then O_IN.Text = "NC"
            End If
            If A_O_OUT.Checked = True Then
                O_OUT.Text = FormatNumber(obj(44).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Or CheckBitParameter(9, 7) = False Then O_OUT.Text = "NC"
            End If
            If A_I_IN.Checked = True Then
                I_IN.Text = FormatNumber(obj(41).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or CheckBitParameter(9, 4) = False Then I_IN.Text = "NC"
            End If
            If A_I_OUT.Checked = True Then
                I_OUT.Text = FormatNumber(obj(42).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or CheckBitParameter(9, 5) = False Then I_OUT.Text = "NC"
            End If
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
        End If

        ' The delta is outlet minus inlet, taken from the displayed rounded text, for example 45.5
        ' and 40.0 give 5.5. It falls back to "---" when either box holds "NC" or other
        ' non-numeric text; manual entries count when numeric.
        If IsNumeric(O_IN.Text) And IsNumeric(O_OUT.Text) Then
            O_DELTA.Text = FormatNumber(CDbl(O_OUT.Text) - CDbl(O_IN.Text), 1)
        Else
            O_DELTA.Text = "---"
        End If

        If IsNumeric(I_IN.Text) And IsNumeric(I_OUT.Text) Then
            I_DELTA.Text = FormatNumber(CDbl(I_OUT.Text) - CDbl(I_IN.Text), 1)
        Else 'Not displaying valid values
            I_DELTA.Text = "---"
        End If

        ' Sets the indoor group to the red heating scheme up front. The Select below overwrites it
        ' in every case except 0 and 6 when Unit_Model is 13 or Unit_Function is 4, where it stays
        ' red.
        IndoorGroup.ForeColor = Color.Red
        I_IN.ForeColor = Color.LightCoral
        I_INLabel.ForeColor = Color.LightCoral
        UnitsLabel4.ForeColor = Color.LightCoral
        I_OUTLabel.ForeColor = Color.Red
        I_OUT.ForeColor = Color.Red
        UnitsLabel5.ForeColor = Color.Red
        I_DELTALabel.ForeColor = Color.Red
        I_DELTA.ForeColor = Color.Red
        UnitsLabel6.ForeColor = Color.Red

        ' obj(84).IntValue picks the colour scheme, with red and LightCoral for a warm side, blue
        ' and RoyalBlue for a cold side, and black for inactive. Values 0-3, 6 and 7 are handled,
        ' and anything else blacks out both groups.
        Select Case obj(84).IntValue

            ' Value 3 colours outdoor warm and indoor cold.
            Case 3 'Cooling
                OutdoorGroup.ForeColor = Color.Red
                O_INLabel.ForeColor = Color.LightCoral
                O_IN.ForeColor = Color.LightCoral
                UnitsLabel1.ForeColor = Color.LightCoral
                O_OUTLabel.ForeColor = Color.Red
                O_OUT.ForeColor = Color.Red
                UnitsLabel2.ForeColor = Color.Red
                O_DELTALabel.ForeColor = Color.Red
                O_DELTA.ForeColor = Color.Red
                UnitsLabel3.ForeColor = Color.Red
                IndoorGroup.ForeColor = Color.Blue
                I_IN.ForeColor = Color.RoyalBlue
                I_INLabel.ForeColor = Color.RoyalBlue
                UnitsLabel4.ForeColor = Color.RoyalBlue
                I_OUTLabel.ForeColor = Color.Blue
                I_OUT.ForeColor = Color.Blue
                UnitsLabel5.ForeColor = Color.Blue
                I_DELTALabel.ForeColor = Color.Blue
                I_DELTA.ForeColor = Color.Blue
                UnitsLabel6.ForeColor = Color.Blue

            ' Values 2 and 7 colour outdoor cold. The indoor colour then depends on Unit_Model and
            ' AT_In_Defrost.
            Case 2, 7 'Heating/Heat pump

                'In model 1 a defrost reverses the indoor loop, so check whether defrost is active

                OutdoorGroup.ForeColor = Color.Blue
                O_INLabel.ForeColor = Color.RoyalBlue
                O_IN.ForeColor = Color.RoyalBlue
                UnitsLabel1.ForeColor = Color.RoyalBlue
                O_OUTLabel.ForeColor = Color.Blue
                O_OUT.ForeColor = Color.Blue
                UnitsLabel2.ForeColor = Color.Blue
                O_DELTALabel.ForeColor = Color.Blue
                O_DELTA.ForeColor = Color.Blue
                UnitsLabel3.ForeColor = Color.Blue

                ' During defrost, model 1 turns indoor black and model 2 turns it blue. Without
                ' defrost, or for any other model, indoor stays red.
                If (Unit_Model = 1) And (AT_In_Defrost = True) Then
                    IndoorGroup.ForeColor = Color.Black
                    I_IN.ForeColor = Color.Black
                    I_INLabel.ForeColor = Color.Black
                    UnitsLabel4.ForeColor = Color.Black
                    I_OUTLabel.ForeColor = Color.Black
                    I_OUT.ForeColor = Color.Black
                    UnitsLabel5.ForeColor = Color.Black
                    I_DELTALabel.ForeColor = Color.Black
                    I_DELTA.ForeColor = Color.Black
                    UnitsLabel6.ForeColor = Color.Black

                ElseIf (Unit_Model = 2) And (AT_In_Defrost = True) Then
                    IndoorGroup.ForeColor = Color.Blue
                    I_IN.ForeColor = Color.RoyalBlue
                    I_INLabel.ForeColor = Color.RoyalBlue
                    UnitsLabel4.ForeColor = Color.RoyalBlue
                    I_OUTLabel.ForeColor = Color.Blue
                    I_OUT.ForeColor = Color.Blue
                    UnitsLabel5.ForeColor = Color.Blue
                    I_DELTALabel.ForeColor = Color.Blue
                    I_DELTA.ForeColor = Color.Blue
                    UnitsLabel6.ForeColor = Color.Blue
                Else
                    IndoorGroup.ForeColor = Color.Red
                    I_IN.ForeColor = Color.LightCoral
                    I_INLabel.ForeColor = Color.LightCoral
                    UnitsLabel4.ForeColor = Color.LightCoral
                    I_OUTLabel.ForeColor = Color.Red
                    I_OUT.ForeColor = Color.Red
                    UnitsLabel5.ForeColor = Color.Red
                    I_DELTALabel.ForeColor = Color.Red
                    I_DELTA.ForeColor = Color.Red
                    UnitsLabel6.ForeColor = Color.Red
                End If

            ' Values 0 and 6 colour outdoor cold and blacken indoor, except for the model and
            ' function combinations that keep the red default set above.
            Case 0, 6  'Regen pump
                OutdoorGroup.ForeColor = Color.Blue
                O_INLabel.ForeColor = Color.RoyalBlue
                O_IN.ForeColor = Color.RoyalBlue
                UnitsLabel1.ForeColor = Color.RoyalBlue
                O_OUTLabel.ForeColor = Color.Blue
                O_OUT.ForeColor = Color.Blue
                UnitsLabel2.ForeColor = Color.Blue
                O_DELTALabel.ForeColor = Color.Blue
                O_DELTA.ForeColor = Color.Blue
                UnitsLabel3.ForeColor = Color.Blue
                If (Unit_Model <> 13) And (Unit_Function <> 4) Then
                    IndoorGroup.ForeColor = Color.Black
                    I_IN.ForeColor = Color.Black
                    I_INLabel.ForeColor = Color.Black
                    UnitsLabel4.ForeColor = Color.Black
                    I_OUTLabel.ForeColor = Color.Black
                    I_OUT.ForeColor = Color.Black
                    UnitsLabel5.ForeColor = Color.Black
                    I_DELTALabel.ForeColor = Color.Black
                    I_DELTA.ForeColor = Color.Black
                    UnitsLabel6.ForeColor = Color.Black
                End If

            ' Value 1 colours outdoor warm and indoor black.
            Case 1 'Warm well
                OutdoorGroup.ForeColor = Color.Red
                O_INLabel.ForeColor = Color.LightCoral
                O_IN.ForeColor = Color.LightCoral
                UnitsLabel1.ForeColor = Color.LightCoral
                O_OUTLabel.ForeColor = Color.Red
                O_OUT.ForeColor = Color.Red
                UnitsLabel2.ForeColor = Color.Red
                O_DELTALabel.ForeColor = Color.Red
                O_DELTA.ForeColor = Color.Red
                UnitsLabel3.ForeColor = Color.Red
                IndoorGroup.ForeColor = Color.Black
                I_IN.ForeColor = Color.Black
                I_INLabel.ForeColor = Color.Black
                UnitsLabel4.ForeColor = Color.Black
                I_OUTLabel.ForeColor = Color.Black
                I_OUT.ForeColor = Color.Black
                UnitsLabel5.ForeColor = Color.Black
                I_DELTALabel.ForeColor = Color.Black
                I_DELTA.ForeColor = Color.Black
                UnitsLabel6.ForeColor = Color.Black
            ' Any value not listed above blacks out every label, box and group in both loops.
            Case Else
                OutdoorGroup.ForeColor = Color.Black
                O_INLabel.ForeColor = Color.Black
                O_IN.ForeColor = Color.Black
                UnitsLabel1.ForeColor = Color.Black
                O_OUTLabel.ForeColor = Color.Black
                O_OUT.ForeColor = Color.Black
                UnitsLabel2.ForeColor = Color.Black
                O_DELTALabel.ForeColor = Color.Black
                O_DELTA.ForeColor = Color.Black
                UnitsLabel3.ForeColor = Color.Black
                IndoorGroup.ForeColor = Color.Black
                I_IN.ForeColor = Color.Black
                I_INLabel.ForeColor = Color.Black
                UnitsLabel4.ForeColor = Color.Black
                I_OUTLabel.ForeColor = Color.Black
                I_OUT.ForeColor = Color.Black
                UnitsLabel5.ForeColor = Color.Black
                I_DELTALabel.ForeColor = Color.Black
                I_DELTA.ForeColor = Color.Black
                UnitsLabel6.ForeColor = Color.Black
        End Select

        ' The toggles are reset to black after the scheme so they never take the group colours.
        A_O_IN.ForeColor = Color.Black
        A_O_OUT.ForeColor = Color.Black
        A_I_IN.ForeColor = Color.Black
        A_I_OUT.ForeColor = Color.Black

        ' Unit suffixes are set again from the same bit (6,9) that chose the value conversion
        ' above.
        If CheckBitParameter(6, 9) = True Then 'Display values in C
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
        Else 'Inherently in F
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"

        End If

    End Sub

    ''' <summary>
    ''' Clicking the form body or either group raises this form above the other MDI children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click, OutdoorGroup.Click, IndoorGroup.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Double-clicking the same areas pushes the form behind the other MDI children.
    ''' </summary>
    Private Sub frmWater_Lines_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, OutdoorGroup.DoubleClick, IndoorGroup.DoubleClick

        Me.SendToBack()

    End Sub
End Class
