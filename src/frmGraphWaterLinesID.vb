''' <summary>
''' Reads two water temperatures from the obj array and shows them as text in Fahrenheit or Celsius.
''' Each reading and their difference is also added as a point to one of three chart series. The
''' Load handler sets the initial checkbox states and the start stamp, then calls UpdateForm once.
''' Each later call to the public UpdateForm adds at most one point per ticked series, so the chart
''' grows by one sample per call. ClearButton empties all three series and restarts the stamp.
''' </summary>
Public Class frmGraphWaterLinesID
    '**************************************************************************************************************************************************************
    '*   This form graphs the indoor loop water temperatures
    '*
    '**************************************************************************************************************************************************************
    Dim OldParameterChanged As UInt16

    ''' <summary>
    ''' Runs once when the form opens, before any sample has been plotted, so the checkbox states
    ''' chosen here decide which series receive the first point.
    ''' </summary>
    Private Sub frmGraphWaterLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Makes the form a child window of frmJALNODEXMain, so BringToFront and SendToBack below
        ' order it among that window's other children.
        Me.MdiParent = frmJALNODEXMain

        'this resets the start time and date, deltat, temperatures and updates the form
        OldParameterChanged = ParameterChanged + 2
        ' All three boxes start ticked unless eepromparameters(0) is 12. The 0 To 3 branch and
        ' Case Else do the same thing, so a value of 5, for example, also ticks every box.
        Select Case eepromparameters(0)
            Case 0 To 3
                IndoorINchkbox.Checked = True
                IndoorOUTchkbox.Checked = True
                IndoorDeltaTchkbox.Checked = True
            Case 12
                IndoorINchkbox.Checked = False
                IndoorOUTchkbox.Checked = False
                IndoorDeltaTchkbox.Checked = False
            Case Else
                IndoorINchkbox.Checked = True
                IndoorOUTchkbox.Checked = True
                IndoorDeltaTchkbox.Checked = True
        End Select

        ' The stamp uses the local clock in the general date format, and ClearButton_Click
        ' rewrites it the same way.
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now(), DateFormat.GeneralDate)

        ' Because the checkboxes are already set, this first call plots the first sample straight
        ' away.
        UpdateForm()

    End Sub

    ''' <summary>
    ''' Refreshes the readouts, title and colours, and adds one sample per ticked series. It keeps
    ''' no timer of its own, so the spacing of points on the chart depends only on how often it is
    ''' called.
    ''' </summary>
    Public Sub UpdateForm()

        ' Copies the main form's refresh rate text exactly as shown; no number is parsed here.
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        'update title and indoor side  heat mode
        If eepromparameters(30) = 0 Then
            ' A zero in eepromparameters(30) shows plain water in the title; any other value shows
            ' the ID_Mix and ID_Fluid strings instead.
            Me.Text = "Indoor Water Lines Graph  Fluid:  Water"
        Else
            Me.Text = "Indoor Water Lines Graph  Fluid:  " & ID_Mix & " " & ID_Fluid
        End If

        'Indoor water lines 
        If CheckBitParameter(6, 9) Then
            ' When CheckBitParameter(6, 9) is true, the stored values are converted with (F - 32)
            ' * 5 / 9 and rounded to one decimal. For example, 68.0 becomes 20.0 and 104.9 becomes
            ' 40.5.
            IndoorIN.Text = FormatNumber((obj(41).SingleValue - 32) * 5 / 9, 1)
            ' The formatted number is overwritten with NC when the sensor fault is reported or
            ' CheckBitParameter(9, 4) is false; either condition alone is enough.
            If (CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or Not CheckBitParameter(9, 4)) Then IndoorIN.Text = "NC"
            IndoorOUT.Text = FormatNumber((obj(42).SingleValue - 32) * 5 / 9, 1)
            If (CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or Not CheckBitParameter(9, 5)) Then IndoorOUT.Text = "NC"
            UnitsLabel4.Text = ChrW(176) & "C"
            UnitsLabel5.Text = ChrW(176) & "C"
            UnitsLabel6.Text = ChrW(176) & "C"
        Else
            ' Otherwise the stored values are shown without conversion, also rounded to one
            ' decimal.
            IndoorIN.Text = FormatNumber(obj(41).SingleValue, 1)
            If (CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or Not CheckBitParameter(9, 4)) Then IndoorIN.Text = "NC"
            IndoorOUT.Text = FormatNumber(obj(42).SingleValue, 1)
            If (CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or Not CheckBitParameter(9, 5)) Then IndoorOUT.Text = "NC"
            UnitsLabel4.Text = ChrW(176) & "F"
            UnitsLabel5.Text = ChrW(176) & "F"
            UnitsLabel6.Text = ChrW(176) & "F"
        End If
        ' The difference is taken from the already rounded label text as OUT minus IN, so it is
        ' negative when OUT is lower. For example, IN 20.0 and OUT 25.5 give 5.5. An NC on either
        ' side shows dashes instead.
        If (IndoorIN.Text = "NC" Or IndoorOUT.Text = "NC") Then
            IndoorDeltaT.Text = "---"
        Else
            IndoorDeltaT.Text = FormatNumber(CType(IndoorOUT.Text, Double) - CType(IndoorIN.Text, Double), 1)
        End If

        ' Values 3 and 12 of obj(84) select DodgerBlue, Blue and Purple for IN, OUT and the
        ' difference; any other value selects DarkOrange, Red and Magenta. The primary Y axis
        ' takes the difference colour and the secondary Y axis takes the OUT colour.
        If obj(84).IntValue = 3 Or obj(84).IntValue = 12 Then

            Me.ForeColor = Color.Blue
            IndoorINchkbox.ForeColor = Color.DodgerBlue
            IndoorIN.ForeColor = Color.DodgerBlue
            UnitsLabel4.ForeColor = Color.DodgerBlue
            IndoorChart.Series.Item("Indoor IN").Color = Color.DodgerBlue
            IndoorOUTchkbox.ForeColor = Color.Blue
            IndoorOUT.ForeColor = Color.Blue
            UnitsLabel5.ForeColor = Color.Blue
            IndoorChart.Series.Item("Indoor OUT").Color = Color.Blue
            IndoorDeltaTchkbox.ForeColor = Color.Purple
            IndoorDeltaT.ForeColor = Color.Purple
            UnitsLabel6.ForeColor = Color.Purple
            IndoorChart.Series.Item("Indoor Delta T").Color = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.TitleForeColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.MinorTickMark.LineColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY.LineColor = Color.Purple
            IndoorChart.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Blue
            IndoorChart.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Blue
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Blue
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Blue
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Blue
            IndoorChart.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Blue
        Else
            Me.ForeColor = Color.Red
            IndoorINchkbox.ForeColor = Color.DarkOrange
            IndoorIN.ForeColor = Color.DarkOrange
            UnitsLabel4.ForeColor = Color.DarkOrange
            IndoorChart.Series.Item("Indoor IN").Color = Color.DarkOrange
            IndoorOUTchkbox.ForeColor = Color.Red
            IndoorOUT.ForeColor = Color.Red
            UnitsLabel5.ForeColor = Color.Red
            IndoorChart.Series.Item("Indoor OUT").Color = Color.Red
            IndoorDeltaTchkbox.ForeColor = Color.Magenta
            IndoorDeltaT.ForeColor = Color.Magenta
            UnitsLabel6.ForeColor = Color.Magenta
            IndoorChart.Series.Item("Indoor Delta T").Color = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.TitleForeColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.MinorTickMark.LineColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY.LineColor = Color.Magenta
            IndoorChart.ChartAreas("ChartArea1").AxisY2.TitleForeColor = Color.Red
            IndoorChart.ChartAreas("ChartArea1").AxisY2.LabelStyle.ForeColor = Color.Red
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MajorGrid.LineColor = Color.Red
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MajorTickMark.LineColor = Color.Red
            IndoorChart.ChartAreas("ChartArea1").AxisY2.MinorTickMark.LineColor = Color.Red
            IndoorChart.ChartAreas("ChartArea1").AxisY2.LineColor = Color.Red
        End If

        ' A point is added only when the box is ticked and the label holds a number. An NC reading
        ' therefore adds nothing, and the three series can end up with different point counts.
        If IndoorINchkbox.Checked = True Then
            IndoorChart.Series.Item("Indoor IN").Enabled = True
            ' CDbl reads the label text, so the plotted value is the one-decimal figure on screen.
            If IsNumeric(IndoorIN.Text) Then IndoorChart.Series.Item("Indoor IN").Points.AddY(CDbl(IndoorIN.Text))
        Else
            ' Unticking only hides the series. Its earlier points stay and reappear when it is
            ' ticked again, but no points are added while it is hidden.
            IndoorChart.Series.Item("Indoor IN").Enabled = False
        End If

        If IndoorOUTchkbox.Checked = True Then
            IndoorChart.Series.Item("Indoor OUT").Enabled = True
            If IsNumeric(IndoorOUT.Text) Then IndoorChart.Series.Item("Indoor OUT").Points.AddY(CDbl(IndoorOUT.Text))
        Else
            IndoorChart.Series.Item("Indoor OUT").Enabled = False
        End If

        If IndoorDeltaTchkbox.Checked = True Then
            IndoorChart.Series.Item("Indoor Delta T").Enabled = True
            ' The difference is recomputed from both labels and rounded again rather than read
            ' from IndoorDeltaT, which gives the same one-decimal value. Both readings must be
            ' numeric, matching the dashes rule above.
            If (IsNumeric(IndoorIN.Text) And IsNumeric(IndoorOUT.Text)) Then IndoorChart.Series.Item("Indoor Delta T").Points.AddY(CDbl(FormatNumber(CDbl(IndoorOUT.Text) - CDbl(IndoorIN.Text), 1)))
        Else
            IndoorChart.Series.Item("Indoor Delta T").Enabled = False
        End If

        ' Load seeds this counter two above ParameterChanged, so the first update always copies
        ' the current value across; after that it changes only when ParameterChanged does.
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
        End If

    End Sub

    ''' <summary>
    ''' Removes the first point of each series until the series is empty, then restarts the stamp
    ''' and calls UpdateForm. The cleared chart therefore starts with one fresh sample rather than
    ''' staying blank.
    ''' </summary>
    Public Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        'this resets the start time and date, deltat, temperatures and updates the form

        Do While IndoorChart.Series.Item("Indoor IN").Points.Count <> 0
            IndoorChart.Series.Item("Indoor IN").Points.RemoveAt(0)
        Loop
        Do While IndoorChart.Series.Item("Indoor OUT").Points.Count <> 0
            IndoorChart.Series.Item("Indoor OUT").Points.RemoveAt(0)
        Loop
        Do While IndoorChart.Series.Item("Indoor Delta T").Points.Count <> 0
            IndoorChart.Series.Item("Indoor Delta T").Points.RemoveAt(0)
        Loop

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now(), DateFormat.GeneralDate)
        UpdateForm()

    End Sub

    Private Sub Graph_WaterLines_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The chart spans the full form width and is kept 55 pixels shorter than the form.
        IndoorChart.Height = Me.Height - 55
        IndoorChart.Width = Me.Width - 0

    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click, IndoorChart.Click
        ' A single click on the form or the chart raises this form above the other child windows.
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, IndoorChart.DoubleClick
        ' A double click sends the form behind the other child windows, undoing the single-click
        ' raise.
        Me.SendToBack()
    End Sub

End Class
