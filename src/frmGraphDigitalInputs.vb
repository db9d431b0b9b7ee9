' Plots a set of on/off digital inputs as running traces, one chart per input, stacked vertically
' with a name label and an ON/OFF box to the left of each chart. Plot_Load attaches the form to
' the main MDI window, picks which inputs are shown (and renames some) from Unit_Model, then calls
' UpdateForm once. Each call to UpdateForm appends one 0/1 sample to every checked input,
' re-stacks the visible rows from the top, and sets the form height to fit them. The row cursors
' NextYPosition, NextOnOffLabel and Yspacing are reset at the start of every UpdateForm, so the
' layout never depends on the previous call. The Clear button empties every series and restarts
' the timestamp, and Resize stretches all charts to the form width.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmGraphDigitalInputs
    'use Call frmGraph.UpdateForm() to update from main
    Private OldParameterChanged As UInt16

    Dim NextYPosition As UInt16                 'where to locate the next Chart Object
    Dim NextOnOffLabel As UInt16
    ''' <summary>
    ''' Vertical pitch between stacked rows, set to 42 in UpdateForm and used both to step the rows
    ''' and to pad the form height.
    ''' </summary>
    Dim Yspacing As UInt16
    ''' <summary>
    ''' Last sampled level of each input, 1 for ON and 0 for OFF; this is the Y value appended to
    ''' that input's series.
    ''' </summary>
    Private ODFLOSignal, IDFLOSignal, ARSignal, PM1Signal, PM2Signal, DI0Signal, DI1Signal, PWM_INSignal, IN_SPARESignal As UInt16

    ''' <summary>
    ''' IN_SPARE is checked for every model. The Select only ever sets boxes to checked and never
    ''' clears one, so a Unit_Model value with no Case shows IN_SPARE plus whatever the designer
    ''' left checked.
    ''' </summary>
    Private Sub Plot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent = frmJALNODEXMain
        ' The offset of 2 only guarantees that the two values differ when the form first loads.
        OldParameterChanged = Gen2_Objects.ParameterChanged + 2
        StartedTimeDateStamp.Text = "Started:  " & FormatDateTime(Now, DateFormat.GeneralDate)
        chkIN_SPARE.Checked = True

        ' Each Case picks the default inputs for a model code and relabels the checkbox and its
        ' row label together, so the text beside the chart matches the checkbox.
        Select Case Unit_Model
            Case Is = 0, 3
                chkAR.Checked = True
            Case Is = 1
                chkAR.Checked = True
                chkPM2.Checked = True
                chkPM2.Text = "SS (PM2)"
                PM2Label.Text = "SS (PM2)"
            Case Is = 2
                chkPM2.Checked = True
                chkPM2.Text = "SS (PM2)"
                PM2Label.Text = "SS (PM2)"
                chkIDFLO.Checked = True
            Case Is = 13, 15
                chkAR.Checked = True
                chkDI0.Checked = True
                chkDI0.Text = "OL(0)/CL(1)"
                DI0Label.Text = "OL(0)/CL(1)"
                chkODFLO.Checked = True
            Case Is = 12
                ' For model 12 the DI0 and DI1 checkboxes are moved and renamed, but only DI1 is
                ' checked, so DI0 stays hidden until the user ticks it.
                chkDI0.Location = New System.Drawing.Point(325, 34)
                chkDI0.Text = "DH (DI0)"
                DI0Label.Text = "DH"
                chkDI1.Checked = True
                chkDI1.Location = New System.Drawing.Point(395, 34)
                chkDI1.Text = "OD DET (DI1)"
                DI1Label.Text = "OD DET"
            Case Is = 20, 21
                chkPM1.Checked = True
                chkODFLO.Checked = True
                chkIDFLO.Checked = True
                chkDI0.Checked = True
                chkDI0.Text = "CM1"
                DI0Label.Text = "CM1"
                ' The second pair (PM2 and the DI1 row relabelled CM2) is added only when
                ' CheckBitParameter(6, 12) is True; otherwise these models show PM1, ODFLO, IDFLO,
                ' DI0 as CM1, and IN_SPARE.
                If CheckBitParameter(6, 12) = True Then
                    chkPM2.Checked = True
                    chkDI1.Checked = True
                    chkDI1.Text = "CM2"
                    DI1Label.Text = "CM2"
                End If

            ' Models 19, 18, and 8 to 11 and 17, all check the same inputs and give DI0 the same
            ' labels.
            Case Is = 19
                chkDI0.Checked = True
                chkDI0.Text = "OL(0)/CL(1)"
                DI0Label.Text = "OL / CL"
                chkODFLO.Checked = True
            Case Is = 8, 9, 10, 11, 17
                chkDI0.Checked = True
                chkDI0.Text = "OL(0)/CL(1)"
                DI0Label.Text = "OL / CL"
                chkODFLO.Checked = True
            Case Is = 18
                chkDI0.Checked = True
                chkDI0.Text = "OL(0)/CL(1)"
                DI0Label.Text = "OL / CL"
                chkODFLO.Checked = True
        End Select
        ' Builds the first layout and takes the first sample, so every checked chart starts with
        ' one point.
        UpdateForm()

    End Sub

    ''' <summary>
    ''' Visits the inputs in a fixed order (ODFLO, IDFLO, AR, PM1, PM2, DI0, DI1, PWM_IN, IN_SPARE).
    ''' Each checked input takes the next free row, so the screen order follows this code and not
    ''' the checkbox positions. Example: with only AR, DI0 and IN_SPARE checked, the charts land at
    ''' y 65, 107 and 149, and NextYPosition ends at 191.
    ''' </summary>
    Sub UpdateForm()
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Chart tops start at 65, while labels and ON/OFF boxes start at 80, so each label sits 15
        ' px below the top of its chart.
        NextYPosition = 65      'set next position to top of graph
        NextOnOffLabel = 80     'offset by one row
        Yspacing = 42
        'add ODFLO
        If chkODFLO.Checked = True Then   'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            ODFLOLabel.Location = New System.Drawing.Point(6, NextOnOffLabel)
            ODFLO_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel)  'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            ODFLO_ON_OFF.Visible = True
            ' The series is re-enabled on every call, because the Else branch disables it whenever
            ' the box is unchecked.
            ODFLOChart.Series("ODFLO").Enabled = True
            ' Each row reads one fixed obj entry: 9 ODFLO, 10 IDFLO, 6 AR, 11 PM1, 12 PM2, 13 DI0,
            ' 14 DI1, 62 PWM_IN, 15 IN_SPARE. Any other value than True shows OFF and plots 0.
            If obj(9).BoolValue = True Then
                ODFLOSignal = 1
                ODFLO_ON_OFF.Text = "ON"
                ODFLO_ON_OFF.BackColor = Color.GreenYellow
            Else
                ODFLOSignal = 0
                ODFLO_ON_OFF.Text = "OFF"
                ODFLO_ON_OFF.BackColor = Color.White
            End If
            ' AddY appends a point on every call, so the trace grows by one sample per refresh. An
            ' input gets no points while unchecked, so after toggling boxes the traces can differ
            ' in length.
            ODFLOChart.Series("ODFLO").Points.AddY(ODFLOSignal)
            ODFLOChart.Visible = True
            ' X is fixed at 98 for every chart. Only Y moves, and NextYPosition then advances so
            ' the next checked input goes directly below.
            ODFLOChart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            ODFLO_ON_OFF.Visible = False
            ODFLOChart.Series("ODFLO").Enabled = False
            ODFLOChart.Visible = False
        End If
        'add IDFLO
        If chkIDFLO.Checked = True Then   'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            IDFLOLabel.Location = New System.Drawing.Point(6, NextOnOffLabel)
            IDFLO_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel)  'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            IDFLO_ON_OFF.Visible = True
            IDFLOChart.Series("IDFLO").Enabled = True
            If obj(10).BoolValue = True Then
                IDFLOSignal = 1
                IDFLO_ON_OFF.Text = "ON"
                IDFLO_ON_OFF.BackColor = Color.GreenYellow
            Else
                IDFLOSignal = 0
                IDFLO_ON_OFF.Text = "OFF"
                IDFLO_ON_OFF.BackColor = Color.White
            End If
            IDFLOChart.Series("IDFLO").Points.AddY(IDFLOSignal)
            IDFLOChart.Visible = True
            IDFLOChart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            IDFLO_ON_OFF.Visible = False
            IDFLOChart.Series("IDFLO").Enabled = False
            IDFLOChart.Visible = False
        End If
        'add AR
        If chkAR.Checked = True Then      'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            ARLabel.Location = New System.Drawing.Point(6, NextOnOffLabel)
            AR_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel)  'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            AR_ON_OFF.Visible = True
            ARChart.Series("AR").Enabled = True
            If obj(6).BoolValue = True Then
                ARSignal = 1
                AR_ON_OFF.Text = "ON"
                AR_ON_OFF.BackColor = Color.GreenYellow
            Else
                ARSignal = 0
                AR_ON_OFF.Text = "OFF"
                AR_ON_OFF.BackColor = Color.White
            End If
            ARChart.Series("AR").Points.AddY(ARSignal)
            ARChart.Visible = True
            ARChart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            AR_ON_OFF.Visible = False
            ARChart.Series("AR").Enabled = False
            ARChart.Visible = False
        End If
        'add PM1
        If chkPM1.Checked = True Then      'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            PM1Label.Location = New System.Drawing.Point(6, NextOnOffLabel)
            PM1_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel)  'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            PM1_ON_OFF.Visible = True
            PM1Chart.Series("PM1").Enabled = True
            If obj(11).BoolValue = True Then
                PM1Signal = 1
                PM1_ON_OFF.Text = "ON"
                PM1_ON_OFF.BackColor = Color.GreenYellow
            Else
                PM1Signal = 0
                PM1_ON_OFF.Text = "OFF"
                PM1_ON_OFF.BackColor = Color.White
            End If
            PM1Chart.Series("PM1").Points.AddY(PM1Signal)
            PM1Chart.Visible = True
            PM1Chart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            PM1_ON_OFF.Visible = False
            PM1Chart.Series("PM1").Enabled = False
            PM1Chart.Visible = False
        End If
        'add PM2
        If chkPM2.Checked = True Then      'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            PM2Label.Location = New System.Drawing.Point(6, NextOnOffLabel)
            PM2_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel)  'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            PM2_ON_OFF.Visible = True
            PM2Chart.Series("PM2").Enabled = True
            If obj(12).BoolValue = True Then
                PM2Signal = 1
                PM2_ON_OFF.Text = "ON"
                PM2_ON_OFF.BackColor = Color.GreenYellow
            Else
                PM2Signal = 0
                PM2_ON_OFF.Text = "OFF"
                PM2_ON_OFF.BackColor = Color.White
            End If
            PM2Chart.Series("PM2").Points.AddY(PM2Signal)
            PM2Chart.Visible = True
            PM2Chart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            PM2_ON_OFF.Visible = False
            PM2Chart.Series("PM2").Enabled = False
            PM2Chart.Visible = False
        End If
        'add DI0
        If chkDI0.Checked = True Then      'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            DI0Label.Location = New System.Drawing.Point(6, NextOnOffLabel)
            DI0_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel) 'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            DI0_ON_OFF.Visible = True
            DI0Chart.Series("DI0").Enabled = True
            If obj(13).BoolValue = True Then
                DI0Signal = 1
                DI0_ON_OFF.Text = "ON"
                DI0_ON_OFF.BackColor = Color.GreenYellow
            Else
                DI0Signal = 0
                DI0_ON_OFF.Text = "OFF"
                DI0_ON_OFF.BackColor = Color.White
            End If
            DI0Chart.Series("DI0").Points.AddY(DI0Signal)
            DI0Chart.Visible = True
            DI0Chart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            DI0_ON_OFF.Visible = False
            DI0Chart.Series("DI0").Enabled = False
            DI0Chart.Visible = False
        End If
        'add DI1
        If chkDI1.Checked = True Then      'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            DI1Label.Location = New System.Drawing.Point(6, NextOnOffLabel)
            DI1_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel) 'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            DI1_ON_OFF.Visible = True
            DI1Chart.Series("DI1").Enabled = True
            If obj(14).BoolValue = True Then
                DI1Signal = 1
                DI1_ON_OFF.Text = "ON"
                DI1_ON_OFF.BackColor = Color.GreenYellow
            Else
                DI1Signal = 0
                DI1_ON_OFF.Text = "OFF"
                DI1_ON_OFF.BackColor = Color.White
            End If
            DI1Chart.Series("DI1").Points.AddY(DI1Signal)
            DI1Chart.Visible = True
            DI1Chart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            DI1_ON_OFF.Visible = False
            DI1Chart.Series("DI1").Enabled = False
            DI1Chart.Visible = False
        End If
        'add PWM_IN
        If chkPWM_IN.Checked = True Then  'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            PWM_INLabel.Location = New System.Drawing.Point(6, NextOnOffLabel)
            PWM_IN_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel) 'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            PWM_IN_ON_OFF.Visible = True
            PWM_INChart.Series("PWM_IN").Enabled = True
            ' PWM_IN is sampled from obj(62), not from the run of indices the other rows use.
            If obj(62).BoolValue = True Then
                PWM_INSignal = 1
                PWM_IN_ON_OFF.Text = "ON"
                PWM_IN_ON_OFF.BackColor = Color.GreenYellow
            Else
                PWM_INSignal = 0
                PWM_IN_ON_OFF.Text = "OFF"
                PWM_IN_ON_OFF.BackColor = Color.White
            End If
            PWM_INChart.Series("PWM_IN").Points.AddY(PWM_INSignal)
            PWM_INChart.Visible = True
            PWM_INChart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            PWM_IN_ON_OFF.Visible = False
            PWM_INChart.Series("PWM_IN").Enabled = False
            PWM_INChart.Visible = False
        End If
        'add IN_SPARE
        If chkIN_SPARE.Checked = True Then  'display chart, labe, and on-off box (each of which offset by Yspacing * Number of Visible Activated Objects)
            ' IN_SPARE is the last row, so NextYPosition after this block marks the top of a row
            ' that is never filled.
            IN_SPARELabel.Location = New System.Drawing.Point(6, NextOnOffLabel)
            IN_SPARE_ON_OFF.Location = New System.Drawing.Point(84, NextOnOffLabel) 'next on-off lbel Location
            NextOnOffLabel = NextOnOffLabel + Yspacing   'offset original on-off location
            IN_SPARE_ON_OFF.Visible = True
            IN_SPAREChart.Series("IN_SPARE").Enabled = True
            If obj(15).BoolValue = True Then
                IN_SPARESignal = 1
                IN_SPARE_ON_OFF.Text = "ON"
                IN_SPARE_ON_OFF.BackColor = Color.GreenYellow
            Else
                IN_SPARESignal = 0
                IN_SPARE_ON_OFF.Text = "OFF"
                IN_SPARE_ON_OFF.BackColor = Color.White
            End If
            IN_SPAREChart.Series("IN_SPARE").Points.AddY(IN_SPARESignal)
            IN_SPAREChart.Visible = True
            IN_SPAREChart.Location = New System.Drawing.Point(98, NextYPosition)
            NextYPosition = NextYPosition + Yspacing
        Else   'not checked
            IN_SPARE_ON_OFF.Visible = False
            IN_SPAREChart.Series("IN_SPARE").Enabled = False
            IN_SPAREChart.Visible = False
        End If

        'NextYPosition is last chart location.  Set form height accordingly
        Me.MinimumSize = New System.Drawing.Size(685, (NextYPosition + Yspacing) + 20)
        ' MinimumSize and MaximumSize are given the same height, so the user can resize only the
        ' width (685 to 2000). Example: with NextYPosition at 191 the height is 191 + 42 + 20 =
        ' 253.
        Me.Height = NextYPosition + Yspacing + 20
        Me.MaximumSize = New System.Drawing.Size(2000, (NextYPosition + Yspacing + 20))
        ' Labels are shown or hidden from their chart's Visible flag in one place, after all
        ' branches have run, so a label never stays visible beside a hidden chart.
        ODFLOLabel.Visible = ODFLOChart.Visible
        IDFLOLabel.Visible = IDFLOChart.Visible
        ARLabel.Visible = ARChart.Visible
        PM1Label.Visible = PM1Chart.Visible
        PM2Label.Visible = PM2Chart.Visible
        DI0Label.Visible = DI0Chart.Visible
        DI1Label.Visible = DI1Chart.Visible
        PWM_INLabel.Visible = PWM_INChart.Visible
        IN_SPARELabel.Visible = IN_SPAREChart.Visible

        'remember last change
        If OldParameterChanged <> Gen2_Objects.ParameterChanged Then
            OldParameterChanged = Gen2_Objects.ParameterChanged
        End If

    End Sub

    ''' <summary>
    ''' Every series is emptied whether or not its input is checked, by removing the first point
    ''' until the count reaches zero, so hidden inputs also start fresh.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        Do Until IDFLOChart.Series("IDFLO").Points.Count() = 0
            IDFLOChart.Series("IDFLO").Points.RemoveAt(0)
        Loop
        Do Until ARChart.Series("AR").Points.Count() = 0
            ARChart.Series("AR").Points.RemoveAt(0)
        Loop
        Do Until PM1Chart.Series("PM1").Points.Count() = 0
            PM1Chart.Series("PM1").Points.RemoveAt(0)
        Loop
        Do Until PM2Chart.Series("PM2").Points.Count() = 0
            PM2Chart.Series("PM2").Points.RemoveAt(0)
        Loop
        Do Until ODFLOChart.Series("ODFLO").Points.Count() = 0
            ODFLOChart.Series("ODFLO").Points.RemoveAt(0)
        Loop
        Do Until DI0Chart.Series("DI0").Points.Count() = 0
            DI0Chart.Series("DI0").Points.RemoveAt(0)
        Loop
        Do Until DI1Chart.Series("DI1").Points.Count() = 0
            DI1Chart.Series("DI1").Points.RemoveAt(0)
        Loop
        Do Until PWM_INChart.Series("PWM_IN").Points.Count() = 0
            PWM_INChart.Series("PWM_IN").Points.RemoveAt(0)
        Loop
        Do Until IN_SPAREChart.Series("IN_SPARE").Points.Count() = 0
            IN_SPAREChart.Series("IN_SPARE").Points.RemoveAt(0)
        Loop
        ' Restamps the start time so the label matches the now-empty traces, then UpdateForm adds
        ' one new sample to each checked chart.
        StartedTimeDateStamp.Text = "Started:  " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()

    End Sub

    ''' <summary>
    ''' Runs on every resize, including the height changes UpdateForm makes, and gives all charts,
    ''' shown or hidden, the same width.
    ''' </summary>
    Private Sub Plot_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Each chart is made 85 px narrower than the whole form.
        Dim OffsetChartStart As UInt16 = 85

        IDFLOChart.Width = Me.Width - OffsetChartStart
        ARChart.Width = Me.Width - OffsetChartStart
        PM1Chart.Width = Me.Width - OffsetChartStart
        PM2Chart.Width = Me.Width - OffsetChartStart
        ODFLOChart.Width = Me.Width - OffsetChartStart
        DI0Chart.Width = Me.Width - OffsetChartStart
        DI1Chart.Width = Me.Width - OffsetChartStart
        PWM_INChart.Width = Me.Width - OffsetChartStart
        IN_SPAREChart.Width = Me.Width - OffsetChartStart
    End Sub

    ''' <summary>
    ''' A click on the form or on any chart brings this child window in front of the other MDI
    ''' children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PM2Chart.Click, _
        Me.Click, PM1Chart.Click, ODFLOChart.Click, IDFLOChart.Click, ARChart.Click, IN_SPAREChart.Click, _
        DI1Chart.Click, DI0Chart.Click, PWM_INChart.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double-click on the form sends the window behind the other MDI children, undoing a click
    ''' that brought it forward.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub
End Class
