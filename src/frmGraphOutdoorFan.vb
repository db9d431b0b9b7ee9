' Plots outdoor fan speed against one refrigerant pressure as a growing chart inside the main MDI
' window. Loading the form records a start time and takes a first sample. Each later UpdateForm
' call reads the shared obj values and appends one point to each of the two series. The pressure
' series shows discharge pressure during defrost, suction pressure for certain obj(84) codes, and
' discharge pressure otherwise, with its axis, label and legend recolored to match. Clearing
' empties both series, restarts the time stamp and samples again at once.
Imports System.Math

Public Class frmGraphOutdoorFan

    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Making the main form the MDI parent keeps this graph inside the main window, which is
        ' where the BringToFront and SendToBack handlers below act.
        Me.MdiParent = frmJALNODEXMain

        'Start Date and Time Stamp 
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        UpdateForm()
    End Sub
    ''' <summary>
    ''' Each call adds exactly one point to each series, so the chart's horizontal axis counts
    ''' calls, not elapsed time.
    ''' </summary>
    Public Sub UpdateForm()
        RefreshRate.Text = ("Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text)

        'Determine the figure for SUC Pressure variable
        If CheckBitParameter(6, 9) = True Then  'pressure units      
            ' Adding 14.7 turns gauge pressure into absolute pressure, and 6.89 converts psi to
            ' kPa; for 50 PSIG, (50 + 14.7) * 6.89 = 445.78, shown as "446". The "####" format
            ' shows no digit for a zero result, so the text can be empty.
            Suction1.Text = Format((obj(51).SingleValue + 14.7) * 6.89, "####")
            Discharge1.Text = Format((obj(52).SingleValue + 14.7) * 6.89, "####")
            UnitsLabel1.Text = "kPa"
        Else
            Suction1.Text = FormatNumber(obj(51).SingleValue, 1)
            Discharge1.Text = FormatNumber(obj(52).SingleValue, 0)
            UnitsLabel1.Text = "PSIG"
        End If

        OutdoorFanSpeed.Text = FormatNumber(obj(63).SingleValue, 1)

        'PI Defrost
        If AT_In_Defrost = True Then
            PressureLabel.Text = "Defrost (Discharge)" 'PI Defrost
            ' The plotted value is parsed back from the displayed discharge text, so it is already
            ' in the units chosen above.
            Pressure.Text = FormatNumber(Discharge1.Text, 1)
            Pressure.ForeColor = System.Drawing.Color.Goldenrod
            Chart1.Series("Refrigerant Pressure").LegendText = "Discharge Pressure"
            Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)
            Chart1.Series("Refrigerant Pressure").Color = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = System.Drawing.Color.Goldenrod
            Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Goldenrod
            PressureLabel.ForeColor = System.Drawing.Color.Goldenrod
            UnitsLabel1.ForeColor = System.Drawing.Color.Goldenrod
        ElseIf obj(84).IntValue = 0 Or obj(84).IntValue = 2 Or obj(84).IntValue = 8 Or obj(84).IntValue = 9 Or obj(84).IntValue = 11 Or obj(84).IntValue = 17 Then
            PressureLabel.Text = "Suction Pressure"
            ' An empty Suction1 text, which "####" produces for a zero kPa result, is mapped to 0
            ' here because CDbl would fail on it.
            Pressure.Text = FormatNumber(If(Suction1.Text = "", 0, CDbl(Suction1.Text)), 1)
            Pressure.ForeColor = System.Drawing.Color.Blue
            Chart1.Series("Refrigerant Pressure").LegendText = "Suction Pressure"
            Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)
            Chart1.Series("Refrigerant Pressure").Color = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = System.Drawing.Color.Blue
            Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Blue
            PressureLabel.ForeColor = System.Drawing.Color.Blue
            UnitsLabel1.ForeColor = System.Drawing.Color.Blue
        Else
            PressureLabel.Text = "Discharge Pressure"
            ' Val reads only the leading number in the text and returns 0 for an empty string, so
            ' this branch also survives an empty kPa reading.
            Pressure.Text = Val(Discharge1.Text)
            Pressure.ForeColor = System.Drawing.Color.Red
            Chart1.Series("Refrigerant Pressure").LegendText = "Discharge Pressure"
            Chart1.Series("Refrigerant Pressure").Points.AddY(Pressure.Text)
            Chart1.Series("Refrigerant Pressure").Color = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.LineColor = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.TitleForeColor = System.Drawing.Color.Red
            Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = System.Drawing.Color.Red
            PressureLabel.ForeColor = System.Drawing.Color.Red
            UnitsLabel1.ForeColor = System.Drawing.Color.Red
        End If

        ' Fan speed is plotted from the raw value and not from the text rounded to one decimal.
        Chart1.Series("Fan Speed").Points.AddY(obj(63).SingleValue)

    End Sub


    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        'Clear the Graph
        While Chart1.Series("Refrigerant Pressure").Points.Count <> 0
            Chart1.Series("Refrigerant Pressure").Points.RemoveAt(0)
        End While
        While Chart1.Series("Fan Speed").Points.Count <> 0
            Chart1.Series("Fan Speed").Points.RemoveAt(0)
        End While


        'Start Date and Time Stamp 
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)

        'Update form after clear
        UpdateForm()

    End Sub


    Private Sub Plot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The chart fills the full width but leaves 55 pixels of the form's height outside the
        ' chart.
        Chart1.Height = Me.Height - 55
        Chart1.Width = Me.Width - 0

    End Sub


    ''' <summary>
    ''' Clicks on the chart are handled as well as clicks on the form, because the chart covers most
    ''' of the form.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click, Me.Click

        'Bring form to top
        Me.BringToFront()

    End Sub


    ''' <summary>
    ''' A double click sends this graph behind the other child windows.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick, Me.DoubleClick

        'Put form to back
        Me.SendToBack()

    End Sub

End Class
