' Runs a residential unit's MDI child form that turns user input into commands for the connected
' unit. Load resets the service and stage flags, hides the status controls and then calls
' UpdateForm. Jumper check boxes change one bit of parameter 6, write it back with
' ChangeParameterValue, then call SendReadParameters. Override buttons send "WT" timer commands or
' "F" through PushComd. The T_ check boxes send "OP" writes through SendBoolean, and the A_ check
' boxes send "OS" writes carrying the inverse of their state.
Imports System.Drawing.Bitmap
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging

Partial Public Class frmSeries_Residential
    Inherits System.Windows.Forms.Form


#Region "Event Procedures"
#Region "FORM LOAD PROCEDURES"

    Private Sub DisplayATSeries_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Assigning the main form as MdiParent makes this form open inside the main window rather
        ' than as a separate top-level window.
        Me.MdiParent = frmJALNODEXMain


        'Initilialize Form Variables
        ReadyForService1 = False


        'Initialize DO_0 selection
        Service1Button.Checked = False
        Service1Button.Text = "SERVICE"
        SkipUpdateForm = False

        InServiceModeLED.Visible = False
        Stage1Started = False
        Stage2Started = False

        PCRejectionModeGroup.Visible = False
        RejectingToLabel.Visible = False

        DelayObjectUpdateFlag = False

        StartingLabel.Visible = False
        ' Adding 2 makes OldParameterChanged differ from ParameterChanged, so any comparison of
        ' the two reads as unequal after load.
        OldParameterChanged = ParameterChanged + 2


        'Initilize all the text on the form
        UpdateForm()

    End Sub

#End Region

#Region "General Text Box Event Procedures"

#Region "Key Press Event"

    ''' <summary>
    ''' DelayObjectUpdate runs first on every key press. Enter is swallowed and calls Validate,
    ''' which raises the active box's Validating handler (for example OutdoorTemp_Validating), and
    ''' only then clears DelayObjectUpdateFlag. Digits, '.', '-' and Backspace pass through, and any
    ''' other character is dropped, so typing "a" leaves the text unchanged.
    ''' </summary>
    Private Sub KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ManualPosition2.KeyPress, OutdoorTemp.KeyPress, OutdoorFanSpeed.KeyPress, ManualPosition1.KeyPress, HPS1.KeyPress, LPS1.KeyPress, VaporLineTemp1.KeyPress, IndoorFanSpeed.KeyPress
        DelayObjectUpdate()
        Select Case e.KeyChar
            Case vbCr
                e.Handled = True
                Me.Validate()
                DelayObjectUpdateFlag = False
            ' Assigning KeyChar to itself leaves the key as it is, so these characters reach the
            ' text box.
            Case "."
                e.KeyChar = e.KeyChar
            Case vbBack
                e.KeyChar = e.KeyChar
            Case "-"
                e.KeyChar = e.KeyChar
            Case Else
                If Not IsNumeric(e.KeyChar) Then e.Handled = True
        End Select
    End Sub

#End Region

#End Region

#Region "Check Box Event Handlers"
    'Check Boxes for use in Tech Mode
#Region "Override Capability Check Boxes"
    ''' <summary>
    ''' The water valve override button stays hidden until the LED is double-clicked, and it hides
    ''' itself again after one press.
    ''' </summary>
    Private Sub OperatingModeLED_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatingModeLED.DoubleClick
        WV_OverrideButton.Visible = True
    End Sub

    Private Sub WV_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WV_OverrideButton.Click
        ' Str puts a leading space before a non-negative number, so a timer index of 3 builds "WT
        ' 3 6" with two spaces after WT.
        PushComd("WT", "WT " & Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) & " 6")
        WV_OverrideButton.Visible = False
    End Sub
    ''' <summary>
    ''' This jumper is inverted compared with the other two: checking it calls ClearBitParameter on
    ''' bit 14, and unchecking it calls SetBitParameter.
    ''' </summary>
    Private Sub JumperY2CoolDisabled_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles JumperY2CoolDisabled.Click
        Dim Value As UInt16

        If JumperY2CoolDisabled.Checked Then
            Value = ClearBitParameter(6, 14)
            ChangeParameterValue(6, Value)
        Else
            Value = SetBitParameter(6, 14)
            ChangeParameterValue(6, Value)
        End If


        ' SendReadParameters follows the write in both branches, so the read is always issued
        ' after the parameter change.
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' Checking the box calls SetBitParameter on bit 0 of parameter 6, and unchecking it calls
    ''' ClearBitParameter.
    ''' </summary>
    Private Sub JumperPriority_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles JumperAirHydPriority.Click
        Dim Value As UInt16

        If JumperAirHydPriority.Checked Then
            Value = SetBitParameter(6, 0)
            ChangeParameterValue(6, Value)
        Else
            Value = ClearBitParameter(6, 0)
            ChangeParameterValue(6, Value)
        End If


        SendReadParameters()
    End Sub
    ''' <summary>
    ''' This follows the same pattern as JumperPriority_Checked, using bit 10 of parameter 6.
    ''' </summary>
    Private Sub JumperPC_REJECTION_MODE_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles JumperPC_REJECTION_MODE.Click
        Dim Value As UInt16

        If JumperPC_REJECTION_MODE.Checked Then
            Value = SetBitParameter(6, 10)
            ChangeParameterValue(6, Value)
        Else
            Value = ClearBitParameter(6, 10)
            ChangeParameterValue(6, Value)
        End If


        SendReadParameters()
    End Sub


    Private Sub SC1_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC1_OverrideButton.Click
        PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER1) & " 10")
    End Sub

    Private Sub DefrostOverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideDefrostButton.Click
        ' When obj(88).IntValue is exactly 1, the button targets WAIT_TO_DEFROST_TIMER with 5. Any
        ' other value targets DEFROST_TIMER with 32.
        If obj(88).IntValue = 1 Then
            PushComd("WT", "WT " & Str(STIMERS_E.WAIT_TO_DEFROST_TIMER) & " 5")
        Else
            PushComd("WT", "WT " & Str(STIMERS_E.DEFROST_TIMER) & " 32")
        End If
    End Sub

    Private Sub ForceDefrostButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForceDefrostButton.Click
        PushComd("F", "F")
        ' PerformClick raises the history form's Click handler for RefreshButton, so an open
        ' history window reloads after the forced defrost. A closed window is left alone.
        If frmDefrostHistory.Visible Then
            frmDefrostHistory.RefreshButton.PerformClick()
        End If
    End Sub

    Private Sub DefrostHistoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefrostHistoryButton.Click
        ' BringToFront after Show raises the history window even when it was already open behind
        ' other windows.
        frmDefrostHistory.Show()
        frmDefrostHistory.BringToFront()
    End Sub
#End Region

#Region "Edit Inputs/Outputs"
    Private Sub T_DH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_DH.Click
        ' Unless the main form's ManualOverrideButton is checked, clicking the box sends nothing.
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "DI_0", T_DH.Checked)
    End Sub

    Private Sub T_G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_G.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_G", T_G.Checked)
    End Sub

    Private Sub T_Y1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y1.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_Y1", T_Y1.Checked)
    End Sub

    Private Sub T_Y2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y2.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_Y2", T_Y2.Checked)
    End Sub

    Private Sub T_W2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_W2.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_W2", T_W2.Checked)
    End Sub

    Private Sub T_Y1A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y1A.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_Y1A", T_Y1A.Checked)
    End Sub

    Private Sub T_Y2A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y2A.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_Y2A", T_Y2A.Checked)
    End Sub

    Private Sub T_Y3A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y3A.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        ' The three writes go out in this order: DO_2 and DO_3 follow the box, and L4 receives the
        ' opposite value.
        SendBoolean("OP", "DO_2", T_Y3A.Checked)
        SendBoolean("OP", "L4", Not T_Y3A.Checked)
        SendBoolean("OP", "DO_3", T_Y3A.Checked)
    End Sub

    Private Sub T_O_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_O.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SYSTEM_O", T_O.Checked)
    End Sub

    Private Sub T_O_HYD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_O_HYD.Click
        If Not frmJALNODEXMain.ManualOverrideButton.Checked Then
            Exit Sub
        End If

        ' This writes the same SYSTEM_O point as T_O_Click, so both boxes drive one output.
        SendBoolean("OP", "SYSTEM_O", T_O_HYD.Checked)
    End Sub

    Private Sub A_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV1.Click
        ' A checked A_ box sends False with "OS" and disables T_RV1. An unchecked one sends True
        ' and enables T_RV1 for manual writes.
        SendBoolean("OS", "RV_1", Not A_RV1.Checked)
        T_RV1.Enabled = Not A_RV1.Checked
    End Sub

    Private Sub T_RV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_RV1.Click
        ' This guard depends on A_RV1 rather than on the main form's manual override button.
        If A_RV1.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "RV_1", T_RV1.Checked)
    End Sub

    Private Sub A_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_RV2.Click
        SendBoolean("OS", "RV_2", Not A_RV2.Checked)
        T_RV2.Enabled = Not A_RV2.Checked
    End Sub

    Private Sub T_RV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_RV2.Click
        If A_RV2.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "RV_2", T_RV2.Checked)
    End Sub

    Private Sub A_SOL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_SOL1.Click
        SendBoolean("OS", "SOL_1", Not A_SOL1.Checked)
        T_SOL1.Enabled = Not A_SOL1.Checked
    End Sub

    Private Sub T_SOL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_SOL1.Click
        If A_SOL1.Checked Then
            Exit Sub
        End If

        SendBoolean("OP", "SOL_1", T_SOL1.Checked)
    End Sub

    Private Sub A_OutdoorTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_OutdoorTemp.Click
        ' Unlike the RV and SOL boxes, this handler does not enable or disable the matching
        ' OutdoorTemp text box.
        SendBoolean("OS", "HTS", Not A_OutdoorTemp.Checked)
    End Sub

    ''' <summary>
    ''' Val reads only the leading number, so "350" shows the 300 maximum message and sends nothing,
    ''' while "72" reaches SendFloat, which receives the raw text. The handler leaves e.Cancel
    ''' unset, so focus can still leave the box after a range message.
    ''' </summary>
    Private Sub OutdoorTemp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OutdoorTemp.Validating
        If A_OutdoorTemp.Checked Then
            Exit Sub
        ElseIf Val(OutdoorTemp.Text) > 300 Then
            MsgBox("Value out of Range(300 max)")
        ElseIf Val(OutdoorTemp.Text) < -100 Then
            MsgBox("Value out of Range(-100 min)")
        ElseIf Val(OutdoorTemp.Text) <= 300 Or Val(OutdoorTemp.Text) >= -100 Then
            SendFloat("OP", "HTS", OutdoorTemp.Text)
        End If
    End Sub


    Private Sub A_FAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_FAN.Click
        ' This sends "OS" with the inverse of the box's state, as A_OutdoorTemp_Click does, and
        ' does not change any other control.
        SendBoolean("OS", "ID_FAN_SPEED", Not A_FAN.Checked)
    End Sub
#End Region

#End Region

#End Region

End Class
