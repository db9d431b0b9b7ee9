''' <summary>
''' A window that reads and writes registers on a Modbus meter by queuing text commands with
''' PushComd, and shows the results. In manual mode the Read and Write buttons build "WM 3" and "WM
''' 6" commands from the typed register and value. In auto mode UpdateForm requests a fixed
''' 21-register block itself, and only when both timers are idle. UpdateValuesTimer then either
''' queues "RM" (manual) or starts AutoPollTimer (auto), which sets the gap before the next auto
''' request. UpdateForm also reloads the serial-settings combos from eepromparameters whenever the
''' shared ParameterChanged counter has moved.
''' </summary>
Public Class frmModbusWattnode

    ''' <summary>
    ''' Last value of ParameterChanged seen by UpdateForm, so the serial combos are rewritten only
    ''' after the parameters change.
    ''' </summary>
    Private OldParameterChanged As UInt16
    Private OldPower As UInt16

    Private Sub MODBUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MdiParent = frmJALNODEXMain
        RegisterOffset.SelectedIndex = 1
        AutoRefresh.SelectedIndex = 0
        Address.Text = "7"
        RegisterOffset.SelectedIndex = 1
        ' Making this differ from ParameterChanged forces the first UpdateForm to load the combos
        ' from eepromparameters.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()

    End Sub

#Region "Serial"
    Private Sub CommsType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CommsType.SelectionChangeCommitted

        Dim newvalue As UInt16

        ' Index 1 sets bit 6 of parameter 7 and any other index clears it. UpdateForm reads the
        ' same bit back to pick the index.
        If CommsType.SelectedIndex = 1 Then
            newvalue = SetBitParameter(7, 6)
            ChangeParameterValue(7, newvalue)
        Else
            newvalue = ClearBitParameter(7, 6)
            ChangeParameterValue(7, newvalue)
        End If
        ' Asks for the parameters again after each change, as the Baudrate and Parity handlers
        ' also do.
        SendReadParameters()

    End Sub

    Private Sub Address_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Address.KeyPress

        ' Return validates the entry and is swallowed. Space becomes an underscore, and ".",
        ' backspace and "-" pass through. Any other non-digit is discarded.
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Validate()
        ElseIf e.KeyChar = ChrW(Keys.Space) Then
            e.KeyChar = "_"
        ElseIf e.KeyChar = "." Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = "-" Then
            e.KeyChar = e.KeyChar
        Else
            If Not IsNumeric(e.KeyChar) Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub Baudrate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Baudrate.SelectionChangeCommitted

        ' Parameter 196 takes one stored value per index. Unknown indexes fall back to 960,
        ' matching the Case Else in UpdateForm so both directions agree.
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

    Private Sub Parity_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Parity.SelectionChangeCommitted

        ' The index is stored as is, and anything outside 0 to 2 is saved as 2.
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

#End Region

#Region "Auto Refresh"
    Private Sub AutoRefresh_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AutoRefresh.SelectionChangeCommitted

        ' Index 1 is auto mode: the manual read/write fields are disabled and blanked. Leaving it
        ' restores the defaults 1603/1 and 1351/1.
        If AutoRefresh.SelectedIndex = 1 Then

            WriteButton.Enabled = False
            WriteRegister.Enabled = False
            WriteValue.Enabled = False
            WriteRegister.Text = " "
            WriteValue.Text = " "

            ReadButton.Enabled = False
            BaseReadRegister.Enabled = False
            ReadRegisterQuantity.Enabled = False
            BaseReadRegister.Text = " "
            ReadRegisterQuantity.Text = " "


        Else

            WriteButton.Enabled = True
            WriteRegister.Enabled = True
            WriteValue.Enabled = True
            WriteRegister.Text = "1603"
            WriteValue.Text = "1"

            ReadButton.Enabled = True
            BaseReadRegister.Enabled = True
            ReadRegisterQuantity.Enabled = True

            BaseReadRegister.Text = "1351"
            ReadRegisterQuantity.Text = "1"


        End If

    End Sub
#End Region

#Region "MODBUS General"

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        Dim command As String
        Dim startReg As String

        ' Index 0 sends the register as typed; otherwise it sends one less, so 1351 goes out as
        ' 1350. The subtraction relies on VB converting the text to a number.
        If RegisterOffset.SelectedIndex = 0 Then
            startReg = BaseReadRegister.Text
        Else
            startReg = BaseReadRegister.Text - 1
        End If

        RawDataList.Items.Clear()

        ' Energy at 1201 spans two registers, so the quantity is raised to at least 2 and
        ' UpdateForm can combine ModbusData(0) and ModbusData(1).
        If Val(BaseReadRegister.Text) = 1201 Then
            If ReadRegisterQuantity.Text < 2 Then
                ReadRegisterQuantity.Text = 2
            End If
        End If


        ' Fields are function 3 (Modbus read holding registers), unit 7, start register and count.
        command = "WM 3 7 " + startReg + " " + ReadRegisterQuantity.Text
        PushComd("WM", command)

        ' While this timer runs, UpdateForm skips its auto request; the tick later queues "RM".
        UpdateValuesTimer.Enabled = True

    End Sub

    Private Sub WriteButton_Click(sender As Object, e As EventArgs) Handles WriteButton.Click
        Dim command As String
        Dim startReg As String

        If RegisterOffset.SelectedIndex = 0 Then
            startReg = WriteRegister.Text
        Else
            startReg = WriteRegister.Text - 1
        End If

        ' Function 6 is the Modbus single-register write, sent to unit 7 with the typed value.
        command = "WM 6 7 " + startReg + " " + WriteValue.Text
        PushComd("WM", command)

    End Sub

    Public Sub UpdateForm()
        Dim RegisterLoop As Int16
        Dim DisplayValue As Int32
        Dim A As Int64
        Dim B As Int64


        DatalogPower.Text = obj(95).IntValue
        ' A new auto request is queued only when neither timer is running, so requests are not
        ' stacked while one is pending.
        If UpdateValuesTimer.Enabled = False Then
            If AutoRefresh.SelectedIndex = 1 And AutoPollTimer.Enabled = False Then

                ' Asks for 21 registers starting one below 1201. Indexes 0 and 1 are then the
                ' 1201 energy pair, index 8 is 1209 (input power), index 17 is 1218 (voltage) and
                ' index 20 is 1221 (frequency).
                Dim command = "WM 3 7 1200 21"
                PushComd("WM", command)
                ' In auto mode "RM" is queued immediately after the read, not from the timer tick.
                PushComd("RM", "RM")

                UpdateValuesTimer.Enabled = True


            End If
        End If

        ' ModbusRegistersReady is cleared once the list is filled, so the same batch is not listed
        ' twice.
        If ModbusRegistersReady Then

            RawDataList.Items.Clear()
            For RegisterLoop = 0 To ModbusQty - 1
                DisplayValue = ModbusData(RegisterLoop)
                RawDataList.Items.Add(DisplayValue)
            Next RegisterLoop
            ModbusRegistersReady = False

        End If

        If AutoRefresh.SelectedIndex = 1 Then
            InputPower.Text = ModbusData(8)
            Voltage.Text = ModbusData(17) / 10
            Frequency.Text = ModbusData(20) / 10

            ' A is the low word and B the high word. For example, A=100 and B=1 give
            ' (65536+100)/10 = 6563.6.
            A = ModbusData(0)
            B = ModbusData(1)
            TotalEnergy.Text = ((B * 65536) + A) / 10


            CurrentDrawGroup.Text = "Capacity and COP"
            CDGLabel1.Text = "Capacity (BTU/Hr)"
            CDGLabel2.Text = "Capacity (Watts)"
            CDGLabel3.Text = "COP"


            ' Capacity is 500 × obj(58) × (obj(42) − obj(41)). Watts are BTU/Hr ÷ 3.413, and COP
            ' is watts ÷ input power; both results are rounded to Integer on assignment. For
            ' example, 34130 BTU/Hr gives 10000 W, and with 2500 W input the COP is 4.00.
            Dim BTUH As Integer = 500 * obj(58).SingleValue * (obj(42).SingleValue - obj(41).SingleValue)
            CurentDraw1.Text = FormatNumber(BTUH, 0)
            Dim capW As Integer = BTUH / 3.413
            CurentDraw2.Text = FormatNumber(capW, 0)
            CurentDraw3.Text = FormatNumber(capW / Val(InputPower.Text), 2)

        Else
            CurrentDrawGroup.Text = "Current Draws"
            CDGLabel1.Text = "1351 - Line 1 Current (A)"
            CDGLabel2.Text = "1352 - Line 2 Current (B)"
            CDGLabel3.Text = "1353 - Line 3 Current (C)"

            ' In manual mode the read starts at the chosen register, so its value is always
            ' ModbusData(0). Which field gets decoded depends on the base register text.
            If Val(BaseReadRegister.Text) = 1351 Then
                ' Raw × 50 / 20000, so a raw 4000 shows as 10.0.
                CurentDraw1.Text = FormatNumber(ModbusData(0) * 50 / 20000, 1)
                CurentDraw2.Text = FormatNumber(ModbusData(1) * 50 / 20000, 1)
                CurentDraw3.Text = FormatNumber(ModbusData(2) * 50 / 20000, 1)
            ElseIf Val(BaseReadRegister.Text) = 1209 Then
                InputPower.Text = FormatNumber(ModbusData(0), 0)
            ElseIf Val(BaseReadRegister.Text) = 1218 Then
                Voltage.Text = FormatNumber(ModbusData(0) / 10, 1)
            ElseIf Val(BaseReadRegister.Text) = 1221 Then
                Frequency.Text = FormatNumber(ModbusData(0) / 10, 1)
            ElseIf Val(BaseReadRegister.Text) = 1201 Then
                A = ModbusData(0)
                B = ModbusData(1)
                TotalEnergy.Text = ((B * 65536) + A) / 10
            End If

        End If

        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged

            ' Mirrors CommsType_SelectionChangeCommitted: a clear bit 6 of parameter 7 selects
            ' index 0.
            If CheckBitParameter(7, 6) = False Then
                CommsType.SelectedIndex = 0
            Else
                CommsType.SelectedIndex = 1
            End If

            ' Reverse of the Baudrate handler's table. Unknown stored values show as index 0.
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

            ' Reverse of the Parity handler. Values outside 0 to 2 show as index 2.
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

        End If

    End Sub

    Private Sub UpdateValuesTimer_Tick(sender As Object, e As EventArgs) Handles UpdateValuesTimer.Tick
        ' Runs once per start and hands over to AutoPollTimer only in auto mode. In manual mode it
        ' asks for the registers of the Read button's WM, as the Generic MODBUS window does.
        UpdateValuesTimer.Enabled = False
        If AutoRefresh.SelectedIndex = 1 Then
            AutoPollTimer.Enabled = True
        Else
            AutoPollTimer.Enabled = False
            PushComd("RM", "RM")
        End If

    End Sub

    ''' <summary>
    ''' Only stops itself. Its interval is the pause before UpdateForm may send the next auto
    ''' request.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles AutoPollTimer.Tick
        AutoPollTimer.Enabled = False
    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles MyBase.Click

        Me.BringToFront()

    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles MyBase.DoubleClick

        Me.SendToBack()

    End Sub

#End Region

End Class
