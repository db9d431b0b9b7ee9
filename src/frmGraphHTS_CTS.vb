''' <summary>
''' Graphs the hot and cold tank temperatures. UpdateForm picks the two sensor objects from CONFIG3
''' bit 6 and the unit model, shows both readings in °F or °C by parameter bit (6, 9), appends one
''' point to each series and then marks unreadable readings as NC. Load and Clear both stamp a new
''' start time and take a first reading; Clear empties the two series before it does.
''' </summary>
Public Class frmGraphHTS_CTS
    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Sub UpdateForm()
        Dim HotIndex, ColdIndex As Integer

        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text
        ' The tank sensors are picked as frmSetpointControl picks them: the tank probes under
        ' CONFIG3 bit 6, otherwise the sky sensors (ISKY_IN on model 8).
        If CheckBitParameter(CONFIG3, 6) Then
            HotIndex = HOT_TANK_INDEX
            ColdIndex = COLD_TANK_INDEX
        ElseIf Unit_Model = 8 Then
            HotIndex = ISKY_IN_TEMP_INDEX
            ColdIndex = COLD_SKY_READ_INDEX
        Else
            HotIndex = I_SKY_OUT_INDEX
            ColdIndex = COLD_SKY_READ_INDEX
        End If
        ' The raw readings are treated as °F and °C is derived from them, e.g. 140 °F gives (140 -
        ' 32) * 5 / 9 = 60.0.
        If CheckBitParameter(6, 9) Then
            'Degrees Celcius
            HotTank.Text = FormatNumber((obj(HotIndex).SingleValue - 32) * 5 / 9, 1)
            ColdTank.Text = FormatNumber((obj(ColdIndex).SingleValue - 32) * 5 / 9, 1)
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
        Else
            'Degree Fahrenheit
            HotTank.Text = FormatNumber(obj(HotIndex).SingleValue, 1)
            ColdTank.Text = FormatNumber(obj(ColdIndex).SingleValue, 1)
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
        End If
        ' The chart takes the number back from the label text, so it gets the value rounded to one
        ' decimal, and it is added before the NC test, so a disconnected sensor still plots its
        ' raw reading.
        Chart1.Series("Hot Tank").Points.AddY(Val(HotTank.Text))
        Chart1.Series("Cold Tank").Points.AddY(Val(ColdTank.Text))
        ' NC as frmSetpointControl shows it: over 300, or a fault of the sky sensor in use.
        If (HotTank.Text > 300) Or (HotIndex = ISKY_IN_TEMP_INDEX And CheckTSFault(I_IN_FAULT)) Or (HotIndex = I_SKY_OUT_INDEX And CheckTSFault(I_OUT_FAULT)) Then
            HotTank.Text = "NC"
        End If
        ' The cold tank has no sensor fault test; only a reading over 300 shows NC.
        If ColdTank.Text > 300 Then
            ColdTank.Text = "NC"
        End If
    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While (Chart1.Series("Hot Tank").Points.Count <> 0)
            Chart1.Series("Hot Tank").Points.RemoveAt(0)
        End While
        While (Chart1.Series("Cold Tank").Points.Count <> 0)
            Chart1.Series("Cold Tank").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.Chart1.Height = Me.Height - 55
        Me.Chart1.Width = Me.Width - 0
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click, Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
