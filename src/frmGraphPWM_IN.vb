' An MDI child window that shows obj(62) both as a text label and as a growing chart series; each
' UpdateForm call adds one reading, and Clear restarts the series and its start timestamp.
Option Explicit On
Option Strict On

Public Class frmGraphPWM_IN

    Private Sub frmGraphPWM_IN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = frmJALNODEXMain

        UpdateForm()

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, vbGeneralDate)

    End Sub

    ''' <summary>
    ''' Each call appends one point and never drops any, so the series keeps growing until Clear
    ''' empties it.
    ''' </summary>
    Public Sub UpdateForm()

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        'Update parameter display
        PWM_IN.Text = FormatNumber(obj(62).SingleValue, 1)

        '---------- Update PWM_IN value
        Chart1.Series("PWM_IN").Points.AddY(obj(62).SingleValue)

    End Sub

    Private Sub ClearButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        While Chart1.Series("PWM_IN").Points.Count <> 0
            Chart1.Series("PWM_IN").Points.RemoveAt(0)
        End While

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, vbGeneralDate)

        ' Called after the clearing loop so the new series starts with the current value.
        UpdateForm()

    End Sub

    ''' <summary>
    ''' Handles the form's own Resize, keeping the chart 60 pixels shorter and 20 narrower than the
    ''' form.
    ''' </summary>
    Private Sub Chart1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        'Resize chart with form

        Chart1.Height = Me.Height - 60

        Chart1.Width = Me.Width - 20

    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, Chart1.Click

        Me.BringToFront()

    End Sub

    ''' <summary>
    ''' Double-clicking the form or chart sends it behind the other child windows.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, Chart1.DoubleClick

        Me.SendToBack()

    End Sub

End Class
