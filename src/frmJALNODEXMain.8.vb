' Main-form handlers relay menu items, buttons, label double-clicks and timers to other forms, to
' the outgoing command queue and to the serial port. The timers share state with the rest of the
' form. The graph timer and the clear button raise RefreshGraphs. The override timer blinks
' colours across this form and the two series forms. The menus timer enables the controls in a
' single pass. The close timer drains the queue through PopComd and SetPropertyComd before closing
' SerialPort1. The port timer re-reads the port and then checks the connection.
Imports System.Drawing.Printing

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form


    Private Sub GraphRefreshTimer_Tick(sender As Object, e As System.EventArgs) Handles GraphRefreshTimer.Tick
        ' Disabling and re-enabling restarts the interval count, and the tick itself only raises
        ' the RefreshGraphs flag for whatever code reads it to redraw.
        GraphRefreshTimer.Enabled = False
        RefreshGraphs = True
        GraphRefreshTimer.Enabled = True
    End Sub


    Private Sub SetDateAndTimeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StatusStrip.DoubleClick, SetDateAndTimeToolStripMenuItem.Click
        Dim s As String
        Dim RightNow As Date
        RightNow = Now

        ' Str puts a leading space before positive numbers, which Trim removes; fields are not
        ' zero-padded, so 9:05:07 is sent as "9 5 7".
        s = Trim(Str(RightNow.Hour))
        s = s + " " + Trim(Str(RightNow.Minute))
        s = s + " " + Trim(Str(RightNow.Second))
        s = s + " " + Trim(Str(RightNow.Day))
        s = s + " " + Trim(Str(RightNow.Month))
        s = s + " " + Trim(Str(RightNow.Year))

        ' The command is queued under the key "WF" with its full text rather than written to the
        ' port here, so it goes out with the rest of the queue.
        PushComd("WF", "WF " + s)
        ' 64 + 4096 combines the Information icon with a system-modal box.
        MsgBox("System Time and Date have be synced to your PC Time and Date.", 64 + 4096, "Set Time and Date")

    End Sub


    Private Sub EEVTestToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EEVTestToolStripMenuItem.Click
        frmEEV_Test.Show()
        frmEEV_Test.BringToFront()
    End Sub


    Private Sub ManualOverrideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ManualOverrideToolStripMenuItem.Click
        ' Flips the button's checked state before Manual_Override_Mode runs, so the menu item and
        ' the button share one state.
        ManualOverrideButton.Checked = Not (ManualOverrideButton.Checked)
        Manual_Override_Mode()

    End Sub


    Private Sub RTDResistanceCheckToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RTDResistanceCheckToolStripMenuItem.Click
        ' Reuses the calibration menu item's handler by simulating its click.
        CalibrationToolStripMenuItem.PerformClick()
    End Sub


    Private Sub CloseSerialPortTimer_Tick(sender As System.Object, e As System.EventArgs) Handles CloseSerialPortTimer.Tick
        ' Disabled first so a single tick drains and closes once.
        CloseSerialPortTimer.Enabled = False
        ' What is still queued, such as the Z of Leave_Manual_Mode, is written before the port closes.
        While SerialPort1.IsOpen AndAlso PopComd()
            ' A successful PopComd leaves the next command in SetPropertyComd, which is sent with
            ' a carriage return as terminator.
            SerialPort1.Write(SetPropertyComd & vbCr)
        End While
        SerialPort1.Close()

    End Sub


    Private Sub UpdateParametersButton_Click(sender As System.Object, e As System.EventArgs) Handles UpdateParametersButton.Click
        ' Hides any earlier timeout warning before a fresh read request.
        CommsTimeoutLabel.Visible = False
        Call SendReadParameters()
    End Sub


    Private Sub FirmwareUpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FirmwareUpdateToolStripMenuItem.Click
        frmConfiguration.Firmware_Update()
    End Sub


    Private Sub PORToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PORToolStripMenuItem.Click
        frmConfiguration.POR()
    End Sub


    Private Sub GraphClearButton_Click(sender As System.Object, e As System.EventArgs) Handles GraphClearButton.Click

        ' Each of the thirty graph forms is cleared through its own ClearButton, so each form's
        ' clear logic runs unchanged.
        frmGraphAI_0.ClearButton.PerformClick()
        frmGraphAI_1.ClearButton.PerformClick()
        frmGraphAI_2.ClearButton.PerformClick()
        frmGraphAI_3.ClearButton.PerformClick()
        frmGraphAI_4.ClearButton.PerformClick()
        frmGraphAI_5.ClearButton.PerformClick()
        frmGraphPWM_IN.ClearButton.PerformClick()
        frmGraphPWM1.ClearButton.PerformClick()
        frmGraphPWM2.ClearButton.PerformClick()
        frmGraphPWM3.ClearButton.PerformClick()
        frmGraphPWM4.ClearButton.PerformClick()
        frmGraphControlSignals.ClearButton.PerformClick()
        frmGraphOutputSignals.ClearButton.PerformClick()
        frmGraphDigitalInputs.ClearButton.PerformClick()
        frmGraphOperationMode.ClearButton.PerformClick()
        frmGraphDischargeVsHotTank.ClearButton.PerformClick()
        frmGraphPoolRoomTemperatureHumidity.ClearButton.PerformClick()
        frmGraphEEV.ClearButton.PerformClick()
        frmGraphEEV2.ClearButton.PerformClick()
        frmGraphVaporLines.ClearButton.PerformClick()
        frmGraphHTS_CTS.ClearButton.PerformClick()
        frmGraphInputPower.ClearButton.PerformClick()
        frmGraphBACnetTimeout.ClearButton.PerformClick()
        frmGraphIndoorFan.ClearButton.PerformClick()
        frmGraphOutdoorFan.ClearButton.PerformClick()
        frmGraphOutdoorTemp.ClearButton.PerformClick()
        frmGraphRefrigerationStage1.ClearButton.PerformClick()
        frmGraphRefrigerationStage2.ClearButton.PerformClick()
        frmGraphWaterLinesID.ClearButton.PerformClick()
        frmGraphWaterLinesOD.ClearButton.PerformClick()

        ' Raised after clearing so the emptied graphs are redrawn.
        RefreshGraphs = True


    End Sub

    Private Sub Label6_DoubleClick(sender As Object, e As System.EventArgs) Handles UnitsLabel.DoubleClick
        ' Enables the Tools menu before MenusTimer would, without enabling anything else.
        ToolsToolStripMenuItem.Enabled = True

    End Sub


    Private Sub Stage1EnableDisableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Stage1EnableDisableToolStripMenuItem.Click
        frmConfiguration.Stage1Enable()
    End Sub


    Private Sub Stage2EnableDisableToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Stage2EnableDisableToolStripMenuItem.Click
        frmConfiguration.Stage2Enable()
    End Sub


    Private Sub CommsTimeoutLabel_DoubleClick(sender As System.Object, e As System.EventArgs) Handles CommsTimeoutLabel.DoubleClick
        CommsTimeoutLabel.Visible = False
    End Sub


    Private Sub PollingLed_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PollingLed.DoubleClick
        Call frmConfiguration.DebugMode()
    End Sub


    Private Sub Stage1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Stage1ServiceToolStripMenuItem.Click

        ' Models 18, 20 and 21 use the ComW form; any other value, including zero, falls to the
        ' residential form.
        Select Case Unit_Model

            Case 18, 20, 21
                frmSeries_ComW.Show()
                frmSeries_ComW.BringToFront()
                frmSeries_ComW.Service1_Mode()
            Case Else
                frmSeries_Residential.Show()
                frmSeries_Residential.BringToFront()
                frmSeries_Residential.Service1_Mode()

        End Select

    End Sub


    Private Sub Stage2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Stage2ServiceToolStripMenuItem.Click
        ' Stage 2 service always opens the ComW form, whatever Unit_Model holds.
        frmSeries_ComW.Show()
        frmSeries_ComW.BringToFront()
        frmSeries_ComW.Service2_Mode()
    End Sub


    Private Sub MenusTimer_Tick(sender As System.Object, e As System.EventArgs) Handles MenusTimer.Tick
        ' One-shot: the timer disables itself, so the enabling below runs once per start.
        MenusTimer.Enabled = False
        ' Clears PCAPP_Ready to a single space as the controls are unlocked.
        PCAPP_Ready = " "
        FileToolStripMenuItem.Enabled = True
        EditToolStripMenuItem.Enabled = True
        ViewToolStripMenuItem.Enabled = True
        ToolsToolStripMenuItem.Enabled = True
        ManualOverrideButton.Enabled = True
        UnitsButton.Enabled = True
        UpdateParametersButton.Enabled = True
        DatalogRate.Enabled = True
        AirControlGroup.Enabled = True
        HydControlGroup.Enabled = True
        LedDisableAir.Visible = True
        LedControlSourcehyd.Visible = True
        PrintPreviewToolStripButton.Enabled = True
        PrintToolStripButton.Enabled = True
        OpenToolStripButton.Enabled = True
        SaveToolStripButton.Enabled = True
    End Sub


    Private Sub ManualButtonTimer_Tick(sender As System.Object, e As System.EventArgs) Handles ManualOverrideButtonTimer.Tick
        ' Paused while the colours change and re-enabled at the end, so the blink keeps going.
        ManualOverrideButtonTimer.Enabled = False

        ' Each tick swaps red and black on the button and the four labels on the two series forms;
        ' a button colour other than red or black leaves all five unchanged on every tick.
        If ManualOverrideButton.ForeColor = Color.Red Then
            ManualOverrideButton.ForeColor = Color.Black
            frmSeries_Residential.AirControlLabel.ForeColor = Color.Black
            frmSeries_Residential.HydControlLabel.ForeColor = Color.Black
            frmSeries_ComW.T_Y1A.ForeColor = Color.Black
            frmSeries_ComW.T_Y2A.ForeColor = Color.Black
        ElseIf ManualOverrideButton.ForeColor = Color.Black Then
            ManualOverrideButton.ForeColor = Color.Red
            frmSeries_Residential.AirControlLabel.ForeColor = Color.Red
            frmSeries_Residential.HydControlLabel.ForeColor = Color.Red
            frmSeries_ComW.T_Y1A.ForeColor = Color.Red
            frmSeries_ComW.T_Y2A.ForeColor = Color.Red
        End If
        ManualOverrideButtonTimer.Enabled = True
    End Sub

    Private Sub PortStatusTimer_Tick(sender As System.Object, e As System.EventArgs) Handles PortStatusTimer.Tick
        ' The port is re-read on every tick before GEN2ConnectionStatus runs, so the check uses
        ' the current value of Comport.
        Comport = GetHeatPumpCom()

        GEN2ConnectionStatus()

    End Sub

End Class
