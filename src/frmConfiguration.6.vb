' Turns the configuration form's jumper, communication, alarm-enable and timing controls into
' writes of numbered controller parameters. Most dropdown and checkbox handlers set, clear or
' toggle one bit of a packed parameter word through SetBitParameter, ClearBitParameter or
' ToggleBitParameter. They pass the resulting word to Gen2_Objects.ChangeParameterValue and then
' call Gen2_Objects.SendReadParameters. Several handlers share the bit words in parameters 6, 7, 8
' and 9, so one choice can change bits that another dropdown also controls. Numeric timing
' controls send every mouse release through DelayChangeReadParameters, and the address and
' instance boxes are clamped to a range before they are written.
Imports System.Xml.Serialization


Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form


    '*************************************************************************************************************
#Region "ALL JUMPER/JUMPER GROUP ROUTINES"
    '*************************************************************************************************************

    Private Sub JumperTanks_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberOfTanksDropBox.SelectionChangeCommitted

        Dim l_ui16_temp_ui16 As UInt16

        ' Index 1 takes the two-tank path. Any other index, including -1 when nothing is selected,
        ' takes the Else branch, which turns the second tank off.
        If NumberOfTanksDropBox.SelectedIndex = 1 Then
            'Determine if Auto_A_TF bit is set
            l_ui16_temp_ui16 = SetBitParameter(6, 1)
            ' The word that SetBitParameter returns for parameter 6 is written at once, so bits 1
            ' and 6 of parameter 6 go out in two separate ChangeParameterValue calls.
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)

            'Determine if HydAuxDefrost bit is set
            l_ui16_temp_ui16 = SetBitParameter(6, 6)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)

            'Set Tank 2 Enable
            SetBitParameter(9, 9)

            'Set Tank 2 Sensor Fault Enable
            SetBitParameter(9, 8)

            'Clear P_SENSOR_SLOPE_AI1 Start Bit
            l_ui16_temp_ui16 = ClearBitParameter(6, 2)
            ' The words returned for bits 8 and 9 of parameter 9 above are dropped. Parameter 9 is
            ' written only once, after the If block, from Gen2_Objects.eepromparameters(9).
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)

            'Push Tank Names & Units to Write Queues
            PushComd("WN", "WN " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI4)) & " Cold_Tank(CTS)")
            ' Trim removes the leading space that Str puts before a non-negative number, leaving
            ' one space between the command word and the object index. AI5 gets the hot tank name
            ' just as AI4 got the cold one.
            PushComd("WN", "WN " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI5)) & " Hot_Tank(HTS)")

            ' Both tank inputs get the same unit, taken from UnitNames(3). Unlike the index, this
            ' Str result is not trimmed, so the command text keeps whatever spacing Str produces.
            PushComd("WU", "WU " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI4)) & " " & Str(UnitNames(3).Unit))
            PushComd("WU", "WU " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI5)) & " " & Str(UnitNames(3).Unit))
        Else
            'Determine if Auto_A_TF bit is set
            l_ui16_temp_ui16 = ClearBitParameter(6, 1)
            ' The one-tank path clears only bit 1 of parameter 6, and bit 6 keeps its value. Bits
            ' 8 and 9 of parameter 9 are cleared next, without a write of their own.
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
            'Clear Tank 2 Enable
            ClearBitParameter(9, 9)

            'Clear Tank 2 Sensor Fault Enable
            ClearBitParameter(9, 8)
        End If

        'Send out changed parameters
        Gen2_Objects.ChangeParameterValue(9, Gen2_Objects.eepromparameters(9))

        'Clear HydDefrost bit use hot leaving condensor
        l_ui16_temp_ui16 = ClearBitParameter(6, 13)
        ' The steps from here run for both tank counts. Bit 13 of parameter 6 always ends cleared,
        ' and bits 12 and 13 of parameter 7 always end set, whatever the selection.
        Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)

        'Set PROGRAM_SETTINGS_2 parameter bits
        SetBitParameter(7, 12)
        SetBitParameter(7, 13)

        ' Parameter 7 is written from Gen2_Objects.eepromparameters(7), not from a returned word,
        ' in a single write after both bit calls above.
        Gen2_Objects.ChangeParameterValue(7, Gen2_Objects.eepromparameters(7))

        ' The read request comes last, after every parameter write in this handler.
        Gen2_Objects.SendReadParameters()

    End Sub
    Private Sub JumperS2_AUTO_A_TF_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2_AUTO_A_TFDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 0 sets bit 3 of parameter 7. Any other index clears that bit and also writes 0 to
        ' parameter 23, so leaving this option resets that parameter.
        If S2_AUTO_A_TFDropBox.SelectedIndex = 0 Then
            l_ui16_temp_ui16 = SetBitParameter(7, 3)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        Else
            l_ui16_temp_ui16 = ClearBitParameter(7, 3)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
            Gen2_Objects.ChangeParameterValue(23, 0)
        End If

        'Force Word3 of Jumper4
        Gen2_Objects.SendReadParameters()

    End Sub
    Private Sub JumperPC_Rejection_Mode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PC_Rejection_ModeDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 0 clears bit 10 of parameter 6 and every other index sets it. This is the reverse
        ' of the index-0-sets rule that several other dropdowns here follow.
        If PC_Rejection_ModeDropBox.SelectedIndex = 0 Then
            l_ui16_temp_ui16 = ClearBitParameter(6, 10)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
        Else
            'Must be 1
            l_ui16_temp_ui16 = SetBitParameter(6, 10)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
        End If

        'Force Word3 of Jumper4
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub JumperHeatPumpChiller_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeatPumpChillerDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 1 sets bit 8 of parameter 6 for the heat pump choice, and any other index clears
        ' it. Both paths write 8 to parameter 4 and afterwards resend parameters 9, 30 and 8.
        If HeatPumpChillerDropBox.SelectedIndex = 1 Then
            l_ui16_temp_ui16 = SetBitParameter(6, 8)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
            'Set AI#8 outdoor temp sensor for this Heat Pump Jumper
            'Must not write more than once if Heat Pump is set
            If Gen2_Objects.eepromparameters(3) = 3 Then
                ' Both branches write the same value 8 to parameter 4, so the result does not
                ' depend on parameter 3.
                Gen2_Objects.ChangeParameterValue(4, 8)
            Else
                'Write everytime this parameter change
                Gen2_Objects.ChangeParameterValue(4, 8)
            End If

            ' Bit 6 of parameter 6 is the bit the two-tank path sets. When it is set here, only
            ' the cold tank input AI4 gets its name and unit queued, and bit 8 of parameter 9 is
            ' set.
            If CheckBitParameter(6, 6) Then
                'Push Tank Names & Units to Write Queues
                PushComd("WN", "WN " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI4)) & " Cold_Tank(CTS)")
                PushComd("WU", "WU " & Trim(Str(Gen2_Objects.OBJECT_INDEX_E.AI4)) & " " & Str(UnitNames(3).Unit))
                'Set Tank 2 Enable
                SetBitParameter(9, 8)
            End If

            ' Every heat pump selection clears bits 2 and 9 of parameter 9, whether or not bit 6
            ' was set. These changes go out with the parameter 9 write after the If block.
            ClearBitParameter(9, 2)
            ClearBitParameter(9, 9)
        Else
            l_ui16_temp_ui16 = ClearBitParameter(6, 8)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
            Gen2_Objects.ChangeParameterValue(4, 8)

            ' When bit 6 of parameter 6 is set, the non-heat-pump path swaps the tank bits of
            ' parameter 9: bit 9 set and bit 8 cleared, the opposite of the heat pump path.
            If CheckBitParameter(6, 6) Then
                'Push Tank Names & Units to Write Queues
                SetBitParameter(9, 9)
                ClearBitParameter(9, 8)
            End If

            ' Only this path re-enables the outdoor sensor dropdown; nothing in this handler
            ' disables it.
            OutdoorTempSensorDropBox.Enabled = True
        End If

        'Set PROGRAM_SETTINGS_1 parameter bits
        Gen2_Objects.ChangeParameterValue(9, Gen2_Objects.eepromparameters(9))

        'Re-define Indoor Fluid Type and force repopulation
        Gen2_Objects.ChangeParameterValue(30, IndoorFluidTypeDropBox.SelectedIndex)

        'PCA(POWERCOMM)
        Gen2_Objects.ChangeParameterValue(8, Gen2_Objects.eepromparameters(8))

        'Force Phase of Jumepr3
        Gen2_Objects.SendReadParameters()
    End Sub
    'This Routine or all Jumper2 Routine scall tailor some units specif parameters 
    'AI#8 sensor etc
    Private Sub JumperOutdoorTempSensor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorTempSensorDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 0 sets bit 2 of parameter 9 and any other index clears it. The heat pump handler
        ' also clears this bit, so choosing a heat pump undoes a set made here.
        If OutdoorTempSensorDropBox.SelectedIndex = 0 Then
            l_ui16_temp_ui16 = SetBitParameter(9, 2)
            Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)
        Else
            'Must be 1
            l_ui16_temp_ui16 = ClearBitParameter(9, 2)
            Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)
        End If

        'Force Word3 of Jumper4
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub JumperHYD_AUX_Defrost_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles HydAuxDefrostDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 0 sets bit 7 of parameter 7; any other index clears it.
        If HydAuxDefrostDropBox.SelectedIndex = 0 Then
            l_ui16_temp_ui16 = SetBitParameter(7, 7)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        Else
            l_ui16_temp_ui16 = ClearBitParameter(7, 7)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        End If

        'Force Word4 of Jumper4
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub JumperSummerSetback_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SummerSetbackDropBox.SelectionChangeCommitted
        Dim l_ui16_temp_ui16 As UInt16

        ' Index 0 sets bit 11 of parameter 6; any other index clears it.
        If SummerSetbackDropBox.SelectedIndex = 0 Then
            l_ui16_temp_ui16 = SetBitParameter(6, 11)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
        Else
            'Must be 1
            l_ui16_temp_ui16 = ClearBitParameter(6, 11)
            Gen2_Objects.ChangeParameterValue(6, l_ui16_temp_ui16)
        End If

        'Force Summer Setback
        Gen2_Objects.SendReadParameters()
    End Sub
    ''' <summary>
    ''' The checkbox only forwards to Stage1Enable, which is Public so the same toggle can also run
    ''' without a click.
    ''' </summary>
    Private Sub Stage1EnableChkBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stage1EnableChkBox.Click
        Stage1Enable()
    End Sub
    Public Sub Stage1Enable()
        Dim l_ui16_temp_ui16 As UInt16

        ' Each call flips bit 8 of parameter 7, so the checkbox and the bit stay in step only if
        ' each click reaches here exactly once. Example: bit 8 goes from 0 to 1; if parameter 0 is
        ' not 20, bit 9 is then set and bit 10 is set too.
        l_ui16_temp_ui16 = ToggleBitParameter(7, 8)
        Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)

        ' When parameter 0 equals 20, bit 9 is left alone and stage 2 keeps its own setting.
        ' Otherwise bit 9 is made to follow bit 8.
        If (Gen2_Objects.eepromparameters(0) <> 20) Then
            If (CheckBitParameter(7, 8)) Then
                l_ui16_temp_ui16 = SetBitParameter(7, 9)
                Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
            Else
                l_ui16_temp_ui16 = ClearBitParameter(7, 9)
                Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
            End If
        End If
        'Set selected NI bit
        If CheckBitParameter(7, 8) Or CheckBitParameter(7, 9) Then
            ' Bit 10 ends as the OR of bits 8 and 9. It is set if either stage is on and cleared
            ' only when both are off.
            l_ui16_temp_ui16 = SetBitParameter(7, 10)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        Else
            ' This inner test always holds whenever the outer test failed, so the Else path always
            ' clears bit 10.
            If CheckBitParameter(7, 8) = False And CheckBitParameter(7, 9) = False Then
                l_ui16_temp_ui16 = ClearBitParameter(7, 10)
                Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
            End If
        End If

        'Force switches
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub Stage2EnableChkBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stage2EnableChkBox.Click
        Stage2Enable()
    End Sub
    Public Sub Stage2Enable()
        Dim l_ui16_temp_ui16 As UInt16

        'Set selected NI bit
        l_ui16_temp_ui16 = ToggleBitParameter(7, 9)
        ' Stage 2 flips bit 9 of parameter 7 without touching bit 8, then recomputes bit 10 the
        ' same way Stage1Enable does. Example: with bits 8 and 9 both 0, a click sets bit 9, so
        ' bit 10 is set.
        Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        If CheckBitParameter(7, 8) Or CheckBitParameter(7, 9) Then
            l_ui16_temp_ui16 = SetBitParameter(7, 10)
            Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
        Else
            If CheckBitParameter(7, 8) = False And CheckBitParameter(7, 9) = False Then
                l_ui16_temp_ui16 = ClearBitParameter(7, 10)
                Gen2_Objects.ChangeParameterValue(7, l_ui16_temp_ui16)
            End If
        End If

        'Force switches
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub OutdoorFluidType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorFluidTypeDropBox.SelectionChangeCommitted
        ' The dropdown's index, not its text, is stored in parameter 32, so the order of the list
        ' items decides the value written.
        Gen2_Objects.ChangeParameterValue(32, OutdoorFluidTypeDropBox.SelectedIndex)

        'Force read because fluid type has changed
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub OutdoorFluidMix_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorFluidMixDropBox.SelectionChangeCommitted
        ' The mix writes SelectedItem, the item's value, to parameter 33, while the fluid type
        ' writes its index. With nothing selected, SelectedItem is Nothing.
        Gen2_Objects.ChangeParameterValue(33, OutdoorFluidMixDropBox.SelectedItem)

        'Force read because fluid type has changed
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub IndoorFluidType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorFluidTypeDropBox.SelectionChangeCommitted
        ' The heat pump handler also rewrites parameter 30 from this same dropdown's index.
        Gen2_Objects.ChangeParameterValue(30, IndoorFluidTypeDropBox.SelectedIndex)

        'Force read because fluid type has changed
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub IndoorFluidMix_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorFluidMixDropBox.SelectionChangeCommitted
        ' As with the outdoor mix, the selected item's value, not its index, goes into parameter
        ' 31.
        Gen2_Objects.ChangeParameterValue(31, IndoorFluidMixDropBox.SelectedItem)

        'Force read because fluid type has changed
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub DischargeControl_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DischargeControl.MouseUp
        ' A mouse release on the discharge control goes through DelayChangeReadParameters, the
        ' same path the timing controls below use.
        DelayChangeReadParameters()
    End Sub
    Private Function SetDischargeControlLimits()
        ' Indexes 1 to 5 narrow the range to 150-350. Index 0 and every other index, including -1
        ' with no selection, give 225-475. Example: index 3 gives Minimum 150 and Maximum 350.
        Select Case RefrigerantTypeDropBox.SelectedIndex
            Case 0
                DischargeControl.Maximum = 475
                DischargeControl.Minimum = 225
            Case 1 To 5
                DischargeControl.Maximum = 350
                DischargeControl.Minimum = 150
            Case Else
                DischargeControl.Maximum = 475
                DischargeControl.Minimum = 225
        End Select
    End Function

#End Region


    '**************************************************************************************************************************************
#Region "COMMUNICATIONS GROUPS PARAMETERS ROUTINES"
    '**************************************************************************************************************************************

    Private Sub BACNetBaudrateDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BACNetBaudrateDropBox.SelectionChangeCommitted
        ' The baud rate is stored as the dropdown index in parameter 128, so the order of the list
        ' decides the value written.
        Gen2_Objects.ChangeParameterValue(128, BACNetBaudrateDropBox.SelectedIndex)

        'To active new value want a read Force Read to action baudrate change
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub BACNetMaxInfoFramesDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BACNetMaxInfoFramesDropBox.SelectionChangeCommitted
        ' Max info frames writes the selected item's value to parameter 88, not its index.
        Gen2_Objects.ChangeParameterValue(88, BACNetMaxInfoFramesDropBox.SelectedItem)

        'To active new value want a read Force Read to action baudrate change
        Gen2_Objects.SendReadParameters()
    End Sub
#End Region


    '*********************************************************************************************
#Region "TEXTBOX ENTRY OF DEVICE NUMBER AND MACE ADDRESS DATA ROUTINES"
    '*********************************************************************************************

    Private Sub KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ser_YY.KeyPress, Ser_Num.KeyPress, MACAddress.KeyPress, InstanceNo.KeyPress
        ' Enter is swallowed and Me.Validate runs validation for the active control. Pressing
        ' Enter in the MAC address or instance box therefore runs its Validating handler below.
        If e.KeyChar = vbCr Then
            e.Handled = True 'Ignores carriage return
            Me.Validate()
        Else

        End If
    End Sub
    Private Sub MACAdress_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles MACAddress.Validating
        ' Text that is not numeric writes nothing, but the read request below is still sent.
        ' Numeric text is clamped to 1-125 before it is written, and the box shows the corrected
        ' value: "0" becomes 1 and "200" becomes 125.
        If IsNumeric(MACAddress.Text) Then
            If MACAddress.Text < 1 Then
                MACAddress.Text = 1
            ElseIf MACAddress.Text > 125 Then
                MACAddress.Text = 125
            End If

            'Check if MACAddress Changed on serial com page or communications group only
            Gen2_Objects.ChangeParameterValue(127, MACAddress.Text)
        End If
        ' This runs on every validation, including after an entry that was not numeric and wrote
        ' nothing.
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub InstanceNo_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles InstanceNo.Validating
        Dim l_ibytearray() As Byte = Nothing
        Dim l_uint16Word1 As Int16
        Dim l_uint16Word2 As Int16

        Dim l_result_int32 As Int32

        ' Numeric text is clamped to 1-983039 and then split into two 16-bit words for parameters
        ' 129 and 130. Text that is not numeric writes nothing, but the read request is still
        ' sent.
        If IsNumeric(InstanceNo.Text) Then
            If InstanceNo.Text < 1 Then
                InstanceNo.Text = 1
            ElseIf InstanceNo.Text > 983039 Then
                InstanceNo.Text = 983039
            End If

            l_result_int32 = CInt(InstanceNo.Text)

            ' GetBytes returns the four bytes in machine order, so on a little-endian machine
            ' bytes 0-1 hold the low word and bytes 2-3 the high word. Example: 70000 is hex
            ' 11170, so parameter 129 gets 4464 (hex 1170) and parameter 130 gets 1.
            l_ibytearray = BitConverter.GetBytes(l_result_int32)
            ' ToInt16 reads each word as signed, so a low word above 32767 comes out negative.
            ' Example: 983039 is hex EFFFF, which gives -1 for parameter 129 and 14 for parameter
            ' 130.
            l_uint16Word2 = BitConverter.ToInt16(l_ibytearray, 0)
            l_uint16Word1 = BitConverter.ToInt16(l_ibytearray, 2)
            ' The high word is written first, to parameter 130, and the low word second, to
            ' parameter 129.
            Gen2_Objects.ChangeParameterValue(130, l_uint16Word1)
            Gen2_Objects.ChangeParameterValue(129, l_uint16Word2)

        End If
        Gen2_Objects.SendReadParameters()
    End Sub

#End Region


    '*************************************************************************************************************
#Region "Alarm Enable Button/Switch Routines"
    '*************************************************************************************************************

    Private Sub PM1EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1EnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        ' Each alarm button flips one bit and writes the whole word at once, and a second click
        ' reverses the first. This button uses bit 0 of parameter 8. The buttons cover bits 0 to 7
        ' of parameter 8 and bits 4 to 7 of parameter 9.
        l_ui16_temp_ui16 = ToggleBitParameter(8, 0)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub PM2EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2EnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        ' Bit 1 of parameter 8, next to bit 0, which the PM1 button uses.
        l_ui16_temp_ui16 = ToggleBitParameter(8, 1)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub


    Private Sub ODFLOEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ODFLOEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(8, 2)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub IDFLOEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDFLOEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(8, 3)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub O_INEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O_INEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        ' The inlet and outlet buttons use parameter 9 instead of parameter 8: O_IN bit 6, O_OUT
        ' bit 7, I_IN bit 4 and I_OUT bit 5. The tank and heat pump jumper handlers also rewrite
        ' parameter 9.
        l_ui16_temp_ui16 = ToggleBitParameter(9, 6)
        Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()

    End Sub
    Private Sub O_OUTEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O_OUTEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(9, 7)
        Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()

    End Sub

    Private Sub I_INEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I_INEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(9, 4)
        Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()

    End Sub
    Private Sub I_OUTEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I_OUTEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(9, 5)
        Gen2_Objects.ChangeParameterValue(9, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()

    End Sub

    Private Sub CM1EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM1EnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        ' CM1 and CM2 use bits 4 and 5 of parameter 8, between flow bits 2-3 and status bits 6-7.
        l_ui16_temp_ui16 = ToggleBitParameter(8, 4)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub
    Private Sub CM2EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM2EnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(8, 5)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub


    Private Sub C1StatusEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1StatusEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        ' Bits 6 and 7 of parameter 8 hold the C1 and C2 status enables. The heat pump handler
        ' also resends parameter 8 unchanged.
        l_ui16_temp_ui16 = ToggleBitParameter(8, 6)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()

    End Sub
    Private Sub C2StatusEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2StatusEnableButton.Click
        Dim l_ui16_temp_ui16 As UInt16
        l_ui16_temp_ui16 = ToggleBitParameter(8, 7)
        Gen2_Objects.ChangeParameterValue(8, l_ui16_temp_ui16)

        'Force independent changes in disable bypass timming
        Gen2_Objects.SendReadParameters()
    End Sub

#End Region


    '*************************************************************************************************************
#Region "Short Cycle Timming Entry Routines"
    '*************************************************************************************************************

    Private Sub ShortCycleDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShortCycleDelay.MouseUp
        ' Each timing control in this region only calls DelayChangeReadParameters when the mouse
        ' button is released over it.
        DelayChangeReadParameters()
    End Sub
    Private Sub HeatCoolDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeatCoolDelay.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub LPS_SCDelayHeat_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPS_SCDelayHeat.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub HPS_SCDelayHeat_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPS_SCDelayHeat.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub LPS_SCDelayCool_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPS_SCDelayCool.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub HPS_SCDelayCool_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPS_SCDelayCool.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub ODFLO_SCDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ODFLO_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub IDFLO_SCDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles IDFLO_SCDelay.MouseUp
        DelayChangeReadParameters()


    End Sub

    Private Sub CM_SCDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CM_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub CM_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub CMCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub


    Private Sub CS_SCDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CS_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub CS_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub CSCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles CSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub PM_SCDelay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles PM_SCDelay.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub PM_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles PMMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub PMCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles PMCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub LPS_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPSMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub LPSCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub HPS_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPSMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub HPSCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HPSCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

    Private Sub ODFLO_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ODFLOMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub ODFLOCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ODFLOCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub IDFLO_MAX_COUNT_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles IDFLOMaxCount.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub IDFLOCountReduceTime_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles IDFLOCountReduceTime.MouseUp
        DelayChangeReadParameters()
    End Sub

#End Region


    '*************************************************************************************************************
#Region "Ignore On Start Timing Entry Routines"
    '*************************************************************************************************************

    Private Sub CLPSIgnoreOnStartHeat_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPSIgnoreOnStartHeat.MouseUp
        ' The ignore-on-start controls follow the same mouse-release path as the short cycle
        ' timings.
        DelayChangeReadParameters()
    End Sub
    Private Sub CLPSIgnoreOnStartCool_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPSIgnoreOnStartCool.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub ODFLOIgnoreOnStart_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ODFLOIgnoreOnStart.MouseUp
        DelayChangeReadParameters()
    End Sub
    Private Sub IDFLOIgnoreOnStart_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles IDFLOIgnoreOnStart.MouseUp
        DelayChangeReadParameters()


    End Sub

#End Region


    '*************************************************************************************************************
#Region "Water Valve Lockout Delay Routines"
    '*************************************************************************************************************

    Private Sub WV_Delay_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles WV_Delay.MouseUp
        ' The water valve delay uses the same mouse-release path as the other timing controls.
        DelayChangeReadParameters()
    End Sub

#End Region

    'From here marks the beginning of the IO_GEN2 code.
    '**************************************************************************************
#Region "Dxisaic / IP CONFIGURATION GROUP OPERATION"
    '***************************************************************************************

    Private Sub NumberOfLoops_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberOfLoops.SelectionChangeCommitted

    End Sub

    Private Sub MaxLoopMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaxLoopMode.SelectionChangeCommitted

    End Sub

    Private Sub DXSettingsGroupApplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DXSettingsGroupApplyButton.Click

    End Sub

#End Region

End Class
