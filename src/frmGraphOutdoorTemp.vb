''' <summary>
''' Charts outdoor temperature against one refrigerant pressure, either suction or discharge, inside
''' the main MDI window, with matching readouts in labels. Loading and the clear button both stamp a
''' start time and call UpdateForm. UpdateForm reads shared values from the obj array and the fault
''' and mode flags, formats the labels, then appends one point to each of the two chart series.
''' Because every branch adds exactly one pressure point and one temperature point, the series stay
''' the same length, and each further call extends both lines. Clicks raise the window and double
''' clicks lower it among its siblings.
''' </summary>
Public Class frmGraphOutdoorTemp

    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = frmJALNODEXMain                                       ' This displays the form within the parent form
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub
    ''' <summary>
    ''' Depends on Chart1 holding series named "Refrigerant Pressure" and "Outdoor Temperature" and
    ''' an area named "ChartArea1", spelled exactly as used below.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' When CheckBitParameter(6, 9) is True, pressures are shown in kPa: gauge PSIG plus 14.7
        ' gives absolute PSI, and times 6.89 gives kPa, so 50 PSIG becomes 64.7 * 6.89 = 445.8,
        ' shown as 446.
        If CheckBitParameter(6, 9) = True Then
            Suction1.Text = Format((obj(51).SingleValue + 14.7) * 6.89, "####")                      ' Convert Suction PSIG to kPa
            Discharge1.Text = Format((obj(52).SingleValue + 14.7) * 6.89, "####")                 ' Convert Discharge PSIG to kPa
            UnitsLabel2.Text = "kPa"
        Else
            ' In PSIG mode, suction keeps one decimal and discharge keeps none.
            Suction1.Text = FormatNumber(obj(51).SingleValue, 1)
            Discharge1.Text = FormatNumber(obj(52).SingleValue, 0)
            UnitsLabel2.Text = "PSIG"
        End If

        OutdoorTemp.Text = FormatNumber(obj(39).SingleValue, 1)                  ' force 1 decimal place, i.e. 122.1 on 1 line display
        ' A fault from CheckTSFault replaces the reading with NC and turns both temperature labels
        ' red; otherwise both are green.
        If CheckTSFault(TS_FAULTS_E.HTS_FAULT) = True Then
            OutdoorTemp.Text = "NC"
            OutdoorTemp.ForeColor = Color.Red
            OutdoorTempC.ForeColor = Color.Red
        Else
            OutdoorTemp.ForeColor = Color.Green
            OutdoorTempC.ForeColor = Color.Green
        End If
        ' Celsius is derived from the Fahrenheit label text, so it follows the NC override; for
        ' example, 122.1 gives (122.1 - 32) * 5 / 9 = 50.06, shown as 50.1.
        If OutdoorTemp.Text = "NC" Then
            OutdoorTempC.Text = "NC"
        ElseIf IsNumeric(OutdoorTemp.Text) Then
            OutdoorTempC.Text = FormatNumber(((Val(OutdoorTemp.Text) - 32) * 5 / 9), 1)
        Else
            OutdoorTempC.Text = "-------"
        End If


        ' Defrost takes priority over obj(84): discharge pressure is shown and charted in
        ' goldenrod. The secondary Y axis, its labels and the series all share one color, so the
        ' axis reads with the line it scales.
        If AT_In_Defrost = True Then
            PressureLabel.Text = "Defrost" & vbCr & "(Discharge)"
            ' Val of the already formatted label means the charted value is in whichever units the
            ' label shows, kPa or PSIG.
            Pressure.Text = Val(Discharge1.Text)
            Pressure.ForeColor = Color.Black
            Chart1.Series("Refrigerant Pressure").LegendText = "Discharge Pressure"
            Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)             ' add values to chart line
            Chart1.Series("Refrigerant Pressure").Color = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Goldenrod
            PressureLabel.ForeColor = Color.Goldenrod
            UnitsLabel2.ForeColor = Color.Goldenrod
        Else
            ' Outside defrost, obj(84) values 0, 2, 8, 9, 11 and 17 select suction pressure in
            ' blue; any other value selects discharge in red.
            If obj(84).IntValue = 0 Or obj(84).IntValue = 2 Or obj(84).IntValue = 9 Or obj(84).IntValue = 8 Or obj(84).IntValue = 11 Or obj(84).IntValue = 17 Then
                PressureLabel.Text = "Suction Pressure"
                Pressure.Text = Val(Suction1.Text)
                Pressure.ForeColor = Color.Blue
                Chart1.Series("Refrigerant Pressure").LegendText = "Suction Pressure"
                Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)             ' add values to chart line
                Chart1.Series("Refrigerant Pressure").Color = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Blue
                Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Blue
                PressureLabel.ForeColor = Color.Blue
                UnitsLabel2.ForeColor = Color.Blue
            Else
                PressureLabel.Text = "Discharge" & vbCr & "Pressure"
                Pressure.Text = Val(Discharge1.Text)
                Pressure.ForeColor = Color.Red
                Chart1.Series("Refrigerant Pressure").LegendText = "Discharge Pressure"
                Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)             ' add values to chart line
                Chart1.Series("Refrigerant Pressure").Color = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Red
                Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Red
                PressureLabel.ForeColor = Color.Red
                UnitsLabel2.ForeColor = Color.Red
            End If
        End If

        ' One temperature point per call, added after the pressure point, keeps both series the
        ' same length.
        Chart1.Series("Outdoor Temperature").Points.AddY(OutdoorTemp.Text)             ' add values to chart line

    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        ' Removes points from the front until none remain, emptying the series.
        While Chart1.Series("Refrigerant Pressure").Points.Count() <> 0
            Chart1.Series("Refrigerant Pressure").Points.RemoveAt(0)                   ' remove first y value 
        End While

        While Chart1.Series("Outdoor Temperature").Points.Count() <> 0
            Chart1.Series("Outdoor Temperature").Points.RemoveAt(0)                    ' remove first y value 
        End While

        ' Restarting the time stamp and calling UpdateForm gives each emptied series a fresh first
        ' point.
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Plot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The chart spans the full form width and leaves 55 pixels of the form height uncovered.
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0
    End Sub

    ''' <summary>
    ''' Clicking either the form or the chart raises this window above its sibling MDI windows.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, Chart1.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Double-clicking the form or the chart lowers it behind its siblings.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, Chart1.DoubleClick
        Me.SendToBack()
    End Sub

End Class
