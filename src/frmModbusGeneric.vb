''' <summary>
''' Lets the user view and change a device's MODBUS link settings and read or write its registers.
''' Each settings control writes its parameter (bit 6 of parameter 7, then parameters 195 to 197)
''' through ChangeParameterValue and then calls SendReadParameters. The Read and Write buttons build
''' "WM" command strings for PushComd, and a Read also starts a timer that later sends "RM".
''' UpdateForm, which is public, fills three lists from ModbusData whenever ModbusRegistersReady is
''' set. It reloads the settings controls from eepromparameters only when ParameterChanged differs
''' from the copy kept here.
''' </summary>
Public Class frmModbusGeneric

    ''' <summary>
    ''' Last ParameterChanged value the settings controls were loaded from; while it matches,
    ''' UpdateForm leaves the controls alone.
    ''' </summary>
    Dim OldParameterChanged As UInt16

    Private Sub MODBUS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.MdiParent = frmJALNODEXMain
        ' With index 1, Read and Write subtract one from the typed register number, so 40 is sent
        ' as 39.
        RegisterOffset.SelectedIndex = 1

        InputHoldSelect.SelectedIndex = 0

        ' Forces a mismatch with ParameterChanged so the first UpdateForm call loads the controls
        ' from eepromparameters.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()

    End Sub

    Private Sub CommsType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommsType.SelectionChangeCommitted

        Dim ParameterValue As UInt16

        ' UpdateForm reads the same bit back, showing index 1 when it is set and index 0 when it
        ' is clear.
        If CommsType.SelectedIndex = 1 Then
            ParameterValue = SetBitParameter(7, 6)
            ChangeParameterValue(7, CShort(ParameterValue))
        Else
            ParameterValue = ClearBitParameter(7, 6)
            ChangeParameterValue(7, CShort(ParameterValue))
        End If

        SendReadParameters()

    End Sub

    Private Sub Setpoints_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Address.KeyPress
        ' Enter triggers validation, which runs Address_Validating and stores the address.
        If e.KeyChar = vbCr Then
            e.Handled = True
            Me.Validate()
        Else
            ' A space becomes an underscore, while period, backspace and minus pass unchanged; any
            ' other character that is not numeric is swallowed.
            If e.KeyChar = " " Then
                e.KeyChar = "_"c
            ElseIf e.KeyChar = "." Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = vbBack Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = "-" Then
                e.KeyChar = e.KeyChar
            Else
                If Not IsNumeric(e.KeyChar) Then
                    e.Handled = True
                End If
            End If
        End If

    End Sub


    Private Sub Baudrate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Baudrate.SelectionChangeCommitted

        ' This index-to-value table must match the one in UpdateForm, or the box will show a
        ' different entry after a reload; an unknown index stores 960.
        Select Case Baudrate.SelectedIndex
            Case 0
                ChangeParameterValue(196, 960)
            Case 1
                ChangeParameterValue(196, 1920)
            Case 2
                ChangeParameterValue(196, 3840)
            Case 3
                ChangeParameterValue(196, 5760)
            Case 4
                ChangeParameterValue(196, 11520)
            Case Else
                ChangeParameterValue(196, 960)
        End Select

        SendReadParameters()

    End Sub

    Private Sub Parity_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Parity.SelectionChangeCommitted

        ' The stored parity value equals the index, and anything else stores 2, matching the
        ' fallback in UpdateForm.
        Select Case Parity.SelectedIndex
            Case 0
                ChangeParameterValue(197, 0)
            Case 1
                ChangeParameterValue(197, 1)
            Case 2
                ChangeParameterValue(197, 2)
            Case Else
                ChangeParameterValue(197, 2)
        End Select

        SendReadParameters()
    End Sub

    Private Sub Address_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Address.Validating

        ' Val reads the leading number and gives 0 for empty text.
        ChangeParameterValue(195, CInt(Int(Val(Address.Text))))

        SendReadParameters()

    End Sub

    Private Sub ReadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadButton.Click

        Dim TempBase, Command As String

        If RegisterOffset.SelectedIndex = 0 Then
            TempBase = BaseReadRegister.Text
        Else
            ' VB converts the text to a number for the subtraction, so "40" gives 39; text that is
            ' not numeric throws InvalidCastException.
            TempBase = BaseReadRegister.Text - 1
        End If

        ' MODBUS function 4 reads input registers and function 3 reads holding registers; the
        ' string is "WM function address start quantity".
        If InputHoldSelect.SelectedIndex = 0 Then
            Command = "WM 4 " + Address.Text + " " + TempBase + " " + ReadRegisterQuantity.Text
        Else
            Command = "WM 3 " + Address.Text + " " + TempBase + " " + ReadRegisterQuantity.Text
        End If

        PushComd("WM", Command)
        CommandBox.Text = Command
        ' The timer fires once, sends "RM" and then switches itself off.
        UpdateValuesTimer.Enabled = True

    End Sub

    Private Sub WriteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteButton.Click

        Dim TempBase, Command As String

        If RegisterOffset.SelectedIndex = 0 Then
            TempBase = WriteRegister.Text
        Else
            TempBase = WriteRegister.Text - 1
        End If

        ' Function 6 writes one register; the string is "WM 6 address register value".
        Command = "WM 6 " + Address.Text + " " + TempBase + " " + WriteValue.Text
        PushComd("WM", Command)
        CommandBox.Text = Command

    End Sub

    Public Sub UpdateForm()

        Dim x As UInt16
        Dim Hi, Lo, RegVal As UInt32
        Dim SRegVal As Integer

        If ModbusRegistersReady Then
            SingleUnsigned.Items.Clear()
            SingleSigned.Items.Clear()
            DoubleData.Items.Clear()

            If ModbusQty = 0 Then
                DoubleData.Items.Add("No Data")
            Else
                ' Registers are paired high then low: 1 and 2 give 65538. With an odd count the
                ' last register is left out, for example ModbusQty 3 only pairs registers 0 and 1.
                If ModbusQty > 1 Then
                    For x = 0 To ModbusQty - 2 Step 2
                        Hi = ModbusData(x)
                        Lo = ModbusData(x + 1)
                        RegVal = (Hi * 65536) + Lo
                        DoubleData.Items.Add(RegVal)
                    Next
                End If
            End If

            If ModbusQty = 0 Then
                SingleUnsigned.Items.Add("No Data")
            Else
                For x = 0 To ModbusQty - 1
                    RegVal = ModbusData(x)
                    SingleUnsigned.Items.Add(RegVal)

                Next
            End If

            If ModbusQty = 0 Then
                SingleSigned.Items.Add("No Data")
            Else
                For x = 0 To ModbusQty - 1

                    ' Two's complement reading: 65535 shows as -1 and 32768 as -32768.
                    If ModbusData(x) >= 32768 Then
                        SRegVal = -(65536 - ModbusData(x))  ' Signed version
                    Else
                        SRegVal = ModbusData(x)  ' Unsigned version
                    End If

                    SingleSigned.Items.Add(SRegVal)

                Next
            End If

            ' Clearing the flag means each data set fills the lists only once.
            ModbusRegistersReady = False

        End If

        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

        If CheckBitParameter(7, 6) = False Then
            CommsType.SelectedIndex = 0    ' Serial 
        Else
            CommsType.SelectedIndex = 1   ' MODBUS RTU
        End If

        ' Any stored value not in the table shows index 0.
        Select Case eepromparameters(196)
            Case 960
                Baudrate.SelectedIndex = 0
            Case 1920
                Baudrate.SelectedIndex = 1
            Case 3840
                Baudrate.SelectedIndex = 2
            Case 5760
                Baudrate.SelectedIndex = 3
            Case 11520
                Baudrate.SelectedIndex = 4
            Case Else
                Baudrate.SelectedIndex = 0
        End Select


        Select Case eepromparameters(197)
            Case 0
                Parity.SelectedIndex = 0
            Case 1
                Parity.SelectedIndex = 1
            Case 2
                Parity.SelectedIndex = 2
            Case Else
                Parity.SelectedIndex = 2
        End Select

        Address.Text = eepromparameters(195)

        ' The text is compared as a number, so an address above 65000 is shown as 1.
        If Address.Text > 65000 Then
            Address.Text = 1
        End If



    End Sub

    Private Sub UpdateValuesTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateValuesTimer.Tick

        ' The lists are cleared before "RM" is sent, so old values disappear until UpdateForm adds
        ' the new data.
        DoubleData.Items.Clear()
        SingleUnsigned.Items.Clear()
        SingleSigned.Items.Clear()
        PushComd("RM", "RM")
        UpdateValuesTimer.Enabled = False

    End Sub

    ''' <summary>
    ''' A click brings the child form to the front, and a double-click sends it behind the others.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
