' Rewrites the configuration whenever the model series selection changes, using a long, ordered
' series of numbered parameter writes, bit-flag edits and named commands. ModelSelectionChange
' first marks the page as busy, resets and closes the related forms, and applies writes shared by
' every model. It then picks a block of values by ModelSeriesDropBox.SelectedIndex, and after that
' applies more branches keyed on the dropdown's exact item text. Each run of SetBitParameter and
' ClearBitParameter calls is followed by a ChangeParameterValue call that passes the matching
' eepromparameters word, so the edited word is written as one value. SkipSave is raised for the
' bulk writes and lowered only before the last parameter write and the closing
' DelaySendReadParameters call.
Partial Public Class frmConfiguration
    ''' <summary>
    ''' Runs the whole sequence in one pass with no early exit. A later write to the same parameter
    ''' replaces an earlier one, so where a write sits decides which value survives. For example,
    ''' parameter 17 is written as 20 for every model and then as 4 for "PC" and "WP (Pool)".
    ''' </summary>
    Public Sub ModelSelectionChange()
        'make appropriate changes:
        frmJALNODEXMain.ParametersLED.Image = RedOn16.Image
        ' Both status images are switched to RedOn16's image and the tabs are disabled before any
        ' write, so the page cannot be edited while values are sent. Nothing in this method turns
        ' the tabs back on or restores the caption.
        ParametersLED.Image = RedOn16.Image
        ConfigurationTabs.Enabled = False

        Me.Text = "Configuration Page - Updating Control Board..."

        ' Parameters 43 and 49 are written as 10 here and again with the same value after the
        ' model Select, so every model path ends with 10 in both.
        ChangeParameterValue(80, 15)
        ChangeParameterValue(43, 10)
        ChangeParameterValue(49, 10)

        ' PerformClick raises each reset button's Click handler on frmAlarms, so both stages are
        ' reset through the form's own handlers before the form is closed.
        frmAlarms.ResetStage1Button.PerformClick()
        frmAlarms.ResetStage2Button.PerformClick()
        frmAlarms.Close()

        ' The series and setpoint forms are closed so that none of them stays open across the
        ' change of model.
        frmSeries_Residential.Close()
        frmSeries_ComW.Close()

        frmSetpointControl.Close()

        ' These edits to parameters 9 and 6 come before the Select, so they are carried by the
        ' ChangeParameterValue(9, ...) and ChangeParameterValue(6, ...) writes inside the chosen
        ' case. Parameter 9 is written only inside the cases; parameter 6 is written again after
        ' them.
        SetBitParameter(9, 0)
        SetBitParameter(9, 3)


        ClearBitParameter(9, 9)
        ClearBitParameter(9, 8)

        ClearBitParameter(6, 7)
        ClearBitParameter(6, 14)
        ClearBitParameter(6, 11)

        ' Str puts a leading space before a non-negative number, so an index n becomes " n"; Trim
        ' removes the space, giving text such as "WN n AI2". AI2 first gets its plain name and
        ' unit 5. Cases 0, 1, 3, 7, 8 and 9 then rename it, while cases 2, 4, 10, 11, 12, 13, 14
        ' and 15 keep this name.
        PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " AI2")
        PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

        ' SkipSave stays True through the case blocks and all the shared writes below. It is
        ' lowered just before the final write of parameter 54.
        SkipSave = True
        ' The test is on the exact item text. "PC" and "WP (Pool)" allow IDFLOMaxCount up to 6 and
        ' IDFLOCountReduceTime down to 1. Every other item gets 3 and 2.
        If ModelSeriesDropBox.SelectedItem = "PC" Or ModelSeriesDropBox.SelectedItem = "WP (Pool)" Then
            IDFLOMaxCount.Maximum = 6
            IDFLOCountReduceTime.Minimum = 1
        Else
            IDFLOMaxCount.Maximum = 3
            IDFLOCountReduceTime.Minimum = 2
        End If

        ' Branches on the item's position in the list, not its text. Reordering or inserting
        ' dropdown items therefore changes which block runs, while the text-keyed branches below
        ' still follow the names. Indices 5 and 6, -1 when nothing is selected, and anything past
        ' 15 match no case and skip every write in this Select.
        Select Case ModelSeriesDropBox.SelectedIndex
            ' Index 0 renames AI2 to Condensate_Alarm and writes 100 and 0 to parameters 114 and
            ' 115. It does not write parameters 71 or 203, so they keep their current values.
            ' Index 3 is identical to this block except for parameters 0 and 1.
            Case 0
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 0)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 400)
                ' Only indices 0 to 3 write -7 to parameter 26; every other index leaves it as it
                ' was.
                ChangeParameterValue(26, -7)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ' The bit calls above are followed by this write of eepromparameters(6) as it now
                ' stands, which also includes bits 7, 14 and 11 cleared before the Select. Bit 6
                ' of parameter 6 is not edited for index 0.
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ' Bits 0 to 7 of parameter 8 are all cleared before the word is written; no higher
                ' bit is edited here.
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ' For index 0, bit 2 is the only bit of parameter 9 set among those edited here.
                ' Bits 0 and 3, set before the Select, also stay set, and bits 8 and 9 stay clear.
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 1 differs from index 0 in these ways: parameter 0 is 1 and 11 is 2, 71 = 122
            ' and 203 = 350 are written, bit 6 of parameter 6 is cleared, bit 3 of parameter 7 is
            ' set, and bits 4 and 5 of parameter 9 are set.
            Case 1
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 1)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 350)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ' The bit edits to parameter 7 after the Select never touch bit 3. So the bit set
                ' here stays set when parameter 7 is written again at the end.
                SetBitParameter(7, 3)
                ChangeParameterValue(7, eepromparameters(7))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 2 does not rename AI2 and does not write parameters 114 and 115. It sets bit 0
            ' of parameter 6 where indices 0, 1 and 3 clear it, uses 203 = 200, and writes 0 to
            ' parameter 30 and 30 to parameter 62.
            Case 2
                ChangeParameterValue(0, 2)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 200)

                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 30)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 3 matches index 0 value for value, except that parameters 0 and 1 both get 3
            ' instead of 0 and 8.
            Case 3
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")


                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 3)
                ChangeParameterValue(1, 3)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(26, -7)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Indices 4, 10 and 11 share one block, and the inner If picks the values that differ.
            ' For example, index 11 writes 8 to parameter 0, 0 to parameter 2, and 6 and 1 to
            ' parameters 40 and 41, and clears bit 12 of parameter 6. Index 10 takes the Else
            ' path: 17, 3, 2 and 3, with the bit set.
            Case 4, 10, 11
                If ModelSeriesDropBox.SelectedIndex = 4 Then
                    ChangeParameterValue(0, 9)
                    ChangeParameterValue(2, 1)
                    ChangeParameterValue(40, 2)
                    ChangeParameterValue(41, 3)
                    SetBitParameter(6, 12)
                ElseIf ModelSeriesDropBox.SelectedIndex = 11 Then
                    ChangeParameterValue(0, 8)
                    ChangeParameterValue(2, 0)
                    ChangeParameterValue(40, 6)
                    ChangeParameterValue(41, 1)
                    ClearBitParameter(6, 12)
                Else
                    ChangeParameterValue(0, 17)
                    ChangeParameterValue(2, 3)
                    ChangeParameterValue(40, 2)
                    ChangeParameterValue(41, 3)
                    SetBitParameter(6, 12)
                End If
                ' Bit 12 is already decided by the If above, so the write of eepromparameters(6)
                ' carries whichever state that branch chose, along with these common edits.
                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                ChangeParameterValue(6, eepromparameters(6))

                ChangeParameterValue(1, 8)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(203, 350)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ' Bit 2 of parameter 8 follows obj(13).BoolValue instead of always being cleared:
                ' True leaves it cleared and False sets it. Indices 9, 12 and 13 use the same
                ' rule.
                If (obj(13).BoolValue = True) Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ' Bits 1 and 2 of parameter 9 are cleared and bits 4 to 7 are set. Together with
                ' bits 0 and 3 set before the Select, the word ends with bits 0 and 3 to 7 set.
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ' Parameters 40 and 41 are not written in this list because the If above already
                ' wrote them per index. These indices write 0 to parameters 32 and 30, 2 to 59,
                ' and 30 to both 61 and 62.
                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)
                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)
                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)
                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 30)
                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 7 writes 12 to parameter 0 and is the only case that writes parameters 206 and
            ' 210. It clears bits 12 and 10 of parameter 6 but never edits bit 0, so bit 0 keeps
            ' the state it already had.
            Case 7
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 12)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(206, 2)
                ChangeParameterValue(210, 10)
                ChangeParameterValue(203, 350)

                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 12)
                ClearBitParameter(6, 10)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ' Bit 5 is the only bit set among those edited here, so parameter 9 ends with bits
                ' 0, 3 and 5 set.
                ClearBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ' Index 7 uses 6 and 1 for parameters 40 and 41, the same pair that index 11 uses.
                ChangeParameterValue(40, 6)
                ChangeParameterValue(41, 1)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 8 writes 13 to parameter 0 and is the only case that writes none of parameters
            ' 26, 71 and 203. It also writes 46, 47 and 48, which the shared writes after the
            ' Select repeat with the same values 30, 2 and 3.
            Case 8
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 13)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 400)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)
                ChangeParameterValue(46, 30)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)
                ChangeParameterValue(47, 2)
                ChangeParameterValue(48, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)

                ' Only index 8 writes 0 to parameters 38 and 42 and 5 to parameters 89 and 90.
                ' Parameter 94 gets 600, as it does for index 9.
                ChangeParameterValue(38, 0)
                ChangeParameterValue(42, 0)

                ChangeParameterValue(89, 5)
                ChangeParameterValue(90, 5)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 600)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Index 9 combines several patterns: bit 3 of parameter 7 as for index 1, the
            ' obj(13)-driven bit 2 of parameter 8, and the parameter 9 bit pattern of indices 4,
            ' 10 and 11. Parameter 203 gets 275, as it does for index 15.
            Case 9
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(114, 100)
                ChangeParameterValue(115, 0)
                ChangeParameterValue(0, 15)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(203, 275)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                SetBitParameter(7, 3)
                ChangeParameterValue(7, eepromparameters(7))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                If (obj(13).BoolValue = True) Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 600)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Index 12, like index 14 below, writes 1000 and 0 to parameters 111 and 112 and
            ' renames AI1 to Stage2_Current with unit 3. AI2 keeps the name given before the
            ' Select.
            Case 12
                ChangeParameterValue(111, 1000)
                ChangeParameterValue(112, 0)
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")          'No condensate alarm
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")

                ChangeParameterValue(0, 18)
                ChangeParameterValue(1, 9)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 5)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 500)
                ChangeParameterValue(71, 162)
                ChangeParameterValue(203, 200)

                SetBitParameter(6, 12)
                SetBitParameter(6, 0)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ' The bits are edited in a different order here, but each bit is edited once, so
                ' the result matches index 13: bits 0, 1 and 3 to 7 cleared and bit 2 set from
                ' obj(13).BoolValue.
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 6)
                If (obj(13).BoolValue = True) Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                SetBitParameter(9, 1)
                ' Index 12 sets bit 1 of parameter 9, which only index 14 also does. With the bits
                ' set before the Select, the word ends with bits 0, 1 and 3 to 7 set.
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)

                ' Several of index 12's values appear in no other case: 2 for parameter 90, 250
                ' for 94 and 95, 200 for 96, and 6 for parameter 5. Only indices 14 and 15 share
                ' its 10 for parameters 38 and 42.
                ChangeParameterValue(38, 10)
                ChangeParameterValue(42, 10)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 2)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 250)

                ChangeParameterValue(95, 250)
                ChangeParameterValue(96, 200)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 6)
            ' Index 13 writes 19 to parameter 0 and 3 to parameter 3, and clears bit 12 of
            ' parameter 6. It shares 500 for parameters 93 and 94 with indices 14 and 15, and is
            ' the only case that writes 6 to parameter 4.
            Case 13
                ChangeParameterValue(0, 19)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(3, 3)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 162)
                ChangeParameterValue(203, 200)
                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                'reset inlet gas pressure
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                If (obj(13).BoolValue = True) Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 30)

                ChangeParameterValue(38, 5)
                ChangeParameterValue(42, 5)

                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 500)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)

                ChangeParameterValue(4, 6)
                ChangeParameterValue(5, 8)

            ' Indices 14 and 15 share one block. Index 14 writes 20, 14, 132 and 350 to parameters
            ' 0, 1, 71 and 203 and renames AI1 the way index 12 does. Index 15 writes 21, 22, 122
            ' and 275 and leaves AI1 as it is.
            Case 14, 15
                If ModelSeriesDropBox.SelectedIndex = 14 Then
                    ChangeParameterValue(0, 20)
                    ChangeParameterValue(1, 14)
                    ChangeParameterValue(71, 132)
                    ChangeParameterValue(203, 350)

                    ChangeParameterValue(111, 1000)
                    ChangeParameterValue(112, 0)
                    PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")          'No condensate alarm
                    PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")
                Else
                    ChangeParameterValue(0, 21)
                    ChangeParameterValue(1, 22)
                    ChangeParameterValue(71, 122)
                    ChangeParameterValue(203, 275)
                End If

                ClearBitParameter(6, 12)
                SetBitParameter(6, 0)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ChangeParameterValue(6, eepromparameters(6))

                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 500)

                ' Bits 0, 2, 3, 4 and 6 of parameter 8 are set. Bits 1, 5 and 7 are not edited in
                ' this block, so they keep their cached state when the word is written.
                SetBitParameter(8, 0)
                SetBitParameter(8, 4)
                SetBitParameter(8, 6)
                SetBitParameter(8, 2)
                SetBitParameter(8, 3)
                ChangeParameterValue(8, eepromparameters(8))

                'T3 Display
                If ModelSeriesDropBox.SelectedIndex = 14 Then
                    SetBitParameter(9, 1)
                Else
                    ClearBitParameter(9, 1)
                End If
                ' Bit 1 of parameter 9 is set for index 14 and cleared for index 15 by the If
                ' above. The rest of the bit pattern is the same as for index 13.
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ' Parameter 34 gets 4 here and 6 in every other case. Parameters 95 and 96 are not
                ' written by this block, so they keep their previous values.
                ChangeParameterValue(34, 4)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)

                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)

                ChangeParameterValue(38, 10)
                ChangeParameterValue(42, 10)

                ChangeParameterValue(89, 6)
                ChangeParameterValue(90, 6)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 500)
                ChangeParameterValue(94, 500)

                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
        End Select

        ' These writes run for every index, including those with no case. Because they come after
        ' the Select, they override any case that wrote the same parameters.
        ChangeParameterValue(46, 30)
        ChangeParameterValue(47, 2)
        ChangeParameterValue(48, 3)
        ChangeParameterValue(43, 10)
        ChangeParameterValue(44, 3)
        ChangeParameterValue(45, 3)
        ChangeParameterValue(49, 10)
        ChangeParameterValue(50, 3)
        ChangeParameterValue(51, 3)
        ChangeParameterValue(17, 20)

        ' The exact item text picks the values for parameters 12 to 16. "WH (High Temp)" and "WC
        ' (Cascade)" get 140, 10, 140, 10 and 130, and every other item outside these two branches
        ' gets 104, 10, 102, 10 and 90. "PC" and "WP (Pool)" get 80, 2 and 80 for 12 to 14 and 80
        ' for 16, leave 15 unwritten, and replace the 20 just written to parameter 17 with 4.
        If ModelSeriesDropBox.SelectedItem = "WH (High Temp)" Or ModelSeriesDropBox.SelectedItem = "WC (Cascade)" Then
            ChangeParameterValue(12, 140)
            ChangeParameterValue(13, 10)
            ChangeParameterValue(14, 140)
            ChangeParameterValue(15, 10)
            ChangeParameterValue(16, 130)
        ElseIf ModelSeriesDropBox.SelectedItem = "PC" Or ModelSeriesDropBox.SelectedItem = "WP (Pool)" Then
            ChangeParameterValue(12, 80)
            ChangeParameterValue(13, 2)
            ChangeParameterValue(14, 80)
            ChangeParameterValue(16, 80)
            ChangeParameterValue(17, 4)
        Else
            ChangeParameterValue(12, 104)
            ChangeParameterValue(13, 10)
            ChangeParameterValue(14, 102)
            ChangeParameterValue(15, 10)
            ChangeParameterValue(16, 90)
        End If

        ChangeParameterValue(23, 20)
        ' Only the exact text "PC" gets 80. "WP (Pool)" is grouped with "PC" above but gets 70
        ' here.
        If ModelSeriesDropBox.SelectedItem = "PC" Then
            ChangeParameterValue(105, 80)
        Else
            ChangeParameterValue(105, 70)
        End If

        ChangeParameterValue(73, 2500)
        ChangeParameterValue(74, 1100)

        ChangeParameterValue(75, 1500)
        ChangeParameterValue(76, 1900)
        ChangeParameterValue(77, 1900)
        ChangeParameterValue(78, 1500)
        ChangeParameterValue(79, 1900)

        ' For "PC", parameters 24 and 25 are 0, parameter 10 is 2 and bit 6 of parameter 7 is set.
        ' Every other item gets 60, 20, 1 and a cleared bit 6.
        If ModelSeriesDropBox.SelectedItem = "PC" Then
            ChangeParameterValue(24, 0)
            ChangeParameterValue(25, 0)
            ChangeParameterValue(10, 2)
            SetBitParameter(7, 6)
        Else
            ChangeParameterValue(24, 60)
            ChangeParameterValue(25, 20)
            ChangeParameterValue(10, 1)
            ClearBitParameter(7, 6)
        End If
        ' These edits fix bits 4 to 13 of parameter 7 for every model. Bit 3, set by indices 1 and
        ' 9, is not touched and carries into the write of eepromparameters(7) below.
        ClearBitParameter(7, 7)
        SetBitParameter(7, 4)
        SetBitParameter(7, 5)

        ClearBitParameter(7, 8)
        ClearBitParameter(7, 9)
        ClearBitParameter(7, 10)
        SetBitParameter(7, 12)
        SetBitParameter(7, 13)
        ClearBitParameter(7, 11)

        ' Parameter 7 is written once here with all its bits. Parameter 6 is then written a second
        ' time so that the bit 13 clear is included. For indices with no case, this is the only
        ' write of parameter 6, and it carries the bit 7, 14 and 11 clears made before the Select.
        ChangeParameterValue(7, eepromparameters(7))
        ClearBitParameter(6, 13)
        ChangeParameterValue(6, eepromparameters(6))

        ' Both branches write 2500 to parameter 156. The only difference is that every item except
        ' "W-WH Commercial" also gets the SendBoolean sequence.
        If ModelSeriesDropBox.SelectedItem = "W-WH Commercial" Then
            ChangeParameterValue(156, 2500)
        Else
            ChangeParameterValue(156, 2500)

            ' For each of L5 and L6, an OS True and an OP False are sent; then OS is sent False
            ' for both. The OS flags therefore end False after briefly being True.
            SendBoolean("OS", "L5", True)
            SendBoolean("OP", "L5", False)
            SendBoolean("OS", "L6", True)
            SendBoolean("OP", "L6", False)

            SendBoolean("OS", "L5", False)
            SendBoolean("OS", "L6", False)

        End If

        ' The exact texts "ATF" and "TF" get 0 for parameter 52; every other item gets 5.
        If ModelSeriesDropBox.SelectedItem = "ATF" Or ModelSeriesDropBox.SelectedItem = "TF" Then
            ChangeParameterValue(52, 0)
        Else
            ChangeParameterValue(52, 5)
        End If

        ' The check box is cleared before Manual_Override_Mode is called, so that routine runs
        ' with Checked already False. When override is not checked, nothing is called.
        If frmJALNODEXMain.ManualOverrideButton.Checked Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If

        ' These run for every model: parameters 108 and 109 get 1000 and 0, and AI0 is renamed
        ' Stage1_Current with unit 3. Indices 12 and 14 follow the same pattern for AI1 with
        ' parameters 111 and 112.
        ChangeParameterValue(108, 1000)
        ChangeParameterValue(109, 0)
        PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI0)) & " Stage1_Current")
        PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI0)) & " 3")
        ' Matching is on the exact item text. "W", "WP (Pool)", "EMW" and "TF" get the 2 and 1
        ' values; every model not named here falls to Case Else and gets the 8 and 4 values.
        Select Case ModelSeriesDropBox.SelectedItem
            ' The first three groups write identical values and differ from the other groups only
            ' in parameters 171, 172, 166 and 177, where they write 4, 2, 4 and 2. For example,
            ' "PC" is not listed in any group, so it takes Case Else.
            Case "ATA", "ATF", "ATW"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "WC (Cascade)"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "W-WH Commercial"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "W", "WP (Pool)", "EMW", "TF"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 2)
                ChangeParameterValue(172, 1)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 2)
                ChangeParameterValue(177, 1)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case Else
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 8)
                ChangeParameterValue(172, 4)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 8)
                ChangeParameterValue(177, 4)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
        End Select

        ' Both triples are written for every model: parameters 132 to 134 and 135 to 137 each get
        ' 4, 40 and 0.
        ChangeParameterValue(132, 4)
        ChangeParameterValue(133, 40)
        ChangeParameterValue(134, 0)
        ChangeParameterValue(135, 4)
        ChangeParameterValue(136, 40)
        ChangeParameterValue(137, 0)

        ' SkipSave goes back to False before parameter 54 is written. So this write, unlike the
        ' bulk writes made since the flag was raised, happens with the flag False.
        SkipSave = False
        ChangeParameterValue(54, 0)
        ' ResetPerformed is cleared and DelaySendReadParameters is called last, after every write
        ' and command above has been issued.
        ResetPerformed = False
        DelaySendReadParameters()
    End Sub
End Class
