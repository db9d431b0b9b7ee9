''' <summary>
''' Shows live discharge pressure and hot tank (or pool water) temperature readings and charts each
''' reading as a point over time. UpdateForm picks sensor values from obj according to
''' eepromparameters(0) and two parameter bits, converts units, writes them to the text boxes, then
''' appends those text values to the chart series. Loading and clearing both stamp a start time and
''' call UpdateForm. Resizing keeps the chart sized to the form, and clicks raise or lower the form
''' among its MDI siblings.
''' </summary>
Public Class frmGraphDischargeVsHotTank
    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub
    ''' <summary>
    ''' Each call adds one point to "Hot Tank" and "Discharge Pressure", and one to "Discharge
    ''' Pressure 2" only when that series is enabled, so the plotted history grows until ClearButton
    ''' empties it.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text
        If ((CheckBitParameter(6, 9))) Then
            'PISG
            'Celcius
            If (eepromparameters(0) = 18) Then
                'PISG
                Discharge.Text = Format(((obj(54).SingleValue + 14.7) * 6.89), "####")
            Else
                'PISG
                Discharge.Text = Format(((obj(52).SingleValue + 14.7) * 6.89), "####")
                ' Discharge2 is only written when eepromparameters(0) is not 18; with 18, the
                ' single obj(54) reading goes to Discharge.
                Discharge2.Text = Format(((obj(54).SingleValue + 14.7) * 6.89), "####")
            End If
            If ((CheckBitParameter(9, 9))) Then
                'Degrees Celcius
                HotTank.Text = FormatNumber(((obj(61).SingleValue - 32) * 5 / 9), 1)
            Else
                'Degrees Celcius
                HotTank.Text = FormatNumber(((obj(42).SingleValue - 32) * 5 / 9), 1)
            End If
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "kPa"
            UnitsLabel3.Text = "kPa"
        Else
            'PSIG
            'Fahrenheit
            If (eepromparameters(0) = 18) Then
                Discharge.Text = FormatNumber(obj(54).SingleValue, 0)
            Else
                Discharge.Text = FormatNumber(obj(52).SingleValue, 0)
                Discharge2.Text = FormatNumber(obj(54).SingleValue, 0)
            End If
            If ((CheckBitParameter(9, 9))) Then
                'Degree Fahrenheit
                HotTank.Text = FormatNumber(obj(61).SingleValue, 1)
            Else
                'Degree Fahrenheit
                HotTank.Text = FormatNumber(obj(42).SingleValue, 1)
            End If
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "PSIG"
            UnitsLabel3.Text = "PSIG"
        End If
        ' The chart takes the already converted and rounded text, so its scale follows the units
        ' chosen above.
        Chart1.Series("Hot Tank").Points.AddY(Val(HotTank.Text))
        If (Unit_Model = 12 Or Unit_Model = 8) Then
            HotTankLabel.Text = "Pool Water"
            Chart1.ChartAreas("ChartArea1").AxisY.Title = "POOL WATER TEMPERATURE °F (°C)"
            Chart1.Series("Hot Tank").LegendText = "Pool Water"
            Me.Text = "Pool Water Temperature / Discharge Pressure Graph"
        Else
            HotTankLabel.Text = "Hot Tank"
            Chart1.ChartAreas("ChartArea1").AxisY.Title = "HOT TANK TEMPERATURE °F (°C)"
            Chart1.Series("Hot Tank").LegendText = "Hot Tank"
            Me.Text = "Discharge Pressure Vs Hot Tank Graph"
        End If
        ' This range check runs after the value has been charted, so an out-of-range reading is
        ' still plotted while the box shows "NC".
        If ((HotTank.Text > 300) Or (HotTank.Text < -100)) Then
            HotTank.Text = "NC"
        End If
        Chart1.Series("Discharge Pressure").Points.AddY(Val(Discharge.Text))
        ' The second discharge series is shown and fed only when eepromparameters(0) is 20 and bit
        ' (6, 12) is set; otherwise it is hidden and receives no points.
        If ((eepromparameters(0) = 20 And CheckBitParameter(6, 12))) Then
            Discharge2.Visible = True
            UnitsLabel3.Visible = True
            Chart1.Series("Discharge Pressure 2").Enabled = True
            Chart1.Series("Discharge Pressure 2").Points.AddY(Val(Discharge2.Text))
        Else
            Discharge2.Visible = False
            UnitsLabel3.Visible = False
            Chart1.Series("Discharge Pressure 2").Enabled = False
        End If

    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Removes points from the front until each series is empty, then restamps the start time
        ' and adds a fresh first point.
        While (Chart1.Series("Discharge Pressure").Points.Count <> 0)
            Chart1.Series("Discharge Pressure").Points.RemoveAt(0)
        End While
        While (Chart1.Series("Discharge Pressure 2").Points.Count <> 0)
            Chart1.Series("Discharge Pressure 2").Points.RemoveAt(0)
        End While
        While (Chart1.Series("Hot Tank").Points.Count <> 0)
            Chart1.Series("Hot Tank").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Leaves 55 pixels of form height outside the chart.
        Me.Chart1.Height = Me.Height - 55
        Me.Chart1.Width = Me.Width - 0
    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click, Me.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double click sends the form behind the other child forms, and a single click brings it
    ''' back to the front.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, Me.DoubleClick
        Me.SendToBack()
    End Sub

End Class
