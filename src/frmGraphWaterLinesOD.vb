''' <summary>
''' An MDI child form that charts outdoor water-line inlet and outlet temperatures and their
''' difference as three series. Load picks which series start checked from eepromparameters(0),
''' stamps the start time and calls UpdateForm. Each UpdateForm call reads obj(43) and obj(44),
''' shows them in °F or °C (or "NC" on a sensor fault), derives the delta, recolours the form by
''' obj(84) and adds one point to every checked series. Points pile up across calls until the Clear
''' button empties the chart, restamps the start time and plots a fresh first point.
''' </summary>
Public Class frmGraphWaterLinesOD

    ''' <summary>
    ''' Last ParameterChanged value seen by UpdateForm; Load offsets it by 2 so the first comparison
    ''' in UpdateForm differs and the current value is recorded.
    ''' </summary>
    Dim OldParameterChanged As UShort

    Private Sub frmGraphWaterLines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        OldParameterChanged = ParameterChanged + 2

        ' eepromparameters(0) values 0 to 3 and &HC leave all three series unchecked, so nothing
        ' is plotted until the user ticks one; any other value checks all three.
        Select Case eepromparameters(0)
            Case &H0, &H1, &H2, &H3
                Me.OutdoorINchkbox.Checked = False
                Me.OutdoorOUTchkbox.Checked = False
                Me.OutdoorDeltaTchkbox.Checked = False
            Case &HC
                Me.OutdoorINchkbox.Checked = False
                Me.OutdoorOUTchkbox.Checked = False
                Me.OutdoorDeltaTchkbox.Checked = False
            Case Else
                Me.OutdoorINchkbox.Checked = True
                Me.OutdoorOUTchkbox.Checked = True
                Me.OutdoorDeltaTchkbox.Checked = True
        End Select

        ' This stamp marks when plotting began and is reset only by the Clear button.
        Me.StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub


    Public Sub UpdateForm()
        Me.RefreshRate.Text = "Refresh: " + frmJALNODEXMain.GraphRefreshRate.Text
        ' When eepromparameters(32) is 0 or GL_GW is set, the title shows only the fluid, with the
        ' codes "GL" and "GW" expanded; OD_Fluid is overwritten in place, so later calls find the
        ' long name and skip the expansion. Otherwise the mix is shown before the fluid.
        If eepromparameters(32) = 0 Or GL_GW = True Then
            If OD_Fluid = "GL" Then OD_Fluid = "Ground Loop"
            If OD_Fluid = "GW" Then OD_Fluid = "Groundwater"
            Me.Text = "Outdoor Water Lines Graph" + "  " + "Fluid:  " & OD_Fluid
        Else
            Me.Text = "Outdoor Water Lines Graph" + "  " + "Fluid:  " & OD_Mix & " " & OD_Fluid
        End If

        ' A set bit (6, 9) switches the display to Celsius via (F − 32) × 5 / 9, e.g. 50.0 °F
        ' gives 10.0 °C. Either reading becomes "NC" when its sensor fault flag is set or its
        ' enable bit (9, 6 for IN, 9, 7 for OUT) is clear.
        If CheckBitParameter(6, 9) = True Then

            OutdoorIN.Text = FormatNumber(((obj(43).SingleValue - 32) * 5 / 9), 1)
            If (CheckTSFault(TS_FAULTS_E.O_IN_FAULT)) Or (CheckBitParameter(9, 6) = False) Then OutdoorIN.Text = "NC"
            OutdoorOUT.Text = FormatNumber(((obj(44).SingleValue - 32) * 5 / 9), 1)
            If (CheckTSFault(TS_FAULTS_E.O_OUT_FAULT)) Or (CheckBitParameter(9, 7) = False) Then OutdoorOUT.Text = "NC"
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
        Else
            OutdoorIN.Text = FormatNumber(obj(43).SingleValue, 1)
            If (CheckTSFault(TS_FAULTS_E.O_IN_FAULT)) Or (CheckBitParameter(9, 6) = False) Then OutdoorIN.Text = "NC"
            OutdoorOUT.Text = FormatNumber(obj(44).SingleValue, 1)
            If (CheckTSFault(TS_FAULTS_E.O_OUT_FAULT)) Or (CheckBitParameter(9, 7) = False) Then OutdoorOUT.Text = "NC"


            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
        End If

        ' Delta T is OUT minus IN taken from the displayed one-decimal text, so it uses
        ' already-rounded values in the chosen unit, e.g. IN 10.0 and OUT 13.5 give 3.5; if either
        ' side is "NC" no delta can be shown.
        If OutdoorIN.Text = "NC" Or OutdoorOUT.Text = "NC" Then
            OutdoorDeltaT.Text = "---"
        Else
            OutdoorDeltaT.Text = FormatNumber(CDbl(OutdoorOUT.Text) - CDbl(OutdoorIN.Text), 1)
        End If

        ' obj(84) values 1, 3, 10 and 12 select the warm palette (orange, red, magenta); every
        ' other value selects the cool one. In both, the primary Y axis takes the Delta T colour
        ' and the secondary Y axis the OUT colour.
        If obj(84).IntValue = 3 Or obj(84).IntValue = 12 Or obj(84).IntValue = 1 Or obj(84).IntValue = 10 Then
            Me.ForeColor = Color.Red

            OutdoorINchkbox.ForeColor = Color.DarkOrange
            OutdoorIN.ForeColor = Color.DarkOrange
            UnitsLabel1.ForeColor = Color.DarkOrange
            OutdoorChart.Series("Outdoor IN").Color = Color.DarkOrange

            OutdoorOUTchkbox.ForeColor = Color.Red
            OutdoorOUT.ForeColor = Color.Red
            UnitsLabel2.ForeColor = Color.Red
            OutdoorChart.Series("Outdoor OUT").Color = Color.Red

            OutdoorDeltaTchkbox.ForeColor = Color.Magenta
            OutdoorDeltaT.ForeColor = Color.Magenta
            UnitsLabel3.ForeColor = Color.Magenta
            OutdoorChart.Series("Outdoor Delta T").Color = Color.Magenta

            OutdoorChart.ChartAreas("ChartArea1").AxisY.TitleForeColor = Color.Magenta
            OutdoorChart.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = Color.Magenta
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = Color.Magenta
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = Color.Magenta
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MinorTickMark.LineColor = Color.Magenta
            OutdoorChart.ChartAreas("ChartArea1").AxisY.LineColor = Color.Magenta

            OutdoorChart.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Red
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Red
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Red
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Red
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Red
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Red
        Else
            Me.ForeColor = Color.Blue

            OutdoorINchkbox.ForeColor = Color.DodgerBlue
            OutdoorIN.ForeColor = Color.DodgerBlue
            UnitsLabel1.ForeColor = Color.DodgerBlue
            OutdoorChart.Series("Outdoor IN").Color = Color.DodgerBlue

            OutdoorOUTchkbox.ForeColor = Color.Blue
            OutdoorOUT.ForeColor = Color.Blue
            UnitsLabel2.ForeColor = Color.Blue
            OutdoorChart.Series("Outdoor OUT").Color = Color.Blue

            OutdoorDeltaTchkbox.ForeColor = Color.Purple
            OutdoorDeltaT.ForeColor = Color.Purple
            UnitsLabel3.ForeColor = Color.Purple
            OutdoorChart.Series("Outdoor Delta T").Color = Color.Purple

            OutdoorChart.ChartAreas("ChartArea1").AxisY.TitleForeColor = Color.Purple
            OutdoorChart.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = Color.Purple
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = Color.Purple
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = Color.Purple
            OutdoorChart.ChartAreas("ChartArea1").AxisY.MinorTickMark.LineColor = Color.Purple
            OutdoorChart.ChartAreas("ChartArea1").AxisY.LineColor = Color.Purple

            OutdoorChart.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Blue
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Blue
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Blue
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Blue
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Blue
            OutdoorChart.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Blue
        End If

        ' A checked series gets exactly one new point per call, and only when its text is numeric,
        ' so "NC" readings leave gaps rather than zeros. Unchecking hides a series but keeps its
        ' points.
        If OutdoorINchkbox.Checked = True Then
            OutdoorChart.Series("Outdoor IN").Enabled = True
            If IsNumeric(OutdoorIN.Text) Then OutdoorChart.Series("Outdoor IN").Points.AddY(CDbl(OutdoorIN.Text))
        Else : OutdoorChart.Series("Outdoor IN").Enabled = False
        End If

        If OutdoorOUTchkbox.Checked = True Then
            OutdoorChart.Series("Outdoor OUT").Enabled = True
            If IsNumeric(OutdoorOUT.Text) Then OutdoorChart.Series("Outdoor OUT").Points.AddY(CDbl(OutdoorOUT.Text))
        Else : OutdoorChart.Series("Outdoor OUT").Enabled = False
        End If

        If OutdoorDeltaTchkbox.Checked = True Then
            OutdoorChart.Series("Outdoor Delta T").Enabled = True
            ' The delta point is recomputed from the displayed texts and rounded to one decimal
            ' through FormatNumber, so it matches the Delta T label.
            If IsNumeric(OutdoorIN.Text) And IsNumeric(OutdoorOUT.Text) Then OutdoorChart.Series("Outdoor Delta T").Points.AddY(CDbl(FormatNumber(CDbl(OutdoorOUT.Text) - CDbl(OutdoorIN.Text), 1)))
        Else : OutdoorChart.Series("Outdoor Delta T").Enabled = False
        End If

        ' Returns when ParameterChanged has not moved since the last call; otherwise the new value
        ' is recorded for the next comparison.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged

    End Sub

    ''' <summary>
    ''' Each loop removes the first point until the count is zero, which VB treats as False.
    ''' </summary>
    Public Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While OutdoorChart.Series("Outdoor IN").Points.Count
            OutdoorChart.Series("Outdoor IN").Points.RemoveAt(0)
        End While

        While OutdoorChart.Series("Outdoor OUT").Points.Count
            OutdoorChart.Series("Outdoor OUT").Points.RemoveAt(0)
        End While

        While OutdoorChart.Series("Outdoor Delta T").Points.Count
            OutdoorChart.Series("Outdoor Delta T").Points.RemoveAt(0)
        End While

        ' The chart restarts from now, and UpdateForm immediately plots the first point of the new
        ' run.
        Me.StartedTimeDateStamp.Text = "Started: " + FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    Private Sub Graph_WaterLines_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The chart fills the full width and all but 55 pixels of the form's height.
        OutdoorChart.Height = (Me.Height - 55)
        OutdoorChart.Width = (Me.Width - 0)
    End Sub

    ''' <summary>
    ''' A click on the form or the chart raises this window above its MDI siblings; a double-click
    ''' sends it behind them.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, OutdoorChart.Click
        Me.BringToFront()
    End Sub
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, OutdoorChart.DoubleClick
        Me.SendToBack()
    End Sub
End Class
