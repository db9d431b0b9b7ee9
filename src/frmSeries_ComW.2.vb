' Sets up a series display form and relays operator input to the unit. On load it requests
' parameters if none are held yet, resets both service stages and their indicators, and adapts
' labels to the unit model before drawing the form. Numeric input boxes accept only digits, '.',
' backspace and '-', and Enter triggers validation. The T_O control sends its state only while the
' main form's manual override is checked.
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    Private Sub ComW_Display_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' A sizeofparameters of zero means no parameters have been read, so a read is requested
        ' first.
        If sizeofparameters = 0 Then
            SendReadParameters()
        End If
        ReadyForService1 = False
        ReadyForService2 = False
        Service1Button.Text = "SERVICE"
        Service2Button.Text = "SERVICE"
        InServiceMode1LED.Visible = False
        InServiceMode2LED.Visible = False

        SkipUpdateForm = False
        Stage1Started = False
        Stage2Started = False
        ' Model 18 hides the APP1 readout and shows Y1A demand instead of Y2A.
        If Unit_Model = 18 Then
            S2DemandLabel.Text = "Demand" & vbCr & "(Y1A)"
            COND_APP1.Visible = False
            APP1Label.Visible = False
            APP1unitLabel.Visible = False
            DT2Label.Text = "I EX"
        Else
            'if 060 we want to see Y2A demand
            S2DemandLabel.Text = "Demand" & vbCr & "(Y2A)"
        End If



        DelayObjectUpdateFlag = False
        ' The offset of 2 makes the two counters differ before UpdateForm runs.
        OldParameterChanged = ParameterChanged + 2
        UpdateForm()
    End Sub
    Private Sub KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VaporLineTemp1.KeyPress, VaporLineTemp2.KeyPress, HPS1.KeyPress, HPS2.KeyPress, LPS1.KeyPress, LPS2.KeyPress, ManualPosition2.KeyPress, ManualPosition1.KeyPress

        DelayObjectUpdate()
        ' Enter is marked handled, so the box never receives the character.
        If e.KeyChar = Chr(13) Then

            e.Handled = True
            Me.Validate()
            DelayObjectUpdateFlag = False
        Else
            If e.KeyChar = "." Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = Chr(8) Then
                e.KeyChar = e.KeyChar
            ElseIf e.KeyChar = "-" Then
                e.KeyChar = e.KeyChar
            Else
                ' Setting Handled drops the key, which rejects letters and other symbols.
                If Not IsNumeric(e.KeyChar) Then e.Handled = True
            End If
        End If
    End Sub



    Private Sub StatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub
    Private Sub T_O_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_O.Click
        ' While override is off, the click sends nothing to the unit.
        If frmJALNODEXMain.ManualOverrideButton.Checked = True Then
            SendBoolean("OP", "SYSTEM_O", T_O.Checked)
        Else
            Exit Sub
        End If

    End Sub
End Class
