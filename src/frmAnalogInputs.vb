''' <summary>
''' Shows and edits six analog inputs, AI0 to AI5, of a connected controller: each has a name,
''' multiplier, offset, unit, engineering value and a raw value worked back from it. On load, and
''' whenever the toggle returns to its checked state, the form queues RN and RU requests through
''' PushComd; UpdateForm then copies the shared obj and eepromparameters data into the boxes,
''' refreshing the editable fields only while AI_Edit is checked. Each box's Validating handler
''' writes one change: names and units go out as WN and WU commands, and multipliers and offsets go
''' through ChangeParameterValue in hundredths followed by SendReadParameters. While the user types,
''' SkipUpdateForm and SkipUpdateTimer hold off UpdateForm so a refresh does not overwrite the text
''' being entered.
''' </summary>
Public Class frmAnalogInputs
    ''' <summary>
    ''' Set while the user is typing in an edit box so UpdateForm returns at once and leaves the
    ''' text alone; cleared by Enter in Analog_KeyPress or by the next SkipUpdateTimer tick.
    ''' </summary>
    Dim SkipUpdateForm As Boolean
    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm acted on. The tail of UpdateForm, which enables
    ''' or disables channel rows and re-reads AI4 and AI5 units, runs only when ParameterChanged
    ''' differs from it. It starts at 0, so the first refresh runs that section unless
    ''' ParameterChanged is also 0.
    ''' </summary>
    Dim OldParameterChanged As UInt16

    ''' <summary>
    ''' Attaches the form to the main window, fills the six unit lists, puts the toggle in its
    ''' checked display state and queues one name read and one unit read per channel, twelve
    ''' requests in all. The replies are not awaited here; the boxes fill in when UpdateForm later
    ''' runs. Setting Checked does not go through AI_Edit_Click, so the same reads are queued
    ''' directly here.
    ''' </summary>
    Private Sub frmAnalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' UInt16 easily covers the loop range 0 to 19.
        Dim x As UInt16
        Dim UnitString As String

        ' Makes the form a child window of frmJALNODEXMain, the window that Me_Click and the
        ' double-click handler move it within.
        Me.MdiParent = frmJALNODEXMain

        '-----------------------------------------------------------------------
        'Fill-in the Available Unit Choices from Unit's Name Table
        '-----------------------------------------------------------------------
        Call InitUnitNames()

        ' Walks at most 20 UnitNames entries, so InitUnitNames must run first to fill the table
        ' before the loop reads it.
        For x = 0 To 19
            ' The list shows each entry's name, while its Unit number is read back later by list
            ' position.
            UnitString = UnitNames(x).name

            ' Stops at the first entry with no name, so the lists hold an unbroken run from the
            ' start of the table and each list position equals its UnitNames index. The
            ' Units_Validating handlers rely on this when they use SelectedIndex to index
            ' UnitNames.
            If (UnitString = vbNullString) Then
                Exit For
            Else
                ' Every name is added to all six lists, so each channel offers the same choices in
                ' the same order.
                AI0_Units.Items.Add(UnitString)
                AI1_Units.Items.Add(UnitString)
                AI2_Units.Items.Add(UnitString)
                AI3_Units.Items.Add(UnitString)
                AI4_Units.Items.Add(UnitString)
                AI5_Units.Items.Add(UnitString)
            End If
        Next

        '-----------------------------------------------------------------------
        'Initialize the Button State to EDIT mode in all Tabs
        '-----------------------------------------------------------------------
        AI_Edit.Checked = True

        'Read the AIs
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI0)))
        ' Str puts a leading space before a positive number and Trim removes it, so for an object
        ' index of 3 the command text is "RN 3".
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI1)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI2)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI3)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))

        'Also Read the Present_Value Units
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI0)))
        ' Units are read for all six channels so that GetUnitIndex in UpdateForm can set each unit
        ' list from the unit held in obj.
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI1)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI2)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI3)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))


    End Sub

    ''' <summary>
    ''' Toggles between display and editing. Checked means display: the button reads EDIT,
    ''' UpdateForm keeps refreshing the parameter boxes and Analog_KeyPress ignores typing.
    ''' Unchecked means editing: the button reads SAVE and UpdateForm stops refreshing the name,
    ''' multiplier, offset and unit boxes, so typed values are not overwritten.
    ''' </summary>
    Private Sub AI_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AI_Edit.Click
        'Save or push the EDIT button

        If (AI_Edit.Checked) Then
            ' Returning to the checked state, which is the click on SAVE, re-reads all names and
            ' units so the boxes show what the controller holds after the edits.
            AI_Edit.Image = BlueOn16.Image
            'Read the AIs
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI0)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI1)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI2)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI3)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))

            'Also Read the Present_Value Units
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI0)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI1)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI2)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI3)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))
            AI_Edit.Text = "EDIT"
            InstructionLabel.Text = "Click on EDIT to make changes."
        Else
            ' Entering edit mode sends nothing; each change is sent by the Validating handler of
            ' the box that was edited.
            AI_Edit.Image = BlueOff16.Image
            AI_Edit.Text = "SAVE"
            InstructionLabel.Text = "Click on SAVE to save changes."
        End If
    End Sub

    ''' <summary>
    ''' Shared key handler for the name, multiplier and offset boxes of all six channels. It pauses
    ''' UpdateForm while the user types and turns Enter into a validate step.
    ''' </summary>
    Private Sub Analog_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    AI0_Mult.KeyPress, AI1_Mult.KeyPress, AI2_Mult.KeyPress, AI3_Mult.KeyPress, _
    AI4_Mult.KeyPress, AI5_Mult.KeyPress, _
    AI0_Offset.KeyPress, AI1_Offset.KeyPress, AI2_Offset.KeyPress, AI3_Offset.KeyPress, _
    AI4_Offset.KeyPress, AI5_Offset.KeyPress, _
    AI0_Name.KeyPress, AI1_Name.KeyPress, AI2_Name.KeyPress, AI3_Name.KeyPress, _
    AI4_Name.KeyPress, AI5_Name.KeyPress

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        ' From here on UpdateForm returns at once, so a refresh cannot overwrite half-typed text.
        SkipUpdateForm = True
        ' SkipUpdateTimer clears the flag on a later tick, so a pause left by any key other than
        ' Enter ends on its own.
        SkipUpdateTimer.Enabled = True

        '-----------------------------------------------------------------------
        'Check the Keypress's
        '-----------------------------------------------------------------------
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Validate runs the Validating handler of the focused box, which sends its value.
            ' Marking the key handled keeps the Enter character out of the text. The pause is then
            ' lifted at once so refreshed values appear without waiting for the timer.
            Me.Validate()
            e.Handled = True
            SkipUpdateForm = False
            SkipUpdateTimer.Enabled = False
        ElseIf e.KeyChar = " " Then
            ' Spaces typed into any of these boxes become underscores, so a name typed as two
            ' words reaches WN as one token; the same swap applies in the number boxes.
            e.KeyChar = "_"
        ElseIf e.KeyChar = "." Then
            ' These branches and the empty Else leave the character as typed, so no key is
            ' filtered out. Letters can still reach the multiplier and offset boxes, where Val
            ' reads only the leading number, so "12abc" counts as 12.
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = Chr(Keys.Back) Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = "-" Then
            e.KeyChar = e.KeyChar
        Else
        End If

    End Sub
    ''' <summary>
    ''' Sends the AI0 name as a WN command. A name over 16 characters only shows a message: nothing
    ''' is sent, and since e.Cancel is not set, focus still leaves the box with the long text in
    ''' place. The length is checked before trimming, so trailing blanks count.
    ''' </summary>
    Private Sub AI0_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI0_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI0_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else

            ' Trim drops outer blanks before sending, so for an object index of 0 and the text
            ' "Room_1 " the command is "WN 0 Room_1".
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI0)) + " " + Trim(AI0_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    ''' <summary>
    ''' Sends the AI0 multiplier in hundredths. Values above 500 are refused with a message and
    ''' nothing is sent. Zero, which includes text Val cannot read such as "abc", is replaced by 1
    ''' before sending, so the raw-value division in UpdateForm keeps a nonzero divisor. Values
    ''' below zero pass both checks.
    ''' </summary>
    Private Sub AI0_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI0_Mult.Validating

        If Val(AI0_Mult.Text) > 500 Then
            ' No e.Cancel is set, so focus moves on and the out-of-range text stays in the box,
            ' unsent.
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI0_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                ' The box is changed to 1 so the text shown matches the 100 that is sent next.
                AI0_Mult.Text = "1"
            End If
            ' Scaling by 100 keeps two decimal places: "2.5" is sent as 250, and UpdateForm
            ' divides by 100 to show "2.50". Every ChangeParameterValue call on this form is
            ' followed by SendReadParameters.
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_MULT, Val(AI0_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    ''' <summary>
    ''' Sends the AI0 offset in hundredths under the same 500 ceiling as the multiplier. Zero is
    ''' sent as is, because the offset is subtracted rather than divided by, and offsets below zero
    ''' are accepted.
    ''' </summary>
    Private Sub AI0_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI0_Offset.Validating

        If Val(AI0_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            ' As for AI1 to AI5, the offset is sent in hundredths with the fraction kept: 1.25 is
            ' sent as 125.
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, Val(AI0_Offset.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    ''' <summary>
    ''' Applies a new AI0 unit: stores it in obj, then sends it as a WU command. It does nothing
    ''' while the toggle is checked, so leaving the list in display mode sends no write.
    ''' </summary>
    Private Sub AI0_Units_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI0_Units.Validating

        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        ' SelectedIndex equals the UnitNames index because the lists were filled in table order
        ' from the first entry. Writing obj here means UpdateForm's unit checks use the new unit
        ' at once.
        obj(OBJECT_INDEX_E.AI0).unit = UnitNames(AI0_Units.SelectedIndex).Unit

        ' The object index is trimmed, but Str's leading space on the unit number is kept, so a
        ' non-negative unit gives two spaces before that number, as in "WU 0  5".
        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI0)) + " " + Str(UnitNames(AI0_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub

    ''' <summary>
    ''' Same rule as AI0: names over 16 characters are refused with a message, and anything else
    ''' goes out as WN for AI1.
    ''' </summary>
    Private Sub AI1_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI1_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI1_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI1)) + " " + Trim(AI1_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    Private Sub AI1_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI1_Mult.Validating

        If Val(AI1_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI1_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                AI1_Mult.Text = "1"
            End If
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, Val(AI1_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    Private Sub AI1_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI1_Offset.Validating

        If Val(AI1_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            ' The extra parentheses change nothing; the offset is still Val times 100, so "-1.5"
            ' is sent as -150.
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, (Val(AI1_Offset.Text) * 100))
            SendReadParameters()
        End If
    End Sub

    Private Sub AI1_Units_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI1_Units.Validating

        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        ' Same flow as AI0: the local unit is updated before the WU command is queued.
        obj(OBJECT_INDEX_E.AI1).unit = UnitNames(AI1_Units.SelectedIndex).Unit

        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI1)) + " " + Str(UnitNames(AI1_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub
    Private Sub AI2_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI2_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI2_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI2)) + " " + Trim(AI2_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    Private Sub AI2_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI2_Mult.Validating

        If Val(AI2_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI2_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                AI2_Mult.Text = "1"
            End If
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, Val(AI2_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    Private Sub AI2_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI2_Offset.Validating

        If Val(AI2_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, (Val(AI2_Offset.Text) * 100))
            SendReadParameters()
        End If
    End Sub

    Private Sub AI2_Units_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI2_Units.Validating
        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        obj(OBJECT_INDEX_E.AI2).unit = UnitNames(AI2_Units.SelectedIndex).Unit

        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI2)) + " " + Str(UnitNames(AI2_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub

    Private Sub AI3_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI3_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI3_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI3)) + " " + Trim(AI3_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    Private Sub AI3_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI3_Mult.Validating

        If Val(AI3_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI3_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                AI3_Mult.Text = "1"
            End If
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_MULT, Val(AI3_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    Private Sub AI3_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI3_Offset.Validating

        If Val(AI3_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, (Val(AI3_Offset.Text) * 100))
            SendReadParameters()
        End If
    End Sub

    ''' <summary>
    ''' Unlike AI0 to AI2, choosing a temperature unit for AI3 also resets its scaling before the
    ''' unit is sent.
    ''' </summary>
    Private Sub AI3_Units_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI3_Units.Validating

        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        obj(OBJECT_INDEX_E.AI3).unit = UnitNames(AI3_Units.SelectedIndex).Unit

        'If the unit is a temperature, change the Multiplier back to 1.00 and Offset to zero
        If ((obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            ' 100 is a multiplier of 1.00 in the same hundredths the multiplier box uses, and an
            ' offset of 0 leaves the value unshifted.
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_MULT, 100)
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 0)
            SendReadParameters()
        End If
        ' WU is queued after the scaling reset. For units other than the two temperatures, the
        ' existing multiplier and offset are left alone.
        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI3)) + " " + Str(UnitNames(AI3_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub

    Private Sub AI4_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI4_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI4_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Trim(AI4_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    Private Sub AI4_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI4_Mult.Validating

        If Val(AI4_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI4_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                AI4_Mult.Text = "1"
            End If
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_MULT, Val(AI4_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    Private Sub AI4_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI4_Offset.Validating

        If Val(AI4_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, (Val(AI4_Offset.Text) * 100))
            SendReadParameters()
        End If
    End Sub

    Private Sub AI4_Units_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI4_Units.Validating

        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        obj(OBJECT_INDEX_E.AI4).unit = UnitNames(AI4_Units.SelectedIndex).Unit

        'If the unit is a temperature, change the Multiplier back to 1.00 and Offset to zero
        If ((obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            ' Same temperature reset as AI3, applied to AI4's multiplier and offset.
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_MULT, 100)
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 0)
            SendReadParameters()
        End If
        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Str(UnitNames(AI4_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub

    Private Sub AI5_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI5_Name.Validating

        Dim tempstr As String

        'Make sure name length is good first
        If Val(AI5_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")

        Else
            tempstr = "WN " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Trim(AI5_Name.Text)

            PushComd("WN", tempstr)
        End If
    End Sub

    Private Sub AI5_Mult_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI5_Mult.Validating

        If Val(AI5_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            If (Val(AI5_Mult.Text) = 0) Then
                MsgBox("Multiplier must not be 0, changing value to 1")
                AI5_Mult.Text = "1"
            End If

            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_MULT, Val(AI5_Mult.Text) * 100)
            SendReadParameters()
        End If
    End Sub

    Private Sub AI5_Offset_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI5_Offset.Validating

        If Val(AI5_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
        Else
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, (Val(AI5_Offset.Text) * 100))
            SendReadParameters()
        End If
    End Sub

    Private Sub AI5_Units_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AI5_Units.Validating

        Dim tempstr As String

        'If in Save Mode exit this routine
        If (AI_Edit.Checked = True) Then Exit Sub

        obj(OBJECT_INDEX_E.AI5).unit = UnitNames(AI5_Units.SelectedIndex).Unit

        'If the unit is a temperature, change the Multiplier back to 1.00 and Offset to zero
        If ((obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            ' Same temperature reset again, for AI5.
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_MULT, 100)
            Call ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 0)
            SendReadParameters()
        End If

        tempstr = "WU " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Str(UnitNames(AI5_Units.SelectedIndex).Unit)

        PushComd("WU", tempstr)
    End Sub

    ''' <summary>
    ''' Refreshes the screen from the shared obj and eepromparameters data. For each channel it
    ''' fills the parameter boxes in display mode only, then writes the engineering value and a raw
    ''' value worked back from it. Only when ParameterChanged has moved does it enable or disable
    ''' channel rows and queue some reads. If a typing pause is active, none of this runs, not even
    ''' the live values.
    ''' </summary>
    Public Sub UpdateForm()

        Dim tempstr As String
        ' Offset and multiplier as returned by GetFloatParameter with 100 as its second argument;
        ' reused for each channel in turn.
        Dim AIoffset As Single
        Dim AImult As Single
        ' Raw value of the channel being processed; reused for each channel.
        Dim tempFloat As Single

        '-----------------------------------------------------------------------
        'EXIT IF DATA IS ALREADY ON SCREEN
        '-----------------------------------------------------------------------
        If SkipUpdateForm = True Then Exit Sub

        '-----------------------------------------------------------------------
        'UPDATE THE PARAMETERS ONLY WHEN NOT EDITING
        '-----------------------------------------------------------------------
        If (AI_Edit.Checked = True) Then
            '-------------------------------------------------------------------
            'Update the AI0 Parameters
            '-------------------------------------------------------------------
            AI0_Name.Text = obj(OBJECT_INDEX_E.AI0).devName
            ' The multiplier is stored in hundredths and divided here, so 250 shows as "2.50". The
            ' offset goes through GetFloatParameter instead.
            AI0_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_0_MULT) / 100, 2)
            AI0_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, 100), 2)
            ' GetUnitIndex turns the unit number held in obj into a list position.
            AI0_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI0).unit)
        End If

        '-----------------------------------------------------------------------
        '//Calculate the AI0 Values
        '-----------------------------------------------------------------------
        AI0_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI0).SingleValue, 2)

        ' The raw value undoes the scaling, raw = (value - offset) / multiplier: with a value of
        ' 52, offset 2 and multiplier 2.5, the box shows 20.000. It is worked out on every
        ' refresh, whatever the toggle state, because it follows the live value.
        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, 100)
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI0).SingleValue - AIoffset
        tempFloat = tempFloat / AImult
        AI0_Raw.Text = FormatNumber(tempFloat, 3)

        'Update Analog Channel Labels
        '-------------------------------------------------------------------
        'Update the AI1 Parameters
        '-------------------------------------------------------------------
        If (AI_Edit.Checked = True) Then
            AI1_Name.Text = obj(OBJECT_INDEX_E.AI1).devName
            AI1_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_1_MULT) / 100, 2)
            AI1_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 100), 2)
            AI1_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI1).unit)
        End If

        '###################################################################
        '//Calculate the AI1 Values
        '###################################################################
        AI1_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI1).SingleValue, 2)

        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 100)
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI1).SingleValue - AIoffset
        tempFloat = tempFloat / AImult
        AI1_Raw.Text = FormatNumber(tempFloat, 3)

        'Update Analog Channel Labels
        '-------------------------------------------------------------------
        'Update the AI2 Parameters
        '-------------------------------------------------------------------
        If (AI_Edit.Checked = True) Then
            AI2_Name.Text = obj(OBJECT_INDEX_E.AI2).devName
            AI2_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_2_MULT) / 100, 2)
            AI2_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 100), 2)
            AI2_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI2).unit)
        End If

        '###################################################################
        '//Calculate the AI2 Values
        '###################################################################

        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 100)
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI2).SingleValue - AIoffset
        tempFloat = tempFloat / AImult
        ' For AI2 the raw box is written before the value box. The order has no effect because
        ' both read the same obj entry.
        AI2_Raw.Text = FormatNumber(tempFloat, 3)

        AI2_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI2).SingleValue, 2)


        'Update Analog Channel Labels
        '-------------------------------------------------------------------
        'Update the AI3 Parameters
        '-------------------------------------------------------------------
        If (AI_Edit.Checked = True) Then
            AI3_Name.Text = obj(OBJECT_INDEX_E.AI3).devName
            AI3_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_3_MULT) / 100, 2)
            AI3_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 100), 2)
            AI3_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI3).unit)
        End If

        'If the unit is a temperature don't show as ADC value
        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 100)
        ' The AI3 raw figure is computed even for a temperature unit, but it is shown only for
        ' other units.
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI3).SingleValue - AIoffset
        tempFloat = tempFloat / AImult

        '###################################################################
        '//Calculate the AI3 Raw ADC Value
        '###################################################################
        If ((obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            ' For temperatures the raw box is cleared to a single space instead of showing a
            ' figure worked back from degrees.
            AI3_Raw.Text = " "
        Else
            AI3_Raw.Text = FormatNumber(tempFloat, 3)
        End If

        '###################################################################
        '//Calculate the AI3 Values
        '###################################################################
        If (obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Then
            ' Even with the unit set to Celsius, the value is converted from Fahrenheit, so obj
            ' holds degrees F in both cases: 68 gives (68 - 32) * 5 / 9 = 20.0. Temperatures show
            ' one decimal, other units two.
            AI3_Value.Text = FormatNumber(((obj(OBJECT_INDEX_E.AI3).SingleValue - 32) * 5 / 9), 1)

        ElseIf (obj(OBJECT_INDEX_E.AI3).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT) Then

            AI3_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI3).SingleValue, 1)
        Else
            AI3_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI3).SingleValue, 2)
        End If

        'Update Analog Channel Labels
        '-------------------------------------------------------------------
        'Update the AI4 Parameters
        '-------------------------------------------------------------------
        'do you want to update parameters?
        If (AI_Edit.Checked = True) Then
            AI4_Name.Text = obj(OBJECT_INDEX_E.AI4).devName
            AI4_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_4_MULT) / 100, 2)
            AI4_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 100), 2)
            AI4_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI4).unit)
        End If

        ' As for AI3, the raw figure is computed whatever the unit and blanked below for
        ' temperatures.
        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 100)
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI4).SingleValue - AIoffset
        tempFloat = tempFloat / AImult

        '###################################################################
        '//Calculate the AI4 Raw ADC Value
        '###################################################################

        If ((obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            AI4_Raw.Text = " "
        Else
            AI4_Raw.Text = FormatNumber(tempFloat, 3)
        End If

        '###################################################################
        '//Calculate the AI4 Values
        '###################################################################

        'If the Unit is Farenheit convert to Celcius, IP Conversions will cause a mis match of units (Degs Fahr EU #64 veris Degs F EU #62, conv to Degs C)
        If ((CheckBitParameter(6, 6) = True) And (CheckBitParameter(6, 1) = True)) Then
            ' When both bit checks (6, 6) and (6, 1) pass, bit (6, 9) alone decides whether AI4 is
            ' converted to Celsius or shown as is, whatever unit obj holds. For example, 77 with
            ' (6, 9) set shows 25.0. Otherwise the unit decides, as for AI3.
            If (CheckBitParameter(6, 9) = True) Then

                AI4_Value.Text = FormatNumber(((obj(OBJECT_INDEX_E.AI4).SingleValue - 32) * 5 / 9), 1)
            Else
                AI4_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI4).SingleValue, 1)
            End If
        Else
            ' Same unit rule as AI3: Celsius converts from the stored Fahrenheit figure,
            ' Fahrenheit shows it unchanged, and both use one decimal.
            If (obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Then

                AI4_Value.Text = FormatNumber(((obj(OBJECT_INDEX_E.AI4).SingleValue - 32) * 5 / 9), 1)

            ElseIf (obj(OBJECT_INDEX_E.AI4).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT) Then

                AI4_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI4).SingleValue, 1)
            Else
                AI4_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI4).SingleValue, 2)
            End If
        End If

        'Note: since we are ool low on Labels, update the Analog Channel 5 Values //
        '-------------------------------------------------------------------
        'Update the AI5 Parameters
        '-------------------------------------------------------------------
        'do you want to update parameters?
        If (AI_Edit.Checked = True) Then
            AI5_Name.Text = obj(OBJECT_INDEX_E.AI5).devName
            AI5_Mult.Text = FormatNumber(eepromparameters(PARAMETERS_INDEX_E.ADD_AI_5_MULT) / 100, 2)
            AI5_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 100), 2)
            AI5_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI5).unit)
        End If
        AIoffset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 100)
        AImult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_MULT, 100)
        tempFloat = obj(OBJECT_INDEX_E.AI5).SingleValue - AIoffset
        tempFloat = tempFloat / AImult

        '###################################################################
        '//Calculate the AI5 Raw ADC Value
        '###################################################################
        If ((obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Or (obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT)) Then
            AI5_Raw.Text = " "
        Else
            AI5_Raw.Text = FormatNumber(tempFloat, 3)
        End If

        '###################################################################
        '//Calculate the AI5 Values
        '###################################################################
        If (CheckBitParameter(6, 6) = True) Then
            ' AI5 needs only bit (6, 6) to let bit (6, 9) decide, one condition fewer than AI4;
            ' otherwise it follows its unit like AI3.
            If (CheckBitParameter(6, 9) = True) Then
                AI5_Value.Text = FormatNumber(((obj(OBJECT_INDEX_E.AI5).SingleValue - 32) * 5 / 9), 1)
            Else
                AI5_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI5).SingleValue, 1)
            End If
        Else
            If (obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_CELSIUS) Then
                AI5_Value.Text = FormatNumber(((obj(OBJECT_INDEX_E.AI5).SingleValue - 32) * 5 / 9), 1)

            ElseIf (obj(OBJECT_INDEX_E.AI5).unit = BACNET_ENGINEERING_UNITS.UNITS_DEGREES_FAHRENHEIT) Then

                AI5_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI5).SingleValue, 1)
            Else
                AI5_Value.Text = FormatNumber(obj(OBJECT_INDEX_E.AI5).SingleValue, 2)
            End If
        End If

        '-----------------------------------------------------------------------
        'CHECK IF PARAMETER CHANGED, IF NOTHING HAS CHANGED EXIT
        '-----------------------------------------------------------------------
        If OldParameterChanged = ParameterChanged Then Exit Sub

        '-----------------------------------------------------------------------
        'if we got this far then Parameter changed
        '-----------------------------------------------------------------------
        OldParameterChanged = ParameterChanged

        'Read in the Present_Value Units
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
        ' Only the AI4 and AI5 units are re-read when parameters change; the other four keep the
        ' units read on load or by the last SAVE.
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))

        'If in Single Zone, don't show user Change AI0 Parameters, only Primary Flow
        If eepromparameters(0) = 20 Then
            ' When parameter 0 is 20, the whole AI0 row is disabled, and AI1 is disabled too only
            ' if bit (6, 12) is set. If that bit is clear, AI1 keeps whatever enabled state it
            ' already had.
            AI0_Name.Enabled = False
            AI0_Raw.Enabled = False
            AI0_Mult.Enabled = False
            AI0_Offset.Enabled = False
            AI0_Value.Enabled = False
            AI0_Units.Enabled = False

            If (CheckBitParameter(6, 12)) Then
                'Disable AI1 and allow AI0 (Primary Flow )to be accessable
                AI1_Name.Enabled = False
                AI1_Raw.Enabled = False
                AI1_Mult.Enabled = False
                AI1_Offset.Enabled = False
                AI1_Value.Enabled = False
                AI1_Units.Enabled = False

            End If
        Else
            'Enable everything except AI0 as long as it is not a damper actuator
            AI0_Name.Enabled = True
            ' Any other value of parameter 0 enables both the AI0 and AI1 rows, undoing an earlier
            ' disable.
            AI0_Raw.Enabled = True
            AI0_Mult.Enabled = True
            AI0_Offset.Enabled = True
            AI0_Value.Enabled = True
            AI0_Units.Enabled = True

            AI1_Name.Enabled = True
            AI1_Raw.Enabled = True
            AI1_Mult.Enabled = True
            AI1_Offset.Enabled = True
            AI1_Value.Enabled = True
            AI1_Units.Enabled = True

        End If

        '-----------------------------------------------------------------------
        'If DAT is not required by the model, remove the DAT from the AI list, done on
        'setting of the inputs when the controller model is selected.
        '-----------------------------------------------------------------------
        If (Unit_Model = 0) Or (Unit_Model = 3) Or (Unit_Model = 1) Or (Unit_Model = 13) Or (Unit_Model = 12) Then
            ' Models 0, 1, 3, 12 and 13 disable the AI2 row; every other model enables it.
            AI2_Name.Enabled = False
            AI2_Raw.Enabled = False
            AI2_Mult.Enabled = False
            AI2_Offset.Enabled = False
            AI2_Value.Enabled = False
            AI2_Units.Enabled = False
        Else
            ' Enabling here undoes a disable left from an earlier model value once
            ' ParameterChanged moves again.
            AI2_Name.Enabled = True
            AI2_Raw.Enabled = True
            AI2_Mult.Enabled = True
            AI2_Offset.Enabled = True
            AI2_Value.Enabled = True
            AI2_Units.Enabled = True

        End If

        '-----------------------------------------------------------------------
        'If AI4 (Supply Discharge Temp) is disabled, remove it from the AI list
        '-----------------------------------------------------------------------
        If (CheckBitParameter(9, 8) = True) Then
            ' Bit (9, 8) disables the AI4 row and queues a fresh name read for it. Clearing the
            ' bit re-enables the row on the next parameter change.
            AI4_Name.Enabled = False
            AI4_Raw.Enabled = False
            AI4_Mult.Enabled = False
            AI4_Offset.Enabled = False
            AI4_Value.Enabled = False
            AI4_Units.Enabled = False

            'Change AI4 to Default, so that the Analog Alarm will not be triggered
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
        Else
            AI4_Name.Enabled = True
            AI4_Raw.Enabled = True
            AI4_Mult.Enabled = True
            AI4_Offset.Enabled = True
            AI4_Value.Enabled = True
            AI4_Units.Enabled = True
        End If

        If (CheckBitParameter(9, 9) = True) Then
            ' Bit (9, 9) does the same for AI5: its row is disabled and a name read is queued.
            AI5_Name.Enabled = False
            AI5_Raw.Enabled = False
            AI5_Mult.Enabled = False
            AI5_Offset.Enabled = False
            AI5_Value.Enabled = False
            AI5_Units.Enabled = False

            'Change AI5 to Default, so that the Analog Alarm will not be triggered
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))

        Else
            AI5_Name.Enabled = True
            AI5_Raw.Enabled = True
            AI5_Mult.Enabled = True
            AI5_Offset.Enabled = True
            AI5_Value.Enabled = True
            AI5_Units.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Ends the typing pause. The timer is not turned off here, so it keeps ticking until Enter in
    ''' Analog_KeyPress disables it, and a pause can end at any tick, however recently a key was
    ''' pressed.
    ''' </summary>
    Private Sub SkipUpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkipUpdateTimer.Tick
        SkipUpdateForm = False
    End Sub

    ''' <summary>
    ''' A click on the form or its group box brings the window in front of the other child windows;
    ''' a double click sends it behind them.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, AI_Group.Click
        Me.BringToFront()
    End Sub

    Private Sub frmAnalogInputs_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AI_Group.DoubleClick, Me.DoubleClick
        Me.SendToBack()
    End Sub
End Class
