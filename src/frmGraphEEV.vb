''' <summary>
''' Plots live EEV data for one or two valves (position, superheat, reference and the P/I/D error
''' terms) on three charts held in tabs of an MDI child of frmJALNODEXMain. UpdateForm reads the
''' shared obj and eepromparameters tables and writes rounded values into labels. It then appends
''' one point to each enabled series by parsing those label texts back with Val, so the plotted
''' values carry the same rounding as the labels. Load and the clear button each stamp a start time
''' and call UpdateForm once, and every further call adds one sample per enabled series. A layout
''' pass inside UpdateForm, chosen by the model code in eepromparameters(0), hides or merges the
''' EEV2 controls and runs only when the global ParameterChanged counter has moved.
''' </summary>
Public Class frmGraphEEV
    Dim UpperDeadband As UInt16
    Dim LowerDeadband As UInt16
    ''' <summary>
    ''' Last ParameterChanged value the layout pass ran for; UpdateForm compares it with the global
    ''' counter to decide whether to redo labels and layout.
    ''' </summary>
    Dim OldParameterChanged As UInt16
    ''' <summary>
    ''' Raised by Load and by every SH_DeadbandTimer tick.
    ''' </summary>
    Dim RefreshSH_Deadbands As Boolean
    ''' <summary>
    ''' Last reference step count of obj(70), held while that valve is out of service so the label
    ''' and plots keep the last good value instead of jumping.
    ''' </summary>
    Dim TempRef1 As UInt16
    Dim TempRef2 As UInt16
    ''' <summary>
    ''' True while EEV_ErrorTab is in the tab control, so UpdateForm adds the page and shows its
    ''' controls only once, not on every call.
    ''' </summary>
    Dim ErrorTab As Boolean

    Private Sub frmGraph_EEV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = frmJALNODEXMain
        ' Offsetting by 2 guarantees the first UpdateForm sees a changed counter and runs the
        ' layout pass that hides or merges EEV2 controls.
        OldParameterChanged = ParameterChanged + 2 ' make them different.
        SH_DeadbandTimer.Enabled = True
        RefreshSH_Deadbands = True
        ' Models 18 and 20 are labelled as EEV1 only; every other model gets the generic title.
        If Unit_Model = 20 Or Unit_Model = 18 Then
            Me.Text = "EEV1 Position / Superheat Graph"
        Else
            Me.Text = "EEV Position / Superheat Graph"
        End If

        ' Marks when the current chart history began; ClearButton_Click resets it the same way.
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()

    End Sub

    Private Sub chartControl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EEV1Chart.MouseMove
        Dim actualMousePosition As Point
        actualMousePosition = New Point(e.X, e.Y)

    End Sub
    ''' <summary>
    ''' Each call refreshes every label from obj and eepromparameters, then adds exactly one point
    ''' to each enabled series, so the sample spacing on the charts is set by how often this runs.
    ''' Label texts are written before they are read back with Val, so the steps above the chart
    ''' section must stay first.
    ''' </summary>
    Sub UpdateForm()

        ' The error tab exists only while DebugManualTemps is set; turning it off removes the page
        ' and clears ErrorTab so it is rebuilt if the flag returns.
        If Not DebugManualTemps Then
            TabControl1.TabPages.Remove(EEV_ErrorTab)
            ErrorTab = False
        Else
            If ErrorTab = False Then
                TabControl1.TabPages.Add(EEV_ErrorTab)
                EEV1_SHerrorTab1.Visible = True
                EEV1_SHerrorLabelTab1.Visible = True
                ' Models 18, 20 and 21 keep the EEV2 error controls hidden on the error tab; every
                ' other model shows them.
                If Not (Unit_Model = 20) And Not (Unit_Model = 21) And Not (Unit_Model = 18) Then
                    EEV2_SHerrorTab1.Visible = True
                    EEV2_SHerrorLabelTab1.Visible = True
                    EEV2_SHerrorTab2.Visible = True
                    EEV2_SHerrorLabelTab2.Visible = True
                    EEV2_SHerrorChkBox.Visible = True
                    EEV2_SHerror.Visible = True
                    EEV2_SH_DerrorChkBox.Visible = True
                    EEV2_SH_Derror.Visible = True
                End If
                ErrorTab = True
            End If
        End If

        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text
        ' Valve positions come from obj(70) and obj(71); EEV2's value is shown twice so it can
        ' also be plotted on the EEV1 tab.
        EEV1Position.Text = FormatNumber(obj(70).SingleValue, 1)

        EEV2Position.Text = FormatNumber(obj(71).SingleValue, 1)
        EEV1TabEEV2Position.Text = FormatNumber(obj(71).SingleValue, 1)

        ' Bit 9 of parameter 6 selects Celsius. The °F value is scaled by 5/9 with no 32° offset,
        ' so these are treated as temperature differences: 9 °F of superheat shows as 5.0 °C.
        If CheckBitParameter(6, 9) Then
            'Pull the setpoint from the reference to conver to °C
            EEV1Superheat.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
            EEV2Superheat.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1)
            UnitsLabel1.Text = "°C"
            UnitsLabel3.Text = "°C"
        Else
            EEV1Superheat.Text = FormatNumber(obj(37).setpoint, 1)
            EEV2Superheat.Text = FormatNumber(obj(38).setpoint, 1)
            UnitsLabel1.Text = "°F"
            UnitsLabel3.Text = "°F"
        End If

        'Only update tempref1 if EEV1 is not OOS, this keeps the reference while in OOS
        If Not IsOutOfService(70) Then
            ' Int truncates the setpoint and the string result is converted back into the UInt16
            ' field, e.g. a setpoint of 240.7 stores 240.
            TempRef1 = Format(Int(obj(70).setpoint), "")
        End If

        EEV1_Reference.Text = TempRef1
        ' Reference as a percentage of eepromparameters(156): a reference of 240 with parameter
        ' 156 at 480 gives 50.0.
        EEV1_ReferencePCT.Text = FormatNumber((TempRef1 * 100) / eepromparameters(156), 1)

        'Only update tempref2 if EEV2 is not OOS, this keeps the reference while in OOS
        If Not IsOutOfService(71) Then
            TempRef2 = Format(Int(obj(71).setpoint), "")
        End If

        EEV2_Reference.Text = TempRef2
        EEV2_ReferencePCT.Text = FormatNumber((TempRef2 * 100) / eepromparameters(156), 1)

        'Check for Unit Initialization
        If obj(84).IntValue >= 8 Then
            ' While obj(84) reports 8 or more, both proportional errors are forced to 0.0 and the
            ' model-specific error calculation is skipped; the D error and step counts below are
            ' still refreshed.
            EEV1_SHerror.Text = "0.0"
            EEV2_SHerror.Text = "0.0"
            GoTo EndInitializationCheck   'skip this code if unit is being initialized
        End If


        ' The error is the superheat from obj(37)/obj(38) minus the setpoint in obj(85): superheat
        ' 12 with setpoint 10 gives 2.0, and in °C mode (12 − 10) × 5/9 gives 1.1.
        Select Case eepromparameters(0)

            ' On models 0 to 2 only the valve that is in use gets a number and the other shows
            ' dashes. If both are in use the obj(71) block runs last, so EEV1 shows dashes; if
            ' neither is, both labels keep their previous text.
            Case 0, 1, 2

                If IsInUse(70) Then
                    If CheckBitParameter(6, 9) Then
                        EEV1_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                    Else
                        EEV1_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                    End If
                    EEV2_SHerror.Text = "-------- "
                End If

                If IsInUse(71) Then
                    If CheckBitParameter(6, 9) Then
                        EEV2_SHerror.Text = FormatNumber((obj(38).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                    Else
                        EEV2_SHerror.Text = FormatNumber(obj(38).setpoint - obj(85).SingleValue, 1)
                    End If
                    EEV1_SHerror.Text = "-------- "
                End If

            ' All other models compute both errors and hide the EEV2 error copy on the first error
            ' tab.
            Case Else
                If CheckBitParameter(6, 9) Then
                    EEV1_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                    EEV2_SHerror.Text = FormatNumber((obj(38).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                Else
                    EEV1_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                    EEV2_SHerror.Text = FormatNumber(obj(38).setpoint - obj(85).SingleValue, 1)
                End If
                EEV2_SHerrorTab1.Visible = False
                EEV2_SHerrorLabelTab1.Visible = False

        End Select

EndInitializationCheck:
        ' Both D error values come from obj(101): EEV1 from its SingleValue and EEV2 from its
        ' setpoint field.
        If CheckBitParameter(6, 9) Then    'Pull the derror from the reference to convert to °C
            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue * 5 / 9, 1)
            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint * 5 / 9, 1)
        Else    'Pull the derror from the reference
            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue, 1)
            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint, 1)
        End If

        ' Proportional and derivative step counts share obj(102) the same way; PDSum adds the
        ' rounded label texts so the total matches what is displayed, e.g. 12 and −3 give 9.
        Psteps.Text = FormatNumber(obj(102).SingleValue, 0)
        Dsteps.Text = FormatNumber(obj(102).setpoint, 0)
        PDSum.Text = Val(Psteps.Text) + Val(Dsteps.Text)
        ' The error-tab labels mirror the main error labels and must be copied after those are
        ' final for this call.
        EEV1_SHerrorTab1.Text = EEV1_SHerror.Text
        EEV2_SHerrorTab1.Text = EEV2_SHerror.Text
        EEV2_SHerrorTab2.Text = EEV2_SHerror.Text

        'EEV REFERENCE SETUP
        'If the reference is enabled and valid show it in the graph area and set to visible.
        'If the reference is not enabled then do not show on the chart area and set it to invisible.
        If EEV1_ReferenceChkBox.Checked = True Then
            ' An unchecked series is only hidden and receives no points, so its point count falls
            ' behind the series that kept sampling; the EEV1 chart plots the reference as a
            ' percentage.
            EEV1Chart.Series("EEV1 Reference").Enabled = True
            EEV1Chart.Series("EEV1 Reference").Points.AddY(Val(EEV1_ReferencePCT.Text))
        Else
            EEV1Chart.Series("EEV1 Reference").Enabled = False
        End If
        If EEV2_ReferenceChkBox.Checked = True Then
            EEV1Chart.Series("EEV2 Reference").Enabled = True
            EEV1Chart.Series("EEV2 Reference").Points.AddY(Val(EEV2_ReferencePCT.Text))
        Else
            EEV1Chart.Series("EEV2 Reference").Enabled = False
        End If

        'EEV1 ADD POINTS TO CHART AREA
        If EEV1SuperheatChkBox.Checked = True Then
            EEV1Chart.Series("EEV1 Superheat").Enabled = True
            EEV1Chart.Series("EEV1 Superheat").Points.AddY(Val(EEV1Superheat.Text))
        Else
            EEV1Chart.Series("EEV1 Superheat").Enabled = False
        End If


        If EEV1PositionChkBox.Checked = True Then
            EEV1Chart.Series("EEV1 Position").Enabled = True
            EEV1Chart.Series("EEV1 Position").Points.AddY(Val(EEV1Position.Text))
        Else
            EEV1Chart.Series("EEV1 Position").Enabled = False
        End If

        If EEV1TabEEV2PositionChkBox.Checked = True Then
            EEV1Chart.Series("EEV2 Position").Enabled = True
            EEV1Chart.Series("EEV2 Position").Points.AddY(Val(EEV1TabEEV2Position.Text))
        Else
            EEV1Chart.Series("EEV2 Position").Enabled = False
        End If

        'EEV2 ADD POINTS TO CHART AREA
        If EEV2SuperheatChkBox.Checked = True Then
            EEV2Chart.Series("EEV2 Superheat").Enabled = True
            EEV2Chart.Series("EEV2 Superheat").Points.AddY(Val(EEV2Superheat.Text))
        Else
            EEV2Chart.Series("EEV2 Superheat").Enabled = False
        End If

        If EEV2PositionChkBox.Checked = True Then
            EEV2Chart.Series("EEV2 Position").Enabled = True
            EEV2Chart.Series("EEV2 Position").Points.AddY(Val(EEV2Position.Text))
        Else
            EEV2Chart.Series("EEV2 Position").Enabled = False
        End If

        'CHECKBOX ISSUES TO ENABLE AND DISABLE POINTS FROM THE CHART AREA
        If EEV1_SHerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV1 SH Error (P)").Enabled = True
            SHerrorChart.Series("EEV1 SH Error (P)").Points.AddY(Val(EEV1_SHerror.Text))
        Else
            SHerrorChart.Series("EEV1 SH Error (P)").Enabled = False
        End If
        If EEV1_ReferenceChkBox.Checked = True Then
            ' The error chart plots the reference in raw steps rather than the percentage used on
            ' the EEV1 chart.
            SHerrorChart.Series("EEV1 Reference (I)").Enabled = True
            SHerrorChart.Series("EEV1 Reference (I)").Points.AddY(Val(EEV1_Reference.Text))
        Else
            SHerrorChart.Series("EEV1 Reference (I)").Enabled = False
        End If
        If EEV1_SH_DerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV1 SH D Error (D)").Enabled = True
            SHerrorChart.Series("EEV1 SH D Error (D)").Points.AddY(Val(EEV1_SH_Derror.Text))
        Else
            SHerrorChart.Series("EEV1 SH D Error (D)").Enabled = False
        End If
        If EEV2_SHerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV2 SH Error (P)").Enabled = True
            SHerrorChart.Series("EEV2 SH Error (P)").Points.AddY(Val(EEV2_SHerror.Text))
        Else
            SHerrorChart.Series("EEV2 SH Error (P)").Enabled = False
        End If
        If EEV2_ReferenceChkBox.Checked = True Then
            ' One EEV2 reference checkbox drives three series: raw steps here, and the percentage
            ' on both the EEV1 and EEV2 charts.
            SHerrorChart.Series("EEV2 Reference (I)").Enabled = True
            SHerrorChart.Series("EEV2 Reference (I)").Points.AddY(Val(EEV2_Reference.Text))
            EEV2Chart.Series("EEV2 Reference").Enabled = True
            EEV2Chart.Series("EEV2 Reference").Points.AddY(Val(EEV2_ReferencePCT.Text))
        Else
            SHerrorChart.Series("EEV2 Reference (I)").Enabled = False
            EEV2Chart.Series("EEV2 Reference").Enabled = False
        End If
        If EEV2_SH_DerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV2 SH D Error (D)").Enabled = True
            SHerrorChart.Series("EEV2 SH D Error (D)").Points.AddY(Val(EEV2_SH_Derror.Text))
        Else
            SHerrorChart.Series("EEV2 SH D Error (D)").Enabled = False
        End If

        'SH I AVG
        SH_I_Average.Text = FormatNumber(obj(103).SingleValue, 1)

        SHerrorChart.Series("SH I Average").Enabled = True
        SHerrorChart.Series("SH I Average").Points.AddY(Val(SH_I_Average.Text))


        'Parameter Changes are enterred here, convert to °C if needed for display on the form
        If OldParameterChanged <> ParameterChanged Then
            ' Reached on the first call after Load and after each change of the global counter;
            ' everything below is layout and setpoint text that need not be redone per sample.
            OldParameterChanged = ParameterChanged
            If CheckBitParameter(6, 9) Then
                SHSetpointLabel.Text = FormatNumber(obj(85).SingleValue * 5 / 9, 1) & " °C"
            Else
                ' The setpoint label shows one decimal in °C but none in °F.
                SHSetpointLabel.Text = FormatNumber(obj(85).SingleValue, 0) & " °F"
            End If
            ' Model 18 takes its second setpoint from eepromparameters(5); every other model
            ' repeats the first label.
            If eepromparameters(0) = 18 Then
                If CheckBitParameter(6, 9) Then
                    SHSetpointLabel2.Text = FormatNumber(eepromparameters(5) * 5 / 9, 1) & " °C"
                Else
                    SHSetpointLabel2.Text = FormatNumber(eepromparameters(5), 0) & " °F"
                End If
            Else
                SHSetpointLabel2.Text = SHSetpointLabel.Text

            End If
            ' The EEV1 position controls go back to their default spots before the model cases,
            ' because case 18/20 with bit 12 shifts them and other cases leave them alone.
            EEV1PositionChkBox.Location = New Point(5, 1)
            EEV1Position.Location = New Point(97, 0)
            EEV1PositionLabel.Location = New Point(142, 4)
            Select Case eepromparameters(0)
                ' Models 18 and 20 show only EEV1: the EEV2 tab is removed and EEV2 controls on
                ' the EEV1 tab are hidden. With bit 12 of parameter 6 set, the EEV2 reference is
                ' also unchecked and the EEV1 position controls move right into the freed space.
                Case 18, 20
                    EEV1Tab.Text = "EEV1"
                    If CheckBitParameter(6, 12) Then
                        EEV2SuperheatChkBox.Visible = False
                        EEV2SuperheatChkBox.Checked = False
                        EEV2Superheat.Visible = False
                        UnitsLabel3.Visible = False
                        EEV2PositionChkBox.Visible = False
                        EEV2PositionChkBox.Checked = False
                        EEV2Position.Visible = False
                        Label2.Visible = False
                        EEV2_ReferenceChkBox.Visible = False
                        EEV2_ReferenceChkBox.Checked = False
                        EEV2_Reference.Visible = False
                        EEV2_ReferencePCT.Visible = False
                        EEV2_RefPCT_Label.Visible = False
                        EEV1PositionChkBox.Location = New Point(92, 1)
                        EEV1Position.Location = New Point(192, 0)
                        EEV1PositionLabel.Location = New Point(237, 4)
                        TabControl1.TabPages.Remove(EEV2Tab)
                    Else
                        TabControl1.TabPages.Remove(EEV2Tab)
                        EEV2SuperheatChkBox.Visible = False
                        EEV2SuperheatChkBox.Checked = False
                        EEV2Superheat.Visible = False
                        UnitsLabel3.Visible = False
                        EEV2PositionChkBox.Visible = False
                        EEV2PositionChkBox.Checked = False
                        EEV2Position.Visible = False
                        Label2.Visible = False
                        EEV2_ReferenceChkBox.Visible = False
                        EEV2_Reference.Visible = False
                        EEV2_ReferencePCT.Visible = False
                        EEV2_RefPCT_Label.Visible = False
                        EEV2_SHerror.Visible = False
                    End If
                    ' In both branches the EEV2-position-on-EEV1-tab controls are hidden and
                    ' unchecked, so no points are added to that series.
                    EEV1TabEEV2PositionChkBox.Visible = False
                    EEV1TabEEV2PositionChkBox.Checked = False
                    EEV1TabEEV2Position.Visible = False
                    EEV1TabEEV2PositionLabel.Visible = False

                ' These models plot both valves on the single EEV1 tab: the EEV2 tab is removed
                ' and the EEV2 position and reference controls are shown and checked there.
                Case 0, 1, 2, 3, 14, 21 'SL15/18,SL24/30,SL36/48,SL50/60,SL05WX/09,SL20ZX/25
                    TabControl1.TabPages.Remove(EEV2Tab)
                    EEV1Tab.Text = ""
                    EEV1TabEEV2PositionChkBox.Visible = True
                    EEV1TabEEV2PositionChkBox.Checked = True
                    EEV1TabEEV2Position.Visible = True
                    EEV1TabEEV2PositionLabel.Visible = True
                    EEV2_ReferenceChkBox.Visible = True
                    EEV2_ReferencePCT.Visible = True
                    EEV2_RefPCT_Label.Visible = True
                    EEV2_Reference.Visible = True
                    EEV2_SHerror.Visible = True

                ' Model 15 follows the two-valve layout only when Unit_Function is 6; otherwise
                ' EEV2 is hidden as for the single-valve models.
                Case 15
                    If Unit_Function = 6 Then
                        TabControl1.TabPages.Remove(EEV2Tab)
                        EEV1Tab.Text = ""
                        EEV1TabEEV2PositionChkBox.Visible = True
                        EEV1TabEEV2PositionChkBox.Checked = True
                        EEV1TabEEV2Position.Visible = True
                        EEV1TabEEV2PositionLabel.Visible = True
                        EEV2_ReferenceChkBox.Visible = True
                        EEV2_ReferencePCT.Visible = True
                        EEV2_RefPCT_Label.Visible = True
                        EEV2_Reference.Visible = True
                        EEV2_SHerror.Visible = True
                    Else
                        TabControl1.TabPages.Remove(EEV2Tab)
                        EEV1Tab.Text = ""
                        EEV1TabEEV2PositionChkBox.Visible = False
                        EEV1TabEEV2PositionChkBox.Checked = False
                        EEV1TabEEV2Position.Visible = False
                        EEV1TabEEV2PositionLabel.Visible = False
                        EEV2_ReferenceChkBox.Visible = False
                        EEV2_ReferenceChkBox.Checked = False
                        EEV2_ReferencePCT.Visible = False
                        EEV2_RefPCT_Label.Visible = False
                        EEV2_Reference.Visible = False
                        EEV2_SHerror.Visible = False
                    End If

                ' Single-valve layout: the EEV2 tab is removed and every EEV2 control on the EEV1
                ' tab is hidden, with its checkbox cleared so no further points are added.
                Case 8, 9, 10, 11, 12, 13, 17, 19
                    TabControl1.TabPages.Remove(EEV2Tab)
                    EEV1Tab.Text = ""
                    EEV1TabEEV2PositionChkBox.Visible = False
                    EEV1TabEEV2PositionChkBox.Checked = False
                    EEV1TabEEV2Position.Visible = False
                    EEV1TabEEV2PositionLabel.Visible = False
                    EEV2_ReferenceChkBox.Visible = False
                    EEV2_ReferenceChkBox.Checked = False
                    EEV2_ReferencePCT.Visible = False
                    EEV2_RefPCT_Label.Visible = False
                    EEV2_Reference.Visible = False
                    EEV2_SHerror.Visible = False
                ' Other model codes leave the layout from the earlier pass unchanged.
                Case Else

            End Select
        End If


    End Sub

    ''' <summary>
    ''' Empties all 15 series that UpdateForm feeds (five on the EEV1 chart, three on the EEV2
    ''' chart, seven on the error chart), then restamps the start time and adds one fresh sample to
    ''' each enabled series.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Each loop removes index 0 until the count reaches zero; a series added to UpdateForm
        ' needs a matching loop here or its history will survive a clear.
        Do Until EEV1Chart.Series("EEV1 Superheat").Points.Count = 0
            EEV1Chart.Series("EEV1 Superheat").Points.RemoveAt(0)
        Loop
        Do Until EEV1Chart.Series("EEV1 Position").Points.Count = 0
            EEV1Chart.Series("EEV1 Position").Points.RemoveAt(0)
        Loop
        Do Until EEV1Chart.Series("EEV2 Position").Points.Count = 0
            EEV1Chart.Series("EEV2 Position").Points.RemoveAt(0)
        Loop
        Do Until EEV2Chart.Series("EEV2 Superheat").Points.Count = 0
            EEV2Chart.Series("EEV2 Superheat").Points.RemoveAt(0)
        Loop
        Do Until EEV2Chart.Series("EEV2 Position").Points.Count = 0
            EEV2Chart.Series("EEV2 Position").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV1 SH Error (P)").Points.Count = 0
            SHerrorChart.Series("EEV1 SH Error (P)").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV1 Reference (I)").Points.Count = 0
            SHerrorChart.Series("EEV1 Reference (I)").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV1 SH D Error (D)").Points.Count = 0
            SHerrorChart.Series("EEV1 SH D Error (D)").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV2 SH Error (P)").Points.Count = 0
            SHerrorChart.Series("EEV2 SH Error (P)").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV2 Reference (I)").Points.Count = 0
            SHerrorChart.Series("EEV2 Reference (I)").Points.RemoveAt(0)
        Loop
        Do Until SHerrorChart.Series("EEV2 SH D Error (D)").Points.Count = 0
            SHerrorChart.Series("EEV2 SH D Error (D)").Points.RemoveAt(0)
        Loop
        Do Until EEV1Chart.Series("EEV1 Reference").Points.Count = 0
            EEV1Chart.Series("EEV1 Reference").Points.RemoveAt(0)
        Loop
        Do Until EEV1Chart.Series("EEV2 Reference").Points.Count = 0
            EEV1Chart.Series("EEV2 Reference").Points.RemoveAt(0)
        Loop

        Do Until EEV2Chart.Series("EEV2 Reference").Points.Count = 0
            EEV2Chart.Series("EEV2 Reference").Points.RemoveAt(0)
        Loop

        Do Until SHerrorChart.Series("SH I Average").Points.Count = 0
            SHerrorChart.Series("SH I Average").Points.RemoveAt(0)
        Loop

        ' Restamped only after all series are empty, so the start time matches the first point of
        ' the new history.
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Keeps the tab control 55 px shorter than the form, and each chart 35 px shorter and 5 px
    ''' narrower than the tab control. For example, a form 600 px tall gives a 545 px tab control
    ''' and 510 px charts; the EEV2 and error charts copy the EEV1 chart size.
    ''' </summary>
    Private Sub Graph_EEV_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        TabControl1.Height = Me.Height - 55
        TabControl1.Width = Me.Width - 0
        EEV1Chart.Height = TabControl1.Height - 35
        EEV1Chart.Width = TabControl1.Width - 5
        EEV2Chart.Height = EEV1Chart.Height
        EEV2Chart.Width = EEV1Chart.Width
        SHerrorChart.Height = EEV1Chart.Height
        SHerrorChart.Width = EEV1Chart.Width
    End Sub

    Private Sub EEV1Position_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EEV1Position.DoubleClick
        ' Toggles the secondary Y axis maximum of both valve charts between 20 and 30; any maximum
        ' other than 20 is reset to 20.
        If EEV1Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 20 Then
            EEV1Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 30
            EEV2Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 30
        Else
            EEV1Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 20
            EEV2Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 20
        End If

    End Sub

    ''' <summary>
    ''' Sets the refresh flag on each tick. Disabling and re-enabling the timer around the
    ''' assignment restarts its interval count from this tick.
    ''' </summary>
    Private Sub SH_DeadbandTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SH_DeadbandTimer.Tick
        SH_DeadbandTimer.Enabled = False
        RefreshSH_Deadbands = True
        SH_DeadbandTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' A single click on the form or either valve chart raises this window above the other MDI
    ''' children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click, EEV1Chart.Click, EEV2Chart.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double click on the form or either valve chart sends this window behind the other MDI
    ''' children.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick, EEV1Chart.DoubleClick, EEV2Chart.DoubleClick
        Me.SendToBack()
    End Sub
End Class
