''' <summary>
''' An MDI child window under frmJALNODEXMain that shows pool room temperature from obj(107) and
''' humidity from obj(108), and plots both over time. Loading the form stamps the start time and
''' takes a first reading. Each call to UpdateForm refreshes the labels and appends one point to
''' each chart series. Clearing empties both series, resets the start time and takes a fresh
''' reading.
''' </summary>
Public Class frmGraphPoolRoomTemperatureHumidity

    Private Sub Plot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        UpdateForm()
    End Sub

    ''' <summary>
    ''' updates the values for reading Pool Temperature and Humidity 
    ''' </summary>
    Public Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' When CheckBitParameter(6, 9) is true, the Fahrenheit reading is shown in Celsius (86
        ' gives (86 - 32) * 5 / 9 = 30.0) and the extra Celsius label is hidden.
        If CheckBitParameter(6, 9) Then
            PoolRoomTemp.Text = FormatNumber((obj(107).SingleValue - 32) * 5 / 9, 1)
            UnitsLabel1.Text = "°C"

            PoolRoomTempC.Visible = False
            OutdoorTempCUnits.Visible = False
        Else
            PoolRoomTemp.Text = FormatNumber(obj(107).SingleValue, 1)
            UnitsLabel1.Text = "°F"
            PoolRoomTempC.Visible = True
            OutdoorTempCUnits.Visible = True
        End If

        ' The Celsius copy is built from the shown text, so an "NC" text is copied as is and never
        ' reaches CDbl.
        If PoolRoomTemp.Text = "NC" Then
            PoolRoomTempC.Text = "NC"
        Else
            PoolRoomTempC.Text = FormatNumber((CDbl(PoolRoomTemp.Text) - 32) * 5 / 9, 1)
        End If

        PoolRoomHumidity.Text = FormatNumber(obj(108).SingleValue, 1)
        ' Points are parsed back from the label text, so the plot uses the same rounded value and
        ' unit as the display.
        Chart1.Series("Pool Room Temperature").Points.AddY(ParseShown(PoolRoomTemp.Text))
        Chart1.Series("Pool Room Humidity").Points.AddY(ParseShown(PoolRoomHumidity.Text))
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Removes the first point until the series is empty.
        While (Chart1.Series("Pool Room Temperature").Points.Count <> 0)
            Chart1.Series("Pool Room Temperature").Points.RemoveAt(0)
        End While
        While (Chart1.Series("Pool Room Humidity").Points.Count <> 0)
            Chart1.Series("Pool Room Humidity").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The chart spans the full width and leaves 55 pixels of form height free.
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0
    End Sub

    ''' <summary>
    ''' brings the form to the front of the screen
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click, Me.Click
        BringToFront()
    End Sub

    ''' <summary>
    '''  sends the form to the back of the screen
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, Me.DoubleClick
        SendToBack()
    End Sub


End Class
