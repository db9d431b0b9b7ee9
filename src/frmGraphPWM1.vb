''' <summary>
''' Graphs one live value, obj(63).SingleValue, in an MDI child window. Load stamps the start time
''' and labels the value by unit model; each UpdateForm call, made on load and after clearing, shows
''' the refresh rate and value and appends one chart point.
''' </summary>
Public Class frmGraphPWM1
    Private Sub frmGraphPWM1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        UpdateForm()
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        ' Unit models 0 to 2 label the value as the outdoor fan; any other model keeps the generic
        ' name.
        Select Case Gen2_Objects.Unit_Model
        Case 0 To 2

            PWM1Label.Text = "Outdoor Fan"

        Case Else

            PWM1Label.Text = "PWM1"

        End Select

    End Sub

    Sub UpdateForm()

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        PWM1.Text = FormatNumber(obj(63).SingleValue, 1)

        ' Points are removed only by the clear button, so the series grows with every update.
        Chart1.Series("PWM1").Points.AddY(obj(63).SingleValue)

    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While Chart1.Series("PWM1").Points.Count <> 0
            Chart1.Series("PWM1").Points.RemoveAt(0)
        End While

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        UpdateForm()
    End Sub

    Private Sub Chart1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' A 400 by 300 form gives a 380 by 240 chart.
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
