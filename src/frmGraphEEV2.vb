''' <summary>
''' Shows live readings for a second expansion valve on an MDI child form: valve position, superheat
''' setpoint, superheat error, derivative error, P and D step counts and the reference value, each
''' in a label. Each ticked checkbox also adds that value to one of two charts. UpdateForm does all
''' of this on load and after Clear. It ends with a section that sets the setpoint caption and shows
''' or hides the second-valve controls. That section runs only when the shared ParameterChanged
''' counter differs from the copy kept in OldParameterChanged. Load seeds that copy so it differs,
''' which lets the first UpdateForm call run the section.
''' </summary>
Public Class frmGraphEEV2
    Private UpperDeadband As UInt16
    Private LowerDeadband As UInt16
    Private OldParameterChanged As UInt16
    Private RefreshSH_Deadbands As Boolean
    Private TempRef1 As UInt16
    Private TempRef2 As UInt16
    Private ErrorTab As Boolean
    ''' <summary>
    ''' Runs once when the form opens. It attaches the form to the main MDI window, stamps the start
    ''' time and fills the labels once.
    ''' </summary>
    Private Sub frmGraph_EEV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = My.Forms.frmJALNODEXMain   ' Sets parent of this form to the MDI container Form
        ' Offsets the stored counter from the current one, so the parameter-dependent tail of
        ' UpdateForm runs on the first call instead of exiting early.
        OldParameterChanged = Gen2_Objects.ParameterChanged + 2
        RefreshSH_Deadbands = True
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub
    Private Sub chartControl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim canvasPosition As Point = New Point(e.X, e.Y)
    End Sub
    Sub UpdateForm()

        ' The error tab exists only while DebugManualTemps is set. The ErrorTab flag keeps
        ' repeated calls from adding the same page again.
        If Not DebugManualTemps Then
            TabControl1.TabPages.Remove(EEV_ErrorTab)
            ErrorTab = False
        Else
            If Not ErrorTab Then
                TabControl1.TabPages.Add(EEV_ErrorTab)
                EEV2_SHerrorTab2.Visible = True
                EEV2_SHerrorLabelTab2.Visible = True
                ErrorTab = True
            End If

        End If
        RefreshRate.Text = "Refresh: " & My.Forms.frmJALNODEXMain.GraphRefreshRate.Text

        EEV2Position.Text = FormatNumber(obj(eev2_ref_logb1).SingleValue, 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' When the F_or_C bit is set, the setpoint is scaled by 5/9 with no 32-degree offset, so
        ' it is treated as a temperature difference. For example, 18 °F shows as 10.0 °C.
        If CheckBitParameter(Temp_Parameters, F_or_C) Then
            EEV2Superheat.Text = FormatNumber(obj(eev2_setpoint).setpoint * 5 / 9, 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            UnitsLabel3.Text = "°C"
        Else
            EEV2Superheat.Text = FormatNumber(obj(eev2_setpoint).setpoint, 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            UnitsLabel3.Text = "°F"
        End If
        ' An out-of-service reference leaves TempRef1 or TempRef2 unchanged, so the label keeps
        ' the last value read. That value is 0 if none was ever read.
        If Not IsOutOfService(eev1_ref_logb1) Then TempRef1 = Format(Int(obj(eev1_ref_logb1).setpoint), "")
        If Not IsOutOfService(eev2_ref_logb1) Then TempRef2 = Format(Int(obj(eev2_ref_logb1).setpoint), "")
        EEV2_Reference.Text = CType(TempRef2, String)
        ' Divides the reference by 25 for the PCT label. For example, a reference of 1250 shows as
        ' 50.0.
        EEV2_ReferencePCT.Text = FormatNumber(TempRef2 / 25, 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        ' At or above operating state SHSTATE2, both error labels are forced to 0.0 rather than
        ' computed.
        If obj(eev_op_state).IntValue >= SHSTATE2 Then
            EEV1_SHerror.Text = "0.0"
            EEV2_SHerror.Text = "0.0"
        Else

            ' Superheat error is setpoint minus average superheat; a setpoint of 12 with an
            ' average of 10 gives 2.0 (1.1 in °C). For MAINTYPE 0 to 2, the valve whose reference
            ' is in use gets the number and the other shows dashes. If both are in use, the second
            ' block runs last, so EEV1 shows dashes. If neither is in use, both labels keep their
            ' earlier text.
            Select Case eepromparameters(MAINTYPE)
                Case 0 To 2
                    If IsInUse(eev1_ref_logb1) Then
                        If CheckBitParameter(Temp_Parameters, F_or_C) Then
                            EEV1_SHerror.Text = FormatNumber(((obj(eev_sh_setpoint).setpoint - obj(eev_avg_sh).SingleValue) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        Else
                            EEV1_SHerror.Text = FormatNumber((obj(eev_sh_setpoint).setpoint - obj(eev_avg_sh).SingleValue), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        End If
                        EEV2_SHerror.Text = "-------- "
                    End If
                    If IsInUse(eev2_ref_logb1) Then
                        If CheckBitParameter(Temp_Parameters, F_or_C) Then
                            EEV2_SHerror.Text = FormatNumber(((obj(eev2_setpoint).setpoint - obj(eev_avg_sh).SingleValue) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        Else
                            EEV2_SHerror.Text = FormatNumber((obj(eev2_setpoint).setpoint - obj(eev_avg_sh).SingleValue), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        End If
                        EEV1_SHerror.Text = "-------- "
                    End If
                ' All other MAINTYPE values compute both errors, each against its own setpoint but
                ' the same average superheat.
                Case Else
                    'always use EEV1  the labels are bogus to mimic XML
                    If CheckBitParameter(Temp_Parameters, F_or_C) Then
                        EEV1_SHerror.Text = FormatNumber(((obj(eev_sh_setpoint).setpoint - obj(eev_avg_sh).SingleValue) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        EEV2_SHerror.Text = FormatNumber(((obj(eev2_setpoint).setpoint - obj(eev_avg_sh).SingleValue) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Else
                        EEV1_SHerror.Text = FormatNumber((obj(eev_sh_setpoint).setpoint - obj(eev_avg_sh).SingleValue), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                        EEV2_SHerror.Text = FormatNumber((obj(eev2_setpoint).setpoint - obj(eev_avg_sh).SingleValue), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    End If

            End Select
        End If

        ' Both derivative labels read the same object, the first from SingleValue and the second
        ' from setpoint. The same 5/9 scaling applies.
        If CheckBitParameter(Temp_Parameters, F_or_C) Then
            EEV1_SH_Derror.Text = FormatNumber(((obj(eev1_error_d).SingleValue) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            EEV2_SH_Derror.Text = FormatNumber(((obj(eev1_error_d).setpoint) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        Else
            EEV1_SH_Derror.Text = FormatNumber((obj(eev1_error_d).SingleValue), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            EEV2_SH_Derror.Text = FormatNumber((obj(eev1_error_d).setpoint), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If
        Psteps.Text = FormatNumber(obj(eev1_avg_pstep).SingleValue, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Dsteps.Text = FormatNumber(obj(eev1_avg_pstep).setpoint, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' Sums the two step counts by parsing the label text back with Val, after it has been
        ' formatted to whole numbers.
        PDSum.Text = Val(Psteps.Text) + Val(Dsteps.Text)

        ' Copies the second-valve error onto the debug error tab, including a dash or 0.0 text.
        EEV2_SHerrorTab2.Text = EEV2_SHerror.Text

        ' Each ticked checkbox enables its series and appends one point per call, passing the
        ' label text as the Y value. Points build up until Clear removes them. An unticked box
        ' only hides its series, and its existing points stay.
        If EEV2SuperheatChkBox.Checked = True Then
            EEV2Chart.Series("EEV2 Superheat").Enabled = True
            EEV2Chart.Series("EEV2 Superheat").Points.AddY(EEV2Superheat.Text)
        Else
            EEV2Chart.Series("EEV2 Superheat").Enabled = False
        End If

        If EEV2PositionChkBox.Checked = True Then
            EEV2Chart.Series("EEV2 Position").Enabled = True
            EEV2Chart.Series("EEV2 Position").Points.AddY(EEV2Position.Text)
        Else
            EEV2Chart.Series("EEV2 Position").Enabled = False
        End If

        If EEV2_SHerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV2 SH Error (P)").Enabled = True
            ' The error label may hold dashes, so it is plotted only when it parses as a number.
            If IsNumeric(EEV2_SHerror.Text) Then SHerrorChart.Series("EEV2 SH Error (P)").Points.AddY(EEV2_SHerror.Text)
        Else
            SHerrorChart.Series("EEV2 SH Error (P)").Enabled = False
        End If

        ' The reference goes to two charts: the raw value on the error chart and the divided-by-25
        ' value on the position chart.
        If EEV2_ReferenceChkBox.Checked = True Then
            SHerrorChart.Series("EEV2 Reference (I)").Enabled = True
            SHerrorChart.Series("EEV2 Reference (I)").Points.AddY(EEV2_Reference.Text)
            EEV2Chart.Series("EEV2 Reference").Enabled = True
            EEV2Chart.Series("EEV2 Reference").Points.AddY(EEV2_ReferencePCT.Text)
        Else
            SHerrorChart.Series("EEV2 Reference (I)").Enabled = False
            EEV2Chart.Series("EEV2 Reference").Enabled = False
        End If

        If EEV2_SH_DerrorChkBox.Checked = True Then
            SHerrorChart.Series("EEV2 SH D Error (D)").Enabled = True
            SHerrorChart.Series("EEV2 SH D Error (D)").Points.AddY(EEV2_SH_Derror.Text)
        Else
            SHerrorChart.Series("EEV2 SH D Error (D)").Enabled = False
        End If

        ' Everything below runs only once for each change of the parameter counter. On other
        ' calls, the method ends after plotting.
        If OldParameterChanged = ParameterChanged Then Exit Sub
        OldParameterChanged = ParameterChanged
        ' always show the setpoint on the Position/SH chart, if deadbands have changed, update labels
        If eepromparameters(MAINTYPE) = 18 Then
            If CheckBitParameter(Temp_Parameters, F_or_C) Then
                SHSetpointLabel2.Text = FormatNumber((eepromparameters(SUPERSTD) * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " °C"
            Else
                SHSetpointLabel2.Text = FormatNumber(eepromparameters(SUPERSTD), 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " °F"
            End If
        Else
            If CheckBitParameter(Temp_Parameters, F_or_C) Then
                SHSetpointLabel2.Text = FormatNumber((obj(eev_avg_sh).SingleValue * 5 / 9), 1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " °C"
            Else
                SHSetpointLabel2.Text = FormatNumber((obj(eev_avg_sh).SingleValue), 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " °F"
            End If
        End If

        ' Only types 18 and 20 change visibility. Other types keep the controls as the designer
        ' laid them out.
        Select Case eepromparameters(MAINTYPE)
            Case 18, 20
                If CheckBitParameter(Temp_Parameters, DUALEEVS) Then
                    EEV2SuperheatChkBox.Visible = True
                    ' Ticking the boxes here makes the next UpdateForm call plot these series
                    ' again.
                    EEV2SuperheatChkBox.Checked = True
                    EEV2Superheat.Visible = True
                    UnitsLabel3.Visible = True
                    EEV2PositionChkBox.Visible = True
                    EEV2PositionChkBox.Checked = True
                    EEV2Position.Visible = True
                    Label2.Visible = True
                    EEV2_ReferenceChkBox.Visible = True
                    EEV2_Reference.Visible = True
                    EEV2_ReferencePCT.Visible = True
                    EEV2_RefPCT_Label.Visible = True

                Else
                    ' Without the DUALEEVS bit, the second-valve tab is removed and its controls
                    ' are hidden and unticked, so they stop adding points.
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
        End Select


    End Sub
    ''' <summary>
    ''' Empties each listed series by removing the first point until the count reaches zero; While
    ''' treats a non-zero Integer as True. It then resets the start stamp and calls UpdateForm,
    ''' which adds one fresh point to each enabled series.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        While EEV2Chart.Series("EEV2 Superheat").Points.Count
            EEV2Chart.Series("EEV2 Superheat").Points.RemoveAt(0)
        End While
        While EEV2Chart.Series("EEV2 Position").Points.Count
            EEV2Chart.Series("EEV2 Position").Points.RemoveAt(0)
        End While

        While SHerrorChart.Series("EEV1 SH Error (P)").Points.Count
            SHerrorChart.Series("EEV1 SH Error (P)").Points.RemoveAt(0)
        End While
        While SHerrorChart.Series("EEV1 Reference (I)").Points.Count
            SHerrorChart.Series("EEV1 Reference (I)").Points.RemoveAt(0)
        End While
        While SHerrorChart.Series("EEV1 SH D Error (D)").Points.Count
            SHerrorChart.Series("EEV1 SH D Error (D)").Points.RemoveAt(0)
        End While

        While SHerrorChart.Series("EEV2 SH Error (P)").Points.Count
            SHerrorChart.Series("EEV2 SH Error (P)").Points.RemoveAt(0)
        End While
        While SHerrorChart.Series("EEV2 Reference (I)").Points.Count
            SHerrorChart.Series("EEV2 Reference (I)").Points.RemoveAt(0)
        End While
        While SHerrorChart.Series("EEV2 SH D Error (D)").Points.Count
            SHerrorChart.Series("EEV2 SH D Error (D)").Points.RemoveAt(0)
        End While
        While EEV2Chart.Series("EEV2 Reference").Points.Count
            EEV2Chart.Series("EEV2 Reference").Points.RemoveAt(0)
        End While
        StartedTimeDateStamp.Text = "Started: " & FormatDateTime(Now, DateFormat.GeneralDate)
        UpdateForm()
    End Sub
    ''' <summary>
    ''' Keeps the tab control filling the form minus 55 pixels of height, with each chart inset
    ''' inside it. The error chart always matches the position chart's size.
    ''' </summary>
    Private Sub Graph_EEV_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        TabControl1.Height = Me.Height - 55
        TabControl1.Width = Me.Width - 0
        EEV2Chart.Height = TabControl1.Height - 35
        EEV2Chart.Width = TabControl1.Width - 5
        SHerrorChart.Height = EEV2Chart.Height
        SHerrorChart.Width = EEV2Chart.Width
    End Sub

    ''' <summary>
    ''' Toggles the secondary Y axis maximum between 20 and 30. Any other current maximum becomes
    ''' 20.
    ''' </summary>
    Private Sub EEV1Position_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV2Position.DoubleClick
        If EEV2Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 20 Then
            EEV2Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 30
        Else
            EEV2Chart.ChartAreas("ChartArea1").AxisY2.Maximum = 20
        End If

    End Sub

    ''' <summary>
    ''' A single click on the form or the position chart raises this window above the other MDI
    ''' children.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click, EEV2Chart.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double click sends the window behind the other MDI children, the reverse of the
    ''' single-click handler.
    ''' </summary>
    Private Sub frmGraphEEV2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick, EEV2Chart.DoubleClick
        Me.SendToBack()
    End Sub
End Class
