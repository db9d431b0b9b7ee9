' Sets up a form that, on load, makes itself an MDI child of frmJALNODEXMain, records a start
' stamp, pre-checks a set of check boxes chosen by Unit_Model, and then calls UpdateForm. A second
' handler lets the chkL1toSH box set or clear chkL1 through chkL6 and chkSH as a group.
' Unit_Model, Unit_Function, ParameterChanged and OldParameterChanged are declared outside this
' class. The check box states are the only state the two handlers share.
Partial Public Class frmGraphOutputSignals
    Inherits System.Windows.Forms.Form

    Private Sub Plot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting MdiParent here, at the start of Load, places the form inside frmJALNODEXMain's
        ' MDI client area.
        Me.MdiParent = frmJALNODEXMain

        ' Adding 2 ensures OldParameterChanged differs from ParameterChanged when loading
        ' finishes, so any comparison of the two reads as changed. For example, a ParameterChanged
        ' of 5 gives an OldParameterChanged of 7.
        OldParameterChanged = ParameterChanged + 2

        ' Now() carries both date and time, so the GeneralDate format shows both, laid out by the
        ' current culture.
        StartedTimeDateStamp.Text = "Started:  " & FormatDateTime(Now(), DateFormat.GeneralDate)

        ' Only the models listed below get default check marks. Any other Unit_Model value checks
        ' nothing here, and the boxes keep their designer state.
        Select Case Unit_Model

            Case 0, 3
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkDO3.Checked = True
                chkPHS1.Checked = True
                chkPHS2.Checked = True

            Case 1
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkRV2.Checked = True
                chkICR.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True
                chkDO3.Checked = True
                chkPHS1.Checked = True
                chkPHS2.Checked = True

            Case 2
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkDO2.Checked = True
                chkDO3.Checked = True
                chkL4.Checked = True

            Case 13
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkPHS1.Checked = True
                chkPHS2.Checked = True

            Case 15
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkRV2.Checked = True
                ' For model 15, chkSOL1 is checked only when Unit_Function is 3. Otherwise it is
                ' left as it was.
                If Unit_Function = 3 Then chkSOL1.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True
                chkPHS1.Checked = True
                chkPHS2.Checked = True

            Case 12
                chkSTAGE1.Checked = True
                chkRV1.Checked = True
                chkRV2.Checked = True
                chkSOL1.Checked = True
                chkICR.Checked = True
                chkPHS1.Checked = True
                chkPHS2.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True

            Case 20

                chkSTAGE1.Checked = True
                chkRV1.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True

                ' Model 20 adds chkSTAGE2 and chkRV2 only when CheckBitParameter(6, 12) returns
                ' True.
                If CheckBitParameter(6, 12) Then
                    chkSTAGE2.Checked = True
                    chkRV2.Checked = True
                End If

            Case 19, 21
                chkSTAGE1.Checked = True
                chkRV1.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True

            Case 9, 10, 11
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True
                chkL1.Checked = True

            Case 8, 17
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkRV1.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True

            Case 18
                chkSTAGE1.Checked = True
                chkSTAGE2.Checked = True
                chkICR.Checked = True
                chkDO0.Checked = True
                chkDO1.Checked = True
                chkDO2.Checked = True
                chkL4.Checked = True

        End Select

        ' UpdateForm is called once, last, after the model's default boxes have been set.
        UpdateForm()

    End Sub

    Private Sub chkL1toSH_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkL1toSH.Click

        ' A CheckBox toggles its Checked state before raising Click, so this test reads the state
        ' the user just chose. Setting Checked from code raises CheckedChanged rather than Click,
        ' so the assignments below do not re-enter this handler.
        If chkL1toSH.Checked Then
            chkL1.Checked = True
            chkL2.Checked = True
            chkL3.Checked = True
            chkL4.Checked = True
            chkL5.Checked = True
            chkL6.Checked = True
            chkSH.Checked = True
            chkL1toSH.Checked = True
        Else
            chkL1.Checked = False
            chkL2.Checked = False
            chkL3.Checked = False
            chkL4.Checked = False
            chkL5.Checked = False
            chkL6.Checked = False
            chkSH.Checked = False
            chkL1toSH.Checked = False
        End If

    End Sub

End Class
