''' <summary>
''' A form for editing two stored sampling settings, items 28 (on-time) and 29 (off-time) of
''' eepromparameters, and for switching item 30 between auto and manual and on and off. On load,
''' each stored value is mapped to a drop-down position. Committing a new selection maps the
''' position back to a value, writes it with ChangeParameterValue and then calls SendReadParameters.
''' The combo list order must match the lookup tables in the load handler and the change handlers.
''' UpdateForm redraws both item 30 buttons from IsOutOfService(30) and obj(30).BoolValue.
''' </summary>
Public Class frmSetICRSampling

    Private Sub SetICRSampling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaches the form as a child window of the main frmJALNODEXMain window.
        Me.MdiParent = frmJALNODEXMain

        ' Maps stored values to list positions: 60 to 240 in steps of 30 give positions 0 to 6, so
        ' 150 gives 3. Any other value shows position 2 (120) but leaves the stored value
        ' unchanged.
        Select Case eepromparameters(28)
            Case 60
                SamplingONTime.SelectedIndex = 0
            Case 90
                SamplingONTime.SelectedIndex = 1
            Case 120
                SamplingONTime.SelectedIndex = 2
            Case 150
                SamplingONTime.SelectedIndex = 3
            Case 180
                SamplingONTime.SelectedIndex = 4
            Case 210
                SamplingONTime.SelectedIndex = 5
            Case 240
                SamplingONTime.SelectedIndex = 6
            Case Else
                SamplingONTime.SelectedIndex = 2
        End Select

        ' The off-time steps are uneven, so each one is listed. For example, 1440 gives position
        ' 14, while an unlisted value such as 11 shows position 2 (7).
        Select Case eepromparameters(29)
            Case 5
                SamplingOffTime.SelectedIndex = 0
            Case 6
                SamplingOffTime.SelectedIndex = 1
            Case 7
                SamplingOffTime.SelectedIndex = 2
            Case 8
                SamplingOffTime.SelectedIndex = 3
            Case 9
                SamplingOffTime.SelectedIndex = 4
            Case 10
                SamplingOffTime.SelectedIndex = 5
            Case 12
                SamplingOffTime.SelectedIndex = 6
            Case 15
                SamplingOffTime.SelectedIndex = 7
            Case 20
                SamplingOffTime.SelectedIndex = 8
            Case 30
                SamplingOffTime.SelectedIndex = 9
            Case 45
                SamplingOffTime.SelectedIndex = 10
            Case 60
                SamplingOffTime.SelectedIndex = 11
            Case 180
                SamplingOffTime.SelectedIndex = 12
            Case 360
                SamplingOffTime.SelectedIndex = 13
            Case 1440
                SamplingOffTime.SelectedIndex = 14
            Case 2880
                SamplingOffTime.SelectedIndex = 15
            Case 10080
                SamplingOffTime.SelectedIndex = 16
            Case Else
                SamplingOffTime.SelectedIndex = 2
        End Select

    End Sub

    Private Sub ICR_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICROverrideButton.Click
        Dim temp As String
        ' Str adds a leading space to a non-negative number, so the text is "WT ", then a space
        ' and the timer number, then " 10".
        temp = "WT " & Str(STIMERS_E.INDOOR_LOOP_CIRC_TIMER) & " 10"
        ' The command is handed to PushComd under the "WT" key before the form closes.
        PushComd("WT", temp)
        Me.Close()

    End Sub

    Private Sub SamplingOFFTime_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SamplingOffTime.SelectionChangeCommitted
        ' This is the reverse of the off-time table in the load handler. For example, position 9
        ' writes 30 to item 29.
        Select Case SamplingOffTime.SelectedIndex

            Case 0
                ChangeParameterValue(29, 5)
            Case 1
                ChangeParameterValue(29, 6)
            Case 2
                ChangeParameterValue(29, 7)
            Case 3
                ChangeParameterValue(29, 8)
            Case 4
                ChangeParameterValue(29, 9)
            Case 5
                ChangeParameterValue(29, 10)
            Case 6
                ChangeParameterValue(29, 12)
            Case 7
                ChangeParameterValue(29, 15)
            Case 8
                ChangeParameterValue(29, 20)
            Case 9
                ChangeParameterValue(29, 30)
            Case 10
                ChangeParameterValue(29, 45)
            Case 11
                ChangeParameterValue(29, 60)
            Case 12
                ChangeParameterValue(29, 180)
            Case 13
                ChangeParameterValue(29, 360)
            Case 14
                ChangeParameterValue(29, 1440)
            Case 15
                ChangeParameterValue(29, 2880)
            Case 16
                ChangeParameterValue(29, 10080)
            Case Else
                SamplingONTime.SelectedIndex = 2
        End Select

        ' This call runs after every committed selection, including the Case Else path.
        SendReadParameters()
    End Sub

    Private Sub SamplingONTime_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SamplingONTime.SelectionChangeCommitted
        ' This is the reverse of the on-time table. For example, position 4 writes 180 to item 28.
        Select Case SamplingONTime.SelectedIndex
            Case 0
                ChangeParameterValue(28, 60)
            Case 1
                ChangeParameterValue(28, 90)
            Case 2
                ChangeParameterValue(28, 120)
            Case 3
                ChangeParameterValue(28, 150)
            Case 4
                ChangeParameterValue(28, 180)
            Case 5
                ChangeParameterValue(28, 210)
            Case 6
                ChangeParameterValue(28, 240)
            Case Else
                SamplingONTime.SelectedIndex = 2
        End Select

        SendReadParameters()
    End Sub

    Private Sub A_ICR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_ICR.Click


        ' Sends the negation of the auto button's state. Because UpdateForm shows Checked as Auto
        ' when item 30 is not out of service, Checked = True is paired with an "OS" value of
        ' False.
        SendBoolean("OS", "ICR", Not A_ICR.Checked)


    End Sub

    Private Sub T_ICR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICR.Click
        ' Manual on/off clicks are ignored while the item is in auto mode.
        If A_ICR.Checked Then Exit Sub
        SendBoolean("OP", "ICR", ICR.Checked)

    End Sub
    Public Sub UpdateForm()

        ' When item 30 is out of service, the auto button shows as unchecked "Man"; otherwise it
        ' shows as checked "Auto".
        If IsOutOfService(30) Then
            A_ICR.Checked = False
            A_ICR.Image = BlueOff16.Image
            A_ICR.Text = "Man"
        Else 'Auto enabled
            A_ICR.Checked = True
            A_ICR.Image = BlueOn16.Image
            A_ICR.Text = "Auto"
        End If

        ' The on/off button follows obj(30).BoolValue.
        If obj(30).BoolValue = True Then
            ICR.Checked = True
            ICR.Image = GrnOn16.Image
        Else
            ICR.Checked = False
            ICR.Image = GrnOff16.Image
        End If

    End Sub

End Class
