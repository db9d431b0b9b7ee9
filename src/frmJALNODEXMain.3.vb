Imports System.Threading
Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form


#Region "Connect serial port button click event"

    Private Sub ConnectButton_Click(sender As Object, e As EventArgs) Handles ConnectButton.Click
        DebugManualTemps = False
        CommsTimeoutLabel.Visible = False
        ParametersFailure.Visible = False

        If ConnectButton.Text = "Connect" Then
            Comport = GetHeatPumpCom()                                          'Find the heat pump controllers GEN2 com port number

            ' GetHeatPumpCom returns 0 when no board is found.
            If Comport = 0 Then
                MsgBox("Nordic GEN2 Board not found, Check USB and retry.")
            Else
                ' Str puts a leading space before a positive number, hence Trim. Example: Comport
                ' 5 gives Str " 5" and port name "COM5".
                SerialPort1.PortName = "COM" & Trim(Str(Comport))                     'COM PORT Number
                SerialPort1.BaudRate = 115200             'GEN2 Board Baud Rate

                SerialPort1.Parity = Parity.None
                SerialPort1.StopBits = StopBits.One
                SerialPort1.DataBits = 8
                SerialPort1.Open()

                ConnectButton.Text = "Disconnect"
                ManualOverrideButton.Checked = False
                ManualOverrideButton.Image = RedOff16.Image
                AlarmFormDisplayed = False

                ' Receive state, queue indices and counters are reset before Timer1 starts, so the
                ' first tick sees an empty buffer and only the commands queued below.
                rxstate = RX_ENGINE.RX_IDLE
                Timerstate = T_STATE.TIMER_RX
                ObjectsRead.Text = 0
                sizeofpacket = 0
                inpacketlen = 0
                ' RXTimeout and PollTimer are counted in Timer1 ticks.
                RXTimeout = 150
                PollTimer = 25
                tail = 0
                head = 0
                Timer1.Enabled = True

                ' Any one RQ reply with a non-zero count is enough to mark the board online.
                PushComd("RQ", "RQ")            'Push command to request GEN2 board to send ObjectsRead object containing the Comms timeout
                PushComd("RQ", "RQ")            'Push command to request GEN2 board to send ObjectsRead object containing the Comms timeout
                PushComd("RQ", "RQ")            'Push command to request GEN2 board to send ObjectsRead object containing the Comms timeout
                SendReadParameters()            'Send out the read parameters command
            End If
        Else
            ' Override is released while the port is still open; CloseSerialPortTimer closes it
            ' later.
            Leave_Manual_Mode()

            JALNODEX_Main_Loader()
            OldParameterChanged = 0
            sizeofparameters = 0


            CloseSerialPortTimer.Enabled = True         '500 mills counter to close serial port in Timer
            GEN2connected = False
            GEN2disconnecting = True
            ConnectButton.Text = "Connect"
        End If
    End Sub
#End Region

#Region " Serial Port data received Event handler"

    ''' <summary>
    ''' Runs on a serial-port worker thread, not the UI thread, so it only gathers bytes into
    ''' inpacket; all parsing is done in Timer1_Tick once rxstate reaches RX_COMPLETE. While a data
    ''' log or defrost log download is running, bytes are left in the port buffer and only a flag or
    ''' counter is touched, so the log form's own timer can read them.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim bytesavailable As UInt16

        If (DataLogInProgress = False) And (DefrostLogInProgress = False) Then
            Select Case (rxstate)
                Case RX_ENGINE.RX_IDLE
                    bytesavailable = SerialPort1.BytesToRead

                    If bytesavailable > 0 Then
                        RXTimeout = 250
                        ' Bytes are appended at offset inpacketlen, so one packet may arrive over
                        ' several events and is rebuilt across them.
                        SerialPort1.Read(inpacket, inpacketlen, bytesavailable)
                        inpacketlen = inpacketlen + bytesavailable

                        ' At least three bytes are needed before the two-byte length at offset 0
                        ' is read.
                        If inpacketlen > 2 Then
                            sizeofpacket = GetUint16(0)

                            ' A length above 64999 is taken as a corrupt start; the partial buffer
                            ' is dropped and assembly restarts from the next bytes.
                            If sizeofpacket > 64999 Then
                                rxstate = RX_ENGINE.RX_IDLE
                                inpacketlen = 0
                                sizeofpacket = 0
                                Exit Select
                            End If

                            ' inpacketlen counts the length bytes too, so sizeofpacket is compared
                            ' against the whole buffer; parsing starts at index 2, just after the
                            ' length.
                            If inpacketlen >= sizeofpacket Then
                                rxstate = RX_ENGINE.RX_COMPLETE
                                packet_index = 2
                            End If
                        End If
                    End If

                ' Once a packet is complete, further bytes are not read; they wait in the port
                ' buffer until Timer1_Tick sets rxstate back to RX_IDLE.
                Case RX_ENGINE.RX_COMPLETE
                    inpacketlen = inpacketlen

                Case Else
                    inpacketlen = 0
                    rxstate = RX_ENGINE.RX_IDLE
            End Select
        Else
            If DataLogInProgress = True Then
                DatalogReceived = True
            Else
                NewLogRxCnt = NewLogRxCnt + 1
            End If
        End If
    End Sub

#End Region

#Region "Serial Port Timer tick handler"

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim _objindex As UInt16
        Dim index As UInt16

        ' While connected the button reads "Disconnect", so clicking it here runs the teardown
        ' path when the port has closed under the program.
        If SerialPort1.IsOpen = False Then
            ConnectButton.PerformClick()
            Exit Sub
        End If

        ' RXTimeout counts Timer1 ticks; it is reloaded to 250 on each write and each received
        ' chunk.
        If RXTimeout > 0 Then RXTimeout = RXTimeout - 1

        ' On timeout the partial packet is dropped and HoldPoll is cleared, so polling resumes
        ' rather than waiting for a reply that will not come.
        If RXTimeout = 0 Then
            rxstate = RX_ENGINE.RX_IDLE
            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
            CommsTimeoutLabel.ForeColor = System.Drawing.Color.Red
            CommsTimeoutLabel.Visible = True

            HoldPoll = False
            inpacketlen = 0
            sizeofpacket = 0
        End If

        TimerStateLabel.Text = "Tx: " & Str(Timerstate)

        Select Case Timerstate

            Case T_STATE.TIMER_RX
                If rxstate = RX_ENGINE.RX_COMPLETE Then
                    ' Every branch below must re-enable Timer1 and set a next state; a new case
                    ' that leaves either out stops all polling.
                    Timer1.Enabled = False

                    ' The reply carries no command name, so it is interpreted by TxComd, the
                    ' command last written.
                    Select Case (TxComd)

                        '------------------------------ start of receive-----------------------------------------
                        '************************************************************************

                        Case "B", "D", "F", "P"
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        ' KillDatalogFlag is cleared only once the board has acknowledged the
                        ' erase.
                        Case "K"            'DATALOGGING - erase all commands
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                            KillDatalogFlag = False

                        Case "Z"            'DefrostLogging - close serial port and delete file
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RQ"
                            DecodeTagAndValue(2)

                            ' Only a tag of 1 (single byte) or 2 (16-bit value) updates
                            ' ObjectsRead; any other tag leaves the previous count.
                            If tagvalue = 1 Then
                                ObjectsRead.Text = Val(inpacket(lastindex))
                            Else
                                If tagvalue = 2 Then ObjectsRead.Text = Val(GetUint16(lastindex))
                            End If

                            ' ObjectsRead also sets the RA range sent when polling, so a zero
                            ' count stops object reads as well as leaving the online status
                            ' unchanged.
                            If Val(ObjectsRead.Text) > 0 Then      'Data Requests OK, update online status to on
                                LedOnline.Image = GrnOn16.Image
                                OnLineLabel.Text = " ONLINE"
                                GEN2connected = True                'The GEN2 board is online at this point, sucessfully read ObjectsRead
                                GEN2disconnecting = False
                            Else

                            End If
                            Timer1.Enabled = True
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME

                        ' lastindex is reset to the first byte after the length before the reply
                        ' is used.
                        Case "WP"           'Write parameter command string to GEN2 board
                            lastindex = 2
                            UpdateParameterValue(ParameterIndex)            'Send the set parameter change to the GEN2 board
                            HoldPoll = False                    'Re start the polling function
                            PollTimer = 25
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RP"           ' GEN2 board requested parameters in EEProm
                            UpdateParameters()              'Update the parameter forms with data from GEN2 board EEProm
                            ParametersLED.Image = GrnOn16.Image                 'Update status window that data for parapeters was sucessfully read
                            PollingLabel.Text = "POLLING"
                            HoldPoll = False                                    'Re start the polling function
                            PollTimer = 25
                            ' Incremented rather than set, so readers detect new parameters by
                            ' comparing with a stored value such as OldParameterChanged.
                            ParameterChanged = ParameterChanged + 1             'Increment the parameter change flag so that the graphing function knows new data has arrived and Datalogging respects the
                            'new parameters

                            CommsTimeoutLabel.Visible = False

                            ' Parameter 0 is accepted only in the range 0 to 22; it also selects
                            ' which outputs manual override enables.
                            If eepromparameters(0) > 22 Then
                                ParametersFailure.Visible = True
                            Else
                                ParametersFailure.Visible = False
                            End If
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True


                        Case "RM"                           'GEN2 board requesting autentification key word
                            LoadModbusRegisters()           'load in the authentification key word
                            ModbusRegistersReady = True
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WM"           'Write values to Modbus Registers 0=ID/model, 1=Software version
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WF"                                           'Write the date and time to the GEN2 board
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                            ' After the board acknowledges a new date and time, it is read back so
                            ' the display shows what the board stored.
                            PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))

                        Case "RF"                                               'GEN2 board is sending back the date and time in this message

                            If inpacketlen > 0 Then

                                BoardDateAndTime.Text = "    GEN2 Date and Time: "
                                ' Starts at 2 to skip the length bytes; CR and LF are dropped so
                                ' the text stays on one line.
                                For index = 2 To sizeofpacket - 1
                                    If (inpacket(index) <> 13) And (inpacket(index) <> 10) Then BoardDateAndTime.Text = BoardDateAndTime.Text + Chr(inpacket(index))
                                Next
                            End If


                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                            'Show a flashing date and time if the clock date is in 2001 or 2002 which signifies that the GEN2 board had been without power for lone enough for it's clock and date settings to be lost
                            BoardYear = Chr(inpacket(8)) + Chr(inpacket(9)) + Chr(inpacket(10)) + Chr(inpacket(11))
                            ' YF flips once per RF reply, so the colours alternate at the polling
                            ' rate and not on a timer of their own.
                            If (BoardYear = "2001") Or (BoardYear = "2002") Then

                                YF = Not YF
                                If YF = True Then
                                    BoardDateAndTime.BackColor = Color.Red
                                    BoardDateAndTime.ForeColor = Color.Yellow
                                Else
                                    BoardDateAndTime.BackColor = Color.Transparent              'Color of a Nord4 forms text box on the forms backcolor when not in Read only mode
                                    BoardDateAndTime.ForeColor = Color.Green                   'Color of a Nord4 forms text box on the forms backcolor when not in Read only mode
                                End If
                            Else

                                BoardDateAndTime.BackColor = Color.Transparent              'Color of a Nord4 forms text box on the forms backcolor when not in Read only mode
                                BoardDateAndTime.ForeColor = Color.Green                   'Color of a Nord4 forms text box on the forms backcolor when not in Read only mode
                            End If

                        Case "RDE"          'Not currently used - intended to erase defrost logging flash area
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RLE"          'Not currently used - intended to erase datalogging flash area
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RN"           'Read only one name - not used
                            lastindex = 2
                            ParseName()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WN"
                            lastindex = 2
                            ParseName()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RU"                   'GEN2 board sends the units
                            lastindex = 2
                            ParseUnit()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WU"                               'GEN2 board sends a write check that it received the change of units written by the PC
                            lastindex = 2
                            ParseUnit()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RT"
                            lastindex = 2
                            ParseAllTimers()
                            UpdateForms()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RTX"
                            lastindex = 2
                            ParseTimer()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "WT"               'Write data (number,intger,DPP,strings) to the board
                            lastindex = 2
                            ParseObject()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "RA"               'Read GEN2 board objects
                            lastindex = 2

                            ' ParseObject must advance lastindex on each call or this loop never
                            ' ends; the last two bytes of the packet are not parsed as objects.
                            While (lastindex < sizeofpacket - 2)
                                ParseObject()
                                NumberOfObjects.Text = Str(objindex) + 2
                            End While
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        Case "OP", "OS", "OT", "OL", "OH", "OE"     'GEN2 Board is overidding signal value
                            lastindex = 2
                            ParseObject()
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True

                        '---- all cases end
                        Case Else
                            Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                            Timer1.Enabled = True
                    End Select
                    inpacketlen = 0
                    sizeofpacket = 0
                    rxstate = RX_ENGINE.RX_IDLE
                End If

            Case T_STATE.TIMER_WAIT_POLLTIME
                ' Queued commands take priority; the auto-poll countdown only runs on ticks when
                ' the queue is empty.
                If PopComd() = True Then                    'Is a command waiting to be sent to the GEN2 board?
                    TxComd = NextComd

                    ' For RL and RD, Timer1 is stopped and the in-progress flag is set before the
                    ' command is written, so the first reply bytes reach the log form instead of
                    ' the packet engine.
                    If TxComd = "RL" Then                   'RequestDatalogging command taken from the Datalogging waiting to send stack
                        Timer1.Enabled = False              'Turn the serial port timer off
                        frmDatalog.NumberOfLogsLoaded.Text = "0"    'Let the user know that no logs loaded yet
                        frmDatalog.DatalogListBox1.Items.Clear()    'Clear out the contents of the list box presenting the data to the user
                        frmDatalog.DatalogTimer1.Interval = 50      'First time retrieval of data often returns less bytes than expected
                        frmDatalog.DatalogTimer1.Enabled = True     'Enable the timer
                        DataLogInProgress = True            'Let the serial port communications engine know that datalogging is in progress
                        frmDatalog.Timer1TicksCountStatusLabel.Text = "Timer Ticks: 0"          'Reset status count
                        TimerTickCnt = 0                            'Reset timer tick counter
                        NewLogRxCnt = 0                             'Reset number of bytes recieved in 50mS datalogging timer
                        DatalogReceived = False                     'Reset data received flag
                        GraphRefreshTimer.Enabled = False           'Disable the graph refresh timer
                        RefreshGraphs = False                       'Disable the graph refresh flag

                    Else
                        If TxComd = "RD" Then
                            Timer1.Enabled = False                                      'Turn the serial port timer off
                            frmDefrostHistory.NumberOfRecords.Text = "0"                'Let the user know that no logs loaded yet
                            frmDefrostHistory.DefrostListBox1.Items.Clear()             'Clear out the contents of the list box presenting the data to the user
                            frmDefrostHistory.DefrostTimer1.Enabled = True              'Enable the timer
                            DefrostLogInProgress = True             'Let the serial port communications engine know that defrost logging is in progress

                        Else
                            Timer1.Enabled = True                                   'Turn the serial port timer on
                        End If
                    End If
                    ' Receive state is reset before Write so a reply that starts arriving at once
                    ' is built from offset 0.
                    inpacketlen = 0
                    rxstate = RX_ENGINE.RX_IDLE
                    Timerstate = T_STATE.TIMER_RX
                    RXTimeout = 250
                    SerialPort1.Write(SetPropertyComd & vbCr)
                Else    'back to normal operations
                    'Process auto polling of GEN2 board
                    If Not HoldPoll Then PollTimer = PollTimer - 1

                    ' PollTimer reloads to 15 ticks and Polling flips each time, so cycles
                    ' alternate between date and timers (RF, RT) and an object read (RA). Example:
                    ' ObjectsRead 40 sends "RA 0 39", objects 0 to 39.
                    If PollTimer < 1 Then
                        PollTimer = 15
                        Polling.Checked = Not Polling.Checked   '500 msec time to transmit

                        If Polling.Checked = True Then
                            '***************************************  Commands to begin polling 
                            PollingLed.Image = BlueOn16.Image
                            PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))
                            PushComd("RT", "RT")
                        Else
                            '***************************************  Commands to end polling
                            PollingLed.Image = BlueOff16.Image
                            _objindex = Val(ObjectsRead.Text)           'Read the number of objects requested

                            If _objindex > 0 Then
                                _objindex = _objindex - 1
                                PushComd("RA", "RA 0 " & Trim(Str(_objindex)) & vbCr)      'Read the requested number of objects

                            End If

                        End If
                        Timer1.Enabled = True
                        Timerstate = T_STATE.TIMER_WAIT_POLLTIME
                    End If
                End If

            Case T_STATE.TIMER_TX               'when waiting for response
                If PollTimer < 1 Then
                    PollTimer = 15
                    Polling.Checked = Not Polling.Checked

                    If Polling.Checked = True Then
                        PollingLed.Image = BlueOn16.Image
                        PushComd("RF", "RF " & Trim(Str(OBJECT_INDEX_E.BAC_DATE)))
                        PushComd("RT", "RT")
                    Else
                        PollingLed.Image = BlueOff16.Image
                    End If
                    Timerstate = T_STATE.TIMER_TX
                End If

                If Polling.Checked = True Then
                Else
                    _objindex = Val(ObjectsRead.Text)

                    If _objindex = 0 Then Exit Select
                    _objindex = _objindex - 1
                    PushComd("RA", "RA 0 " & Trim(Str(_objindex)) & vbCr)
                End If

                rxstate = RX_ENGINE.RX_IDLE
                inpacketlen = 0
                Timer1.Enabled = True
                Timerstate = T_STATE.TIMER_RX

            ' An unknown state falls back to waiting for a reply.
            Case Else
                Timerstate = T_STATE.TIMER_RX
        End Select
    End Sub

#End Region

#Region "Manual OverRide button click event"
    Public Sub ManualOverride_Click(sender As Object, e As EventArgs) Handles ManualOverrideButton.Click

        Manual_Override_Mode()

    End Sub

    ''' <summary>
    ''' Checked True enters override; False releases it. Connecting clears Checked without calling
    ''' this method.
    ''' </summary>
    Public Sub Manual_Override_Mode()
        'There are two ways to enter or leave the manual override state:
        '1.   Click the button, which leaves the Form open
        '2.   Exit teh form by clicking the exit button.  This causes the form
        '     to close which calls EXIT_MANUAL_OVERRIDE() which resets the button
        '
        If ManualOverrideButton.Checked = True Then

            ManualOverrideButton.Image = RedOn16.Image
            ManualOverrideButton.BackColor = Color.Yellow
            ' Disabling then enabling restarts the timer's interval from zero.
            ManualOverrideButtonTimer.Enabled = False
            ManualOverrideButtonTimer.Enabled = True

            ControlSourceAirLabel.Enabled = False
            ControlSourceHydLabel.Enabled = False

            frmSeries_Residential.AirControlLabel.Enabled = True
            frmSeries_Residential.HydControlLabel.Enabled = True


            'Enable overgride on the compressor, fan and cooling valve relay board signals so that they can be PWMed from below

            SendBoolean("OS", "SYSTEM_Y1A", True)   'Enable the VFD on the PC board for PWM overide control
            SendBoolean("OS", "SYSTEM_Y2A", True)   'Enable the VFD on the PC board for PWM overide control

            ' Parameter 0 values 1 and 2 get both valves and the pump; the models listed below get
            ' DO_2 and the pump only; all others get neither.
            If (eepromparameters(0) = 1) Or (eepromparameters(0) = 2) Then      'Acoil
                SendBoolean("OS", "DO_2", True)     'Enable the cooling valve for PWM control
                SendBoolean("OS", "DO_3", True)     'Enable the cooling valve for PWM control
                SendBoolean("OS", "L4", True)      'Enable the pump for overide control
            Else

                ' Unit_Model 17 or 8 qualifies whatever parameter 0 holds.
                If (Unit_Model = 17) Or Unit_Model = 8 Or (eepromparameters(0) = 15) Or (eepromparameters(0) = 16) Or (eepromparameters(0) = 9) Or (eepromparameters(0) = 10) Or (eepromparameters(0) = 11) Or (eepromparameters(0) = 6) Or (eepromparameters(0) = 19) Or (eepromparameters(0) = 18) Or (eepromparameters(0) = 20) Or (eepromparameters(0) = 21) Then

                    SendBoolean("OS", "DO_2", True)     'Enable the cooling valve for PWM control
                    SendBoolean("OS", "L4", True)      'Enable the pump for overide control
                End If
            End If

            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OS", "SYSTEM_Y2", True)
            SendBoolean("OS", "SYSTEM_O", True)
            SendBoolean("OS", "SYSTEM_G", True)
            SendBoolean("OS", "SYSTEM_W2", True)
            SendBoolean("OS", "DHW_1", True)    'Enable the hot water pump for overide control
            SendBoolean("OS", "DHW_2", True)

            ' DI_0 is overridden only when parameter 0 is 12.
            If eepromparameters(0) = 12 Then SendBoolean("OS", "DI_0", True)      'Enable the pressure switch - rocket has no pressure switch

            Enable_Auto_Buttons()

        Else
            ManualOverrideButtonTimer.Enabled = False
            ControlSourceAirLabel.Enabled = True
            ControlSourceHydLabel.Enabled = True
            frmSeries_Residential.AirControlLabel.Enabled = False
            frmSeries_Residential.HydControlLabel.Enabled = False

            Leave_Manual_Mode()  'leave manual override mode and disable all the override controls

        End If

    End Sub


#End Region

End Class
