''' <summary>
''' Shows the value at obj(64) as a label and as a growing chart series in a child window of the
''' main form. UpdateForm adds one point each time it runs; Load and ClearButton both stamp the
''' start time and call it, so the series always begins with a point.
''' </summary>
Public Class frmGraphPWM2

    Private Sub frmGraphPWM2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = frmJALNODEXMain

        UpdateForm()

        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
    End Sub

    Public Sub UpdateForm()
        PWM2Label.Text = "PWM2"
        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text
        PWM2.Text = FormatNumber(obj(64).SingleValue, 1)
        ' Points accumulate here until ClearButton empties the series.
        Chart1.Series("PWM2").Points.AddY(obj(64).SingleValue)
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Do Until Chart1.Series("PWM2").Points.Count = 0
            Chart1.Series("PWM2").Points.RemoveAt(0)
        Loop

        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)

        UpdateForm()
    End Sub

    ''' <summary>
    ''' Handles the form's Resize, not the chart's; a 400 by 300 form gives a 340 by 280 chart.
    ''' </summary>
    Private Sub Chart1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Chart1.Height = Me.Height - 60
        Chart1.Width = Me.Width - 20
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub

End Class
