' An MDI child window plots obj(66).SingleValue as the PWM4 chart series and shows its latest
' reading. Load and Clear each reset the start time and call UpdateForm, which labels the value by
' the device type in eepromparameters(0) and appends one point per call.
Imports ALLETO.Gen2_Objects

Public Class frmGraphPWM4

    Private Sub frmGraphPWM4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        Call UpdateForm()

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        ' The label set here uses the same list of device types and text as UpdateForm.
        Select Case (eepromparameters(0))
            Case Is = 8, 9, 15, 17, 18, 19, 20, 21
                PWM4Label.Text = "IV2"
            Case Else
                PWM4Label.Text = "PWM4"
        End Select
    End Sub

    Sub UpdateForm()
        ' Resetting first lets the label return to PWM4 if eepromparameters(0) changes to a type
        ' outside the listed ones.
        PWM4Label.Text = "PWM4"
        Select Case (eepromparameters(0))
            Case Is = 8, 9, 15, 17, 18, 19, 20, 21
                PWM4Label.Text = "IV2"
        End Select
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        PWM4.Text = FormatNumber(obj(66).SingleValue, 1)
        Chart1.Series("PWM4").Points.AddY(obj(66).SingleValue)
    End Sub

    Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' The Integer count converts to True while non-zero, so points are removed from the front
        ' until none remain.
        While (Chart1.Series("PWM4").Points.Count)
            Chart1.Series("PWM4").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        Call UpdateForm()
    End Sub

    Private Sub Chart1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' For example, a 400 by 300 form gives a 380 by 240 chart.
        Chart1.Height = Me.Height - 60
        Chart1.Width = Me.Width - 20
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click, Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
