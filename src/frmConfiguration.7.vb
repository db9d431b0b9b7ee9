' Rebuilds the choices in the outdoor and indoor fluid mix drop-downs from values in the form's
' eepromparameters array. Each box has its own selector: element 32 for outdoor and element 30 for
' indoor. Both boxes also read element 3. The selector decides whether the box is disabled with
' one blank entry or enabled, and element 3 then sets the length of a list of multiples of 5, from
' 5 up to at most 50. Both methods only read the array and write the controls, so they must be
' called again after those elements change. Outside the disabling values, both methods use the
' same table of upper limits.
Option Explicit On
Option Strict On

Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region "Configuration methods"
    ''' <summary>
    ''' Branches are tested top to bottom and the first match wins. Selector values 0, 5 and 7
    ''' disable the box. Values 1 to 4, paired with element 3 values 0 to 4, each give a list that
    ''' starts at 5 and rises in steps of 5. Any other pair, such as a selector of 6 or element 3
    ''' equal to 5, matches no branch and leaves the items and Enabled state from the previous call
    ''' in place.
    ''' </summary>
    Public Sub LoadOutdoorFluidMixRange()


        ' In the disabling branches the list is cleared and refilled with one blank item before
        ' Enabled is turned off, so the box still holds exactly one entry rather than none.
        If (eepromparameters(32) = 0) Then
            ' Clearing the items also discards any current selection, so a caller that wants to
            ' keep a previously chosen value has to select it again after this method returns.
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add(" ")
            OutdoorFluidMixDropBox.Enabled = False
        ElseIf (eepromparameters(32) = 5) Then
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add(" ")
            OutdoorFluidMixDropBox.Enabled = False
        ElseIf (eepromparameters(32) = 7) Then
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add(" ")
            OutdoorFluidMixDropBox.Enabled = False
        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 0) Then
            ' In the enabled branches Enabled is set before the list is rebuilt, the reverse of
            ' the disabling branches. Nothing here depends on that order.
            OutdoorFluidMixDropBox.Enabled = True
            ' Selector 1 with element 3 equal to 0 yields ten entries, 5 through 50. Each item's
            ' index is its value divided by 5, minus 1, so "25" sits at index 4.
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")
            OutdoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(32) = 1 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Element 3 values 1 and 4 always share a branch and a list. For selector 1 that list
            ' stops at 35, seven entries.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")

        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 2) Then
            ' For selector 1, element 3 equal to 2 gives the same ten-entry list as 0. Under
            ' selectors 2 and 4 the two values differ, ending at 45 for 0 but 40 for 2.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")
            OutdoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 3) Then
            ' Element 3 equal to 3 leaves the single choice "5" under every enabled selector, so
            ' the box is enabled but offers nothing else to pick.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 0) Then
            ' Selector 2 lowers each limit compared with selector 1: 45 for element 3 = 0, 30 for
            ' 1 or 4, 40 for 2, and 5 for 3.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")


        ElseIf (eepromparameters(32) = 2 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' VB And and Or evaluate both operands, so element 3 is read here even when the
            ' selector test alone already fails. Both operands are plain array reads, so this
            ' changes nothing.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 2) Then
            ' Eight entries, 5 through 40. This limit for element 3 = 2 is shared only by
            ' selectors 2 and 4.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 3) Then
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 0) Then
            ' Selector 3 gives the shortest lists. The top entries are 30, 25, 30 and 5 for
            ' element 3 = 0, 1 or 4, 2 and 3.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(32) = 3 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Five entries, 5 through 25. This is the only branch whose list ends at 25.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")

        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 2) Then
            ' Under selector 3, element 3 = 2 gives the same six entries as element 3 = 0.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 3) Then
            ' As with every other enabled selector, element 3 = 3 reduces the list to "5" alone.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 0) Then
            ' Selector 4 repeats the limits of selector 2 exactly: 45, 30, 40 and 5. Changing one
            ' of these branches without the other makes the two selectors diverge.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")

        ElseIf (eepromparameters(32) = 4 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Six entries, 5 through 30, the same as selector 2 with element 3 = 1 or 4.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 2) Then
            ' Eight entries ending at 40, matching selector 2 with element 3 = 2.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 3) Then
            ' This is the last branch. An element 3 value outside 0 to 4 falls past it with no
            ' change to the box.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
        End If




    End Sub

    ''' <summary>
    ''' Builds the indoor list from element 30 and element 3, using the same limit table as
    ''' LoadOutdoorFluidMixRange. Only 0 and 6 disable this box. Element 30 values of 5 and 7, which
    ''' disable the outdoor box, match no branch here and leave the indoor box as it was.
    ''' </summary>
    Public Sub LoadIndoorFluidMixRange()


        ' As in the outdoor method, disabling clears the list and adds one blank item before
        ' Enabled is turned off, so the box keeps a single placeholder entry.
        If (eepromparameters(30) = 0) Then
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add(" ")
            IndoorFluidMixDropBox.Enabled = False
        ElseIf (eepromparameters(30) = 6) Then
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add(" ")
            IndoorFluidMixDropBox.Enabled = False
        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 0) Then
            ' Element 30 = 1 with element 3 = 0 gives ten items, 5 to 50. With element 3 = 1 or 4
            ' the same selector stops at 35.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
            IndoorFluidMixDropBox.Items.Add("50")


        ElseIf (eepromparameters(30) = 1 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")

        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 2) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
            IndoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 3) Then
            ' Element 3 = 3 offers only "5", the same as in the outdoor method.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 0) Then
            ' Selector 2 caps the list at 45, 30, 40 and 5 for element 3 = 0, 1 or 4, 2 and 3,
            ' mirroring the outdoor method.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")


        ElseIf (eepromparameters(30) = 2 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Both operands of And and Or are evaluated, so element 3 is always read, but only its
            ' values 1 and 4 select this six-entry list.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 2) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 3) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 0) Then
            ' Selector 3 gives the lowest limits: 30, 25, 30 and 5. For example, element 30 = 3
            ' with element 3 = 1 yields five items ending at "25".
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(30) = 3 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")

        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 2) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 3) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 0) Then
            ' Selector 4 repeats selector 2's limits. The outdoor method makes the same pairing,
            ' so keeping these two tables aligned keeps both boxes consistent.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")

        ElseIf (eepromparameters(30) = 4 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")

        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 2) Then
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 3) Then
            ' Final branch. An element 3 value outside 0 to 4 passes every test and leaves the
            ' indoor box untouched.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
        End If


    End Sub

#End Region

End Class
