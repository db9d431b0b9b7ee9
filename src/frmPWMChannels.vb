' Shows five PWM channels, each with an Auto/Man toggle, a text box and (for PWM1 to PWM4) a
' progress bar, and sends operator edits back through SendBoolean and SendFloat. UpdateForm copies
' values from obj and eepromparameters into the controls. While the user types, KeyPress sets
' SkipUpdateForm and starts SkipUpdateTimer so that UpdateForm cannot overwrite a half-typed
' value. Pressing Enter runs the Validating handlers, which clamp the entry to 0–100 and send it
' only when the channel's toggle is unchecked (Man).
Option Explicit On
Public Class frmPWMChannels
    Dim SkipUpdateForm As Boolean ' When TRUE, the UpdateForm procedure will not execute allowing the change event to finish.
    Dim OldParameterChanged As UInt16

    Private Sub frmAnalog_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = frmJALNODEXMain
        ' Starts two above the current ParameterChanged, so the stored copy does not equal it when
        ' the form opens.
        OldParameterChanged = ParameterChanged + 2
    End Sub
    Private Sub Analog_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles PWM_1.KeyPress, _
                                                                                                       PWM_2.KeyPress, _
                                                                                                       PWM_3.KeyPress, _
                                                                                                        PWM_4.KeyPress, _
                                                                                                       PWM_IN.KeyPress
        'Call the validating event when "enter" key is pressed
        ' Purpose: The text in the Analog text boxes was not sent when the enter key was pressed. Only
        '          when the current control lost focus by clicking a different control on the screen the
        '          validating event was executed. And only then the text was sent to the device.

        Me.SkipUpdateForm = True   ' Setting this to TRUE will skip UpdateForm while typing.
        ' The timer's Tick is the only other place that clears the flag, so an edit abandoned
        ' without Enter unblocks UpdateForm after one interval.
        Me.SkipUpdateTimer.Enabled = True


        ' Validate raises Validating on the focused text box, so Enter sends the value without
        ' leaving the control. Marking the key handled keeps the Return character out of the box,
        ' and the flag and timer are reset at once because the edit is finished.
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.Validate()
            e.Handled = True
            Me.SkipUpdateForm = False  ' Clear the Skip Update
            Me.SkipUpdateTimer.Enabled = False
        Else
            ' Process the other characters
            If e.KeyChar = " " Then
                ' A typed space is replaced by an underscore. Val stops reading at an underscore,
                ' so "1 5" becomes "1_5" and is read as 1.
                e.KeyChar = "_"
            ElseIf e.KeyChar = "." Then
                ' The period, backspace and minus branches, like the empty Else, leave the key
                ' unchanged, so every character except space reaches the box as typed.
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = vbBack Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = "-" Then
                e.KeyChar = e.KeyChar
            Else

            End If
        End If
    End Sub
    Sub UpdateForm()

        ' Returns early while the user is editing, so a refresh cannot replace text that Enter has
        ' not yet sent.
        If SkipUpdateForm = True Then
            Exit Sub
        End If

        'Goes out to all the controls on the screen and updates any data needed
        If IsOutOfService(Node.PWM1) Then

            ' For an out-of-service (manual) channel only the toggle is set and the text box keeps
            ' its last value. Setting Checked raises CheckedChanged, which swaps the image and the
            ' Auto/Man caption.
            Me.A_PWM_1.Checked = False

        Else

            Me.A_PWM_1.Checked = True
            ' FormatNumber with 1 shows one decimal place, so a value of 42.37 is displayed as
            ' "42.4".
            Me.PWM_1.Text = FormatNumber(Val(obj(Node.PWM1).SingleValue), 1)

        End If


        Me.ANODE_C.Text = obj(Node.AnodeC).SingleValue

        ' Change label depending on the EEProm parameter active
        Select Case eepromparameters(0)  ' eepromparameters(0) holds the configuration parameter
            ' With eepromparameters(0) = 2 this branch names PWM1 "Outdoor Fan(%)", and the later
            ' selects name PWM3 "OV2" and PWM4 "IV2". With a value of 5, all three keep their
            ' plain PWM names.
            Case 0 To 3
                PWM1Label.Text = "Outdoor Fan(%)"

            Case Else
                PWM1Label.Text = "PWM1"
        End Select
        ' The bar is updated whether or not the channel is in service, so it tracks the value read
        ' from the node even while the text box holds an unsent manual entry.
        PWM1ProgressBar.Value = obj(Node.PWM1).SingleValue



        If IsOutOfService(Node.PWM2) Then
            Me.A_PWM_2.Checked = False

        Else
            Me.A_PWM_2.Checked = True
            Me.PWM_2.Text = FormatNumber(Val(obj(Node.PWM2).SingleValue), 1)
        End If
        PWM2ProgressBar.Value = obj(Node.PWM2).SingleValue


        If IsOutOfService(Node.PWM3) Then
            Me.A_PWM_3.Checked = False

        Else
            Me.A_PWM_3.Checked = True
            Me.PWM_3.Text = FormatNumber(Val(obj(Node.PWM3).SingleValue), 1)
        End If
        PWM3ProgressBar.Value = obj(Node.PWM3).SingleValue


        ' Change label depending on the EEProm parameter active
        Select Case eepromparameters(0)  ' eepromparameters(0) holds the configuration parameter
            Case 1, 2, 8, 9, 15, 17, 18, 19, 20, 21
                PWM3Label.Text = "OV2"
            Case Else
                PWM3Label.Text = "PWM3"
        End Select

        If IsOutOfService(Node.PWM4) Then
            Me.A_PWM_4.Checked = False

        Else
            Me.A_PWM_4.Checked = True
            Me.PWM_4.Text = FormatNumber(Val(obj(Node.PWM4).SingleValue), 1)
        End If
        PWM4ProgressBar.Value = obj(Node.PWM4).SingleValue


        ' Change label depending on the EEProm parameter active
        Select Case eepromparameters(0)  ' eepromparameters(0) holds the configuration parameter
            Case 1, 2, 8, 9, 15, 17, 18, 19, 20, 21
                PWM4Label.Text = "IV2"
            Case Else
                PWM4Label.Text = "PWM4"
        End Select


        ' PWM_IN is read from the EXT_AI node but written under the "PWM_IN" name, and it has no
        ' progress bar.
        If IsOutOfService(Node.EXT_AI) Then
            Me.A_PWM_IN.Checked = False

        Else
            Me.A_PWM_IN.Checked = True
            Me.PWM_IN.Text = FormatNumber(Val(obj(Node.EXT_AI).SingleValue), 1)
        End If

    End Sub

    Private Sub A_PWM_1_Click(sender As Object, e As EventArgs) Handles A_PWM_1.Click
        ' Sends the opposite of Checked: a checked (Auto) toggle sends OS false and an unchecked
        ' one sends true. This matches UpdateForm, which unchecks channels that are out of
        ' service.
        SendBoolean("OS", "PWM1", Not (A_PWM_1.Checked))
    End Sub
    Private Sub A_PWM_1_CheckedChanged(sender As Object, e As EventArgs) Handles A_PWM_1.CheckedChanged
        If A_PWM_1.Checked Then
            A_PWM_1.Image = BlueOn16.Image
            A_PWM_1.Text = "Auto"
        Else
            A_PWM_1.Image = BlueOff16.Image
            A_PWM_1.Text = "Man"
        End If
    End Sub
    Private Sub PWM_1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_1.Validating
        ' Val reads leading digits only, so "150" becomes "100", "-5" becomes "0", "12abc" is left
        ' as 12abc and read as 12, and non-numeric text reads as 0.
        If Val(PWM_1.Text) > 100 Then PWM_1.Text = 100
        If Val(PWM_1.Text) < 0 Then PWM_1.Text = 0

        ' The value is sent only in Man mode. In Auto mode the entry is clamped but not sent and
        ' can be overwritten by the next UpdateForm.
        If A_PWM_1.Checked = False Then
            SendFloat("OP", "PWM1", PWM_1.Text)
            ' Manual PWM1 edits are also copied into the OutdoorFanSpeed box on
            ' frmSeries_Residential, so the two forms show the same figure.
            frmSeries_Residential.OutdoorFanSpeed.Text = PWM_1.Text
        End If

    End Sub

    Private Sub A_PWM_2_Click(sender As Object, e As EventArgs) Handles A_PWM_2.Click
        SendBoolean("OS", "PWM2", Not (A_PWM_2.Checked))
    End Sub
    Private Sub A_PWM_2_CheckedChanged(sender As Object, e As EventArgs) Handles A_PWM_2.CheckedChanged
        If A_PWM_2.Checked Then
            A_PWM_2.Image = BlueOn16.Image
            A_PWM_2.Text = "Auto"
        Else
            A_PWM_2.Image = BlueOff16.Image
            A_PWM_2.Text = "Man"
        End If
    End Sub
    Private Sub PWM_2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_2.Validating
        If Val(PWM_2.Text) > 100 Then PWM_2.Text = 100
        If Val(PWM_2.Text) < 0 Then PWM_2.Text = 0
        ' Same clamp-then-send rule as PWM1, without the copy to another form.
        If A_PWM_2.Checked = False Then SendFloat("OP", "PWM2", PWM_2.Text)
    End Sub

    Private Sub A_PWM_3_Click(sender As Object, e As EventArgs) Handles A_PWM_3.Click
        SendBoolean("OS", "PWM3", Not (A_PWM_3.Checked))
    End Sub
    Private Sub A_PWM_3_CheckedChanged(sender As Object, e As EventArgs) Handles A_PWM_3.CheckedChanged
        If A_PWM_3.Checked Then
            A_PWM_3.Image = BlueOn16.Image
            A_PWM_3.Text = "Auto"
        Else
            A_PWM_3.Image = BlueOff16.Image
            A_PWM_3.Text = "Man"
        End If
    End Sub
    Private Sub PWM_3_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_3.Validating
        If Val(PWM_3.Text) > 100 Then PWM_3.Text = 100
        If Val(PWM_3.Text) < 0 Then PWM_3.Text = 0
        If A_PWM_3.Checked = False Then SendFloat("OP", "PWM3", PWM_3.Text)
    End Sub

    Private Sub A_PWM_4_Click(sender As Object, e As EventArgs) Handles A_PWM_4.Click
        SendBoolean("OS", "PWM4", Not (A_PWM_4.Checked))
    End Sub
    Private Sub A_PWM_4_CheckedChanged(sender As Object, e As EventArgs) Handles A_PWM_4.CheckedChanged
        If A_PWM_4.Checked Then
            A_PWM_4.Image = BlueOn16.Image
            A_PWM_4.Text = "Auto"
        Else
            A_PWM_4.Image = BlueOff16.Image
            A_PWM_4.Text = "Man"
        End If
    End Sub
    Private Sub PWM_4_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_4.Validating
        If Val(PWM_4.Text) > 100 Then PWM_4.Text = 100
        If Val(PWM_4.Text) < 0 Then PWM_4.Text = 0
        If A_PWM_4.Checked = False Then SendFloat("OP", "PWM4", PWM_4.Text)
    End Sub

    Private Sub A_PWM_IN_Click(sender As Object, e As EventArgs) Handles A_PWM_IN.Click
        SendBoolean("OS", "PWM_IN", Not (A_PWM_IN.Checked))
    End Sub
    Private Sub A_PWM_IN_CheckedChanged(sender As Object, e As EventArgs) Handles A_PWM_IN.CheckedChanged
        If A_PWM_IN.Checked Then
            A_PWM_IN.Image = BlueOn16.Image
            A_PWM_IN.Text = "Auto"
        Else
            A_PWM_IN.Image = BlueOff16.Image
            A_PWM_IN.Text = "Man"
        End If
    End Sub
    Private Sub PWM_IN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PWM_IN.Validating
        If Val(PWM_IN.Text) > 100 Then PWM_IN.Text = 100
        If Val(PWM_IN.Text) < 0 Then PWM_IN.Text = 0
        If A_PWM_IN.Checked = False Then SendFloat("OP", "PWM_IN", PWM_IN.Text)
    End Sub


    ''' <summary>
    ''' The timer is not disabled here, so while enabled it clears the flag again on each tick. Only
    ''' Enter in KeyPress stops it.
    ''' </summary>
    Private Sub SkipUpdateTimer_Tick(sender As Object, e As EventArgs) Handles SkipUpdateTimer.Tick
        ' Remove the skip update timer after elapsing
        Me.SkipUpdateForm = False

    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        ' Clicking the child form's background raises it above the other MDI children, and a
        ' double-click sends it behind them.
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub


End Class
