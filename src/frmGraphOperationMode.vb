''' <summary>
''' Plots a live strip chart of the unit's operating mode, with on/off traces for stage 1, stage 2,
''' hydronic auxiliary and air auxiliary outputs, inside the main MDI window. Load stamps the start
''' time and calls UpdateForm. Each call to UpdateForm maps the raw operation code to a chart level,
''' appends one point to every shown series and updates the ON/OFF badges. Chart layout, form
''' height, row positions and level captions are rebuilt only when the shared ParameterChanged value
''' differs from the copy cached here, so code that changes parameters must also change
''' ParameterChanged for the layout to follow. The clear button empties all series and restarts from
''' a fresh stamp, and the resize handler ties every chart width to the form width.
''' </summary>
Public Class frmGraphOperationMode
    ''' <summary>
    ''' Last ParameterChanged value seen by UpdateForm; comparing against it is how the form notices
    ''' that the layout must be rebuilt. It starts at 0, so if ParameterChanged is also 0 on the
    ''' first call, the layout block does not run on that call.
    ''' </summary>
    Dim OldParameterChanged As UShort
    ''' <summary>
    ''' Y value plotted on the operation-mode chart. It is a field, not a local, so it keeps its
    ''' value between calls: when the current operation code matches no Case in the active branch,
    ''' the previous level is plotted again.
    ''' </summary>
    Dim ModeLevel As UShort
    Dim Level0 As UShort
    Dim Level1 As UShort
    Dim Level2 As UShort
    Dim Level3 As UShort
    Dim Level4 As UShort
    Dim Level5 As UShort
    Dim Level6 As UShort
    Dim Level7 As UShort
    Dim Level8 As UShort
    Dim Level9 As UShort
    Dim Level10 As UShort

    ''' <summary>
    ''' Y values appended to the four output strip charts. Stage 1, Stage 2 and hydronic auxiliary
    ''' are 0 or 1; air auxiliary can also be 2 for its second output.
    ''' </summary>
    Dim Stage1Signal As UShort
    Dim Stage2Signal As UShort
    Dim HydAuxSignal As UShort
    Dim AirAuxSignal As UShort
    ''' <summary>
    ''' True only on the call where ParameterChanged moved; it gates every axis, size, position and
    ''' caption change in UpdateForm.
    ''' </summary>
    Dim ParamUpdate As Boolean
    ''' <summary>
    ''' Attaches the form to the main window as an MDI child before anything is drawn, stamps when
    ''' plotting began, and plots the first sample at once.
    ''' </summary>
    Private Sub GraphVaporLines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain

        ' Set the start time so we can print it
        StartedTimeDateStamp.Text = "Started:  " & FormatDateTime(Now, DateFormat.GeneralDate)
        ' Level 0 is what gets plotted if the first operation code matches no mapping in the
        ' active branch; it lies below every axis minimum this form sets.
        ModeLevel = 0
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Takes one sample: picks a level for the operation-mode chart from the energy-center mode and
    ''' the operation code, rebuilds the layout if parameters changed, then appends one point to
    ''' each enabled series. N calls add N points per enabled series, so the X axis advances one
    ''' step per call; rows that are hidden get no points, and their series stop growing.
    ''' </summary>
    Public Sub UpdateForm()
        ' The refresh rate is only displayed here, copied as text from the main form; this form
        ' does not time its own updates.
        RefreshRate.Text = "Refresh: " & frmJALNODEXMain.GraphRefreshRate.Text

        ' Shows the raw operation code; the same obj(84) value is what the Select Case blocks
        ' below map to a chart level.
        OperationMode.Text = obj(84).IntValue
        ' Any difference, up or down, counts as a change. The cached copy is updated at once, so
        ' only this one call sees ParamUpdate True.
        If OldParameterChanged = ParameterChanged Then
            ParamUpdate = False
        Else
            OldParameterChanged = ParameterChanged
            ParamUpdate = True
        End If
        ' Each branch has the same shape: map the operation code to a level, then, if ParamUpdate,
        ' set the Y-axis minimum to the lowest level label used, size the form, stack the output
        ' rows and caption the labels. Mode values not listed, for example 4, change nothing, so
        ' ModeLevel and the layout stay as they were.
        Select Case eepromparameters(0)  ' ENERGY_CENTER_MODE

            ' Levels 4 to 10 are used here. Defrost is checked first and overrides the operation
            ' code, so while AT_In_Defrost is True the point is 8 whatever obj(84) holds;
            ' otherwise, for example, code 10 plots at 6, beside the "Off (Cooling)" caption.
            Case 0, 3
                ' Get Defrost state
                If AT_In_Defrost = True Then
                    ModeLevel = 8
                Else
                    Select Case obj(84).IntValue
                        Case 9
                            ModeLevel = 4
                        Case 0
                            ModeLevel = 5
                        Case 10
                            ModeLevel = 6
                        Case 1
                            ModeLevel = 7
                        Case 17
                            ModeLevel = 9
                        Case 8
                            ModeLevel = 10
                    End Select
                End If
                ' Axis minimum 4 matches the lowest label made visible, LevelLabel4, so levels 4
                ' to 10 fill the chart height. This layout shows Stage 1, Stage 2 and air
                ' auxiliary rows; hydronic auxiliary is switched off through its checkbox, which
                ' the code after the Select reads to hide that row. chkStage2 is not set here and
                ' keeps its current state.
                If ParamUpdate = True Then
                    OperationChart.ChartAreas(0).AxisY.Minimum = 4
                    Me.Size = New Size(685, 418)
                    OperationChart.Size = New System.Drawing.Size(570, 190)
                    OperationChart.Location = New System.Drawing.Point(102, 29)

                    Stage1Label.Location = New System.Drawing.Point(6, 223)
                    STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 223)
                    Stage1Chart.Location = New System.Drawing.Point(98, 209)

                    Stage2Label.Location = New System.Drawing.Point(6, 267)
                    STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 267)
                    Stage2Chart.Location = New System.Drawing.Point(98, 253)
                    chkAirAux.Checked = True
                    chkHydAux.Checked = False

                    AirAuxLabel.Location = New System.Drawing.Point(6, 321)
                    AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 321)
                    AirAuxChart.Location = New System.Drawing.Point(98, 297)
                    ' Level labels 0 to 10 form the legend beside the chart. Each branch hides
                    ' those below its axis minimum and recaptions the rest, so label N names level
                    ' N, for example LevelLabel8 is "Defrost" where defrost plots at 8.
                    LevelLabel0.Visible = False
                    LevelLabel1.Visible = False
                    LevelLabel2.Visible = False
                    LevelLabel3.Visible = False
                    LevelLabel4.Visible = True
                    LevelLabel5.Visible = True
                    LevelLabel6.Visible = True
                    LevelLabel7.Visible = True
                    LevelLabel8.Visible = True
                    LevelLabel9.Visible = True
                    LevelLabel10.Visible = True

                    LevelLabel4.ForeColor = Color.Black
                    LevelLabel5.ForeColor = Color.Green
                    LevelLabel6.ForeColor = Color.Black
                    LevelLabel7.ForeColor = Color.Blue
                    LevelLabel8.ForeColor = Color.Goldenrod
                    LevelLabel9.ForeColor = Color.Black
                    LevelLabel10.ForeColor = Color.DarkOrange

                    LevelLabel4.Text = "Off (Heating)"
                    LevelLabel5.Text = "Air Heating"
                    LevelLabel6.Text = "Off (Cooling)"
                    LevelLabel7.Text = "Air Cooling"
                    LevelLabel8.Text = "Defrost"
                    LevelLabel9.Text = "Off (Auxilliary Only)"
                    LevelLabel10.Text = "Auxilliary Only"
                End If
            ' Adds a hydronic heating level, so levels start at 3; codes 9 and 11 both plot at 3,
            ' and defrost still forces 8. Codes 3 to 7 are listed but assign nothing, so for them
            ' ModeLevel keeps its previous value.
            Case 1
                ' Get Defrost state
                If AT_In_Defrost = True Then
                    ModeLevel = 8
                Else
                    Select Case obj(84).IntValue
                        Case 9, 11
                            ModeLevel = 3
                        Case 0
                            ModeLevel = 4
                        Case 2
                            ModeLevel = 5
                        Case 10
                            ModeLevel = 6
                        Case 1
                            ModeLevel = 7
                        Case 17
                            ModeLevel = 9
                        Case 8
                            ModeLevel = 10
                        Case 3
                        Case 4
                        Case 5
                        Case 6
                        Case 7
                    End Select
                End If
                ' The form is taller than the mode 0/3 layout (488 vs 418) because it stacks four
                ' output rows: Stage 1, Stage 2, hydronic auxiliary at 336 and air auxiliary at
                ' 391.
                If ParamUpdate = True Then
                    OperationChart.ChartAreas(0).AxisY.Minimum = 3
                    Me.Size = New Size(685, 488)
                    OperationChart.Size = New System.Drawing.Size(570, 216)
                    OperationChart.Location = New System.Drawing.Point(102, 29)

                    Stage1Label.Location = New System.Drawing.Point(6, 249)
                    STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 249)
                    Stage1Chart.Location = New System.Drawing.Point(98, 234)

                    Stage2Label.Location = New System.Drawing.Point(6, 293)
                    STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 293)
                    Stage2Chart.Location = New System.Drawing.Point(98, 279)

                    chkHydAux.Checked = True
                    HydAuxLabel.Location = New System.Drawing.Point(2, 336)
                    HydAux_ON_OFF.Location = New System.Drawing.Point(85, 336)
                    HydAuxChart.Location = New System.Drawing.Point(98, 322)

                    chkAirAux.Checked = True
                    AirAuxLabel.Location = New System.Drawing.Point(6, 391)
                    AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 391)
                    AirAuxChart.Location = New System.Drawing.Point(98, 366)
                    LevelLabel0.Visible = False
                    LevelLabel1.Visible = False
                    LevelLabel2.Visible = False
                    LevelLabel3.Visible = True
                    LevelLabel4.Visible = True
                    LevelLabel5.Visible = True
                    LevelLabel6.Visible = True
                    LevelLabel7.Visible = True
                    LevelLabel8.Visible = True
                    LevelLabel9.Visible = True
                    LevelLabel10.Visible = True

                    LevelLabel3.ForeColor = Color.Black
                    LevelLabel4.ForeColor = Color.Green
                    LevelLabel5.ForeColor = Color.Red
                    LevelLabel6.ForeColor = Color.Black
                    LevelLabel7.ForeColor = Color.Blue
                    LevelLabel8.ForeColor = Color.Goldenrod
                    LevelLabel9.ForeColor = Color.Black
                    LevelLabel10.ForeColor = Color.DarkOrange

                    LevelLabel3.Text = "Off (Heating)"
                    LevelLabel4.Text = "Air Heating"
                    LevelLabel5.Text = "Hydronic Heating"
                    LevelLabel6.Text = "Off (Cooling)"
                    LevelLabel7.Text = "Air Cooling"
                    LevelLabel8.Text = "Defrost"
                    LevelLabel9.Text = "Off (Auxilliary Only)"
                    LevelLabel10.Text = "Auxilliary Only"
                End If
            ' Hydronic-only variant of the mode 0/3 layout: same levels 4 to 10 and defrost
            ' override, but heating and cooling come from codes 2 and 3 (11 and 12 for their Off
            ' levels), and the hydronic auxiliary row replaces the air auxiliary one.
            Case 2
                ' Get Defrost state
                If AT_In_Defrost = True Then
                    ModeLevel = 8
                Else
                    Select Case obj(84).IntValue
                        Case 11
                            ModeLevel = 4
                        Case 2
                            ModeLevel = 5
                        Case 12
                            ModeLevel = 6
                        Case 3
                            ModeLevel = 7
                        Case 17
                            ModeLevel = 9
                        Case 8
                            ModeLevel = 10
                    End Select
                End If
                ' The form is 402 tall, 16 less than mode 0/3, since the hydronic auxiliary row
                ' sits at 313 where the air auxiliary row sat at 321.
                If ParamUpdate = True Then
                    OperationChart.ChartAreas(0).AxisY.Minimum = 4
                    Me.Size = New Size(685, 402)
                    OperationChart.Size = New System.Drawing.Size(570, 190)
                    OperationChart.Location = New System.Drawing.Point(102, 29)

                    Stage1Label.Location = New System.Drawing.Point(6, 223)
                    STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 223)
                    Stage1Chart.Location = New System.Drawing.Point(98, 209)

                    Stage2Label.Location = New System.Drawing.Point(6, 267)
                    STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 267)
                    Stage2Chart.Location = New System.Drawing.Point(98, 253)
                    chkAirAux.Checked = False
                    chkHydAux.Checked = True
                    HydAuxLabel.Location = New System.Drawing.Point(2, 313)
                    HydAux_ON_OFF.Location = New System.Drawing.Point(85, 313)
                    HydAuxChart.Location = New System.Drawing.Point(98, 298)
                    LevelLabel0.Visible = False
                    LevelLabel1.Visible = False
                    LevelLabel2.Visible = False
                    LevelLabel3.Visible = False
                    LevelLabel4.Visible = True
                    LevelLabel5.Visible = True
                    LevelLabel6.Visible = True
                    LevelLabel7.Visible = True
                    LevelLabel8.Visible = True
                    LevelLabel9.Visible = True
                    LevelLabel10.Visible = True

                    LevelLabel4.ForeColor = Color.Black
                    LevelLabel5.ForeColor = Color.Red
                    LevelLabel6.ForeColor = Color.Black
                    LevelLabel7.ForeColor = Color.Blue
                    LevelLabel8.ForeColor = Color.Goldenrod
                    LevelLabel9.ForeColor = Color.Black
                    LevelLabel10.ForeColor = Color.DarkOrange

                    LevelLabel4.Text = "Off (Heating)"
                    LevelLabel5.Text = "Hydronic Heating"
                    LevelLabel6.Text = "Off (Cooling)"
                    LevelLabel7.Text = "Hydronic Cooling"
                    LevelLabel8.Text = "Defrost"
                    LevelLabel9.Text = "Off (Auxilliary Only)"
                    LevelLabel10.Text = "Auxilliary Only"
                End If

            ' One branch serves seven energy-center modes. There is no defrost check here, and
            ' only codes 11, 2, 12 and 3 are mapped, onto levels 7 to 10.
            Case 8, 9, 17, 18, 19, 20, 21
                Select Case obj(84).IntValue
                    Case 11
                        ModeLevel = 7
                    Case 2
                        ModeLevel = 8
                    Case 12
                        ModeLevel = 9
                    Case 3
                        ModeLevel = 10
                End Select
                ' With the chart cut to 104 px tall and its axis starting at 7, only four level
                ' rows remain. The hydronic auxiliary row is shown and the air auxiliary row
                ' hidden for every mode in this group.
                If ParamUpdate = True Then
                    OperationChart.ChartAreas(0).AxisY.Minimum = 7
                    OperationChart.Size = New System.Drawing.Size(570, 104)
                    OperationChart.Location = New System.Drawing.Point(102, 34)
                    Stage1Label.Location = New System.Drawing.Point(6, 146)
                    STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 146)
                    Stage1Chart.Location = New System.Drawing.Point(98, 132)
                    chkAirAux.Checked = False
                    chkHydAux.Checked = True

                    ' When this check is True, a Stage 2 row is inserted at 191, pushing the
                    ' hydronic auxiliary row from 191 down to 236 and the form from 282 to 326
                    ' tall; when False, Stage 2 is switched off through chkStage2.
                    If CheckBitParameter(6, 12) = True Then ' ANC_STAGE2 1=Combined Stage 1&2 Use Hyd Aux Relay for Stage 2 Only
                        chkStage2.Checked = True
                        Stage2Label.Location = New System.Drawing.Point(6, 191)
                        STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 191)
                        Stage2Chart.Location = New System.Drawing.Point(98, 177)
                        HydAuxLabel.Location = New System.Drawing.Point(2, 236)
                        HydAux_ON_OFF.Location = New System.Drawing.Point(85, 236)
                        HydAuxChart.Location = New System.Drawing.Point(98, 222)
                        Me.Size = New Size(685, 326)
                    Else
                        chkStage2.Checked = False
                        HydAuxLabel.Location = New System.Drawing.Point(2, 191)
                        HydAux_ON_OFF.Location = New System.Drawing.Point(85, 191)
                        HydAuxChart.Location = New System.Drawing.Point(98, 177)
                        Me.Size = New Size(685, 282)
                    End If

                    LevelLabel0.Visible = False
                    LevelLabel1.Visible = False
                    LevelLabel2.Visible = False
                    LevelLabel3.Visible = False
                    LevelLabel4.Visible = False
                    LevelLabel5.Visible = False
                    LevelLabel6.Visible = False
                    LevelLabel7.Visible = True
                    LevelLabel8.Visible = True
                    LevelLabel9.Visible = True
                    LevelLabel10.Visible = True
                    ' LevelLabel8's color depends on which caption set follows, so it is set
                    ' inside each branch below.
                    LevelLabel7.ForeColor = Color.Black
                    LevelLabel9.ForeColor = Color.Black
                    LevelLabel10.ForeColor = Color.Blue
                    ' Captions are chosen in priority order: CheckBitParameter(6, 8) first, then
                    ' Unit_Function 0 or 1, then the heating-and-cooling default. The first two
                    ' give levels 9 and 10 empty or blank captions, so only Off and one active
                    ' level carry text.
                    If CheckBitParameter(6, 8) = True Then
                        LevelLabel7.Text = "Off"
                        LevelLabel8.Text = "Chiller Mode"
                        LevelLabel9.Text = ""
                        LevelLabel10.Text = ""
                        LevelLabel8.ForeColor = Color.Blue
                    ElseIf Unit_Function = 0 Or Unit_Function = 1 Then
                        LevelLabel7.Text = "Off"
                        ' Unit_Model 8 only changes the active level's caption; level numbers and
                        ' colors are the same as for other models.
                        If Unit_Model = 8 Then
                            LevelLabel8.Text = "Pool Heating"
                        Else
                            LevelLabel8.Text = "Hydronic Heating"
                        End If
                        LevelLabel9.Text = " "
                        LevelLabel10.Text = " "
                        LevelLabel8.ForeColor = Color.Red
                    Else
                        LevelLabel7.Text = "Off (Heating)"
                        LevelLabel8.Text = "Hydronic Heating"
                        LevelLabel9.Text = "Off (Cooling)"
                        LevelLabel10.Text = "Hydronic Cooling"
                        LevelLabel8.ForeColor = Color.Red
                    End If
                End If

            ' Energy-center mode 12 has two layouts chosen by Unit_Function. With Unit_Function 5
            ' the five mapped codes fill levels 6 to 10; otherwise the same five codes drop to
            ' levels 2 to 6 and four more codes take 7 to 10. For example, code 20 plots at 8 in
            ' the first layout and at 4 in the second.
            Case 12
                If Unit_Function = 5 Then
                    Select Case obj(84).IntValue
                        Case 15
                            ModeLevel = 6 '      OPERATION_MODE = 15
                        Case 6 ' OPERATION_MODE = 6
                            ModeLevel = 7
                        Case 20 'OPERATION_MODE = 20
                            ModeLevel = 8
                        Case 1 ' OPERATION_MODE = 1
                            ModeLevel = 9
                        Case 18 'OPERATION_MODE = 18
                            ModeLevel = 10
                    End Select
                    ' No Stage 2 or hydronic auxiliary row here: chkStage2 and chkHydAux are
                    ' cleared, and the air auxiliary row sits under Stage 1, giving a form 320
                    ' tall.
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 6
                        Me.Size = New Size(685, 320)
                        OperationChart.Size = New System.Drawing.Size(570, 138)
                        OperationChart.Location = New System.Drawing.Point(102, 29)

                        Stage1Label.Location = New System.Drawing.Point(6, 170)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 170)
                        Stage1Chart.Location = New System.Drawing.Point(98, 156)
                        chkStage2.Checked = False
                        chkAirAux.Checked = True
                        chkHydAux.Checked = False

                        AirAuxLabel.Location = New System.Drawing.Point(10, 222)
                        AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 222)
                        AirAuxChart.Location = New System.Drawing.Point(98, 200)

                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = False
                        LevelLabel3.Visible = False
                        LevelLabel4.Visible = False
                        LevelLabel5.Visible = False
                        LevelLabel6.Visible = True
                        LevelLabel7.Visible = True
                        LevelLabel8.Visible = True
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True

                        LevelLabel6.ForeColor = Color.Black
                        LevelLabel7.ForeColor = Color.Green
                        LevelLabel8.ForeColor = Color.Purple
                        LevelLabel9.ForeColor = Color.Blue
                        LevelLabel10.ForeColor = Color.Purple

                        LevelLabel6.Text = "Off"
                        LevelLabel7.Text = "Air ReHeat"
                        LevelLabel8.Text = "Air ReHeat DH"
                        LevelLabel9.Text = "Air Cooling"
                        LevelLabel10.Text = "Air Cooling DH"
                    End If
                Else

                    Select Case obj(84).IntValue
                        Case 15
                            ModeLevel = 2 '      OPERATION_MODE = 15
                        Case 6 ' OPERATION_MODE = 6
                            ModeLevel = 3
                        Case 20 'OPERATION_MODE = 20
                            ModeLevel = 4
                        Case 1 ' OPERATION_MODE = 1
                            ModeLevel = 5
                        Case 18 'OPERATION_MODE = 18
                            ModeLevel = 6
                        Case 7 'OPERATION_MODE = 7
                            ModeLevel = 7
                        Case 22 'OPERATION_MODE = 22
                            ModeLevel = 8
                        Case 23 'OPERATION_MODE = 23
                            ModeLevel = 9
                        Case 24 'OPERATION_MODE = 24
                            ModeLevel = 10
                    End Select
                    ' Nine levels need a taller chart (244 px, axis from 2), which pushes Stage 1
                    ' to 271, air auxiliary to 326 and the form to 424.
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 2
                        Me.Size = New Size(685, 424)
                        OperationChart.Size = New System.Drawing.Size(570, 244)
                        OperationChart.Location = New System.Drawing.Point(102, 26)

                        Stage1Label.Location = New System.Drawing.Point(6, 271)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 271)
                        Stage1Chart.Location = New System.Drawing.Point(98, 256)
                        chkStage2.Checked = False
                        chkAirAux.Checked = True
                        chkHydAux.Checked = False
                        AirAuxLabel.Location = New System.Drawing.Point(10, 326)
                        AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 326)
                        AirAuxChart.Location = New System.Drawing.Point(98, 301)

                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = True
                        LevelLabel3.Visible = True
                        LevelLabel4.Visible = True
                        LevelLabel5.Visible = True
                        LevelLabel6.Visible = True
                        LevelLabel7.Visible = True
                        LevelLabel8.Visible = True
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True
                        LevelLabel2.ForeColor = Color.Black
                        LevelLabel3.ForeColor = Color.Green
                        LevelLabel4.ForeColor = Color.Purple
                        LevelLabel5.ForeColor = Color.Blue
                        LevelLabel6.ForeColor = Color.Purple
                        LevelLabel7.ForeColor = Color.Red
                        LevelLabel8.ForeColor = Color.Red
                        LevelLabel9.ForeColor = Color.Purple
                        LevelLabel10.ForeColor = Color.Red


                        LevelLabel2.Text = "Off"
                        LevelLabel3.Text = "Air ReHeat"
                        LevelLabel4.Text = "Air ReHeat DH"
                        LevelLabel5.Text = "Air Cooling"
                        LevelLabel6.Text = "Air Cooling DH"
                        LevelLabel7.Text = "Pool Heat"
                        LevelLabel8.Text = "Pool Heat AC"
                        LevelLabel9.Text = "Pool Heat DH"
                        LevelLabel10.Text = "Pool Heat ACDH"
                    End If
                End If

            ' Energy-center mode 15 also splits on Unit_Function. Unit_Function 6 uses levels 5 to
            ' 10 and adds code 25 at level 10; any other value uses levels 6 to 10 without it. In
            ' both, codes 9 and 11 share the "Off (Heating)" level, 5 and 6 respectively.
            Case 15
                If Unit_Function = 6 Then
                    Select Case obj(84).IntValue
                        Case 9, 11
                            ModeLevel = 5
                        Case 2
                            ModeLevel = 6
                        Case 0
                            ModeLevel = 7
                        Case 10
                            ModeLevel = 8
                        Case 1
                            ModeLevel = 9
                        Case 25
                            ModeLevel = 10
                    End Select
                    ' All four output rows are shown, so the form is 445 tall; the chart is 158 px
                    ' to fit six levels.
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 5
                        Me.Size = New Size(685, 445)
                        OperationChart.Size = New System.Drawing.Size(570, 158)
                        OperationChart.Location = New System.Drawing.Point(102, 31)

                        Stage1Label.Location = New System.Drawing.Point(6, 205)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 205)
                        Stage1Chart.Location = New System.Drawing.Point(98, 190)

                        Stage2Label.Location = New System.Drawing.Point(6, 250)
                        STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 250)
                        Stage2Chart.Location = New System.Drawing.Point(98, 235)

                        chkHydAux.Checked = True
                        HydAuxLabel.Location = New System.Drawing.Point(2, 295)
                        HydAux_ON_OFF.Location = New System.Drawing.Point(85, 295)
                        HydAuxChart.Location = New System.Drawing.Point(98, 280)

                        chkAirAux.Checked = True
                        AirAuxLabel.Location = New System.Drawing.Point(6, 350)
                        AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 350)
                        AirAuxChart.Location = New System.Drawing.Point(98, 325)
                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = False
                        LevelLabel3.Visible = False
                        LevelLabel4.Visible = False
                        LevelLabel5.Visible = True
                        LevelLabel6.Visible = True
                        LevelLabel7.Visible = True
                        LevelLabel8.Visible = True
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True

                        LevelLabel5.ForeColor = Color.Black
                        LevelLabel6.ForeColor = Color.Red
                        LevelLabel7.ForeColor = Color.Green
                        LevelLabel8.ForeColor = Color.Black
                        LevelLabel9.ForeColor = Color.Blue
                        LevelLabel10.ForeColor = Color.Purple

                        LevelLabel5.Text = "Off (Heating)"
                        LevelLabel6.Text = "Hydronic Heating"
                        LevelLabel7.Text = "Air Heating"
                        LevelLabel8.Text = "Off (Cooling)"
                        LevelLabel9.Text = "Air Cooling"
                        LevelLabel10.Text = "Air Cool / Hyd Heat"
                    End If
                Else

                    Select Case obj(84).IntValue
                        Case 9, 11
                            ModeLevel = 6
                        Case 2
                            ModeLevel = 7
                        Case 0
                            ModeLevel = 8
                        Case 10
                            ModeLevel = 9
                        Case 1
                            ModeLevel = 10

                    End Select
                    ' Same four rows as the Unit_Function 6 layout but one level fewer, so the
                    ' chart shrinks to 136 px, every row moves up about 35 px, and the form is 414
                    ' tall.
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 6
                        Me.Size = New Size(685, 414)
                        OperationChart.Size = New System.Drawing.Size(570, 136)
                        OperationChart.Location = New System.Drawing.Point(102, 31)

                        Stage1Label.Location = New System.Drawing.Point(6, 171)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 171)
                        Stage1Chart.Location = New System.Drawing.Point(98, 156)

                        Stage2Label.Location = New System.Drawing.Point(6, 215)
                        STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 215)
                        Stage2Chart.Location = New System.Drawing.Point(98, 200)

                        chkHydAux.Checked = True
                        HydAuxLabel.Location = New System.Drawing.Point(2, 260)
                        HydAux_ON_OFF.Location = New System.Drawing.Point(85, 260)
                        HydAuxChart.Location = New System.Drawing.Point(98, 245)

                        chkAirAux.Checked = True
                        AirAuxLabel.Location = New System.Drawing.Point(6, 316)
                        AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 316)
                        AirAuxChart.Location = New System.Drawing.Point(98, 291)
                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = False
                        LevelLabel3.Visible = False
                        LevelLabel4.Visible = False
                        LevelLabel5.Visible = False
                        LevelLabel6.Visible = True
                        LevelLabel7.Visible = True
                        LevelLabel8.Visible = True
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True

                        LevelLabel6.ForeColor = Color.Black
                        LevelLabel7.ForeColor = Color.Red
                        LevelLabel8.ForeColor = Color.Green
                        LevelLabel9.ForeColor = Color.Black
                        LevelLabel10.ForeColor = Color.Blue

                        LevelLabel6.Text = "Off (Heating)"
                        LevelLabel7.Text = "Hydronic Heating"
                        LevelLabel8.Text = "Air Heating"
                        LevelLabel9.Text = "Off (Cooling)"
                        LevelLabel10.Text = "Air Cooling"
                    End If
                End If

            ' Energy-center mode 13 with Unit_Function 4 is the smallest layout: only codes 9 and
            ' 0, plotted at 9 and 10, and no auxiliary rows. Otherwise four codes map to levels 7
            ' to 10, with an air auxiliary row.
            Case 13
                If Unit_Function = 4 Then
                    Select Case obj(84).IntValue
                        Case 9
                            ModeLevel = 9
                        Case 0
                            ModeLevel = 10
                    End Select
                    ' A 48 px chart from level 9 holds just two rows; the optional Stage 2 row
                    ' adds 44 to the form height, from 180 to 224.
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 9
                        OperationChart.Size = New System.Drawing.Size(570, 48)
                        OperationChart.Location = New System.Drawing.Point(102, 34)
                        Stage1Label.Location = New System.Drawing.Point(6, 90)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 90)
                        Stage1Chart.Location = New System.Drawing.Point(98, 76)
                        chkAirAux.Checked = False
                        chkHydAux.Checked = False
                        If CheckBitParameter(6, 12) = True Then
                            chkStage2.Checked = True
                            Stage2Label.Location = New System.Drawing.Point(6, 135)
                            STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 135)
                            Stage2Chart.Location = New System.Drawing.Point(98, 121)
                            Me.Size = New Size(685, 224)
                        Else
                            chkStage2.Checked = False
                            Me.Size = New Size(685, 180)
                        End If
                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = False
                        LevelLabel3.Visible = False
                        LevelLabel4.Visible = False
                        LevelLabel5.Visible = False
                        LevelLabel6.Visible = False
                        LevelLabel7.Visible = False
                        LevelLabel8.Visible = False
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True
                        LevelLabel9.ForeColor = Color.Black
                        LevelLabel10.ForeColor = Color.Green
                        LevelLabel9.Text = "Off"
                        LevelLabel10.Text = "Air Heat Recovery"
                    End If

                Else
                    Select Case obj(84).IntValue
                        Case 9
                            ModeLevel = 7
                        Case 0
                            ModeLevel = 8
                        Case 10
                            ModeLevel = 9
                        Case 1
                            ModeLevel = 10
                    End Select

                    ' Mirrors the mode 8 group's layout with the air auxiliary row in place of the
                    ' hydronic one; the form is 20 px taller in each case (302 or 346).
                    If ParamUpdate = True Then
                        OperationChart.ChartAreas(0).AxisY.Minimum = 7
                        OperationChart.Size = New System.Drawing.Size(570, 104)
                        OperationChart.Location = New System.Drawing.Point(102, 34)
                        Stage1Label.Location = New System.Drawing.Point(6, 146)
                        STAGE1_ON_OFF.Location = New System.Drawing.Point(85, 146)
                        Stage1Chart.Location = New System.Drawing.Point(98, 132)
                        chkAirAux.Checked = True
                        chkHydAux.Checked = False
                        If CheckBitParameter(6, 12) = True Then
                            chkStage2.Checked = True
                            Stage2Label.Location = New System.Drawing.Point(6, 191)
                            STAGE2_ON_OFF.Location = New System.Drawing.Point(85, 191)
                            Stage2Chart.Location = New System.Drawing.Point(98, 177)
                            AirAuxLabel.Location = New System.Drawing.Point(2, 236)
                            AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 236)
                            AirAuxChart.Location = New System.Drawing.Point(98, 222)
                            Me.Size = New Size(685, 346)
                        Else
                            chkStage2.Checked = False
                            AirAuxLabel.Location = New System.Drawing.Point(2, 191)
                            AIR_AUX_ON_OFF.Location = New System.Drawing.Point(85, 191)
                            AirAuxChart.Location = New System.Drawing.Point(98, 177)
                            Me.Size = New Size(685, 302)
                        End If
                        LevelLabel0.Visible = False
                        LevelLabel1.Visible = False
                        LevelLabel2.Visible = False
                        LevelLabel3.Visible = False
                        LevelLabel4.Visible = False
                        LevelLabel5.Visible = False
                        LevelLabel6.Visible = False
                        LevelLabel7.Visible = True
                        LevelLabel8.Visible = True
                        LevelLabel9.Visible = True
                        LevelLabel10.Visible = True
                        LevelLabel7.ForeColor = Color.Black
                        LevelLabel8.ForeColor = Color.Green
                        LevelLabel9.ForeColor = Color.Black
                        LevelLabel10.ForeColor = Color.Blue
                        LevelLabel7.Text = "Off (Heating)"
                        LevelLabel8.Text = "Air Heating"
                        LevelLabel9.Text = "Off (Cooling)"
                        LevelLabel10.Text = "Air Cooling"
                    End If
                End If
        End Select

        ' Plotted on every call and after the Select, so a layout rebuilt on this call already
        ' applies to this point.
        OperationChart.Series("Operation Mode").Points.AddY(ModeLevel)
        ' Stage 1 is recorded on every call; no branch hides its row.
        If obj(17).BoolValue = True Then ' Stage1
            Stage1Signal = 1
            STAGE1_ON_OFF.Text = "ON"
            STAGE1_ON_OFF.BackColor = Color.GreenYellow
        Else
            Stage1Signal = 0
            STAGE1_ON_OFF.Text = "OFF"
            STAGE1_ON_OFF.BackColor = Color.White
        End If
        ' One point per call keeps the Stage 1 series in step with the operation-mode series.
        Stage1Chart.Series("STAGE1").Points.AddY(Stage1Signal)
        ' The checkbox set by the layout code is the switch for this row. When checked, the badge,
        ' chart and label are shown and obj(18) is plotted as 0 or 1. When unchecked, they are
        ' hidden and the series is disabled without clearing its points.
        If chkStage2.Checked = True Then
            STAGE2_ON_OFF.Visible = True
            Stage2Chart.Series("STAGE2").Enabled = True
            If obj(18).BoolValue = True Then ' Stage2
                Stage2Signal = 1
                STAGE2_ON_OFF.Text = "ON"
                STAGE2_ON_OFF.BackColor = Color.GreenYellow
            Else
                Stage2Signal = 0
                STAGE2_ON_OFF.Text = "OFF"
                STAGE2_ON_OFF.BackColor = Color.White
            End If
            Stage2Chart.Series("STAGE2").Points.AddY(Stage2Signal)
            Stage2Chart.Visible = True
            Stage2Label.Visible = True
        Else
            STAGE2_ON_OFF.Visible = False
            Stage2Chart.Series("STAGE2").Enabled = False
            Stage2Chart.Visible = False
            Stage2Label.Visible = False
        End If

        ' Same pattern for hydronic auxiliary, driven by chkHydAux and obj(33).
        If chkHydAux.Checked = True Then ' HydAux
            HydAux_ON_OFF.Visible = True
            HydAuxChart.Series("HYD AUX").Enabled = True
            If obj(33).BoolValue = True Then
                HydAuxSignal = 1
                HydAux_ON_OFF.Text = "ON"
                HydAux_ON_OFF.BackColor = Color.GreenYellow
            Else
                HydAuxSignal = 0
                HydAux_ON_OFF.Text = "OFF"
                HydAux_ON_OFF.BackColor = Color.White
            End If
            HydAuxChart.Series("HYD AUX").Points.AddY(HydAuxSignal)

            HydAuxChart.Visible = True
            HydAuxLabel.Visible = True
        Else
            HydAux_ON_OFF.Visible = False
            HydAuxChart.Series("HYD AUX").Enabled = False
            HydAuxChart.Visible = False
            HydAuxLabel.Visible = False
        End If

        ' Air auxiliary has two outputs. obj(36) is tested first, so when both it and obj(35) are
        ' set, the row shows ON2 and plots 2, not 1.
        If chkAirAux.Checked = True Then ' AirAux
            AIR_AUX_ON_OFF.Visible = True
            AirAuxChart.Series("AIR AUX").Enabled = True
            If obj(36).BoolValue = True Then
                AirAuxSignal = 2
                AIR_AUX_ON_OFF.Text = "ON2"
                AIR_AUX_ON_OFF.BackColor = Color.GreenYellow
            ElseIf obj(35).BoolValue = True Then
                AirAuxSignal = 1
                AIR_AUX_ON_OFF.Text = "ON1"
                AIR_AUX_ON_OFF.BackColor = Color.GreenYellow
            Else
                AirAuxSignal = 0
                AIR_AUX_ON_OFF.Text = "OFF"
                AIR_AUX_ON_OFF.BackColor = Color.White
            End If
            AirAuxChart.Series("AIR AUX").Points.AddY(AirAuxSignal)
            AirAuxChart.Visible = True
            AirAuxLabel.Visible = True
        Else
            AIR_AUX_ON_OFF.Visible = False
            AirAuxChart.Series("AIR AUX").Enabled = False
            AirAuxChart.Visible = False
            AirAuxLabel.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Empties all five series, including those of hidden rows, then restamps the start time and
    ''' plots one fresh sample, so the chart restarts from a single point. The layout is not rebuilt
    ''' unless ParameterChanged has also moved.
    ''' </summary>
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Removing index 0 until Count reaches 0 empties the collection one point at a time; a
        ' series that is already empty skips its loop.
        Do While OperationChart.Series("Operation Mode").Points.Count <> 0
            OperationChart.Series("Operation Mode").Points.RemoveAt(0)
        Loop

        Do While Stage1Chart.Series("STAGE1").Points.Count <> 0
            Stage1Chart.Series("STAGE1").Points.RemoveAt(0)
        Loop

        Do While Stage2Chart.Series("STAGE2").Points.Count <> 0
            Stage2Chart.Series("STAGE2").Points.RemoveAt(0)
        Loop
        Do While HydAuxChart.Series("HYD AUX").Points.Count <> 0
            HydAuxChart.Series("HYD AUX").Points.RemoveAt(0)
        Loop
        Do While AirAuxChart.Series("AIR AUX").Points.Count <> 0
            AirAuxChart.Series("AIR AUX").Points.RemoveAt(0)
        Loop
        ' Set the start time so we can print it
        StartedTimeDateStamp.Text = "Started:  " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Runs whenever the form's size changes, including when UpdateForm sets Me.Size, so chart
    ''' widths follow each layout change. The 85 px left strip holds the row labels and badges.
    ''' </summary>
    Private Sub Graph_OperationMode_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim GraphPanelWidth As UShort
        GraphPanelWidth = 85 ' put the length here as you know it
        ' The operation-mode chart is 25 px narrower than the strip charts; at the width of 685
        ' that every layout sets, it gets 575 and the others 600.
        OperationChart.Width = Me.Width - GraphPanelWidth - 25
        Stage1Chart.Width = Me.Width - GraphPanelWidth
        Stage2Chart.Width = Me.Width - GraphPanelWidth
        HydAuxChart.Width = Me.Width - GraphPanelWidth
        AirAuxChart.Width = Me.Width - GraphPanelWidth
    End Sub

    ''' <summary>
    ''' Clicking the form or any of its charts raises this child above the other MDI windows.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click, OperationChart.Click, HydAuxChart.Click, AirAuxChart.Click, Stage1Chart.Click, Stage2Chart.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Double-clicking the form or any chart sends this child behind the other MDI windows, the
    ''' reverse of a single click.
    ''' </summary>
    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick, OperationChart.DoubleClick, HydAuxChart.DoubleClick, AirAuxChart.DoubleClick, Stage1Chart.DoubleClick, Stage2Chart.DoubleClick
        Me.SendToBack()
    End Sub


End Class
