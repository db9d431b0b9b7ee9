''' <summary>
''' Shows a set of binary points and lets the user switch each one between auto and manual and force
''' its state. Each point has an "A_" toggle and a state toggle. Clicking the A_ toggle sends an
''' "OS" value for that point through SendBoolean. Clicking the state toggle sends an "OP" value,
''' but only while its A_ toggle is unchecked, meaning manual. UpdateForm repaints every toggle from
''' IsOutOfService(i) and obj(i).BoolValue, so each point's index there must stay matched to the
''' point name its handlers send. Some A_ toggles also enable or disable the matching toggles on
''' frmSeries_Residential and frmSeries_ComW.
''' </summary>
Public Class frmDigitalInputs

    Private Sub DigitalInputs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting MdiParent on load opens this form as a child window inside frmJALNODEXMain,
        ' reached through that form's default instance.
        Me.MdiParent = frmJALNODEXMain
    End Sub


    ''' <summary>
    ''' UpdateForm shows Checked as "not out of service", so the OS value sent is the inverse of
    ''' Checked as read when Click is handled; an unchecked A_G sends True.
    ''' </summary>
    Private Sub A_G_Click(sender As Object, e As EventArgs) Handles A_G.Click
        SendBoolean("OS", "SYSTEM_G", Not A_G.Checked)
        ' The T_G toggle on frmSeries_Residential is enabled only while A_G is unchecked, which is
        ' the only time this form's own T_G handler writes a state.
        frmSeries_Residential.T_G.Enabled = Not A_G.Checked
    End Sub

    ''' <summary>
    ''' While A_G is checked the point is in auto, so the change the click made to Checked is
    ''' inverted back and nothing is sent. Every state handler below except T_E follows this same
    ''' gate-then-send pattern against its own A_ toggle.
    ''' </summary>
    Private Sub T_G_Click(sender As Object, e As EventArgs) Handles T_G.Click
        If A_G.Checked Then
            ' Inverting restores the state shown before the click. The next UpdateForm repaints it
            ' from obj(0) in any case.
            T_G.Checked = Not T_G.Checked
        Else
            ' Only reached in manual. The new Checked value goes out as the OP value for SYSTEM_G,
            ' so checking T_G sends True.
            SendBoolean("OP", "SYSTEM_G", T_G.Checked)
        End If
    End Sub

    Private Sub A_Y1_Click(sender As Object, e As EventArgs) Handles A_Y1.Click
        SendBoolean("OS", "SYSTEM_Y1", Not A_Y1.Checked)
        frmSeries_Residential.T_Y1.Enabled = Not A_Y1.Checked
    End Sub

    Private Sub T_Y1_Click(sender As Object, e As EventArgs) Handles T_Y1.Click
        If A_Y1.Checked Then
            T_Y1.Checked = Not T_Y1.Checked
        Else
            SendBoolean("OP", "SYSTEM_Y1", T_Y1.Checked)
        End If
    End Sub

    Private Sub A_Y2_Click(sender As Object, e As EventArgs) Handles A_Y2.Click
        SendBoolean("OS", "SYSTEM_Y2", Not A_Y2.Checked)
        frmSeries_Residential.T_Y2.Enabled = Not A_Y2.Checked
    End Sub

    Private Sub T_Y2_Click(sender As Object, e As EventArgs) Handles T_Y2.Click
        If A_Y2.Checked Then
            T_Y2.Checked = Not T_Y2.Checked
        Else
            SendBoolean("OP", "SYSTEM_Y2", T_Y2.Checked)
        End If
    End Sub

    ''' <summary>
    ''' SYSTEM_O has state toggles on both frmSeries_ComW and frmSeries_Residential, so both follow
    ''' the same enable rule.
    ''' </summary>
    Private Sub A_O_Click(sender As Object, e As EventArgs) Handles A_O.Click
        SendBoolean("OS", "SYSTEM_O", Not A_O.Checked)
        frmSeries_ComW.T_O.Enabled = Not A_O.Checked
        frmSeries_Residential.T_O.Enabled = Not A_O.Checked
    End Sub

    Private Sub T_O_Click(sender As Object, e As EventArgs) Handles T_O.Click
        If A_O.Checked Then
            T_O.Checked = Not T_O.Checked
        Else
            SendBoolean("OP", "SYSTEM_O", T_O.Checked)
        End If
    End Sub

    Private Sub A_W2_Click(sender As Object, e As EventArgs) Handles A_W2.Click
        SendBoolean("OS", "SYSTEM_W2", Not A_W2.Checked)
        frmSeries_Residential.T_W2.Enabled = Not A_W2.Checked
    End Sub

    Private Sub T_W2_Click(sender As Object, e As EventArgs) Handles T_W2.Click
        If A_W2.Checked Then
            T_W2.Checked = Not T_W2.Checked
        Else
            SendBoolean("OP", "SYSTEM_W2", T_W2.Checked)
        End If
    End Sub

    ''' <summary>
    ''' T_E has no auto/manual partner and never sends anything. Any click forces it unchecked, and
    ''' the next UpdateForm sets it again from obj(4).BoolValue, so it only displays that value.
    ''' </summary>
    Private Sub T_E_Click(sender As Object, e As EventArgs) Handles T_E.Click
        T_E.Checked = False
    End Sub

    ''' <summary>
    ''' Like A_O, the Y1A and Y2A auto toggles update toggles on both frmSeries_ComW and
    ''' frmSeries_Residential.
    ''' </summary>
    Private Sub A_Y1A_Click(sender As Object, e As EventArgs) Handles A_Y1A.Click
        SendBoolean("OS", "SYSTEM_Y1A", Not A_Y1A.Checked)
        frmSeries_ComW.T_Y1A.Enabled = Not A_Y1A.Checked
        frmSeries_Residential.T_Y1A.Enabled = Not A_Y1A.Checked
    End Sub

    ''' <summary>
    ''' These handlers are not ordered in pairs. T_Y2A is gated by A_Y2A, not by the A_Y1A handler
    ''' above it.
    ''' </summary>
    Private Sub T_Y2A_Click(sender As Object, e As EventArgs) Handles T_Y2A.Click
        If A_Y2A.Checked Then
            T_Y2A.Checked = Not T_Y2A.Checked
        Else
            SendBoolean("OP", "SYSTEM_Y2A", T_Y2A.Checked)
        End If
    End Sub

    Private Sub A_Y2A_Click(sender As Object, e As EventArgs) Handles A_Y2A.Click
        SendBoolean("OS", "SYSTEM_Y2A", Not A_Y2A.Checked)
        frmSeries_ComW.T_Y2A.Enabled = Not A_Y2A.Checked
        frmSeries_Residential.T_Y2A.Enabled = Not A_Y2A.Checked
    End Sub

    Private Sub T_Y1A_Click(sender As Object, e As EventArgs) Handles T_Y1A.Click
        If A_Y1A.Checked Then
            T_Y1A.Checked = Not T_Y1A.Checked
        Else
            SendBoolean("OP", "SYSTEM_Y1A", T_Y1A.Checked)
        End If
    End Sub
    ''' <summary>
    ''' The DI, PM, ODFLO, IDFLO and AR points use the same OS/OP pattern, but they have no
    ''' counterpart toggles on other forms to enable or disable.
    ''' </summary>
    Private Sub A_DI2_Click(sender As Object, e As EventArgs) Handles A_DI2.Click
        SendBoolean("OS", "DI_2", Not A_DI2.Checked)
    End Sub

    Private Sub DI2_Click(sender As Object, e As EventArgs) Handles DI2.Click
        If A_DI2.Checked Then
            DI2.Checked = Not DI2.Checked
        Else
            SendBoolean("OP", "DI_2", DI2.Checked)
        End If
    End Sub

    Private Sub A_DI1_Click(sender As Object, e As EventArgs) Handles A_DI1.Click
        SendBoolean("OS", "DI_1", Not A_DI1.Checked)
    End Sub

    Private Sub DI1_Click(sender As Object, e As EventArgs) Handles DI1.Click
        If A_DI1.Checked Then
            DI1.Checked = Not DI1.Checked
        Else
            SendBoolean("OP", "DI_1", DI1.Checked)
        End If
    End Sub

    Private Sub A_DI0_Click(sender As Object, e As EventArgs) Handles A_DI0.Click
        SendBoolean("OS", "DI_0", Not A_DI0.Checked)
    End Sub

    Private Sub DI0_Click(sender As Object, e As EventArgs) Handles DI0.Click
        If A_DI0.Checked Then
            DI0.Checked = Not DI0.Checked
        Else
            SendBoolean("OP", "DI_0", DI0.Checked)
        End If
    End Sub

    Private Sub A_PM2_Click(sender As Object, e As EventArgs) Handles A_PM2.Click
        SendBoolean("OS", "PM_2", Not A_PM2.Checked)
    End Sub

    Private Sub PM2_Click(sender As Object, e As EventArgs) Handles PM2.Click
        If A_PM2.Checked Then
            PM2.Checked = Not PM2.Checked
        Else
            SendBoolean("OP", "PM_2", PM2.Checked)
        End If
    End Sub

    Private Sub A_PM1_Click(sender As Object, e As EventArgs) Handles A_PM1.Click
        SendBoolean("OS", "PM_1", Not A_PM1.Checked)
    End Sub

    Private Sub PM1_Click(sender As Object, e As EventArgs) Handles PM1.Click
        If A_PM1.Checked Then
            PM1.Checked = Not PM1.Checked
        Else
            SendBoolean("OP", "PM_1", PM1.Checked)
        End If
    End Sub

    ''' <summary>
    ''' The handler's name does not match its control. Handles binds it to A_ODFLO, and the point
    ''' name sent is ODFLO; the IDFLO pair below is named the same way.
    ''' </summary>
    Private Sub A_OD_Click(sender As Object, e As EventArgs) Handles A_ODFLO.Click
        SendBoolean("OS", "ODFLO", Not A_ODFLO.Checked)
    End Sub

    Private Sub ODFLO_Click(sender As Object, e As EventArgs) Handles ODFLO.Click
        If A_ODFLO.Checked Then
            ODFLO.Checked = Not ODFLO.Checked
        Else
            SendBoolean("OP", "ODFLO", ODFLO.Checked)
        End If
    End Sub

    Private Sub A_ID_Click(sender As Object, e As EventArgs) Handles A_IDFLO.Click
        SendBoolean("OS", "IDFLO", Not A_IDFLO.Checked)
    End Sub

    Private Sub IDFLO_Click(sender As Object, e As EventArgs) Handles IDFLO.Click
        If A_IDFLO.Checked Then
            IDFLO.Checked = Not IDFLO.Checked
        Else
            SendBoolean("OP", "IDFLO", IDFLO.Checked)
        End If
    End Sub

    Private Sub A_AR_Click(sender As Object, e As EventArgs) Handles A_AR.Click
        SendBoolean("OS", "SYSTEM_AR", Not A_AR.Checked)
    End Sub

    ''' <summary>
    ''' Bound to T_AR through Handles, though it is named after the point, and gated by A_AR.
    ''' </summary>
    Private Sub SYSTEM_AR_Click(sender As Object, e As EventArgs) Handles T_AR.Click
        If A_AR.Checked Then
            T_AR.Checked = Not T_AR.Checked
        Else
            SendBoolean("OP", "SYSTEM_AR", T_AR.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Repaints every toggle from shared state. An out-of-service point gets an unchecked A_ toggle
    ''' with the BlueOff16 image and "Man"; otherwise it shows checked, BlueOn16 and "Auto".
    ''' obj(i).BoolValue picks the GrnOn16 or GrnOff16 state image. Setting Checked in code does not
    ''' raise Click, so a refresh sends nothing back.
    ''' </summary>
    Sub UpdateForm()

        ' Fixed indexes per point: G 0, Y1 1, Y2 2, W2 3, E 4, O 5, AR 6, Y1A 7, Y2A 8, ODFLO 9,
        ' IDFLO 10, PM1 11, PM2 12, DI0 13, DI1 14, DI2 15.
        If IsOutOfService(0) Then
            A_G.Checked = False
            A_G.Image = BlueOff16.Image
            A_G.Text = "Man"
        Else
            A_G.Checked = True
            A_G.Image = BlueOn16.Image
            A_G.Text = "Auto"
        End If
        ' The state toggle reflects obj(0).BoolValue whether the point is in auto or manual.
        If obj(0).BoolValue Then
            T_G.Checked = True
            T_G.Image = GrnOn16.Image
        Else
            T_G.Checked = False
            T_G.Image = GrnOff16.Image
        End If

        If IsOutOfService(1) Then
            A_Y1.Checked = False
            A_Y1.Image = BlueOff16.Image
            A_Y1.Text = "Man"
        Else
            A_Y1.Checked = True
            A_Y1.Image = BlueOn16.Image
            A_Y1.Text = "Auto"
        End If
        If obj(1).BoolValue Then
            T_Y1.Checked = True
            T_Y1.Image = GrnOn16.Image
        Else
            T_Y1.Checked = False
            T_Y1.Image = GrnOff16.Image
        End If

        If IsOutOfService(2) Then
            A_Y2.Checked = False
            A_Y2.Image = BlueOff16.Image
            A_Y2.Text = "Man"
        Else
            A_Y2.Checked = True
            A_Y2.Image = BlueOn16.Image
            A_Y2.Text = "Auto"
        End If
        If obj(2).BoolValue Then
            T_Y2.Checked = True
            T_Y2.Image = GrnOn16.Image
        Else
            T_Y2.Checked = False
            T_Y2.Image = GrnOff16.Image
        End If

        ' SYSTEM_O reads index 5 while W2 below reads 3, so the blocks are not in index order.
        ' Edit the block by point name, not by position.
        If IsOutOfService(5) Then
            A_O.Checked = False
            A_O.Image = BlueOff16.Image
            A_O.Text = "Man"
        Else
            A_O.Checked = True
            A_O.Image = BlueOn16.Image
            A_O.Text = "Auto"
        End If

        If obj(5).BoolValue Then
            T_O.Checked = True
            T_O.Image = GrnOn16.Image
        Else
            T_O.Checked = False
            T_O.Image = GrnOff16.Image
        End If

        If IsOutOfService(3) Then
            A_W2.Checked = False
            A_W2.Image = BlueOff16.Image
            A_W2.Text = "Man"
        Else
            A_W2.Checked = True
            A_W2.Image = BlueOn16.Image
            A_W2.Text = "Auto"
        End If
        If obj(3).BoolValue Then
            T_W2.Checked = True
            T_W2.Image = GrnOn16.Image
        Else
            T_W2.Checked = False
            T_W2.Image = GrnOff16.Image
        End If

        ' T_E uses red images and has no IsOutOfService check, matching its lack of an auto
        ' toggle.
        If obj(4).BoolValue Then
            T_E.Checked = True
            T_E.Image = RedOn16.Image
        Else
            T_E.Checked = False
            T_E.Image = RedOff16.Image
        End If

        If IsOutOfService(7) Then
            A_Y1A.Checked = False
            A_Y1A.Image = BlueOff16.Image
            A_Y1A.Text = "Man"
        Else
            A_Y1A.Checked = True
            A_Y1A.Image = BlueOn16.Image
            A_Y1A.Text = "Auto"
        End If

        If obj(7).BoolValue Then
            T_Y1A.Checked = True
            T_Y1A.Image = GrnOn16.Image
        Else
            T_Y1A.Checked = False
            T_Y1A.Image = GrnOff16.Image
        End If

        If IsOutOfService(8) Then
            A_Y2A.Checked = False
            A_Y2A.Image = BlueOff16.Image
            A_Y2A.Text = "Man"
        Else
            A_Y2A.Checked = True
            A_Y2A.Image = BlueOn16.Image
            A_Y2A.Text = "Auto"
        End If
        If obj(8).BoolValue Then
            T_Y2A.Checked = True
            T_Y2A.Image = GrnOn16.Image
        Else
            T_Y2A.Checked = False
            T_Y2A.Image = GrnOff16.Image
        End If

        If IsOutOfService(15) Then
            A_DI2.Checked = False
            A_DI2.Image = BlueOff16.Image
            A_DI2.Text = "Man"
        Else
            A_DI2.Checked = True
            A_DI2.Image = BlueOn16.Image
            A_DI2.Text = "Auto"
        End If
        If obj(15).BoolValue Then
            DI2.Checked = True
            DI2.Image = GrnOn16.Image
        Else
            DI2.Checked = False
            DI2.Image = GrnOff16.Image
        End If

        If IsOutOfService(14) Then
            A_DI1.Checked = False
            A_DI1.Image = BlueOff16.Image
            A_DI1.Text = "Man"
        Else
            A_DI1.Checked = True
            A_DI1.Image = BlueOn16.Image
            A_DI1.Text = "Auto"
        End If
        If obj(14).BoolValue Then
            DI1.Checked = True
            DI1.Image = GrnOn16.Image
        Else
            DI1.Checked = False
            DI1.Image = GrnOff16.Image
        End If

        ' eepromparameters(0) only changes DI1's caption and colour: 20 gives "(CM2)", 12 gives
        ' "(OD DET)", and any other value gives the plain name in black. The point written stays
        ' DI_1.
        If eepromparameters(0) = 20 Then
            DI1.Text = "DI_1 (CM2)"
            DI1.ForeColor = Color.Blue
        ElseIf eepromparameters(0) = 12 Then
            DI1.Text = "DI_1 (OD DET)"
            DI1.ForeColor = Color.Blue
        Else
            DI1.Text = "DI_1"
            DI1.ForeColor = Color.Black
        End If


        If IsOutOfService(13) Then
            A_DI0.Checked = False
            A_DI0.Image = BlueOff16.Image
            A_DI0.Text = "Man"
        Else
            A_DI0.Checked = True
            A_DI0.Image = BlueOn16.Image
            A_DI0.Text = "Auto"
        End If
        If obj(13).BoolValue Then
            DI0.Checked = True
            DI0.Image = GrnOn16.Image
        Else
            DI0.Checked = False
            DI0.Image = GrnOff16.Image
        End If

        ' The branches are tested in order, so the Unit_Model list wins. With Unit_Model 8 and
        ' eepromparameters(0) = 20, the caption is the OL/CL one, not CM1. Unit_Model 12 gets its
        ' caption only when eepromparameters(0) is not 20.
        If Unit_Model = 13 Or Unit_Model = 15 Or Unit_Model = 19 Or Unit_Model = 18 Or Unit_Model = 9 Or Unit_Model = 10 Or Unit_Model = 17 Or Unit_Model = 8 Then 'Comm Water
            DI0.Text = "DI_0 (OL(0)/CL(1))"
            DI0.ForeColor = Color.Blue
        ElseIf eepromparameters(0) = 20 Then
            DI0.Text = "DI_O (CM1)"
            DI0.ForeColor = Color.Blue
        ElseIf Unit_Model = 12 Then 'DH
            DI0.Text = "DI_0 (DH)"
            DI0.ForeColor = Color.Purple
        Else
            DI0.Text = "DI_0"
            DI0.ForeColor = Color.Black
        End If


        If IsOutOfService(12) Then
            A_PM2.Checked = False
            A_PM2.Image = BlueOff16.Image
            A_PM2.Text = "Man"
        Else
            A_PM2.Checked = True
            A_PM2.Image = BlueOn16.Image
            A_PM2.Text = "Auto"
        End If
        If obj(12).BoolValue Then
            PM2.Checked = True
            PM2.Image = GrnOn16.Image
        Else
            PM2.Checked = False
            PM2.Image = GrnOff16.Image
        End If

        If IsOutOfService(11) Then
            A_PM1.Checked = False
            A_PM1.Image = BlueOff16.Image
            A_PM1.Text = "Man"
        Else
            A_PM1.Checked = True
            A_PM1.Image = BlueOn16.Image
            A_PM1.Text = "Auto"
        End If
        If obj(11).BoolValue Then
            PM1.Checked = True
            PM1.Image = GrnOn16.Image
        Else
            PM1.Checked = False
            PM1.Image = GrnOff16.Image
        End If

        ' AR reads index 6, although its block comes after PM1 at 11.
        If IsOutOfService(6) Then
            A_AR.Checked = False
            A_AR.Image = BlueOff16.Image
            A_AR.Text = "Man"
        Else
            A_AR.Checked = True
            A_AR.Image = BlueOn16.Image
            A_AR.Text = "Auto"
        End If
        If obj(6).BoolValue Then
            T_AR.Checked = True
            T_AR.Image = GrnOn16.Image
        Else
            T_AR.Checked = False
            T_AR.Image = GrnOff16.Image
        End If

        ' The two flow points read consecutive indexes, 9 for ODFLO and 10 for IDFLO.
        If IsOutOfService(9) Then
            A_ODFLO.Checked = False
            A_ODFLO.Image = BlueOff16.Image
            A_ODFLO.Text = "Man"
        Else
            A_ODFLO.Checked = True
            A_ODFLO.Image = BlueOn16.Image
            A_ODFLO.Text = "Auto"
        End If
        If obj(9).BoolValue Then
            ODFLO.Checked = True
            ODFLO.Image = GrnOn16.Image
        Else
            ODFLO.Checked = False
            ODFLO.Image = GrnOff16.Image
        End If

        If IsOutOfService(10) Then
            A_IDFLO.Checked = False
            A_IDFLO.Image = BlueOff16.Image
            A_IDFLO.Text = "Man"
        Else
            A_IDFLO.Checked = True
            A_IDFLO.Image = BlueOn16.Image
            A_IDFLO.Text = "Auto"
        End If
        If obj(10).BoolValue Then
            IDFLO.Checked = True
            IDFLO.Image = GrnOn16.Image
        Else
            IDFLO.Checked = False
            IDFLO.Image = GrnOff16.Image
        End If
    End Sub

    ''' <summary>
    ''' Clicking the form's own surface, not a control on it, raises it above the other MDI
    ''' children. Double-clicking, handled next, sends it behind them.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub


End Class
