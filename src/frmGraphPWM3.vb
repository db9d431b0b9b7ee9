''' <summary>
''' Plots the value of obj(65) on the chart series "PWM3", adding one point per UpdateForm call, and
''' shows the latest value rounded to one decimal place. The label reads "OV2" instead of "PWM3"
''' when eepromparameters(0) is 8, 9, 15 or 17 through 21. Loading the form and clearing the chart
''' both reset the start timestamp and call UpdateForm, so the chart restarts with the current value
''' as its first point.
''' </summary>
Public Class frmGraphPWM3

    Private Sub frmGraphPWM3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain

        Call UpdateForm()

        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)


        ' This runs after UpdateForm and sets the same label text that UpdateForm sets.
        Select Case eepromparameters(0)
            Case 8, 9, 15, 17, 18, 19, 20, 21
                PWM3Label.Text = "OV2"
            Case Else
                PWM3Label.Text = "PWM3"
        End Select

    End Sub

    Public Sub UpdateForm()
        ' Pre-set the default.
        PWM3Label.Text = "PWM3"

        ' For example, a value of 17 shows "OV2", while 10 keeps the default.
        Select Case eepromparameters(0)
            Case 8, 9, 15, 17, 18, 19, 20, 21
                PWM3Label.Text = "OV2"
        End Select

        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text

        PWM3.Text = FormatNumber(obj(65).SingleValue, 1)

        ' No cap is applied, so points accumulate until the chart is cleared.
        Chart1.Series("PWM3").Points.AddY(obj(65).SingleValue)

    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Dim NumPoints As Integer
        NumPoints = Chart1.Series("PWM3").Points.Count
        Do While NumPoints <> 0
            Chart1.Series("PWM3").Points.RemoveAt(0)
            NumPoints = Chart1.Series("PWM3").Points.Count
        Loop

        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)

        Call UpdateForm()

    End Sub

    ''' <summary>
    ''' This runs on the form's own resize, keeping the chart 60 pixels shorter and 20 narrower than
    ''' the form.
    ''' </summary>
    Private Sub Chart1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Chart1.Height = Me.Height - 60
        Chart1.Width = Me.Width - 20
    End Sub

    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click, MyBase.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, MyBase.DoubleClick
        Me.SendToBack()
    End Sub
End Class
