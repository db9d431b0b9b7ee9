' Moves the monitoring screens between manual override and automatic use by switching the Enabled
' state of many A_ and T_ controls spread over the child forms. Leave_Manual_Mode resets the
' override button's look, passes "Z","Z" to PushComd, disables every such control through
' Disable_Auto_Buttons and zeroes the manual position boxes. Enable_Auto_Buttons is the
' counterpart: bits 4 and 5 of parameter 6, read through CheckBitParameter, decide which stage
' controls come back, and the shared SkipTstatButtons flag holds back the T_ controls for one
' call. ShowNewForm opens plain MDI child windows numbered by the shared m_ChildFormNumber
' counter.
Imports ALLETO.Gen2_Objects
Imports ALLETO.Module2
Imports ALLETO.Gen2_Packet_System_Functions


Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The override button gets the off image and the default control colour before anything else
    ''' changes, so the button shows the exit even while the rest of the steps run.
    ''' </summary>
    Sub Leave_Manual_Mode()
        ManualOverrideButton.Image = RedOff16.Image
        ManualOverrideButton.BackColor = System.Drawing.SystemColors.Control

        ' PushComd gets the "Z","Z" pair before the controls are disabled and the positions
        ' cleared.
        PushComd("Z", "Z")
        Disable_Auto_Buttons()
        ' The integer 0 becomes the text "0" in each box, so both series forms show zero for both
        ' manual positions.
        frmSeries_Residential.ManualPosition1.Text = 0
        frmSeries_Residential.ManualPosition2.Text = 0
        frmSeries_ComW.ManualPosition1.Text = 0
        frmSeries_ComW.ManualPosition2.Text = 0
    End Sub


    ''' <summary>
    ''' Only turns controls on and never off, except the Stage1, Stage2, Y2 and Y2A controls, which
    ''' it sets both ways. Anything it skips keeps the state it had, such as the False left by
    ''' Disable_Auto_Buttons.
    ''' </summary>
    Sub Enable_Auto_Buttons()

        ' A zero from CheckBitParameter(6, 4) lets the residential controls return. With any other
        ' result the whole block is skipped and they stay as they were.
        If CheckBitParameter(6, 4) = 0 Then
            ' While SkipTstatButtons is True the thermostat-style T_ controls are left alone, but
            ' the A_ controls below are still enabled.
            If SkipTstatButtons = False Then
                frmSeries_Residential.T_G.Enabled = True
                frmSeries_Residential.T_Y1.Enabled = True
                frmSeries_Residential.T_Y1A.Enabled = True
                frmSeries_Residential.T_W2.Enabled = True
                frmSeries_Residential.T_O.Enabled = True
                ' The result is used as a Boolean here, so any nonzero value enables the Y2 pair
                ' and zero disables it. This is the opposite sense from the zero test that guards
                ' this block.
                If CheckBitParameter(6, 12) Then
                    frmSeries_Residential.T_Y2A.Enabled = True
                    frmSeries_Residential.T_Y2.Enabled = True
                Else
                    frmSeries_Residential.T_Y2A.Enabled = False
                    frmSeries_Residential.T_Y2.Enabled = False
                End If
                ' T_DH is enabled only when eepromparameters(0) equals 12. For any other value it
                ' is not touched, so it keeps its earlier state.
                If eepromparameters(0) = 12 Then
                    frmSeries_Residential.T_DH.Enabled = True
                End If
                frmSeries_Residential.T_Y3A.Enabled = True
                frmSeries_Residential.T_O_HYD.Enabled = True

            End If
            frmSeries_Residential.A_RV1.Enabled = True
            frmSeries_Residential.A_RV2.Enabled = True
            frmSeries_Residential.A_SOL1.Enabled = True
            frmSeries_Residential.T_SOL1.Enabled = True
            frmSeries_Residential.A_PWM_1.Enabled = True
            frmSeries_Residential.A_FAN.Enabled = True


            frmSeries_Residential.A_LPS1.Enabled = True
            frmSeries_Residential.A_HPS1.Enabled = True
            frmSeries_Residential.A_LINE_TEMP.Enabled = True
            frmSeries_Residential.A_EEV1.Enabled = True
            frmSeries_Residential.A_EEV2.Enabled = True
            frmSeries_Residential.A_OutdoorTemp.Enabled = True

        End If

        ' ComW T_O is enabled on every call, outside both bit checks and the SkipTstatButtons
        ' test.
        frmSeries_ComW.T_O.Enabled = True

        ' Bit 4 gates the first ComW circuit and bit 5 gates the second. For example, if
        ' CheckBitParameter(6, 4) returns 0 and CheckBitParameter(6, 5) returns 1, the RV1, LPS1,
        ' HPS1, LINE_TEMP and EEV1 controls come back, and their second-circuit partners stay as
        ' they were.
        If CheckBitParameter(6, 4) = 0 Then
            If SkipTstatButtons = False Then
                frmSeries_ComW.T_Y1A.Enabled = True
                frmSeries_ComW.T_DHW1_EN.Enabled = True

            End If

            frmSeries_ComW.A_RV1.Enabled = True
            frmSeries_ComW.A_LPS1.Enabled = True
            frmSeries_ComW.A_HPS1.Enabled = True
            frmSeries_ComW.A_LINE_TEMP.Enabled = True
            frmSeries_ComW.A_EEV1.Enabled = True

        End If

        If CheckBitParameter(6, 5) = 0 Then
            If SkipTstatButtons = False Then
                frmSeries_ComW.T_Y2A.Enabled = True
                frmSeries_ComW.T_DHW2_EN.Enabled = True

            End If
            frmSeries_ComW.A_RV2.Enabled = True
            frmSeries_ComW.A_LPS2.Enabled = True
            frmSeries_ComW.A_HPS2.Enabled = True
            frmSeries_ComW.A_LINE_TEMP2.Enabled = True
            frmSeries_ComW.A_EEV2.Enabled = True

        End If

        ' Unlike the gated blocks above, the stage buttons are set in both directions, so they
        ' always match the current bits.
        If CheckBitParameter(6, 4) = 0 Then
            frmDigitalOutputs.A_Stage1.Enabled = True
        Else
            frmDigitalOutputs.A_Stage1.Enabled = False
        End If
        If CheckBitParameter(6, 5) = 0 Then
            frmDigitalOutputs.A_Stage2.Enabled = True
        Else
            frmDigitalOutputs.A_Stage2.Enabled = False
        End If

        ' The flag is cleared only after both bit-gated blocks have read it. It therefore
        ' suppresses the T_ controls for this one call. Clearing it earlier would make it have no
        ' effect.
        SkipTstatButtons = False

        ' Everything from here on is enabled with no condition, whatever the parameter bits or the
        ' flag say.
        frmDigitalOutputs.A_PHS1.Enabled = True
        frmDigitalOutputs.A_PHS2.Enabled = True
        frmDigitalOutputs.A_DO0.Enabled = True
        frmDigitalOutputs.A_DO1.Enabled = True
        frmDigitalOutputs.A_DO2.Enabled = True
        frmDigitalOutputs.A_DO3.Enabled = True
        frmDigitalOutputs.A_RV1.Enabled = True
        frmDigitalOutputs.A_RV2.Enabled = True
        frmDigitalOutputs.A_SYSTEM_L.Enabled = True
        frmDigitalOutputs.A_SOL1.Enabled = True
        frmDigitalOutputs.A_SOL2.Enabled = True
        frmDigitalOutputs.A_ICR.Enabled = True
        frmDigitalOutputs.A_L1.Enabled = True
        frmDigitalOutputs.A_L2.Enabled = True
        frmDigitalOutputs.A_L3.Enabled = True
        frmDigitalOutputs.A_L4.Enabled = True
        frmDigitalOutputs.A_L5.Enabled = True
        frmDigitalOutputs.A_L6.Enabled = True
        frmDigitalOutputs.A_SH.Enabled = True
        frmDigitalInputs.A_PM1.Enabled = True
        frmDigitalInputs.A_PM2.Enabled = True
        frmDigitalInputs.A_IDFLO.Enabled = True
        frmDigitalInputs.A_ODFLO.Enabled = True
        frmDigitalInputs.A_DI0.Enabled = True
        frmDigitalInputs.A_DI1.Enabled = True
        frmDigitalInputs.A_DI2.Enabled = True
        frmDigitalInputs.A_AR.Enabled = True
        frmDigitalInputs.A_G.Enabled = True
        frmDigitalInputs.A_Y1.Enabled = True
        frmDigitalInputs.A_Y2.Enabled = True
        frmDigitalInputs.A_O.Enabled = True
        frmDigitalInputs.A_W2.Enabled = True
        frmDigitalInputs.A_Y1A.Enabled = True
        frmDigitalInputs.A_Y2A.Enabled = True

        frmPWMChannels.A_PWM_1.Enabled = True
        frmPWMChannels.A_PWM_2.Enabled = True
        frmPWMChannels.A_PWM_3.Enabled = True
        frmPWMChannels.A_PWM_4.Enabled = True
        frmPWMChannels.A_PWM_IN.Enabled = True
        frmWater_Lines.A_O_IN.Enabled = True
        frmWater_Lines.A_O_OUT.Enabled = True
        frmWater_Lines.A_I_IN.Enabled = True
        frmWater_Lines.A_I_OUT.Enabled = True

        frmSetpointControl.A_HotTank.Enabled = True
        frmSetpointControl.A_ColdTank.Enabled = True
        frmPoolRoomControl.A_RoomTemp.Enabled = True
        frmPoolRoomControl.A_RoomRH.Enabled = True

        frmIndoorFan.A_FAN.Enabled = True
        frmIndoorFan.A_SYSTEM_AR.Enabled = True
        frmSetICRSampling.A_ICR.Enabled = True

    End Sub

    ''' <summary>
    ''' Sets every control to False without reading any bit or flag. T_RV1 and T_RV2 on both series
    ''' forms are disabled here but never enabled by Enable_Auto_Buttons, so they stay off after a
    ''' later enable.
    ''' </summary>
    Private Sub Disable_Auto_Buttons()

        frmSeries_Residential.T_G.Enabled = False
        frmSeries_Residential.T_Y1.Enabled = False

        frmSeries_Residential.T_Y2.Enabled = False
        frmSeries_Residential.T_W2.Enabled = False
        frmSeries_Residential.T_O.Enabled = False
        frmSeries_Residential.T_Y1A.Enabled = False
        frmSeries_Residential.T_Y2A.Enabled = False
        frmSeries_Residential.T_Y3A.Enabled = False
        frmSeries_Residential.T_O_HYD.Enabled = False
        frmSeries_Residential.T_DH.Enabled = False
        frmSeries_Residential.T_RV1.Enabled = False
        frmSeries_Residential.T_RV2.Enabled = False
        frmSeries_Residential.A_RV1.Enabled = False
        frmSeries_Residential.A_RV2.Enabled = False
        frmSeries_Residential.A_SOL1.Enabled = False
        frmSeries_Residential.T_SOL1.Enabled = False
        frmSeries_Residential.A_PWM_1.Enabled = False
        frmSeries_Residential.A_FAN.Enabled = False
        frmSeries_Residential.A_LPS1.Enabled = False
        frmSeries_Residential.A_HPS1.Enabled = False
        frmSeries_Residential.A_LINE_TEMP.Enabled = False
        frmSeries_Residential.A_EEV1.Enabled = False
        frmSeries_Residential.A_EEV2.Enabled = False
        frmSeries_Residential.A_OutdoorTemp.Enabled = False


        ' The ComW thermostat controls are disabled here regardless of SkipTstatButtons. Only
        ' Enable_Auto_Buttons consults that flag.
        frmSeries_ComW.T_Y1A.Enabled = False
        frmSeries_ComW.T_Y2A.Enabled = False
        frmSeries_ComW.T_O.Enabled = False
        frmSeries_ComW.T_DHW1_EN.Enabled = False
        frmSeries_ComW.T_DHW2_EN.Enabled = False

        frmSeries_ComW.T_DHW1_EN.Enabled = False



        frmSeries_ComW.T_RV1.Enabled = False
        frmSeries_ComW.T_RV2.Enabled = False

        frmSeries_ComW.A_RV1.Enabled = False
        frmSeries_ComW.A_LPS1.Enabled = False
        frmSeries_ComW.A_HPS1.Enabled = False
        frmSeries_ComW.A_LINE_TEMP.Enabled = False
        frmSeries_ComW.A_EEV1.Enabled = False
        frmSeries_ComW.A_RV2.Enabled = False
        frmSeries_ComW.A_LPS2.Enabled = False
        frmSeries_ComW.A_HPS2.Enabled = False
        frmSeries_ComW.A_LINE_TEMP2.Enabled = False
        frmSeries_ComW.A_EEV2.Enabled = False

        ' Both stage buttons go off even though Enable_Auto_Buttons chooses their state from bits
        ' 4 and 5.
        frmDigitalOutputs.A_Stage1.Enabled = False
        frmDigitalOutputs.A_Stage2.Enabled = False
        frmDigitalOutputs.A_PHS1.Enabled = False
        frmDigitalOutputs.A_PHS2.Enabled = False
        frmDigitalOutputs.A_DO0.Enabled = False
        frmDigitalOutputs.A_DO1.Enabled = False
        frmDigitalOutputs.A_DO2.Enabled = False
        frmDigitalOutputs.A_DO3.Enabled = False
        frmDigitalOutputs.A_RV1.Enabled = False
        frmDigitalOutputs.A_RV2.Enabled = False
        frmDigitalOutputs.A_SYSTEM_L.Enabled = False
        frmDigitalOutputs.A_SOL1.Enabled = False
        frmDigitalOutputs.A_SOL2.Enabled = False
        frmDigitalOutputs.A_ICR.Enabled = False
        frmDigitalOutputs.A_L1.Enabled = False
        frmDigitalOutputs.A_L2.Enabled = False
        frmDigitalOutputs.A_L3.Enabled = False
        frmDigitalOutputs.A_L4.Enabled = False
        frmDigitalOutputs.A_L5.Enabled = False
        frmDigitalOutputs.A_L6.Enabled = False
        frmDigitalOutputs.A_SH.Enabled = False
        frmDigitalInputs.A_PM1.Enabled = False
        frmDigitalInputs.A_PM2.Enabled = False
        frmDigitalInputs.A_IDFLO.Enabled = False
        frmDigitalInputs.A_ODFLO.Enabled = False
        frmDigitalInputs.A_DI0.Enabled = False
        frmDigitalInputs.A_DI1.Enabled = False
        frmDigitalInputs.A_DI2.Enabled = False
        frmDigitalInputs.A_AR.Enabled = False
        frmDigitalInputs.A_G.Enabled = False
        frmDigitalInputs.A_Y1.Enabled = False
        frmDigitalInputs.A_Y2.Enabled = False
        frmDigitalInputs.A_O.Enabled = False
        frmDigitalInputs.A_W2.Enabled = False
        frmDigitalInputs.A_Y1A.Enabled = False
        frmDigitalInputs.A_Y2A.Enabled = False

        frmPWMChannels.A_PWM_1.Enabled = False
        frmPWMChannels.A_PWM_2.Enabled = False
        frmPWMChannels.A_PWM_3.Enabled = False
        frmPWMChannels.A_PWM_4.Enabled = False
        frmPWMChannels.A_PWM_IN.Enabled = False

        frmWater_Lines.A_O_IN.Enabled = False
        frmWater_Lines.A_O_OUT.Enabled = False
        frmWater_Lines.A_I_IN.Enabled = False
        frmWater_Lines.A_I_OUT.Enabled = False
        frmSetpointControl.A_HotTank.Enabled = False
        frmSetpointControl.A_ColdTank.Enabled = False
        frmPoolRoomControl.A_RoomTemp.Enabled = False
        frmPoolRoomControl.A_RoomRH.Enabled = False


        ' The last group, on the fan and ICR sampling forms, matches the last group
        ' Enable_Auto_Buttons turns on, so the two lists stay paired.
        frmIndoorFan.A_FAN.Enabled = False
        frmIndoorFan.A_SYSTEM_AR.Enabled = False
        frmSetICRSampling.A_ICR.Enabled = False


    End Sub

    ''' <summary>
    ''' Both the New and the New Window menu items run this handler, so they share one numbering
    ''' sequence.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) _
    Handles NewToolStripMenuItem.Click, NewWindowToolStripMenuItem.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        ' The counter is raised before it is used in the title. Each new window therefore shows
        ' one more than the window opened before it. The counter is never reduced when a window
        ' closes, so numbers are not reused.
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ' Show opens the child without blocking, so several numbered windows can be open at once
        ' inside this parent.
        ChildForm.Show()
    End Sub
End Class
