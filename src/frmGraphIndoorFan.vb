''' <summary>
''' Charts two values from the shared obj array, obj(83) as fan speed and obj(55) as RPM, as a
''' growing series inside the main MDI window. Loading and clearing both stamp a start time and then
''' call UpdateForm. Each UpdateForm call shows the current readings in labels and appends one point
''' to each series, so a series holds one point per call since the last clear.
''' </summary>
Public Class frmGraphIndoorFan

    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now(), DateFormat.GeneralDate)

        UpdateForm()
    End Sub

    Public Sub UpdateForm()

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        IndoorFanSpeed.Text = FormatNumber(obj(83).SingleValue, 1)
        RPM.Text = FormatNumber(obj(55).SingleValue, 0)

        ' Fan Speed plots the raw single, but RPM plots the label text already rounded to a whole
        ' number, e.g. 734.6 plots as 735.
        Chart1.Series("Fan Speed").Points.AddY(obj(83).SingleValue)
        Chart1.Series("RPM").Points.AddY(RPM.Text)

    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Points are removed from the front until each series is empty; UpdateForm then plots one
        ' fresh point per series.
        While Chart1.Series("RPM").Points.Count <> 0
            Chart1.Series("RPM").Points.RemoveAt(0)
        End While

        While Chart1.Series("Fan Speed").Points.Count <> 0
            Chart1.Series("Fan Speed").Points.RemoveAt(0)
        End While

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now(), DateFormat.GeneralDate)

        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'to get around odd behavior where b/c there isn't a chart name the chart doesn't resize properly

        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0

    End Sub

    ''' <summary>
    ''' The chart is also handled here because it fills the form's full width and all but 55 pixels
    ''' of its height.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click, Chart1.Click
        '----------------------------------------------------------------------------------------
        'Inputs:  none
        'Outputs: none
        'Action: Bring form to front.
        '----------------------------------------------------------------------------------------
        Me.BringToFront()

    End Sub

    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, Chart1.DoubleClick
        '----------------------------------------------------------------------------------------
        'Inputs:  none
        'Outputs: none
        'Action: Send form to back
        '----------------------------------------------------------------------------------------
        Me.SendToBack()

    End Sub


End Class
