''' <summary>
''' Shows two jumper words, eepromparameters entries 6 and 7, each as a raw value plus sixteen
''' labels reading 1 or 0, one per bit index. On load the form attaches itself to frmJALNODEXMain as
''' an MDI child. UpdateForm reads nothing from the device itself: it only copies what
''' eepromparameters and CheckBitParameter report at the moment it runs, so it has to be called
''' again whenever those values change. Clicking the form raises it and double-clicking lowers it
''' among the other MDI children.
''' </summary>
Public Class frmJumpers
    ''' <summary>
    ''' frmJALNODEXMain must be an MDI container, or setting MdiParent throws.
    ''' </summary>
    Private Sub Jumpers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Put myself as MDI parent (required in order to be treated as MDI child)
        Me.MdiParent = frmJALNODEXMain
    End Sub

    ''' <summary>
    ''' Refreshes every label from shared module state and keeps no state of its own, so calling it
    ''' more than once is harmless and the last call wins. Each If sets its label to 1 exactly when
    ''' CheckBitParameter returns True for that entry and bit index, and sets it to 0 otherwise.
    ''' </summary>
    Public Sub UpdateForm()

        ' Shows the raw stored value of entry 6 next to its bit breakdown, so a mismatch between
        ' the two is visible on screen.
        JumpersValue.Text = eepromparameters(6)
        ' The Integer 1 or 0 is converted implicitly to the text "1" or "0" for the label.
        If CheckBitParameter(6, 0) = True Then
            J1Bit0.Text = 1
        Else : J1Bit0.Text = 0
        End If
        If CheckBitParameter(6, 1) = True Then
            J1Bit1.Text = 1
        Else : J1Bit1.Text = 0
        End If
        If CheckBitParameter(6, 2) = True Then
            J1Bit2.Text = 1
        Else : J1Bit2.Text = 0
        End If
        If CheckBitParameter(6, 3) = True Then
            J1Bit3.Text = 1
        Else : J1Bit3.Text = 0
        End If
        If CheckBitParameter(6, 4) = True Then
            J1Bit4.Text = 1
        Else : J1Bit4.Text = 0
        End If
        If CheckBitParameter(6, 5) = True Then
            J1Bit5.Text = 1
        Else : J1Bit5.Text = 0
        End If
        If CheckBitParameter(6, 6) = True Then
            J1Bit6.Text = 1
        Else : J1Bit6.Text = 0
        End If
        If CheckBitParameter(6, 7) = True Then
            J1Bit7.Text = 1
        Else : J1Bit7.Text = 0
        End If
        If CheckBitParameter(6, 8) = True Then
            J1Bit8.Text = 1
        Else : J1Bit8.Text = 0
        End If
        If CheckBitParameter(6, 9) = True Then
            J1Bit9.Text = 1
        Else : J1Bit9.Text = 0
        End If
        If CheckBitParameter(6, 10) = True Then
            J1Bit10.Text = 1
        Else : J1Bit10.Text = 0
        End If
        If CheckBitParameter(6, 11) = True Then
            J1Bit11.Text = 1
        Else : J1Bit11.Text = 0
        End If
        If CheckBitParameter(6, 12) = True Then
            J1Bit12.Text = 1
        Else : J1Bit12.Text = 0
        End If
        If CheckBitParameter(6, 13) = True Then
            J1Bit13.Text = 1
        Else : J1Bit13.Text = 0
        End If
        If CheckBitParameter(6, 14) = True Then
            J1Bit14.Text = 1
        Else : J1Bit14.Text = 0
        End If
        ' Bit index 15 is the highest index checked, so sixteen labels cover indices 0 through 15
        ' of the entry.
        If CheckBitParameter(6, 15) = True Then
            J1Bit15.Text = 1
        Else : J1Bit15.Text = 0
        End If

        ' Entry 7 follows the same pattern as entry 6, and each label J2BitN mirrors bit index N
        ' of this entry.
        Jumpers2Value.Text = eepromparameters(7)
        If CheckBitParameter(7, 0) = True Then
            J2Bit0.Text = 1
        Else : J2Bit0.Text = 0
        End If
        If CheckBitParameter(7, 1) = True Then
            J2Bit1.Text = 1
        Else : J2Bit1.Text = 0
        End If
        If CheckBitParameter(7, 2) = True Then
            J2Bit2.Text = 1
        Else : J2Bit2.Text = 0
        End If
        If CheckBitParameter(7, 3) = True Then
            J2Bit3.Text = 1
        Else : J2Bit3.Text = 0
        End If
        If CheckBitParameter(7, 4) = True Then
            J2Bit4.Text = 1
        Else : J2Bit4.Text = 0
        End If
        If CheckBitParameter(7, 5) = True Then
            J2Bit5.Text = 1
        Else : J2Bit5.Text = 0
        End If
        If CheckBitParameter(7, 6) = True Then
            J2Bit6.Text = 1
        Else : J2Bit6.Text = 0
        End If
        If CheckBitParameter(7, 7) = True Then
            J2Bit7.Text = 1
        Else : J2Bit7.Text = 0
        End If
        If CheckBitParameter(7, 8) = True Then
            J2Bit8.Text = 1
        Else : J2Bit8.Text = 0
        End If
        If CheckBitParameter(7, 9) = True Then
            J2Bit9.Text = 1
        Else : J2Bit9.Text = 0
        End If
        If CheckBitParameter(7, 10) = True Then
            J2Bit10.Text = 1
        Else : J2Bit10.Text = 0
        End If
        If CheckBitParameter(7, 11) = True Then
            J2Bit11.Text = 1
        Else : J2Bit11.Text = 0
        End If
        If CheckBitParameter(7, 12) = True Then
            J2Bit12.Text = 1
        Else : J2Bit12.Text = 0
        End If
        If CheckBitParameter(7, 13) = True Then
            J2Bit13.Text = 1
        Else : J2Bit13.Text = 0
        End If
        If CheckBitParameter(7, 14) = True Then
            J2Bit14.Text = 1
        Else : J2Bit14.Text = 0
        End If
        ' Together with the first block, this ends the 32 label updates, sixteen for each entry.
        If CheckBitParameter(7, 15) = True Then
            J2Bit15.Text = 1
        Else : J2Bit15.Text = 0
        End If
    End Sub

#Region " My click procedures "
    ''' <summary>
    ''' Raises this child above its sibling windows inside the MDI parent.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub
    ''' <summary>
    ''' Lowers this child below its siblings inside the MDI parent. Because a double-click also
    ''' produces a Click event, the form is raised first and then sent back.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub
#End Region

End Class
