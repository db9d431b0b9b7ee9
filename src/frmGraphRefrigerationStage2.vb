''' <summary>
''' Shows and graphs refrigeration stage 2 readings: suction and discharge pressures, vapor line and
''' saturated temperatures, and the discharge-minus-suction difference. UpdateForm converts to kPa
''' and °C when parameter bit (6, 9) is set, marks a faulted vapor sensor NC, derives the difference
''' from the shown labels and passes each value to AddPoint, which plots only checked series. Load
''' and Clear stamp a new start time and take a first reading.
''' </summary>
Public Class frmGraphRefrigerationStage2

    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Shows stage 2's suction and discharge pressures and its vapor line and saturated
    ''' temperatures, and adds one point to each checked series.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Metric pressures are absolute, (gauge psi + 14.7) * 6.89, and UnitsLabel5 gives the
        ' difference's unit.
        If CheckBitParameter(6, 9) = True Then
            Suction2.Text = Format((obj(OBJECT_INDEX_E.LPS2).SingleValue + 14.7) * 6.89, "####")
            Discharge2.Text = Format((obj(OBJECT_INDEX_E.HPS2).SingleValue + 14.7) * 6.89, "####")
            Vapor2.Text = FormatNumber((obj(OBJECT_INDEX_E.TS2).SingleValue - 32) * 5 / 9, 1)
            Saturated2.Text = FormatNumber((obj(OBJECT_INDEX_E.SATURATED2).SingleValue - 32) * 5 / 9, 1)
            UnitsLabel1.Text = "kPa"
            UnitsLabel2.Text = "kPa"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel5.Text = "kPa"
        Else
            Suction2.Text = FormatNumber(obj(OBJECT_INDEX_E.LPS2).SingleValue, 1)
            Discharge2.Text = FormatNumber(obj(OBJECT_INDEX_E.HPS2).SingleValue, 0)
            Vapor2.Text = FormatNumber(obj(OBJECT_INDEX_E.TS2).SingleValue, 1)
            Saturated2.Text = FormatNumber(obj(OBJECT_INDEX_E.SATURATED2).SingleValue, 1)
            UnitsLabel1.Text = "PSIG"
            UnitsLabel2.Text = "PSIG"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel5.Text = "PSIG"
        End If
        ' The vapor NC mark does not touch the difference, which uses only the pressures; Val
        ' reads "NC" as 0, so a faulted vapor sensor plots as 0.
        If CheckTSFault(TS_FAULTS_E.TS2_FAULT) = True Then Vapor2.Text = "NC"
        ' Debug mode only (frmConfiguration.DebugMode shows it): discharge minus suction, like dP2
        ' on frmSeries_ComW, in the units shown.
        RefDiff1.Text = FormatNumber(Val(Discharge2.Text) - Val(Suction2.Text), 0)

        ' RefDiff1 comes from the rounded pressure labels and the 14.7 cancels, so 250 and 60 PSIG
        ' give 190 PSIG, or 1824 - 515 = 1309 kPa.
        AddPoint("Suction Pressure", chkSuction2, Suction2)
        AddPoint("Discharge Pressure", chkDischarge2, Discharge2)
        AddPoint("Vapor Line", chkVapor2, Vapor2)
        AddPoint("Saturated", chkSaturated2, Saturated2)
        AddPoint("Ref Diff", chkRefDiff1, RefDiff1)
    End Sub

    ' As on frmGraphVaporLines, a series is plotted only while its check box is checked.
    Private Sub AddPoint(ByVal name As String, ByVal chk As CheckBox, ByVal value As Label)
        ' An unchecked series is hidden but keeps its points; nothing is added until it is checked
        ' again.
        Chart1.Series(name).Enabled = chk.Checked
        If chk.Checked Then Chart1.Series(name).Points.AddY(Val(value.Text))
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' All five series are emptied, checked or not.
        For Each name As String In {"Suction Pressure", "Discharge Pressure", "Vapor Line", "Saturated", "Ref Diff"}
            While Chart1.Series(name).Points.Count <> 0
                Chart1.Series(name).Points.RemoveAt(0)
            End While
        Next
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub

End Class
