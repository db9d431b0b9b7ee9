' Sets up the configuration form when it opens and handles its debug, firmware update, power on
' reset and model series actions. On load it attaches to the main MDI window, resets both fluid
' mix lists to a single blank entry, clears the debug flag, asks for parameters only if none are
' held, and then refreshes the form. Firmware update and power on reset follow the same pattern: a
' confirmation box, then three OS/OP boolean sends, then starting a dedicated timer. DebugMode
' reveals hidden controls on several other forms and requests parameters again.
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    Private Sub Configuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Uses the default instance of frmJALNODEXMain, so the main window must be an MDI
        ' container or this assignment throws.
        Me.MdiParent = frmJALNODEXMain
        SetModelSize() 'Set variables for readparameter loops
        SetModelFunction() 'Set variables for zone heating or cooling
        OutdoorFluidMixDropBox.Items.Clear()
        ' Each fluid mix list holds only a blank entry and stays disabled until UpdateForm loads
        ' the range of the stored fluid type.
        OutdoorFluidMixDropBox.Items.Add(" ")
        OutdoorFluidMixDropBox.SelectedIndex = 0
        OutdoorFluidMixDropBox.Enabled = False
        IndoorFluidMixDropBox.Items.Clear()
        IndoorFluidMixDropBox.Items.Add(" ")
        IndoorFluidMixDropBox.SelectedIndex = 0
        IndoorFluidMixDropBox.Enabled = False
        DebugManualTemps = False
        ' Both flags are set before the parameter request and UpdateForm below, so they are
        ' already in effect while those run.
        SkipSerOnLoad = True

        ParametersLED.Focus()

        ' Parameters are read only when sizeofparameters is zero; on a later load with a nonzero
        ' size UpdateForm works from whatever is already stored.
        If sizeofparameters = 0 Then
            SendReadParameters()
        End If

        OldParameterChanged = 0

        UpdateForm()

        ' Runs after UpdateForm, so the limits are applied once the form fields have been
        ' refreshed.
        SetDischargeControlLimits()
    End Sub

    Private Sub WV_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WV_OverrideButton.Click

        ' Str puts a leading space before a non-negative number, so a timer value of 3 would
        ' produce "WT  3 6" with two spaces after WT.
        PushComd("WT", "WT " & Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) & " 6")

    End Sub


    ''' <summary>
    ''' Double-clicking SC_DebugLabel switches on debug mode.
    ''' </summary>
    Private Sub DebugButton_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC_DebugLabel.DoubleClick

        DebugMode() 'Enables debug menu

    End Sub

    ''' <summary>
    ''' Sets both debug flags, makes hidden menu items and debug fields visible on the main, graph
    ''' and series forms, then sends a fresh parameter read; DebugManualTemps goes back to False on
    ''' the next load of this form.
    ''' </summary>
    Public Sub DebugMode()

        DebugManualTemps = True
        SkipTstatButtons = True

        frmJALNODEXMain.Enable_Auto_Buttons()

        frmJALNODEXMain.DebugModeToolStripMenuItem.Visible = True
        frmJALNODEXMain.Water_LinesToolStripMenuItem.Visible = True
        frmJALNODEXMain.WaterLinesGraphToolStripMenuItem.Visible = True
        frmJALNODEXMain.TimerStateLabel.Visible = True
        frmJALNODEXMain.rxstatelabel.Visible = True
        frmJALNODEXMain.InputPowerGraphToolStripMenuItem.Visible = True

        'debug menus
        frmGraphRefrigerationStage2.chkRefDiff1.Visible = True
        frmGraphRefrigerationStage2.RefDiff1.Visible = True
        frmGraphRefrigerationStage2.UnitsLabel5.Visible = True
        frmGraphVaporLines.EEV2VaporLineChkBox.Visible = True
        ' The EEV2 vapor line starts out checked as well as visible.
        frmGraphVaporLines.EEV2VaporLineChkBox.Checked = True
        frmGraphVaporLines.EEV2VaporLine.Visible = True
        frmGraphVaporLines.UnitsLabel4.Visible = True
        frmSeries_Residential.dPLabel.Visible = True
        frmSeries_Residential.dP.Visible = True
        frmSeries_ComW.dP1Label.Visible = True
        frmSeries_ComW.dP1.Visible = True
        frmSeries_ComW.dP2Label.Visible = True
        frmSeries_ComW.dP2.Visible = True

        SendReadParameters()

    End Sub

    Public Sub FirmwareUpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareUpdateButton.Click

        Firmware_Update()

    End Sub

    Public Sub Firmware_Update()
        Dim Message, Title As String
        Dim MyStyle As MsgBoxStyle
        Dim Response As MsgBoxResult

        Message = "Proceed with firmware update?  PC APP will automatically disconnect from JALNODEX GEN2 control board."    ' Set prompt.
        Title = "Preparing Firmware Update"   ' Set title.

        MyStyle = vbYesNoCancel + vbCritical + vbQuestion + vbMsgBoxSetForeground

        Response = MsgBox(Message, MyStyle, Title)

        ' Only Yes proceeds, so both No and Cancel take the abort branch.
        If Response = MsgBoxResult.Yes Then    ' User chose Yes.

            ' Each of SYSTEM_Y1, SYSTEM_Y1A and SYSTEM_Y2A gets an OS send with True followed by
            ' an OP send with False, the same six sends in the same order as POR.
            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OP", "SYSTEM_Y1", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)
            ' The timer is started before the notice box is shown, so it does not wait for the
            ' user to close it.
            SendFirmwareUpdateTimer.Enabled = True
            MsgBox("Preparing for Firmware Update momentarily, please wait....", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, Title)
        Else    ' User chose No.
            MsgBox("Firmware Update Aborted.", MsgBoxStyle.Information, Title)
        End If

    End Sub

    Private Sub PORButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PORButton.Click

        POR()

    End Sub

    Public Sub POR()

        Dim PorMessage, Title As String
        Dim MyStyle As MsgBoxStyle
        Dim Response As MsgBoxResult


        PorMessage = "Proceed with Power On Reset?  PC APP will automatically disconnect from JALNODEX GEN2 control board."    ' Set prompt.
        Title = "Preparing for Power On Reset"   ' Set title.

        MyStyle = vbYesNoCancel + vbCritical + vbQuestion + vbMsgBoxSetForeground

        Response = MsgBox(PorMessage, MyStyle, Title)

        If Response = MsgBoxResult.Yes Then    ' User chose Yes.
            ' Unlike Firmware_Update, this path sets HoldPoll before the sends and disables
            ' ConnectButton afterwards.
            HoldPoll = True
            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OP", "SYSTEM_Y1", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)
            SendPORTimer.Enabled = True
            frmJALNODEXMain.ConnectButton.Enabled = False
            MsgBox("Power On Reset in progress, please wait for message box before reconnecting.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxSetForeground, Title)
        Else    ' User chose No.
            MsgBox("Power On Reset Aborted.", MsgBoxStyle.Information, Title)
        End If

    End Sub


    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user commits a choice, not when code sets the
    ''' selection.
    ''' </summary>
    Private Sub ModelSeries_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelSeriesDropBox.SelectionChangeCommitted

        ModelSelectionChange()

    End Sub

End Class
