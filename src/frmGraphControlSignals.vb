''' <summary>
''' Shows a strip chart of on/off control signals, one chart per signal, each gaining one point (1
''' for on, 0 for off) from obj(n).BoolValue per UpdateForm call. On load, eepromparameters(0) picks
''' which group boxes, checkboxes and charts appear, stacks the charts at a fixed vertical spacing
''' and locks the form height to fit them. UpdateForm reads the checkbox states set at load to
''' decide which series grow and which indicators show. It runs once at the end of load and again
''' after the clear button empties every series and restarts the timestamp. Resizing only stretches
''' the chart widths, and clicks move the form in front of or behind its siblings.
''' </summary>
Public Class frmGraphControlSignals
    ''' <summary>
    ''' Last value of ParameterChanged seen by UpdateForm, used only for the early-exit comparison
    ''' at its end.
    ''' </summary>
    Dim OldParameterChanged As UShort
    ''' <summary>
    ''' These nine fields hold the most recent 0 or 1 plotted for each signal and are overwritten on
    ''' every UpdateForm call whose checkbox is ticked.
    ''' </summary>
    Dim Y1ASignal As UShort
    Dim Y2ASignal As UShort
    Dim Y1Signal As UShort
    Dim Y2Signal As UShort
    Dim OSignal As UShort
    Dim W2Signal As UShort
    Dim GSignal As UShort
    Dim ESignal As UShort
    Dim DHSignal As UShort
    ''' <summary>
    ''' Top y of the first chart row; row k sits at NextYPosition + Yspacing * k.
    ''' </summary>
    Dim NextYPosition As UShort
    ''' <summary>
    ''' Vertical step between stacked charts, also used to derive the fixed form height.
    ''' </summary>
    Dim Yspacing As UShort
    ''' <summary>
    ''' Shared left x of every chart, so all rows line up in one column.
    ''' </summary>
    Dim GraphXpos As UShort
    Private Sub Plot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MdiParent = frmJALNODEXMain 'Set this to be a child form of frmJALNODEXMain.
        ' Offset by 2 so the stored value starts different from ParameterChanged; the first
        ' UpdateForm then sees a mismatch and copies the current value across.
        OldParameterChanged = ParameterChanged + 2
        ' Marks when plotting began; the clear button resets it with the same format.
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        ' With these values row k sits at 25 + 42 * k, so the sixth row (k = 5) is at y = 235.
        NextYPosition = 25
        GraphXpos = 98
        Yspacing = 42
        'to cater for this form to be run without a connection to the GEN_2 then need to have some start up data in the eeprom array
        Select Case eepromparameters(0)
            ' Case Is = 0, 3, 13 matches any one of the listed values. A value matching no case
            ' leaves the designer layout and checkbox states untouched, and only the lines after
            ' End Select run.
            Case Is = 0, 3, 13 'Heating with HIU, Heating and Cooling with HIU,
                'Resize groupbakes 
                AirGroup.Visible = True
                AirGroup.Location = New Point(6, 25)
                AirGroup.Size = New Size(115, 250)
                AirPictureBox.Visible = True
                AirPictureBox.Location = New Point(3, 87)
                HydronicGroup.Visible = False
                HydPictureBox.Visible = False

                ' These checkboxes are what UpdateForm tests, so they decide which series get
                ' points: here the six air signals plot while DH, Y1A and Y2A stay off.
                chkY1.Checked = True
                chkY2.Checked = True
                chkW2.Checked = True
                chkE.Checked = True
                chkO.Checked = True
                chkG.Checked = True
                chkDH.Checked = False

                chkY1A.Checked = False
                chkY2A.Checked = False

                ' Six rows from G down to E, ending at 25 + 42 * 5 = 235.
                GChart.Location = New Point(GraphXpos, NextYPosition)
                Y1Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                Y2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 3)
                W2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 4)
                EChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 5)

                ' Minimum and maximum heights are equal, so the user can only change the width
                ' (685 to 2000). The height is 128 + 42 * 5 = 338. Setting Size raises Resize,
                ' which sizes the chart widths.
                Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 5)
                Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 5)
                Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 5)
            ' Both panels are shown. The hydronic group starts at y = 279, just under the 250-high
            ' air group that begins at 25, and all eight charts are stacked.
            Case Is = 1, 15 'Heating & Cooling with Parallel Pumps,
                'forco panel to same layout as GEN_2 to avoid confusion but cut off conditioned air
                'Resize groupbakes 
                AirGroup.Visible = True
                AirGroup.Location = New Point(6, 25)
                AirGroup.Size = New Size(115, 250)
                AirPictureBox.Visible = True
                AirPictureBox.Location = New Point(3, 87)
                HydronicGroup.Visible = True
                HydronicGroup.Location = New Point(6, 279)
                HydronicGroup.Size = New Size(115, 82)
                HydPictureBox.Visible = True
                HydPictureBox.Location = New Point(3, 10)

                chkY1.Checked = True
                chkY2.Checked = True
                chkW2.Checked = True
                chkE.Checked = True
                chkO.Checked = True
                chkG.Checked = True
                chkDH.Checked = False

                chkY1A.Checked = True
                chkY2A.Checked = True

                ' Eight rows, so the last one (Y2A) is at 25 + 42 * 7 = 319 and the form height is
                ' 128 + 294 = 422.
                GChart.Location = New Point(GraphXpos, NextYPosition)
                Y1Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                Y2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 3)
                W2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 4)
                EChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 5)
                Y1AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 6)
                Y2AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 7)


                Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 7)
                Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 7)
                Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 7)
            ' Hydronic-only layout: the air panel is hidden and just O, Y1A and Y2A are plotted,
            ' with O on the third row at 25 + 84 = 109.
            Case Is = 2, 8, 17, 19, 20, 21 ' 0-10 Valve Actuator, Dual Valve Actuator, Zone Controller,Sequential Zone Controller,Stage Zone Controller, Boiler Burner with Reset, 
                'resize groupbooxes
                AirGroup.Visible = False
                AirPictureBox.Visible = False
                HydronicGroup.Visible = True
                HydPictureBox.Visible = True
                HydronicGroup.Location = New Point(6, 26)
                HydronicGroup.Size = New Size(115, 124)
                HydPictureBox.Location = New Point(3, 32)

                chkY1.Checked = False
                chkY2.Checked = False
                chkW2.Checked = False
                chkE.Checked = False
                chkO.Checked = True
                chkG.Checked = False
                chkDH.Checked = False

                chkY1A.Checked = True
                chkY2A.Checked = True

                Y1AChart.Location = New Point(GraphXpos, NextYPosition)
                Y2AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                ' Raises OChart above any chart that overlaps its new position; the unticked
                ' charts are hidden later by UpdateForm anyway.
                OChart.BringToFront()

                ' Three rows give a fixed height of 128 + 42 * 2 = 212.
                Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 2)
                Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 2)
                Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 2)
            ' Same hydronic-only panel, but taller (184) to hold the Y1 indicator, which is
            ' relabelled and moved into it.
            Case Is = 9, 10, 11 ' Hydronic Unit Controls Dual Setpoint - Slab,Space Temp Controlled Hot Water Fan Coil Unit,Slab Heating with Outdoor Reset
                'resize groupbooxes
                AirGroup.Visible = False
                AirPictureBox.Visible = False
                HydronicGroup.Visible = True
                HydPictureBox.Visible = True
                HydronicGroup.Location = New Point(6, 26)
                HydronicGroup.Size = New Size(115, 184)
                HydPictureBox.Location = New Point(3, 52)

                Y1Label.Text = "HZ"
                ' After reparenting, Location is measured from the HydronicGroup's corner, so y =
                ' 138 falls inside its 184-pixel height.
                Y1Label.Parent = HydronicGroup
                Y1Label.Location = New Point(40, 138) 'desired place and value
                Y1_ON_OFF.Parent = HydronicGroup
                Y1_ON_OFF.Location = New Point(74, 138) 'desired place and value


                chkY1.Checked = True
                chkY2.Checked = False
                chkW2.Checked = False
                chkE.Checked = False
                chkO.Checked = True
                chkG.Checked = False
                chkDH.Checked = False

                chkY1A.Checked = True
                chkY2A.Checked = True

                Y1AChart.Location = New Point(GraphXpos, NextYPosition)
                Y2AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                OChart.BringToFront()
                ' Y1 goes on the fourth row at 25 + 42 * 3 = 151, giving a fixed height of 128 +
                ' 126 = 254.
                Y1Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 3)
                Y1Chart.BringToFront()

                Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 3)
                Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 3)
                Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 3)
            ' Only Y1A and Y2A are ticked here, even O, so two rows and a height of 128 + 42 =
            ' 170.
            Case Is = 18 'Dual Zone Controller
                'resize groupbooxes
                AirGroup.Visible = False
                AirPictureBox.Visible = False
                HydronicGroup.Visible = True
                HydPictureBox.Visible = True
                HydronicGroup.Location = New Point(6, 26)
                HydronicGroup.Size = New Size(115, 82)
                HydPictureBox.Location = New Point(3, 10)

                chkY1.Checked = False
                chkY2.Checked = False
                chkW2.Checked = False
                chkE.Checked = False
                chkO.Checked = False
                chkG.Checked = False
                chkDH.Checked = False
                chkY1A.Checked = True
                chkY2A.Checked = True

                Y1AChart.Location = New Point(GraphXpos, NextYPosition)
                Y2AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing)

                Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing)
                Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing)
                Me.Size = New System.Drawing.Size(685, 128 + Yspacing)
            Case Is = 12 'Rooftop Package Unit
                ' Unit_Function splits the rooftop layout: 5 gives the air panel alone with DH
                ' added (seven rows), and any other value also shows the hydronic panel and
                ' Y1A/Y2A (nine rows).
                If Unit_Function = 5 Then
                    'Resize groupbakes 
                    AirGroup.Visible = True
                    AirGroup.Location = New Point(6, 25)
                    AirGroup.Size = New Size(115, 292)
                    AirPictureBox.Visible = True
                    AirPictureBox.Location = New Point(3, 110)
                    HydronicGroup.Visible = False
                    HydPictureBox.Visible = False

                    chkY1.Checked = True
                    chkY2.Checked = True
                    chkW2.Checked = True
                    chkE.Checked = True
                    chkO.Checked = True
                    chkG.Checked = True
                    chkDH.Checked = True

                    chkY1A.Checked = False
                    chkY2A.Checked = False

                    ' Seven rows end with DH at 25 + 42 * 6 = 277; the form height is 128 + 252 =
                    ' 380.
                    GChart.Location = New Point(GraphXpos, NextYPosition)
                    Y1Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                    Y2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                    OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 3)
                    W2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 4)
                    EChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 5)
                    DHChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 6)

                    Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 6)
                    Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 6)
                    Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 6)
                Else
                    'Resize groupbakes 
                    AirGroup.Visible = True
                    AirGroup.Location = New Point(6, 25)
                    AirGroup.Size = New Size(115, 292)
                    AirPictureBox.Visible = True
                    AirPictureBox.Location = New Point(3, 110)
                    HydronicGroup.Visible = True
                    ' The hydronic group starts at 321, just below the 292-high air group that
                    ' begins at 25.
                    HydronicGroup.Location = New Point(6, 321)
                    HydronicGroup.Size = New Size(115, 82)
                    HydPictureBox.Visible = True
                    HydPictureBox.Location = New Point(3, 10)

                    chkY1.Checked = True
                    chkY2.Checked = True
                    chkW2.Checked = True
                    chkE.Checked = True
                    chkO.Checked = True
                    chkG.Checked = True
                    chkDH.Checked = True

                    chkY1A.Checked = True
                    chkY2A.Checked = True

                    ' Nine rows end with Y2A at 25 + 42 * 8 = 361; the form height is 128 + 336 =
                    ' 464.
                    GChart.Location = New Point(GraphXpos, NextYPosition)
                    Y1Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing)
                    Y2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 2)
                    OChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 3)
                    W2Chart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 4)
                    EChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 5)
                    DHChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 6)
                    Y1AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 7)
                    Y2AChart.Location = New Point(GraphXpos, NextYPosition + Yspacing * 8)


                    Me.MinimumSize = New System.Drawing.Size(685, 128 + Yspacing * 8)
                    Me.MaximumSize = New System.Drawing.Size(2000, 128 + Yspacing * 8)
                    Me.Size = New System.Drawing.Size(685, 128 + Yspacing * 8)

                End If
        End Select
      
        ' Runs after every case, including an unmatched value, so the hydronic panel is always
        ' drawn above overlapping controls.
        HydronicGroup.BringToFront()
        ' Plots the first point for each ticked signal and sets the ON/OFF indicators, so the form
        ' never opens with blank indicators.
        UpdateForm()
    End Sub
    ''' <summary>
    ''' Each ticked signal shows its label and indicator, enables its series and appends one point
    ''' from obj: G uses 0, Y1 1, Y2 2, W2 3, E 4, O 5, Y1A 7, Y2A 8 and DH 13. An unticked signal
    ''' is hidden and gets no point, so its series stops growing. The x axis therefore counts calls,
    ''' not time.
    ''' </summary>
    Public Sub UpdateForm()
        ' Mirrors the main form's refresh-rate text on every call.
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        'Y1 Chart
        If chkY1.Checked = True Then
            Y1Label.Visible = True
            Y1_ON_OFF.Visible = True
            Y1Chart.Series("Y1").Enabled = True
            If obj(1).BoolValue = True Then
                Y1Signal = 1
                Y1_ON_OFF.Text = "ON"
                Y1_ON_OFF.BackColor = Color.GreenYellow
            Else
                Y1Signal = 0
                Y1_ON_OFF.Text = "OFF"
                Y1_ON_OFF.BackColor = Color.White
            End If
            ' AddY appends at the next index; points pile up without limit until the clear button
            ' removes them.
            Y1Chart.Series("Y1").Points.AddY(Y1Signal)
            Y1Chart.Visible = True
        Else
            Y1Label.Visible = False
            Y1_ON_OFF.Visible = False
            Y1Chart.Series("Y1").Enabled = False
            Y1Chart.Visible = False
        End If

        'Y2 Chart 
        If chkY2.Checked = True Then
            ' This test uses Unit_Model, not the eepromparameters(0) value that chose the layout
            ' at load. For model 12 the Y2 indicator is greyed out but still updated.
            If Unit_Model = 12 Then 'this is a rooftop package so Y2 is disabled. 
                Y2Label.Enabled = False
                Y2_ON_OFF.Enabled = False
            Else
                Y2Label.Enabled = True
                Y2_ON_OFF.Enabled = True
            End If
            Y2Chart.Series("Y2").Enabled = True
            If obj(2).BoolValue = True Then
                Y2Signal = 1
                Y2_ON_OFF.Text = "ON"
                Y2_ON_OFF.BackColor = Color.GreenYellow
            Else
                Y2Signal = 0
                Y2_ON_OFF.Text = "OFF"
                Y2_ON_OFF.BackColor = Color.White
            End If
            ' For model 12 the trace is drawn white over a transparent chart area, yet the real
            ' value is still appended below.
            If Unit_Model = 12 Then
                Y2Chart.Series("Y2").Color = Color.White
                Y2Chart.ChartAreas("ChartArea1").BackColor = Color.Transparent
            End If
            Y2Chart.Series("Y2").Points.AddY(Y2Signal)
            Y2Chart.Visible = True
        Else
            Y2Label.Visible = False
            Y2_ON_OFF.Visible = False
            Y2Chart.Series("Y2").Enabled = False
            Y2Chart.Visible = False
        End If

        'W2 Chart 
        If chkW2.Checked = True Then
            W2Label.Visible = True
            W2_ON_OFF.Visible = True
            W2Chart.Series("W2").Enabled = True
            If obj(3).BoolValue = True Then
                W2Signal = 1
                W2_ON_OFF.Text = "ON"
                W2_ON_OFF.BackColor = Color.GreenYellow
            Else
                W2Signal = 0
                W2_ON_OFF.Text = "OFF"
                W2_ON_OFF.BackColor = Color.White
            End If
            W2Chart.Series("W2").Points.AddY(W2Signal)
            W2Chart.Visible = True
        Else
            W2Label.Visible = False
            W2_ON_OFF.Visible = False
            W2Chart.Series("W2").Enabled = False
            W2Chart.Visible = False
        End If


        'E Chart 
        If chkE.Checked = True Then
            ELabel.Visible = True
            E_ON_OFF.Visible = True
            EChart.Series("E").Enabled = True
            If obj(4).BoolValue = True Then
                ESignal = 1
                E_ON_OFF.Text = "ON"
                ' E is the only signal whose ON state uses red instead of GreenYellow.
                E_ON_OFF.BackColor = Color.Red
            Else
                ESignal = 0
                E_ON_OFF.Text = "OFF"
                E_ON_OFF.BackColor = Color.White
            End If
            EChart.Series("E").Points.AddY(ESignal)
            EChart.Visible = True
        Else
            ELabel.Visible = False
            E_ON_OFF.Visible = False
            EChart.Series("E").Enabled = False
            EChart.Visible = False
        End If

        ' O Chart 
        If chkO.Checked = True Then
            ' One signal drives two indicators, O and OA, which always show the same text and
            ' colour.
            OLabel.Visible = True
            O_ON_OFF.Visible = True
            OALabel.Visible = True
            OA_ON_OFF.Visible = True
            OChart.Series("O").Enabled = True
            If obj(5).BoolValue = True Then
                OSignal = 1
                O_ON_OFF.Text = "ON"
                OA_ON_OFF.Text = "ON"
                O_ON_OFF.BackColor = Color.GreenYellow
                OA_ON_OFF.BackColor = Color.GreenYellow
            Else
                OSignal = 0
                O_ON_OFF.Text = "OFF"
                OA_ON_OFF.Text = "OFF"
                O_ON_OFF.BackColor = Color.White
                OA_ON_OFF.BackColor = Color.White
            End If
            OChart.Series("O").Points.AddY(OSignal)
            OChart.Visible = True
        Else
            OLabel.Visible = False
            O_ON_OFF.Visible = False
            OALabel.Visible = False
            OA_ON_OFF.Visible = False
            OChart.Series("O").Enabled = False
            OChart.Visible = False
        End If

        'G Chart 
        If chkG.Checked = True Then
            GLabel.Visible = True
            G_ON_OFF.Visible = True
            GChart.Series("G").Enabled = True
            If obj(0).BoolValue = True Then
                GSignal = 1
                G_ON_OFF.Text = "ON"
                G_ON_OFF.BackColor = Color.GreenYellow
            Else
                GSignal = 0
                G_ON_OFF.Text = "OFF"
                G_ON_OFF.BackColor = Color.White
            End If
            GChart.Series("G").Points.AddY(GSignal)
            GChart.Visible = True
        Else
            GLabel.Visible = False
            G_ON_OFF.Visible = False
            GChart.Series("G").Enabled = False
            GChart.Visible = False
        End If
        'DH Chart 
        If chkDH.Checked = True Then
            DHLabel.Visible = True
            DH_ON_OFF.Visible = True
            DHChart.Series("DH").Enabled = True
            ' DH reads obj(13), well apart from the 0 to 8 range used by the other signals.
            If obj(13).BoolValue = True Then
                DHSignal = 1
                DH_ON_OFF.Text = "ON"
                DH_ON_OFF.BackColor = Color.GreenYellow
            Else
                DHSignal = 0
                DH_ON_OFF.Text = "OFF"
                DH_ON_OFF.BackColor = Color.White
            End If
            DHChart.Series("DH").Points.AddY(DHSignal)
            DHChart.Visible = True
        Else
            DHLabel.Visible = False
            DH_ON_OFF.Visible = False
            DHChart.Series("DH").Enabled = False
            DHChart.Visible = False
        End If

        'Y1 A Chart 
        If chkY1A.Checked = True Then
            Y1ALabel.Visible = True
            Y1A_ON_OFF.Visible = True
            Y1AChart.Series("Y1A").Enabled = True
            If obj(7).BoolValue = True Then
                Y1ASignal = 1
                Y1A_ON_OFF.Text = "ON"
                Y1A_ON_OFF.BackColor = Color.GreenYellow
            Else
                Y1ASignal = 0
                Y1A_ON_OFF.Text = "OFF"
                Y1A_ON_OFF.BackColor = Color.White
            End If
            Y1AChart.Series("Y1A").Points.AddY(Y1ASignal)
            Y1AChart.Visible = True
        Else
            Y1ALabel.Visible = False
            Y1A_ON_OFF.Visible = False
            Y1AChart.Series("Y1A").Enabled = False
            Y1AChart.Visible = False
        End If

        'Y2 A Chart 
        If chkY2A.Checked = True Then
            ' The text and colour set here may be overridden to OFF/WhiteSmoke just below, but
            ' Y2ASignal keeps the obj(8) value, so the chart still records a 1 even when the
            ' indicator reads OFF.
            If obj(8).BoolValue = True Then
                Y2ASignal = 1
                Y2A_ON_OFF.Text = "ON"
                Y2A_ON_OFF.BackColor = Color.GreenYellow
            Else
                Y2ASignal = 0
                Y2A_ON_OFF.Text = "OFF"
                Y2A_ON_OFF.BackColor = Color.White
            End If
            ' Greys out Y2A for models 12, 18, 19 and 21, and for model 20 when
            ' CheckBitParameter(6, 12) is False. For example, model 20 with the bit True takes the
            ' Else branch. VB's And does not short-circuit, so CheckBitParameter is called
            ' whatever the model.
            If Unit_Model = 12 Or Unit_Model = 18 Or Unit_Model = 19 Or Unit_Model = 21 Or (Unit_Model = 20 And CheckBitParameter(6, 12) = False) Then 'this is a rooftop package so Y2 is disabled. 
                Y2ALabel.Enabled = False
                Y2A_ON_OFF.Enabled = False
                Y2A_ON_OFF.Text = "OFF"
                Y2A_ON_OFF.BackColor = Color.WhiteSmoke
            Else
                Y2ALabel.Enabled = True
                Y2A_ON_OFF.Enabled = True
            End If

            Y2AChart.Series("Y2A").Enabled = True

            ' Same model test as above. Here the Y2A trace and its chart area are made transparent
            ' while points keep being appended.
            If Unit_Model = 12 Or Unit_Model = 18 Or Unit_Model = 19 Or Unit_Model = 21 Or (Unit_Model = 20 And CheckBitParameter(6, 12) = False) Then 'this is a rooftop package so Y2 is disabled. 
                Y2AChart.Series("Y2A").Color = Color.Transparent
                Y2AChart.ChartAreas("ChartArea1").BackColor = Color.Transparent
            End If


            Y2AChart.Series("Y2A").Points.AddY(Y2ASignal)
            Y2AChart.Visible = True
        Else
            Y2ALabel.Visible = False
            Y2A_ON_OFF.Visible = False
            Y2AChart.Series("Y2A").Enabled = False
            Y2AChart.Visible = False
        End If


        'Exit sub if no Param has changed since last time
        If OldParameterChanged = ParameterChanged Then Exit Sub

        ' Exiting early and falling through both end the sub, so the only effect here is
        ' remembering the current value for the next comparison.
        OldParameterChanged = ParameterChanged

    End Sub

    ''' <summary>
    ''' Empties all nine series, including those of hidden charts, then restamps the start time. It
    ''' then calls UpdateForm so each ticked chart restarts with a single current point.
    ''' </summary>
    Private Sub ClearButton_Click(sender As System.Object, e As System.EventArgs) Handles ClearButton.Click
        ' Removes from index 0 until Count reaches 0; an already empty series skips its loop.
        Do Until Y1Chart.Series("Y1").Points.Count = 0
            Y1Chart.Series("Y1").Points.RemoveAt(0)
        Loop
        Do Until Y2Chart.Series("Y2").Points.Count = 0
            Y2Chart.Series("Y2").Points.RemoveAt(0)
        Loop
        Do Until W2Chart.Series("W2").Points.Count = 0
            W2Chart.Series("W2").Points.RemoveAt(0)
        Loop
        Do Until EChart.Series("E").Points.Count = 0
            EChart.Series("E").Points.RemoveAt(0)
        Loop
        Do Until OChart.Series("O").Points.Count = 0
            OChart.Series("O").Points.RemoveAt(0)
        Loop
        Do Until GChart.Series("G").Points.Count = 0
            GChart.Series("G").Points.RemoveAt(0)
        Loop
        Do Until DHChart.Series("DH").Points.Count = 0
            DHChart.Series("DH").Points.RemoveAt(0)
        Loop
        Do Until Y1AChart.Series("Y1A").Points.Count = 0
            Y1AChart.Series("Y1A").Points.RemoveAt(0)
        Loop
        Do Until Y2AChart.Series("Y2A").Points.Count = 0
            Y2AChart.Series("Y2A").Points.RemoveAt(0)
        Loop

        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()

    End Sub
    ''' <summary>
    ''' Every chart is as wide as the form less 85 pixels; at the 685 minimum that gives 600.
    ''' Heights are locked at load, so only width ever changes here.
    ''' </summary>
    Private Sub Plot_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Dim leftoffset As UShort
        leftoffset = 85
        'This sub will automaically fix the width of the charts vertically
        Y1Chart.Width = Me.Width - leftoffset
        Y2Chart.Width = Me.Width - leftoffset
        W2Chart.Width = Me.Width - leftoffset
        EChart.Width = Me.Width - leftoffset
        OChart.Width = Me.Width - leftoffset
        GChart.Width = Me.Width - leftoffset
        DHChart.Width = Me.Width - leftoffset
        Y1AChart.Width = Me.Width - leftoffset
        Y2AChart.Width = Me.Width - leftoffset
    End Sub

    ''' <summary>
    ''' One handler covers the form and all nine charts, so a click anywhere on a chart also raises
    ''' this form above its MDI siblings.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As System.EventArgs) Handles Me.Click, Y1Chart.Click, Y2Chart.Click, W2Chart.Click, EChart.Click, OChart.Click, GChart.Click, DHChart.Click, Y1AChart.Click, Y2AChart.Click
        'bring this slot to the front when clicked
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Only a double-click on the form itself sends it back; double-clicks on the charts are not
    ''' wired here.
    ''' </summary>
    Private Sub Me_DoubleClick(sender As Object, e As System.EventArgs) Handles Me.DoubleClick
        'send this form to the back when double clicked
        Me.SendToBack()
    End Sub
End Class
