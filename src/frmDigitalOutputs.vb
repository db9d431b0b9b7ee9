''' <summary>
''' Shows and drives a set of digital outputs, each as a pair of controls: an A_ box that shows Auto
''' or Man mode, and a second box that shows and sets the output state. Clicking an A_ box sends an
''' "OS" message with the negated Checked value under that output's key. Clicking the output box
''' sends an "OP" message with its Checked value, but only when the matching A_ box is unchecked,
''' which UpdateForm uses as the Man state. UpdateForm reads each output's point by a fixed index
''' through IsOutOfService and obj(n).BoolValue and sets Checked, image and caption from them; some
''' captions also depend on Unit_Model, eepromparameters and bits of parameter 6. The click handlers
''' set no control properties, so what the boxes show after a click is decided by the next
''' UpdateForm call.
''' </summary>
Public Class frmDigitalOutputs

    ''' <summary>
    ''' Makes this form a child window of frmJALNODEXMain, so it opens inside the main window.
    ''' </summary>
    Private Sub DigitalOutputs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
    End Sub


    ''' <summary>
    ''' Sends the inverse of A_Stage1.Checked as read in this handler: if Checked is False here,
    ''' True is sent under "OS" for "STAGE_1". Every A_ handler below works the same way with its
    ''' own key, and the key matches the point that UpdateForm uses for that pair, here point 17.
    ''' </summary>
    Private Sub A_Stage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Stage1.Click

        Call SendBoolean("OS", "STAGE_1", Not (A_Stage1.Checked))
    End Sub
    ''' <summary>
    ''' Uses the same key "STAGE_1" as the mode message, with "OP" instead of "OS", so the two
    ''' messages for one output differ only in their first argument.
    ''' </summary>
    Private Sub Stage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage1.Click
        ' The empty Then branch drops the click while the output is in Auto. Only in Man, with
        ' A_Stage1 unchecked, is the box's current Checked value sent.
        If A_Stage1.Checked = True Then
        Else

            Call SendBoolean("OP", "STAGE_1", Stage1.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "STAGE_2" belongs to the pair that UpdateForm drives from point 18.
    ''' </summary>
    Private Sub A_Stage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Stage2.Click
        Call SendBoolean("OS", "STAGE_2", Not (A_Stage2.Checked))
    End Sub
    ''' <summary>
    ''' As with stage 1, nothing is sent while A_Stage2 is checked, which UpdateForm sets whenever
    ''' point 18 is in service.
    ''' </summary>
    Private Sub Stage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stage2.Click
        If A_Stage2.Checked = True Then
        Else

            Call SendBoolean("OP", "STAGE_2", Stage2.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "PHS_1" belongs to the pair driven from point 35, whose output caption becomes "ALARM1"
    ''' on Unit_Model 20 or 21; the key stays "PHS_1" whatever the caption.
    ''' </summary>
    Private Sub A_PHS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_PHS1.Click
        Call SendBoolean("OS", "PHS_1", Not (A_PHS1.Checked))

    End Sub
    ''' <summary>
    ''' Output message for point 35, sent only in Man mode.
    ''' </summary>
    Private Sub PHS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PHS1.Click
        If A_PHS1.Checked = True Then

        Else
            Call SendBoolean("OP", "PHS_1", PHS1.Checked)
        End If
    End Sub
    ''' <summary>
    ''' Key "PHS_2" belongs to point 36; like PHS_1, the key does not follow the ALARM2 caption.
    ''' </summary>
    Private Sub A_PHS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_PHS2.Click
        Call SendBoolean("OS", "PHS_2", Not (A_PHS2.Checked))
    End Sub
    Private Sub PHS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PHS2.Click
        If A_PHS2.Checked = True Then
        Else
            Call SendBoolean("OP", "PHS_2", PHS2.Checked)
        End If

    End Sub
    ''' <summary>
    ''' Key "DO_0" belongs to the pair driven from point 31.
    ''' </summary>
    Private Sub A_DO0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DO0.Click
        Call SendBoolean("OS", "DO_0", Not (A_DO0.Checked))
    End Sub
    ''' <summary>
    ''' This handler is wired to DO0.Click despite its T_ prefix; it sends "OP" for "DO_0" only
    ''' while A_DO0 is unchecked.
    ''' </summary>
    Private Sub T_DO0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DO0.Click
        If A_DO0.Checked = True Then
        Else

            Call SendBoolean("OP", "DO_0", DO0.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "DO_1" belongs to point 32, whose caption may read "DO_1 (IV1)"; the key is unaffected
    ''' by the caption.
    ''' </summary>
    Private Sub A_DO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DO1.Click
        Call SendBoolean("OS", "DO_1", Not (A_DO1.Checked))
    End Sub
    Private Sub T_DO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DO1.Click
        If A_DO1.Checked = True Then
        Else

            Call SendBoolean("OP", "DO_1", DO1.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "DO_2" belongs to point 33.
    ''' </summary>
    Private Sub A_DO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DO2.Click
        Call SendBoolean("OS", "DO_2", Not (A_DO2.Checked))
    End Sub
    Private Sub T_DO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DO2.Click
        If A_DO2.Checked = True Then
        Else

            Call SendBoolean("OP", "DO_2", DO2.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "DO_3" belongs to point 34; the "AUX ONLY" caption set by UpdateForm for some models
    ''' does not change what is sent here.
    ''' </summary>
    Private Sub A_DO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DO3.Click
        Call SendBoolean("OS", "DO_3", Not (A_DO3.Checked))
    End Sub
    Private Sub T_DO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DO3.Click
        If A_DO3.Checked = True Then
        Else

            Call SendBoolean("OP", "DO_3", DO3.Checked)
        End If


    End Sub

    ''' <summary>
    ''' Key "ICR" belongs to the pair driven from point 30.
    ''' </summary>
    Private Sub A_ICR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_ICR.Click
        Call SendBoolean("OS", "ICR", Not (A_ICR.Checked))
    End Sub
    ''' <summary>
    ''' Handles ICR.Click and sends "OP" for "ICR" only in Man mode.
    ''' </summary>
    Private Sub T_ICR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICR.Click
        If A_ICR.Checked = True Then
        Else

            Call SendBoolean("OP", "ICR", ICR.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "RV_1" belongs to point 19.
    ''' </summary>
    Private Sub A_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV1.Click
        Call SendBoolean("OS", "RV_1", Not (A_RV1.Checked))
    End Sub
    Private Sub T_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RV1.Click
        If A_RV1.Checked = True Then
        Else

            Call SendBoolean("OP", "RV_1", RV1.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "RV_2" belongs to point 20.
    ''' </summary>
    Private Sub A_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV2.Click
        Call SendBoolean("OS", "RV_2", Not (A_RV2.Checked))
    End Sub
    Private Sub T_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RV2.Click
        If A_RV2.Checked = True Then
        Else

            Call SendBoolean("OP", "RV_2", RV2.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Handles A_SYSTEM_L, not a control named A_L; key "SYSTEM_L" belongs to point 16.
    ''' </summary>
    Private Sub A_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SYSTEM_L.Click
        Call SendBoolean("OS", "SYSTEM_L", Not (A_SYSTEM_L.Checked))
    End Sub
    ''' <summary>
    ''' Handles SYSTEM_L.Click; sends only while A_SYSTEM_L is unchecked.
    ''' </summary>
    Private Sub L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYSTEM_L.Click
        If A_SYSTEM_L.Checked = True Then
        Else

            Call SendBoolean("OP", "SYSTEM_L", SYSTEM_L.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "SOL_1" belongs to point 21.
    ''' </summary>
    Private Sub A_SOL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SOL1.Click
        Call SendBoolean("OS", "SOL_1", Not (A_SOL1.Checked))
    End Sub
    Private Sub T_SOL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOL1.Click
        If A_SOL1.Checked = True Then
        Else

            Call SendBoolean("OP", "SOL_1", SOL1.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "SOL_2" belongs to point 22.
    ''' </summary>
    Private Sub A_SOL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SOL2.Click
        Call SendBoolean("OS", "SOL_2", Not (A_SOL2.Checked))
    End Sub
    Private Sub T_SOL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOL2.Click
        If A_SOL2.Checked = True Then
        Else

            Call SendBoolean("OP", "SOL_2", SOL2.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Handles A_L1; key "L1" belongs to point 23, and the key stays "L1" whatever suffix
    ''' UpdateForm puts on the caption.
    ''' </summary>
    Private Sub A_Loop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L1.Click
        Call SendBoolean("OS", "L1", Not (A_L1.Checked))
    End Sub
    ''' <summary>
    ''' Handles L1.Click; sends "OP" for "L1" only in Man mode.
    ''' </summary>
    Private Sub Loop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.Click
        If A_L1.Checked = True Then
        Else

            Call SendBoolean("OP", "L1", L1.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "L2" belongs to point 24.
    ''' </summary>
    Private Sub A_Loop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L2.Click
        Call SendBoolean("OS", "L2", Not (A_L2.Checked))
    End Sub
    Private Sub Loop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.Click
        If A_L2.Checked = True Then
        Else

            Call SendBoolean("OP", "L2", L2.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "L3" belongs to point 25.
    ''' </summary>
    Private Sub A_Loop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L3.Click
        Call SendBoolean("OS", "L3", Not (A_L3.Checked))
    End Sub
    Private Sub Loop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.Click
        If A_L3.Checked = True Then
        Else

            Call SendBoolean("OP", "L3", L3.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "L4" belongs to point 26, whose caption is set in the DO1 section of UpdateForm.
    ''' </summary>
    Private Sub A_Loop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L4.Click
        Call SendBoolean("OS", "L4", Not (A_L4.Checked))
    End Sub
    Private Sub Loop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L4.Click
        If A_L4.Checked = True Then
        Else

            Call SendBoolean("OP", "L4", L4.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "L5" belongs to point 27.
    ''' </summary>
    Private Sub A_Loop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L5.Click
        Call SendBoolean("OS", "L5", Not (A_L5.Checked))
    End Sub
    Private Sub Loop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5.Click
        If A_L5.Checked = True Then
        Else

            Call SendBoolean("OP", "L5", L5.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "L6" belongs to point 28.
    ''' </summary>
    Private Sub A_Loop6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_L6.Click
        Call SendBoolean("OS", "L6", Not (A_L6.Checked))
    End Sub
    Private Sub Loop6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L6.Click
        If A_L6.Checked = True Then
        Else

            Call SendBoolean("OP", "L6", L6.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Key "SH" belongs to point 29, the last output refreshed by UpdateForm.
    ''' </summary>
    Private Sub A_SH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SH.Click
        Call SendBoolean("OS", "SH", Not (A_SH.Checked))
    End Sub
    ''' <summary>
    ''' Handles SH.Click; sends only while A_SH is unchecked.
    ''' </summary>
    Private Sub T_SH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SH.Click
        If A_SH.Checked = True Then
        Else

            Call SendBoolean("OP", "SH", SH.Checked)
        End If


    End Sub
    ''' <summary>
    ''' Redraws every control from the current point state and configuration and calls SendBoolean
    ''' nowhere. For each output, IsOutOfService(n) sets the A_ box to unchecked, BlueOff and "Man",
    ''' or to checked, BlueOn and "Auto". Then obj(n).BoolValue sets the output box to checked with
    ''' an On image or unchecked with an Off image. Since the click handlers test A_X.Checked, this
    ''' method is what decides whether a later output click is sent.
    ''' </summary>
    Public Sub UpdateForm()

        ' Bits 4 and 5 of parameter 6 disable the stage controls. A later call with the bit clear
        ' enables the stage toggle again; the Auto box is left to the manual override.
        If CheckBitParameter(6, 4) = True Then
            A_Stage1.Enabled = False
            Stage1.Enabled = False
        Else
            Stage1.Enabled = True
        End If
        ' Bit 5 does for stage 2 what bit 4 does for stage 1.
        If CheckBitParameter(6, 5) = True Then
            A_Stage2.Enabled = False
            Stage2.Enabled = False
        Else
            Stage2.Enabled = True
        End If

        ' Checked, Image and Text are all set in both branches, so a point that returns to service
        ' switches fully back to the Auto look on the next call.
        If IsOutOfService(17) Then
            A_Stage1.Checked = False
            A_Stage1.Image = BlueOff16.Image
            A_Stage1.Text = "Man"
        Else
            A_Stage1.Checked = True
            A_Stage1.Image = BlueOn16.Image
            A_Stage1.Text = "Auto"
        End If
        ' The output box follows BoolValue in Auto and Man alike, so after each call it shows the
        ' point's value rather than the last click.
        If obj(17).BoolValue = True Then
            Stage1.Checked = True
            Stage1.Image = GrnOn16.Image
        Else
            Stage1.Checked = False
            Stage1.Image = GrnOff16.Image
        End If
        If IsOutOfService(18) Then
            A_Stage2.Checked = False
            A_Stage2.Image = BlueOff16.Image
            A_Stage2.Text = "Man"
        Else
            A_Stage2.Checked = True
            A_Stage2.Image = BlueOn16.Image
            A_Stage2.Text = "Auto"
        End If
        If obj(18).BoolValue = True Then
            Stage2.Checked = True
            Stage2.Image = GrnOn16.Image
        Else
            Stage2.Checked = False
            Stage2.Image = GrnOff16.Image
        End If

        ' PHS1 is driven from point 35, which is also the pair the "PHS_1" key belongs to.
        If IsOutOfService(35) Then
            A_PHS1.Checked = False
            A_PHS1.Image = BlueOff16.Image
            A_PHS1.Text = "Man"
        Else
            A_PHS1.Checked = True
            A_PHS1.Image = BlueOn16.Image
            A_PHS1.Text = "Auto"
        End If
        ' PHS1 uses the red images, as do PHS2, SYSTEM_L and SH; every other output here uses
        ' green.
        If obj(35).BoolValue = True Then
            PHS1.Checked = True
            PHS1.Image = RedOn16.Image
        Else
            PHS1.Checked = False
            PHS1.Image = RedOff16.Image
        End If
        ' The caption is written on every call, so a change of Unit_Model away from 20 or 21
        ' restores "PHS1" the next time the form updates.
        If Unit_Model = 20 Or Unit_Model = 21 Then
            PHS1.Text = "ALARM1"
        Else
            PHS1.Text = "PHS1"
        End If
        If IsOutOfService(36) Then
            A_PHS2.Checked = False
            A_PHS2.Image = BlueOff16.Image
            A_PHS2.Text = "Man"
        Else
            A_PHS2.Checked = True
            A_PHS2.Image = BlueOn16.Image
            A_PHS2.Text = "Auto"
        End If
        If obj(36).BoolValue = True Then
            PHS2.Checked = True
            PHS2.Image = RedOn16.Image
        Else
            PHS2.Checked = False
            PHS2.Image = RedOff16.Image
        End If
        If Unit_Model = 20 Or Unit_Model = 21 Then
            PHS2.Text = "ALARM2"
        Else
            PHS2.Text = "PHS2"
        End If


        ' DO0 is driven from point 31.
        If IsOutOfService(31) Then
            A_DO0.Checked = False
            A_DO0.Image = BlueOff16.Image
            A_DO0.Text = "Man"
        Else
            A_DO0.Checked = True
            A_DO0.Image = BlueOn16.Image
            A_DO0.Text = "Auto"
        End If
        If obj(31).BoolValue = True Then
            DO0.Checked = True
            DO0.Image = GrnOn16.Image
        Else
            DO0.Checked = False
            DO0.Image = GrnOff16.Image
        End If
        ' DO0 gets the OV1 suffix for Unit_Model 17 or 8, or for eepromparameters(0) of 9, 10, 11,
        ' 15, 16, 18, 19, 20 or 21. Every match gives the same caption, so the order of the tests
        ' does not change the result.
        If Unit_Model = 17 Or Unit_Model = 8 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 15 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 16 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 19 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 18 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 20 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 9 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 10 Then
            DO0.Text = "DO_0 (OV1)"
        ElseIf eepromparameters(0) = 11 Then
            DO0.Text = "DO_0 (OV1)"

        ElseIf eepromparameters(0) = 21 Then
            DO0.Text = "DO_0 (OV1)"
        Else
            DO0.Text = "DO_0"
        End If


        ' DO1 is driven from point 32.
        If IsOutOfService(32) Then
            A_DO1.Checked = False
            A_DO1.Image = BlueOff16.Image
            A_DO1.Text = "Man"
        Else
            A_DO1.Checked = True
            A_DO1.Image = BlueOn16.Image
            A_DO1.Text = "Auto"
        End If
        If obj(32).BoolValue = True Then
            DO1.Checked = True
            DO1.Image = GrnOn16.Image
        Else
            DO1.Checked = False
            DO1.Image = GrnOff16.Image
        End If
        ' The IV1 and HYD AUX captions use the DO0 list plus eepromparameters(0) 1 or 2 and
        ' Unit_Model 12, so the two labels can differ: with Unit_Model 12 and eepromparameters(0)
        ' = 0, DO0 reads "DO_0" while DO1 reads "DO_1 (IV1)". This block also sets the captions
        ' and colours of DO2 and L4, whose own sections further down set only Checked and Image.
        If eepromparameters(0) = 1 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 2 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange


        ElseIf Unit_Model = 17 Or Unit_Model = 8 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange

        ElseIf Unit_Model = 12 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange

        ElseIf eepromparameters(0) = 15 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange

        ElseIf eepromparameters(0) = 16 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 19 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 18 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 20 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 9 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 10 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        ElseIf eepromparameters(0) = 11 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange

        ElseIf eepromparameters(0) = 21 Then
            DO1.Text = "DO_1 (IV1)"
            DO2.Text = "DO_2 (HYD AUX)"
            DO2.ForeColor = Color.DarkOrange
            L4.Text = "L4(NOT HYD AUX)"
            L4.ForeColor = Color.DarkOrange
        Else
            ' This branch resets the text and returns DO2 and L4 to their default ForeColor.
            DO1.Text = "DO_1"
            DO2.Text = "DO_2"
            DO2.ResetForeColor()
            L4.Text = "L4"
            L4.ResetForeColor()
        End If

        ' DO2's caption and colour were set in the DO1 section; this section sets only its mode
        ' and state from point 33.
        If IsOutOfService(33) Then
            A_DO2.Checked = False
            A_DO2.Image = BlueOff16.Image
            A_DO2.Text = "Man"
        Else
            A_DO2.Checked = True
            A_DO2.Image = BlueOn16.Image
            A_DO2.Text = "Auto"
        End If
        If obj(33).BoolValue = True Then
            DO2.Checked = True
            DO2.Image = GrnOn16.Image
        Else
            DO2.Checked = False
            DO2.Image = GrnOff16.Image
        End If


        If IsOutOfService(34) Then
            A_DO3.Checked = False
            A_DO3.Image = BlueOff16.Image
            A_DO3.Text = "Man"
        Else
            A_DO3.Checked = True
            A_DO3.Image = BlueOn16.Image
            A_DO3.Text = "Auto"
        End If
        ' Unit_Model 0, 1, 2 or 3 labels DO3 as auxiliary only. As with DO2, the fallback branch
        ' returns DO3 to its default ForeColor.
        If Unit_Model = 0 Or Unit_Model = 3 Or Unit_Model = 1 Or Unit_Model = 2 Then
            DO3.Text = "DO_3 (AUX ONLY)"
            DO3.ForeColor = Color.DarkOrange
        Else
            DO3.Text = "DO_3"
            DO3.ResetForeColor()
        End If
        ' DO3's state comes from point 34 after its caption; neither step reads the other, so the
        ' order is free.
        If obj(34).BoolValue = True Then
            DO3.Checked = True
            DO3.Image = GrnOn16.Image
        Else
            DO3.Checked = False
            DO3.Image = GrnOff16.Image
        End If

        ' ICR is driven from point 30.
        If IsOutOfService(30) Then
            A_ICR.Checked = False
            A_ICR.Image = BlueOff16.Image
            A_ICR.Text = "Man"
        Else
            A_ICR.Checked = True
            A_ICR.Image = BlueOn16.Image
            A_ICR.Text = "Auto"
        End If
        ' ICR uses the green images.
        If obj(30).BoolValue = True Then
            ICR.Checked = True
            ICR.Image = GrnOn16.Image
        Else
            ICR.Checked = False
            ICR.Image = GrnOff16.Image
        End If

        If IsOutOfService(29) Then
            A_SH.Checked = False
            A_SH.Image = BlueOff16.Image
            A_SH.Text = "Man"
        Else
            A_SH.Checked = True
            A_SH.Image = BlueOn16.Image
            A_SH.Text = "Auto"
        End If

        ' SOL1 is driven from point 21, and SOL2 below from point 22.
        If IsOutOfService(21) Then
            A_SOL1.Checked = False
            A_SOL1.Image = BlueOff16.Image
            A_SOL1.Text = "Man"
        Else
            A_SOL1.Checked = True
            A_SOL1.Image = BlueOn16.Image
            A_SOL1.Text = "Auto"
        End If

        If obj(21).BoolValue = True Then
            SOL1.Checked = True
            SOL1.Image = GrnOn16.Image
        Else
            SOL1.Checked = False
            SOL1.Image = GrnOff16.Image
        End If

        ' Same pattern for SOL2, point 22.
        If IsOutOfService(22) Then
            A_SOL2.Checked = False
            A_SOL2.Image = BlueOff16.Image
            A_SOL2.Text = "Man"
        Else
            A_SOL2.Checked = True
            A_SOL2.Image = BlueOn16.Image
            A_SOL2.Text = "Auto"
        End If

        If obj(22).BoolValue = True Then
            SOL2.Checked = True
            SOL2.Image = GrnOn16.Image
        Else
            SOL2.Checked = False
            SOL2.Image = GrnOff16.Image
        End If

        ' RV1 is driven from point 19, and RV2 below from point 20.
        If IsOutOfService(19) Then
            A_RV1.Checked = False
            A_RV1.Image = BlueOff16.Image
            A_RV1.Text = "Man"
        Else
            A_RV1.Checked = True
            A_RV1.Image = BlueOn16.Image
            A_RV1.Text = "Auto"
        End If


        If obj(19).BoolValue = True Then
            RV1.Checked = True
            RV1.Image = GrnOn16.Image
        Else
            RV1.Checked = False
            RV1.Image = GrnOff16.Image
        End If

        ' Same pattern for RV2, point 20.
        If IsOutOfService(20) Then
            A_RV2.Checked = False
            A_RV2.Image = BlueOff16.Image
            A_RV2.Text = "Man"
        Else
            A_RV2.Checked = True
            A_RV2.Image = BlueOn16.Image
            A_RV2.Text = "Auto"
        End If


        If obj(20).BoolValue = True Then
            RV2.Checked = True
            RV2.Image = GrnOn16.Image
        Else
            RV2.Checked = False
            RV2.Image = GrnOff16.Image
        End If

        ' SYSTEM_L is driven from point 16.
        If IsOutOfService(16) Then
            A_SYSTEM_L.Checked = False
            A_SYSTEM_L.Image = BlueOff16.Image
            A_SYSTEM_L.Text = "Man"
        Else
            A_SYSTEM_L.Checked = True
            A_SYSTEM_L.Image = BlueOn16.Image
            A_SYSTEM_L.Text = "Auto"
        End If

        ' SYSTEM_L shows the red images when point 16 is on.
        If obj(16).BoolValue = True Then
            SYSTEM_L.Checked = True
            SYSTEM_L.Image = RedOn16.Image
        Else
            SYSTEM_L.Checked = False
            SYSTEM_L.Image = RedOff16.Image
        End If

        ' L1 through L6 are driven from consecutive points 23 through 28.
        If IsOutOfService(23) Then
            A_L1.Checked = False
            A_L1.Image = BlueOff16.Image
            A_L1.Text = "Man"
        Else
            A_L1.Checked = True
            A_L1.Image = BlueOn16.Image
            A_L1.Text = "Auto"
        End If

        If obj(23).BoolValue = True Then
            L1.Checked = True
            L1.Image = GrnOn16.Image
        Else
            L1.Checked = False
            L1.Image = GrnOff16.Image
        End If


        ' The caption is first reset to "L1" and then may be overridden, so the last matching test
        ' wins. With eepromparameters(0) = 20 and eepromparameters(2) = 3 it reads "L1 (DHW1)";
        ' with Unit_Model 9 as well, the later test replaces that with "L1 (ZONE CIRC)".
        L1.Text = "L1"
        If eepromparameters(0) = 20 Then
            If eepromparameters(2) = 1 Or eepromparameters(2) = 3 Then
                L1.Text = "L1 (DHW1)"
            End If
        End If

        ' Unit_Model 9 overrides any DHW1 caption because this test comes after that one.
        If Unit_Model = 9 Then
            L1.Text = "L1 (ZONE CIRC)"
        End If


        ' L2 is driven from point 24.
        If IsOutOfService(24) Then
            A_L2.Checked = False
            A_L2.Image = BlueOff16.Image
            A_L2.Text = "Man"
        Else
            A_L2.Checked = True
            A_L2.Image = BlueOn16.Image
            A_L2.Text = "Auto"
        End If

        If obj(24).BoolValue = True Then
            L2.Checked = True
            L2.Image = GrnOn16.Image
        Else
            L2.Checked = False
            L2.Image = GrnOff16.Image
        End If



        ' Reset first so that the DHW2 suffix disappears when the conditions no longer hold.
        L2.Text = "L2"
        ' L2 also needs bit 12 of parameter 6. With eepromparameters(0) = 20, eepromparameters(2)
        ' = 1 and bit 12 clear, L1 reads "L1 (DHW1)" but L2 stays "L2". VB's And evaluates both
        ' sides, so CheckBitParameter runs even when eepromparameters(0) is not 20.
        If eepromparameters(0) = 20 And (CheckBitParameter(6, 12)) Then
            If eepromparameters(2) = 1 Or eepromparameters(2) = 3 Then
                L2.Text = "L2 (DHW2)"

            End If
        End If

        ' L3 is driven from point 25.
        If IsOutOfService(25) Then
            A_L3.Checked = False
            A_L3.Image = BlueOff16.Image
            A_L3.Text = "Man"
        Else
            A_L3.Checked = True
            A_L3.Image = BlueOn16.Image
            A_L3.Text = "Auto"
        End If

        If obj(25).BoolValue = True Then
            L3.Checked = True
            L3.Image = GrnOn16.Image
        Else
            L3.Checked = False
            L3.Image = GrnOff16.Image
        End If
        ' Bit 1 of parameter 6 alone picks the 3-WAY caption, whatever the model.
        If CheckBitParameter(6, 1) Then
            L3.Text = "L3 (3 - WAY)"
        Else
            L3.Text = "L3"
        End If


        ' L4 is driven from point 26.
        If IsOutOfService(26) Then
            A_L4.Checked = False
            A_L4.Image = BlueOff16.Image
            A_L4.Text = "Man"
        Else
            A_L4.Checked = True
            A_L4.Image = BlueOn16.Image
            A_L4.Text = "Auto"
        End If

        ' L4's caption and colour come from the DO1 section; only its state is set here.
        If obj(26).BoolValue = True Then
            L4.Checked = True
            L4.Image = GrnOn16.Image
        Else
            L4.Checked = False
            L4.Image = GrnOff16.Image
        End If


        ' L5 is driven from point 27.
        If IsOutOfService(27) Then
            A_L5.Checked = False
            A_L5.Image = BlueOff16.Image
            A_L5.Text = "Man"
        Else
            A_L5.Checked = True
            A_L5.Image = BlueOn16.Image
            A_L5.Text = "Auto"
        End If

        If obj(27).BoolValue = True Then
            L5.Checked = True
            L5.Image = GrnOn16.Image
        Else
            L5.Checked = False
            L5.Image = GrnOff16.Image
        End If
        ' L5 needs only eepromparameters(0) = 20, while L6 below also needs bit 12 of parameter 6,
        ' the same pair of tests as L2. With eepromparameters(0) = 20 and bit 12 clear, L5 reads
        ' "L5 (CM1 PWR)" and L6 reads plain "L6".
        If eepromparameters(0) = 20 Then
            L5.Text = "L5 (CM1 PWR)"

        Else
            L5.Text = "L5"
        End If


        ' L6 is driven from point 28.
        If IsOutOfService(28) Then
            A_L6.Checked = False
            A_L6.Image = BlueOff16.Image
            A_L6.Text = "Man"
        Else
            A_L6.Checked = True
            A_L6.Image = BlueOn16.Image
            A_L6.Text = "Auto"
        End If

        If obj(28).BoolValue = True Then
            L6.Checked = True
            L6.Image = GrnOn16.Image
        Else
            L6.Checked = False
            L6.Image = GrnOff16.Image
        End If

        ' Both sides of And are evaluated, as for L2.
        If eepromparameters(0) = 20 And (CheckBitParameter(6, 12)) Then
            L6.Text = "L6 (CM2 PWR)"
        Else
            L6.Text = "L6"
        End If

        ' SH is driven from point 29 and uses the red images.
        If IsOutOfService(29) Then
            A_SH.Checked = False
            A_SH.Image = BlueOff16.Image
            A_SH.Text = "Man"
        Else
            A_SH.Checked = True
            A_SH.Image = BlueOn16.Image
            A_SH.Text = "Auto"
        End If

        If obj(29).BoolValue = True Then
            SH.Checked = True
            SH.Image = RedOn16.Image
        Else
            SH.Checked = False
            SH.Image = RedOff16.Image
        End If
    End Sub
    ''' <summary>
    ''' A click on the form itself raises it above the other child windows of the main window, and a
    ''' double-click below lowers it.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        BringToFront()
    End Sub
    ''' <summary>
    ''' Sends this child window behind the other child windows.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        SendToBack()
    End Sub

End Class
