' Menu and button handlers for the main window. Most open a child form with Show and raise it with
' BringToFront, and some pick which form opens or where it sits from eepromparameters(0),
' Unit_Model, DebugManualTemps or bits tested by CheckBitParameter. Handlers that change the
' control board write through ChangeParameterValue or PushComd and then request a fresh parameter
' read. The factory-defaults path pushes the defaults command, sets ResetPerformed and starts
' DelaySendReadParametersTimer; its ticks first re-read parameters and then reapply the model
' series on the configuration form. GetHeatPumpCom scans plug-and-play devices through WMI for a
' fixed USB vendor/product ID and returns that device's COM port number.
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management
Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Window-menu item passes one MdiLayout value to Form.LayoutMdi, which arranges the open
    ''' MDI child forms.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub


    ''' <summary>
    ''' Returns the COM port number of the first matching device whose collected text contains
    ''' "COM", or 0 if there is none. The two characters after "COM" are parsed with Val, so
    ''' "(COM5)" yields "5)", Val stops at the parenthesis and returns 5, while "(COM12)" yields 12.
    ''' </summary>
    Private Function GetHeatPumpCom() As UShort
        ' Searches the PC-COMM Ports for the attached Heat Pump
        Dim InfoString As String = ""
        ' Holds the 1-based position returned by InStr, not the port number itself.
        Dim HPCom As UShort
        Dim DisplayCom As String
        Dim oReturn As ManagementObjectCollection
        ' Win32_PnPEntity lists every plug-and-play device, so the loop scans them all until one
        ' matches. The Using blocks dispose the searcher and the result collection even when the
        ' function returns early from inside the loop.
        Using oManagementObjectSearcher As New ManagementObjectSearcher("Select * from Win32_PnPEntity")

            Dim Item As ManagementObject
            ' Get the properties of the associated devices with VID and PID information
            oReturn = oManagementObjectSearcher.Get()
            Using oReturn
                ' Find the Heat Pump Device and its corresponding Com Port
                For Each Item In oReturn
                    Try
                        ' A plain substring test on DeviceID, so any device entry carrying that
                        ' vendor/product pair qualifies.
                        If CStr(Item.Properties("DeviceID").Value).Contains("VID_04D8&PID_000A") Then
                            ' InfoString is not cleared between devices, so the InStr below finds
                            ' the first "COM" in all text collected so far, not only in this
                            ' device's lines.
                            InfoString = InfoString & CStr(Item.Properties("Name").Value) & vbCrLf
                            InfoString = InfoString & CStr(Item.Properties("DeviceID").Value) & vbCrLf
                            HPCom = CUShort(InStr(InfoString, "COM"))
                            ' A nonzero UShort counts as True here. When InStr finds no "COM" it
                            ' returns 0, that device is skipped, and the search goes on to the
                            ' next entry.
                            If HPCom Then
                                DisplayCom = Mid(InfoString, HPCom + 3, 2)
                                Return CUShort(Val(DisplayCom))
                            End If
                        End If
                    Finally
                        ' Disposing in Finally releases each ManagementObject even when the Return
                        ' above leaves the loop or a property read throws.
                        Item.Dispose()
                    End Try
                Next
            End Using
        End Using
        ' 0 is the not-found result: no entry both matched the ID and carried "COM" in its text.
        Return 0
    End Function

    Private Sub Units_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UnitsButton.Click
        Dim Temp As UShort

        ' The value returned by ToggleBitParameter(6, 9) is written back to parameter 6, then
        ' SendReadParameters is called. CShort throws OverflowException if the returned UShort is
        ' above 32767.
        Temp = ToggleBitParameter(6, 9)
        ChangeParameterValue(6, CShort(Temp))
        SendReadParameters()
    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ControlPanelToolStripMenuItem.Click
        ' Model codes 18, 20 and 21 in eepromparameters(0) open the ComW control panel, and any
        ' other value opens the residential panel. Both are placed at 0,0 each time.
        If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Or
            eepromparameters(0) = 18 Then
            frmSeries_ComW.Show()
            frmSeries_ComW.Location = New Point(0, 0)
            frmSeries_ComW.BringToFront()
        Else
            frmSeries_Residential.Show()
            frmSeries_Residential.Location = New Point(0, 0)
            frmSeries_Residential.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' This handler and the similar ones below call Show, which leaves an already open form open,
    ''' then BringToFront, so a window covered by others comes to the top.
    ''' </summary>
    Private Sub InputsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles InputsMenuItem.Click
        frmDigitalInputs.Show()
        frmDigitalInputs.BringToFront()
    End Sub

    Private Sub OutputsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OutputsMenuItem.Click
        frmDigitalOutputs.Show()
        frmDigitalOutputs.BringToFront()
    End Sub

    Private Sub AlarmsMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AlarmsMenu.Click
        frmAlarms.Show()
        frmAlarms.BringToFront()
    End Sub

    Private Sub CompressorStatsMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StageStatsToolStripMenuItem.Click
        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub

    Private Sub SetStage2DelayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SetStage2DelayToolStripMenuItem.Click
        frmSetStage2.Show()
        frmSetStage2.BringToFront()
    End Sub

    Private Sub SetAuxiliaryDelaysToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SetAuxiliaryDelaysToolStripMenuItem.Click
        frmSetAirAUX.Show()
        frmSetAirAUX.BringToFront()
    End Sub

    Private Sub IndoorFanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IndoorFanToolStripMenuItem.Click
        frmIndoorFan.Show()
        frmIndoorFan.BringToFront()
    End Sub

    Private Sub AnalogInputsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AnalogInputsToolStripMenuItem.Click
        frmAnalogInputs.Show()
        frmAnalogInputs.BringToFront()
    End Sub

    Private Sub PWMChannelsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWMChannelsToolStripMenuItem.Click
        frmPWMChannels.Show()
        frmPWMChannels.BringToFront()
    End Sub

    Private Sub CommercialWOperationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommercialWOperationToolStripMenuItem.Click
        frmViewHP_ComW.Show()
        frmViewHP_ComW.BringToFront()
    End Sub

    Private Sub Water_LinesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Water_LinesToolStripMenuItem.Click
        frmWater_Lines.Show()
        frmWater_Lines.BringToFront()
        ' Location is set after Show on every click, so the window moves back to 310, 36 even if
        ' it was dragged elsewhere.
        frmWater_Lines.Location = New Point(310, 36)
    End Sub

    Private Sub DefrostHistoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DefrostHistoryToolStripMenuItem.Click
        frmDefrostHistory.Show()
        frmDefrostHistory.BringToFront()
    End Sub

    Private Sub SetpointsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SetpointsToolStripMenuItem.Click
        frmSetpointControl.Show()
        frmSetpointControl.BringToFront()
        ' The setpoint window's x position follows the model code: 716 for 18, 20 or 21, 897 for
        ' 12, and 523 for anything else, always at y 0.
        If (eepromparameters(0) = 20) Or (eepromparameters(0) = 21) Or (eepromparameters(0) = 18) Then
            frmSetpointControl.Location = New Point(716, 0)
        ElseIf eepromparameters(0) = 12 Then
            frmSetpointControl.Location = New Point(897, 0)
        Else
            frmSetpointControl.Location = New Point(523, 0)
        End If

    End Sub

    Private Sub PoolRoomControlToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PoolRoomControlToolStripMenuItem.Click
        frmPoolRoomControl.Show()
        frmPoolRoomControl.BringToFront()
        ' Always re-placed at 523, 0, the same spot the setpoint window uses for other models.
        frmPoolRoomControl.Location = New Point(523, 0)
    End Sub

    Private Sub EEVGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EEVGraphToolStripMenuItem.Click
        frmGraphEEV.Show()
        frmGraphEEV.BringToFront()

        ' Unit_Model decides here, not eepromparameters(0). The second EEV graph opens for model
        ' 20 only when bit 12 of parameter 6 is set, always for models 18 and 21, and for any
        ' model while DebugManualTemps is on.
        If (Unit_Model = 20 And CheckBitParameter(6, 12)) Or Unit_Model = 21 Or Unit_Model = 18 Or DebugManualTemps Then
            frmGraphEEV2.Show()
            frmGraphEEV2.BringToFront()
        End If
    End Sub

    Private Sub VaporLineTemperaturesGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VaporLineTemperatureGraphToolStripMenuItem.Click
        frmGraphVaporLines.Show()
        frmGraphVaporLines.BringToFront()
    End Sub

    Private Sub RefrigerantPressuresGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefrigerationPresTemp1GraphToolStripMenuItem.Click
        frmGraphRefrigerationStage1.Show()
        frmGraphRefrigerationStage1.BringToFront()
        ' The stage 2 refrigeration graph opens together with stage 1 only in DebugManualTemps;
        ' otherwise it has its own menu item below.
        If DebugManualTemps Then
            frmGraphRefrigerationStage2.Show()
            frmGraphRefrigerationStage2.BringToFront()
        End If
    End Sub

    Private Sub RefrigerantTemperatureGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefrigerationPresTemp2GraphToolStripMenuItem.Click
        frmGraphRefrigerationStage2.Show()
        frmGraphRefrigerationStage2.BringToFront()
    End Sub

    Private Sub OutdoorFanGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OutdoorFanGraphToolStripMenuItem.Click
        frmGraphOutdoorFan.Show()
        frmGraphOutdoorFan.BringToFront()
    End Sub

    Private Sub IndoorFanGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IndoorFanGraphToolStripMenuItem.Click
        frmGraphIndoorFan.Show()
        frmGraphIndoorFan.BringToFront()
    End Sub


    Private Sub OutdoorTemperatureGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OutdoorTemperatureGraphToolStripMenuItem.Click
        frmGraphOutdoorTemp.Show()
        frmGraphOutdoorTemp.BringToFront()
    End Sub

    Private Sub DischargeVsHotTankGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DischargeVsHotTankToolStripMenuItem.Click
        frmGraphDischargeVsHotTank.Show()
        frmGraphDischargeVsHotTank.BringToFront()
    End Sub

    Private Sub PoolRoomTemperatureHumidityGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PoolRoomTemperatureHumidityGraphToolStripMenuItem.Click
        frmGraphPoolRoomTemperatureHumidity.Show()
        frmGraphPoolRoomTemperatureHumidity.BringToFront()
    End Sub


    Private Sub InputPowerGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles InputPowerGraphToolStripMenuItem.Click
        ' Opening the input power graph also shows the Wattnode form, but unlike the Wattnode menu
        ' item it does not hide the generic Modbus form.
        frmModbusWattnode.Show()
        frmGraphInputPower.Show()
        frmGraphInputPower.BringToFront()
    End Sub

    Private Sub BACnetTimeoutGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BACnetTimeoutGraphToolStripMenuItem.Click
        frmGraphBACnetTimeout.Show()
        frmGraphBACnetTimeout.Show()
        frmGraphBACnetTimeout.BringToFront()
    End Sub


    Private Sub WaterLinesGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WaterLinesGraphToolStripMenuItem.Click
        ' Bits 4 and 5 of parameter 9 open the ID water-line graph, and bits 6 and 7 open the OD
        ' graph. The two tests are independent, so both, one or neither window may open.
        If CheckBitParameter(9, 4) Or CheckBitParameter(9, 5) Then
            frmGraphWaterLinesID.Show()
            frmGraphWaterLinesID.BringToFront()
        End If
        If CheckBitParameter(9, 6) Or CheckBitParameter(9, 7) Then
            frmGraphWaterLinesOD.Show()
            frmGraphWaterLinesOD.BringToFront()
        End If
    End Sub

    Private Sub HTSCTSGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HTSCTSGraphToolStripMenuItem.Click
        ' Hi Temperature Safety and Condensate Temperature Safety Graph
        frmGraphHTS_CTS.Show()
        frmGraphHTS_CTS.BringToFront()
    End Sub


    ''' <summary>
    ''' The analog-input and PWM graph items each open one fixed graph window with no model or bit
    ''' check.
    ''' </summary>
    Private Sub AI_0GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI0GraphToolStripMenuItem.Click
        frmGraphAI_0.Show()
        frmGraphAI_0.BringToFront()
    End Sub


    Private Sub AI_1GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI1GraphToolStripMenuItem.Click
        frmGraphAI_1.Show()
        frmGraphAI_1.BringToFront()
    End Sub

    Private Sub AI_2GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI2GraphToolStripMenuItem.Click
        frmGraphAI_2.Show()
        frmGraphAI_2.BringToFront()
    End Sub

    Private Sub AI_3GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI3GraphToolStripMenuItem.Click
        frmGraphAI_3.Show()
        frmGraphAI_3.BringToFront()
    End Sub

    Private Sub AI_4GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI4GraphToolStripMenuItem.Click
        frmGraphAI_4.Show()
        frmGraphAI_4.BringToFront()
    End Sub

    Private Sub AI_5GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AI5GraphToolStripMenuItem.Click
        frmGraphAI_5.Show()
        frmGraphAI_5.BringToFront()
    End Sub
    Private Sub PWMINGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWMINGraphToolStripMenuItem.Click
        frmGraphPWM_IN.Show()
        frmGraphPWM_IN.BringToFront()
    End Sub

    Private Sub PWM1GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWM1GraphToolStripMenuItem.Click
        frmGraphPWM1.Show()
        frmGraphPWM1.BringToFront()
    End Sub

    Private Sub PWM2GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWM2GraphToolStripMenuItem.Click
        frmGraphPWM2.Show()
        frmGraphPWM2.BringToFront()
    End Sub

    Private Sub PWM3GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWM3GraphToolStripMenuItem.Click
        frmGraphPWM3.Show()
        frmGraphPWM3.BringToFront()
    End Sub

    Private Sub PWM4GraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PWM4GraphToolStripMenuItem.Click
        frmGraphPWM4.Show()
        frmGraphPWM4.BringToFront()
    End Sub
    Private Sub ControlSignalsGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ControlSignalsGraphToolStripMenuItem.Click
        frmGraphControlSignals.Show()
        frmGraphControlSignals.BringToFront()
    End Sub

    Private Sub OutputSignalsGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OutputSignalsGraphToolStripMenuItem.Click
        frmGraphOutputSignals.Show()
        frmGraphOutputSignals.BringToFront()
    End Sub

    Private Sub InputSignalsGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles InputSignalsGraphToolStripMenuItem.Click
        frmGraphDigitalInputs.Show()
        frmGraphDigitalInputs.BringToFront()
    End Sub

    Private Sub OperationModeGraphToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OperationModeGraphToolStripMenuItem.Click
        frmGraphOperationMode.Show()
        frmGraphOperationMode.BringToFront()
    End Sub

#Region "System Level Items"
    Private Sub ConfigurationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ConfigurationToolStripMenuItem.Click
        frmConfiguration.Show()
        frmConfiguration.BringToFront()
    End Sub

    Private Sub CalibrationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalibrationToolStripMenuItem.Click
        frmCalibration.Show()
        frmCalibration.BringToFront()
    End Sub
    Private Sub FactoryDefaultsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FactoryDefaultsToolStripMenuItem.Click
        Dim Msg, Title As String
        Dim Style As MsgBoxStyle
        Dim Response As MsgBoxResult
        ' Order matters: the defaults command is pushed before ResetPerformed is set and the
        ' delayed read is started, so the timer's first tick knows a reset happened and re-reads
        ' parameters.
        Msg = "         Reset Parameters to Factory Defaults?" & vbCr &
              "                                             WARNING!!!" & vbCr &
              "SYSTEM MUST BE RE-CONFIGURED FOR PROPER OPERATION." & vbCr &
              "All parameters will be reset to defaults including Calibrations, " &
              "Analog Configurations and Compressor Stats."
        ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the Yes/No/Cancel button set. That is why
        ' the answer is compared with MsgBoxResult.Yes below; No and Cancel both reach the Else
        ' branch.
        Style = MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical _
            Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground    ' Define buttons &
        ' icon.

        Title = "Factory Defaults"    ' Define title.
        ' Display message.
        Response = MsgBox(Msg, Style, Title)
        If Response = MsgBoxResult.Yes Then    ' User chooses Yes.
            ' Both control panels are hidden before the reset, and nothing in this handler shows
            ' them again.
            frmSeries_ComW.Hide()
            frmSeries_Residential.Hide()

            'Unique issue for Pool Lines with defaults.  Make sure Vapor Line is enabled or Software will not Initialize Correctly
            If eepromparameters(124) = 271 And eepromparameters(126) = 1 Then
                ChangeParameterValue(128, 1)
                ChangeParameterValue(127, 24)
                ChangeParameterValue(130, 0)
                ChangeParameterValue(129, 124)
            End If

            ' PerformClick runs the date-and-time handler synchronously, so that step finishes
            ' before the defaults command is pushed.
            SetDateAndTimeToolStripMenuItem.PerformClick()
            PushComd("D", "D")    ' Push Defaults Message which resets the paramter 
            'array to defaults the data is sent back to the PC and loaded.
            ResetPerformed = True
            ' MsgBox blocks, so the LED changes, the disabled configuration tabs and the 3 second
            ' delay all begin only after the user closes this message.
            MsgBox("Parameters reset to default values." & vbCr & "Click on " &
                "Tools - Configuration to configure the system.",
                MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, Title)
            ParametersLED.Image = RedOn16.Image
            frmConfiguration.ParametersLED.Image = RedOn16.Image
            ' Configuration tabs are disabled and the title shows an update in progress while the
            ' board reloads its defaults.
            frmConfiguration.ConfigurationTabs.Enabled = False
            frmConfiguration.Text = "Configuration Page - Updating Control Board..."
            DelaySendReadParameters()
        Else    ' User chooses No.
            MsgBox("Parameters Unchanged.", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, Title)
        End If

    End Sub

    ''' <summary>
    ''' Arms DelaySendReadParametersTimer for one 3000 ms wait. Disabling it before setting the
    ''' interval discards any countdown already running, so a call made while waiting restarts the
    ''' full 3 seconds.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True

    End Sub
    ''' <summary>
    ''' Runs the post-reset sequence in two one-shot ticks, each disabling the timer first. The tick
    ''' with ResetPerformed True requests parameters, clears the flag and waits another 3 s. The
    ''' following tick selects "ATW" in the configuration form's model series list and calls
    ''' ModelSelectionChange, about 6 s after the confirmation closed.
    ''' </summary>
    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DelaySendReadParametersTimer.Tick
        DelaySendReadParametersTimer.Enabled = False
        If ResetPerformed Then
            SendReadParameters()
            ResetPerformed = False
            DelaySendReadParameters()
        Else
            frmConfiguration.ModelSeriesDropBox.SelectedItem = "ATW"
            frmConfiguration.ModelSelectionChange()
        End If
    End Sub

    Private Sub SelfTestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelfTestToolStripMenuItem.Click
        frmSelfTest.Show()
        frmSelfTest.BringToFront()
    End Sub
    ''' <summary>
    ''' Re-placed at 0,0 after Show, like the parameters page.
    ''' </summary>
    Private Sub DatalogPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DatalogPageToolStripMenuItem.Click
        frmDatalog.Show()
        frmDatalog.Location = New Point(0, 0)
        frmDatalog.BringToFront()
    End Sub

    Private Sub EraseAllDatalogsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EraseAllDatalogsToolStripMenuItem.Click
        ' When the datalog page is open, erasing goes through its own Erase button. Otherwise this
        ' handler asks for confirmation and sends RLE itself.
        If frmDatalog.Visible Then
            frmDatalog.EraseButton.PerformClick()
        Else

            Dim Msg, Title As String
            Dim Style As MsgBoxStyle
            Dim Response As MsgBoxResult
            Msg = "Are you sure you want to erase all Datalog Data?"    ' Define message.
            ' Same 1 Or 2 = 3 Yes/No/Cancel button set as the defaults prompt. Only Yes sends RLE;
            ' No or Cancel do nothing and show no message.
            Style = MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical _
            Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground   ' Define buttons &
            Title = "Erase Datalog"    ' Define title.
            ' Display message.
            Response = MsgBox(Msg, Style, Title)
            If Response = MsgBoxResult.Yes Then    ' User chooses Yes.
                PushComd("RLE", "RLE")
                MsgBox("All Datalog Data has been erased.", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, Title)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The generic Modbus and Wattnode forms are kept exclusive: opening either one from its menu
    ''' item hides the other.
    ''' </summary>
    Private Sub GenericMODBUSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GenericMODBUSToolStripMenuItem.Click
        frmModbusGeneric.Show()
        frmModbusGeneric.BringToFront()
        frmModbusWattnode.Hide()
    End Sub

    Private Sub WattnodePowerMeterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WattnodePowerMeterToolStripMenuItem.Click
        frmModbusWattnode.Show()
        frmModbusWattnode.BringToFront()
        frmModbusGeneric.Hide()
    End Sub

    Private Sub ObjectsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ObjectsToolStripMenuItem.Click
        frmObjects.Show()
        frmObjects.BringToFront()
    End Sub

    Private Sub SystemTimersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SystemTimersToolStripMenuItem.Click
        frmSystemTimers.Show()
        frmSystemTimers.BringToFront()
        ' Resetting WindowState to Normal restores a minimized timers window instead of only
        ' raising it.
        frmSystemTimers.WindowState = FormWindowState.Normal
    End Sub

    Private Sub JumpersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles JumpersToolStripMenuItem.Click
        frmJumpers.Show()
        frmJumpers.BringToFront()
    End Sub
    Private Sub ParametersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ParametersToolStripMenuItem.Click
        frmParameters.Show()
        frmParameters.Location = New Point(0, 0)
        frmParameters.BringToFront()
    End Sub

    Private Sub EEV_PID_ParamtetersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EEV_PID_ParamtetersToolStripMenuItem.Click
        frmEEVParameters.Show()
        frmEEVParameters.BringToFront()
    End Sub


    Private Sub DebugModeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DebugModeToolStripMenuItem.Click
        frmConfiguration.DebugMode()
    End Sub
#End Region

    Private Sub StageStatisticsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' used to setup the stage Statistics page for developing
        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub

    ''' <summary>
    ''' Maps the list index to GraphRefreshTimer.Interval in milliseconds, from 1 s at index 0 to 1
    ''' hour at index 12; for example, index 4 gives 15000 ms, which is 15 s. Any other index,
    ''' including -1 when the selection is cleared, falls back to 10000 ms.
    ''' </summary>
    Private Sub GraphRefreshRatex_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GraphRefreshRate.SelectedIndexChanged
        Select Case GraphRefreshRate.SelectedIndex
            Case 0
                GraphRefreshTimer.Interval = 1000
            Case 1
                GraphRefreshTimer.Interval = 2000
            Case 2
                GraphRefreshTimer.Interval = 5000
            Case 3
                GraphRefreshTimer.Interval = 10000
            Case 4
                GraphRefreshTimer.Interval = 15000
            Case 5
                GraphRefreshTimer.Interval = 30000
            Case 6
                GraphRefreshTimer.Interval = 60000
            Case 7
                GraphRefreshTimer.Interval = 120000
            Case 8
                GraphRefreshTimer.Interval = 300000
            Case 9
                GraphRefreshTimer.Interval = 600000
            Case 10
                GraphRefreshTimer.Interval = 900000
            Case 11
                GraphRefreshTimer.Interval = 1800000
            Case 12
                GraphRefreshTimer.Interval = 3600000
            Case Else
                GraphRefreshTimer.Interval = 10000
        End Select
    End Sub

    Private Sub DatalogRate_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DatalogRate.SelectedIndexChanged
        ' While DatalogRateInit is set, the next selection change only clears the flag, so that
        ' change writes nothing to parameter 201 and triggers no read.
        If DatalogRateInit Then
            DatalogRateInit = False
        Else
            ' Index to value for parameter 201: 0 gives 5, 4 gives 60 and 10 gives 3600. Any other
            ' index, including -1, writes 120, the same as index 5.
            Select Case DatalogRate.SelectedIndex
                Case 0
                    ChangeParameterValue(201, 5)
                Case 1
                    ChangeParameterValue(201, 10)
                Case 2
                    ChangeParameterValue(201, 15)
                Case 3
                    ChangeParameterValue(201, 30)
                Case 4
                    ChangeParameterValue(201, 60)
                Case 5
                    ChangeParameterValue(201, 120)
                Case 6
                    ChangeParameterValue(201, 300)
                Case 7
                    ChangeParameterValue(201, 600)
                Case 8
                    ChangeParameterValue(201, 900)
                Case 9
                    ChangeParameterValue(201, 1800)
                Case 10
                    ChangeParameterValue(201, 3600)
                Case Else
                    ChangeParameterValue(201, 120)
            End Select
            ' Called once after the single write, following the same write-then-read pattern as
            ' Units_Click.
            SendReadParameters()
        End If
    End Sub

End Class
